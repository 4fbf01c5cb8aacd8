Imports System.Xml

''' <summary>
''' Module members are shared and are called without an instance. None of them takes the data as a
''' parameter or returns it. Callers prepare the module-level state (REFERENZ_Fenster,
''' DEFAULT_Projekt, Projekt, stProjekt_Pfad, stProjekt_Name, exeDir) before a save and read it
''' after a load. The save routines catch their own exceptions and show them in a message box. The
''' load routines let exceptions reach the caller.
''' </summary>
Module Modul_DataIO


    ''' <summary>
    ''' Writes the reference-window catalogue REFERENZ_Fenster to Ref.DEF beside the executable, one
    ''' Referenzfenster element per array slot in array order. Any exception is caught and reported
    ''' in a message box, so a failed save is not taken for a saved catalogue.
    ''' </summary>
    Public Sub Referenz_speichern()
        Try
            ' If the catalogue array was never allocated, nothing is written and Ref.DEF keeps its
            ' previous content, with no message shown. After Referenz_einlesen has run, the array
            ' holds at least the default slot, so the branch below is taken.
            If Not IsNothing(REFERENZ_Fenster) Then

                ' The default UnicodeEncoding is UTF-16 little-endian with a byte order mark.
                ' WriteStartDocument then declares utf-16 in the XML header, and XmlTextReader
                ' detects the encoding from that mark when loading, so umlauts in names and values
                ' are stored as they are.
                Dim encoding As New System.Text.UnicodeEncoding
                ' Opening the writer with a file name creates Ref.DEF in the folder held by exeDir
                ' and replaces any existing file of that name. Referenz_einlesen builds the same
                ' path by the same concatenation, so both routines must keep using the same file
                ' name.
                Dim xmlWriter As New XmlTextWriter(exeDir & "\Ref.DEF", encoding)

                ' No indentation is used, so the whole catalogue goes onto one line. The loader
                ' reacts only to Element nodes, so this formatting choice has no effect on
                ' reading.
                xmlWriter.Formatting = Formatting.None

                xmlWriter.WriteStartDocument()

                ' The root element carries no data. Referenz_einlesen has no case for the name
                ' Referenz, so it passes over the root, and any attributes placed on it would be
                ' ignored.
                xmlWriter.WriteStartElement("Referenz")
                '----------------------------------------------------------------------------
                For fd = 0 To REFERENZ_Fenster.Length - 1
                    ' One element is written for every slot, including slot 0, so the file keeps
                    ' the catalogue's order. Referenz_einlesen appends the entries in file order
                    ' behind its own default slot, so positions 1 and up come back unchanged as
                    ' long as slot 0 holds the default.
                    xmlWriter.WriteStartElement("Referenzfenster")

                    ' Any slot named exactly Grundeinstellung is written as an empty element
                    ' without attributes. The loader skips elements that have no attributes and
                    ' rebuilds that slot from literals, so the built-in default is never taken
                    ' from the file. Example: a catalogue Grundeinstellung, A, B is written as an
                    ' empty element followed by elements for A and B. Reading it back puts
                    ' Grundeinstellung in slot 0, A in slot 1 and B in slot 2.
                    If REFERENZ_Fenster(fd).Bezeichnung <> "Grundeinstellung" Then
                        ' Values pass through Visual Basic's implicit conversion to String. For
                        ' numeric fields this conversion uses the current culture, so 1.67 is
                        ' written with that culture's decimal separator. The loader parses it back
                        ' with the culture in force at load time, so values round-trip only when
                        ' both runs use the same number format.
                        xmlWriter.WriteAttributeString("Bezeichnung", REFERENZ_Fenster(fd).Bezeichnung)
                        xmlWriter.WriteAttributeString("P_Durchlasswiderstand", REFERENZ_Fenster(fd).P_Durchlasswiderstand)
                        xmlWriter.WriteAttributeString("R_Uf", REFERENZ_Fenster(fd).R_Uf)
                        xmlWriter.WriteAttributeString("R_Werkstoff", REFERENZ_Fenster(fd).R_Werkstoff)
                        xmlWriter.WriteAttributeString("V_g", REFERENZ_Fenster(fd).V_g)
                        xmlWriter.WriteAttributeString("V_Psi", REFERENZ_Fenster(fd).V_Psi)
                        xmlWriter.WriteAttributeString("V_Ug", REFERENZ_Fenster(fd).V_Ug)

                    End If
                    ' The end tag is written in both branches, so every slot produces exactly one
                    ' Referenzfenster element, whether it is filled or empty.
                    xmlWriter.WriteEndElement()
                Next
                '----------------------------------------------------------------------------
                xmlWriter.WriteEndElement()

                ' Close ends the document, flushes the buffered output and releases the file
                ' handle, so Referenz_einlesen can open Ref.DEF again.
                xmlWriter.Close()

            End If

        Catch ex As Exception
            ' The message states the failure and appends the exception text. The method then
            ' returns normally, so callers cannot tell a failed save from a successful one by any
            ' return value.
            MsgBox("Die Referenzfenster konnten nicht gespeichert werden." & vbCrLf & ex.Message, MsgBoxStyle.OkOnly, "Referenzfenster")
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds REFERENZ_Fenster from scratch. Slot 0 always receives the built-in default named
    ''' Grundeinstellung. Then every Referenzfenster element in Ref.DEF that has at least one
    ''' attribute is appended as a new slot, in file order. Nothing here catches exceptions, so a
    ''' missing or malformed file, or an attribute value that does not convert to its field,
    ''' propagates to the caller, and slots already filled at that point stay in the array. For an
    ''' unchanged file, repeated calls give the same result because the array is first cut back to
    ''' one slot.
    ''' </summary>
    Public Sub Referenz_einlesen()
        ' ReDim Preserve with upper bound 0 leaves exactly one slot. A longer array is cut down to
        ' slot 0, and an array that is still Nothing is created with one element. Everything
        ' loaded by an earlier call is dropped here, which keeps repeated loads from duplicating
        ' entries.
        ReDim Preserve REFERENZ_Fenster(0)

        Dim xmlReader As XmlReader

        Dim fd As Integer = 0
        ' Slot 0 is overwritten field by field with the built-in default. These literals are the
        ' only source of this entry, because Referenz_speichern writes no values for a slot with
        ' this name. Changing them here changes the default for every catalogue loaded afterwards.
        REFERENZ_Fenster(fd).Bezeichnung = "Grundeinstellung"
        REFERENZ_Fenster(fd).P_Durchlasswiderstand = 1.67
        REFERENZ_Fenster(fd).R_Uf = 1.2
        REFERENZ_Fenster(fd).R_Werkstoff = R_Kunststoff
        REFERENZ_Fenster(fd).V_g = 0.62
        REFERENZ_Fenster(fd).V_Psi = 0.055
        REFERENZ_Fenster(fd).V_Ug = 1.1


        ' XmlTextReader with a file name reads Ref.DEF from beside the executable, the same file
        ' Referenz_speichern writes. If the file is missing or unreadable, the exception leaves
        ' this method. The default slot is already set by then, so the catalogue holds just that
        ' one entry.
        xmlReader = New XmlTextReader(exeDir & "\Ref.DEF")
        ' Setting XmlResolver to Nothing stops the reader from fetching external DTDs or entities
        ' that the file might reference. The DirectCast is needed because the variable is typed as
        ' the XmlReader base class, which has no XmlResolver property to set.
        DirectCast(xmlReader, XmlTextReader).XmlResolver = Nothing

        '----------------------------------------------------------------------------
        While xmlReader.Read()

            ' Only Element nodes are handled. The XML declaration, whitespace, comments and end
            ' tags fall through both Select Case blocks. The reader therefore never learns where
            ' an element closes and relies only on element names.
            Select Case xmlReader.NodeType
                Case XmlNodeType.Element
                    ' Only Referenzfenster elements are read. The root element Referenz and
                    ' elements with any other name are ignored rather than rejected.
                    Select Case xmlReader.Name
                        Case "Referenzfenster"
                            ' An element without attributes adds no slot. This drops the empty
                            ' placeholder written for the Grundeinstellung slot, so the built-in
                            ' default in slot 0 stays the only entry with that name.
                            If xmlReader.AttributeCount > 0 Then
                                Dim fd1 As Integer = 0
                                ' fd1 becomes the current length, which is the index of the slot
                                ' about to be appended. Example: with only the default slot the
                                ' length is 1, so the first entry from the file goes to index 1
                                ' and the array grows to two slots, and the next entry goes to
                                ' index 2. The IsNothing check does not change the outcome,
                                ' because the array was allocated at the top of this method.
                                If Not IsNothing(REFERENZ_Fenster) Then
                                    fd1 = REFERENZ_Fenster.Length
                                End If
                                ' ReDim Preserve grows the array by one slot and keeps every
                                ' existing entry. Any attribute missing from the element leaves
                                ' the matching field of the new slot as ReDim created it.
                                ReDim Preserve REFERENZ_Fenster(fd1)
                                ' MoveToNextAttribute steps through the element's attributes and
                                ' returns False after the last one. Attribute order in the file
                                ' therefore does not matter, and names with no matching If are
                                ' skipped. Ending the loop with the reader on an attribute is
                                ' fine: the next Read moves on to the node after this element's
                                ' start tag.
                                While xmlReader.MoveToNextAttribute()
                                    If xmlReader.Name = "Bezeichnung" Then REFERENZ_Fenster(fd1).Bezeichnung = xmlReader.Value
                                    ' This name check runs after every attribute, but it changes
                                    ' something only once the Bezeichnung attribute has set the
                                    ' name. An entry called Grundeinstellung becomes
                                    ' Grundeinstellung neu, so slot 0 stays the only entry with
                                    ' the reserved name. Without the rename, the next
                                    ' Referenz_speichern would write that entry as an empty
                                    ' element, and its values would be lost on the following load.
                                    If REFERENZ_Fenster(fd1).Bezeichnung = "Grundeinstellung" Then
                                        REFERENZ_Fenster(fd1).Bezeichnung = "Grundeinstellung neu"
                                    End If
                                    ' Each value is assigned from the attribute text, so the
                                    ' field's type decides the conversion. For numeric fields
                                    ' Visual Basic parses the text with the current culture. Text
                                    ' that is not a number in that culture raises
                                    ' InvalidCastException, which ends the load with the entries
                                    ' read up to that point.
                                    If xmlReader.Name = "P_Durchlasswiderstand" Then REFERENZ_Fenster(fd1).P_Durchlasswiderstand = xmlReader.Value
                                    If xmlReader.Name = "R_Uf" Then REFERENZ_Fenster(fd1).R_Uf = xmlReader.Value
                                    If xmlReader.Name = "R_Werkstoff" Then REFERENZ_Fenster(fd1).R_Werkstoff = xmlReader.Value
                                    If xmlReader.Name = "V_g" Then REFERENZ_Fenster(fd1).V_g = xmlReader.Value
                                    If xmlReader.Name = "V_Psi" Then REFERENZ_Fenster(fd1).V_Psi = xmlReader.Value
                                    If xmlReader.Name = "V_Ug" Then REFERENZ_Fenster(fd1).V_Ug = xmlReader.Value

                                End While
                            End If
                    End Select

            End Select

        End While

        ' Close releases the file handle, so Referenz_speichern can later overwrite Ref.DEF.
        xmlReader.Close()

        '----------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' Writes the project folder and DEFAULT_Projekt to UWin.DEF beside the executable. This file
    ''' holds one facade and one window template under the Projekt root and uses the same element
    ''' names as project files. Exceptions are caught and reported in a message box.
    ''' </summary>
    Public Sub Standard_speichern()
        Try

            Dim encoding As New System.Text.UnicodeEncoding
            ' UWin.DEF is created beside the executable, replacing any earlier copy, with the same
            ' UTF-16 encoding as the other files here. Standard_einlesen reads from the same
            ' concatenated path.
            Dim xmlWriter As New XmlTextWriter(exeDir & "\UWin.DEF", encoding)

            ' Each element goes on its own line, indented four spaces per level. The loader skips
            ' whitespace nodes, so indentation has no effect on loading.
            xmlWriter.Formatting = Formatting.Indented
            xmlWriter.Indentation = 4


            xmlWriter.WriteStartDocument()

            '-------------------------------------------------------------------------------------
            xmlWriter.WriteStartElement("Projekt")
            '-------------------------------------------------------------------------------------

            xmlWriter.WriteStartElement("Pfad")
            ' The Pfad element stores the current project folder, not a value of DEFAULT_Projekt.
            ' Standard_einlesen puts it back into stProjekt_Pfad and replaces it with the working
            ' directory if the folder no longer exists.
            xmlWriter.WriteAttributeString("Projekt_Pfad", stProjekt_Pfad)
            xmlWriter.WriteEndElement()

            xmlWriter.WriteStartElement("FensterChecker")
            ' These nine attribute names equal the ones Projekt_speichern uses for the same
            ' section, so both loaders test the same names for this element.
            xmlWriter.WriteAttributeString("EMail", DEFAULT_Projekt.FensterChecker.EMail)
            xmlWriter.WriteAttributeString("Firma", DEFAULT_Projekt.FensterChecker.Firma)
            xmlWriter.WriteAttributeString("Land", DEFAULT_Projekt.FensterChecker.Land)
            xmlWriter.WriteAttributeString("Name", DEFAULT_Projekt.FensterChecker.Name)
            xmlWriter.WriteAttributeString("Nr", DEFAULT_Projekt.FensterChecker.Nr)
            xmlWriter.WriteAttributeString("Ort", DEFAULT_Projekt.FensterChecker.Ort)
            xmlWriter.WriteAttributeString("PLZ", DEFAULT_Projekt.FensterChecker.PLZ)
            xmlWriter.WriteAttributeString("Strasse", DEFAULT_Projekt.FensterChecker.Strasse)
            xmlWriter.WriteAttributeString("Telefon", DEFAULT_Projekt.FensterChecker.Telefon)
            xmlWriter.WriteEndElement()

            '-------------------------------------------------------------------------------------

            xmlWriter.WriteStartElement("Standort")
            ' This Standort element has twelve attributes. Project files add Hoch and Rechts,
            ' which the defaults file neither writes nor reads back.
            xmlWriter.WriteAttributeString("Breitengrad", DEFAULT_Projekt.Standort.Breitengrad)
            xmlWriter.WriteAttributeString("Bundesland", DEFAULT_Projekt.Standort.Bundesland)
            xmlWriter.WriteAttributeString("Fluglaerm", DEFAULT_Projekt.Standort.Fluglaerm)
            xmlWriter.WriteAttributeString("HoeheNN", DEFAULT_Projekt.Standort.HoeheNN)
            xmlWriter.WriteAttributeString("Jahresniederschlag", DEFAULT_Projekt.Standort.Jahresniederschlag)
            xmlWriter.WriteAttributeString("Laengengrad", DEFAULT_Projekt.Standort.Laengengrad)
            xmlWriter.WriteAttributeString("Radon", DEFAULT_Projekt.Standort.Radon)
            xmlWriter.WriteAttributeString("Schlagregen_Gruppe", DEFAULT_Projekt.Standort.Schlagregen_Gruppe)
            xmlWriter.WriteAttributeString("SommerKlimaregion", DEFAULT_Projekt.Standort.SommerKlimaregion)
            xmlWriter.WriteAttributeString("strTRY", DEFAULT_Projekt.Standort.strTRY)
            xmlWriter.WriteAttributeString("Windgeschwindigkeit", DEFAULT_Projekt.Standort.Windgeschwindigkeit)
            xmlWriter.WriteAttributeString("Windzone", DEFAULT_Projekt.Standort.Windzone)
            xmlWriter.WriteEndElement()

            '-------------------------------------------------------------------------------------

            xmlWriter.WriteStartElement("Gebäudeinfo")
            ' The element name and the Gebäudehöhe attribute contain umlauts, while the field is
            ' spelled Gebaeudehoehe. The loaders must test these exact spellings, because a
            ' transliterated name would no longer match.
            xmlWriter.WriteAttributeString("Baujahr", DEFAULT_Projekt.GebaeudeInfo.Baujahr)
            xmlWriter.WriteAttributeString("Gebäudehöhe", DEFAULT_Projekt.GebaeudeInfo.Gebaeudehoehe)
            xmlWriter.WriteAttributeString("GebNutzung", DEFAULT_Projekt.GebaeudeInfo.GebNutzung)
            xmlWriter.WriteAttributeString("Gebaeudetyp", DEFAULT_Projekt.GebaeudeInfo.Gebaeudetyp)
            xmlWriter.WriteAttributeString("Heizsystem", DEFAULT_Projekt.GebaeudeInfo.Heizsystem)
            xmlWriter.WriteAttributeString("Geschosszahl", DEFAULT_Projekt.GebaeudeInfo.Geschosszahl)
            xmlWriter.WriteAttributeString("istSaniert", DEFAULT_Projekt.GebaeudeInfo.istSaniert)
            xmlWriter.WriteAttributeString("JahrSaniert", DEFAULT_Projekt.GebaeudeInfo.JahrSaniert)
            xmlWriter.WriteAttributeString("Restnutzung", DEFAULT_Projekt.GebaeudeInfo.Restnutzung)
            xmlWriter.WriteAttributeString("SollTemperaturen", DEFAULT_Projekt.GebaeudeInfo.SollTemperaturen)
            xmlWriter.WriteAttributeString("Lueftung", DEFAULT_Projekt.GebaeudeInfo.Lueftung)
            xmlWriter.WriteEndElement()

            '-----------------------------------------------------------------------------------

            xmlWriter.WriteStartElement("Fassade")
            ' Here the Fassade element is closed before Fenster begins, whereas project files nest
            ' each Fenster inside its Fassade. Standard_einlesen matches element names only, so
            ' this flat layout loads the same way a nested one would.
            xmlWriter.WriteAttributeString("Aussenlaermsituation", DEFAULT_Projekt.Fassade.Aussenlaermsituation)
            xmlWriter.WriteAttributeString("Beurteilungspegel", DEFAULT_Projekt.Fassade.Beurteilungspegel)
            xmlWriter.WriteAttributeString("Bezeichnung", DEFAULT_Projekt.Fassade.Bezeichnung)
            xmlWriter.WriteAttributeString("Himmelsrichtung", DEFAULT_Projekt.Fassade.Himmelsrichtung)
            xmlWriter.WriteAttributeString("Schalldaemmung", DEFAULT_Projekt.Fassade.Schalldaemmung)
            xmlWriter.WriteAttributeString("Schienenverkehr", DEFAULT_Projekt.Fassade.Schienenverkehr)
            xmlWriter.WriteAttributeString("Schienenverkehrssituation", DEFAULT_Projekt.Fassade.Schienenverkehrssituation)
            xmlWriter.WriteAttributeString("Strahlungsaustausch", DEFAULT_Projekt.Fassade.Strahlungsaustausch)
            xmlWriter.WriteAttributeString("Strassenverkehr", DEFAULT_Projekt.Fassade.Strassenverkehr)
            xmlWriter.WriteAttributeString("Strassenverkehrssituation", DEFAULT_Projekt.Fassade.Strassenverkehrssituation)
            xmlWriter.WriteAttributeString("StrassenVerkehrtsaufkommen", DEFAULT_Projekt.Fassade.StrassenVerkehrtsaufkommen)
            xmlWriter.WriteAttributeString("Windexposition", DEFAULT_Projekt.Fassade.Windexposition)
            xmlWriter.WriteEndElement()

            '-------------------------------------------------------------------------------------
            xmlWriter.WriteStartElement("Fenster")
            '-------------------------------------------------------------------------------------
            xmlWriter.WriteStartElement("Fensterinfo")
            ' The defaults leave out Kommentar, which project files store for each window.
            ' Standard_einlesen has no test for it either, so a window comment never becomes part
            ' of the defaults.
            xmlWriter.WriteAttributeString("Anzahl", DEFAULT_Projekt.Fenster.Fensterinfo.Anzahl)
            xmlWriter.WriteAttributeString("Schallschutzfenster", DEFAULT_Projekt.Fenster.Fensterinfo.Schallschutzfenster)
            xmlWriter.WriteAttributeString("BaujahrAbweichend", DEFAULT_Projekt.Fenster.Fensterinfo.BaujahrAbweichend)
            xmlWriter.WriteAttributeString("Baujahr", DEFAULT_Projekt.Fenster.Fensterinfo.Baujahr)
            xmlWriter.WriteAttributeString("lfdNr", DEFAULT_Projekt.Fenster.Fensterinfo.lfdNr)
            xmlWriter.WriteAttributeString("Neigung", DEFAULT_Projekt.Fenster.Fensterinfo.Neigung)
            xmlWriter.WriteAttributeString("Brandschutz", DEFAULT_Projekt.Fenster.Fensterinfo.Brandschutz)
            xmlWriter.WriteAttributeString("Sicherheit", DEFAULT_Projekt.Fenster.Fensterinfo.Sicherheit)
            xmlWriter.WriteAttributeString("OrientierungAbweichend", DEFAULT_Projekt.Fenster.Fensterinfo.OrientierungAbweichend)
            xmlWriter.WriteAttributeString("Himmelsrichtung", DEFAULT_Projekt.Fenster.Fensterinfo.Himmelsrichtung)
            xmlWriter.WriteAttributeString("Verschattung_Oben", DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Oben)
            xmlWriter.WriteAttributeString("Verschattung_Links", DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Links)
            xmlWriter.WriteAttributeString("Verschattung_Rechts", DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Rechts)
            xmlWriter.WriteAttributeString("Verschattung_Vorne", DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Vorne)
            xmlWriter.WriteEndElement()

            '-------------------------------------------------------------------------------------
            xmlWriter.WriteStartElement("Rahmeninfo")
            ' These are the same seven attributes, with the same names, as in project files.
            ' Standard_einlesen tests them in a different order, which does not matter because
            ' each attribute is matched by name.
            xmlWriter.WriteAttributeString("Blendrahmen", DEFAULT_Projekt.Fenster.Rahmeninfo.Blendrahmen)
            xmlWriter.WriteAttributeString("Fluegelrahmen", DEFAULT_Projekt.Fenster.Rahmeninfo.Fluegelrahmen)
            xmlWriter.WriteAttributeString("Rahmenart", DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenart)
            xmlWriter.WriteAttributeString("Rahmenmaterial", DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenmaterial)
            xmlWriter.WriteAttributeString("RahmenmaterialArt", DEFAULT_Projekt.Fenster.Rahmeninfo.RahmenmaterialArt)
            xmlWriter.WriteAttributeString("Rahmenluefter", DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenluefter)
            xmlWriter.WriteAttributeString("Funktionsfugen", DEFAULT_Projekt.Fenster.Rahmeninfo.Funktionsfugen)
            xmlWriter.WriteEndElement()

            '-------------------------------------------------------------------------------------
            xmlWriter.WriteStartElement("Rahmenanteil")
            ' Rahmenanteil stores the window geometry as sixteen flat attributes named after their
            ' fields (Fenstertyp, h1, h2, b1, b2, a, and five RV and five bRV values).
            ' Standard_einlesen maps each name back to the field of the same name.
            xmlWriter.WriteAttributeString("Fenstertyp", DEFAULT_Projekt.Fenster.Rahmenanteil.Fenstertyp)
            xmlWriter.WriteAttributeString("h1", DEFAULT_Projekt.Fenster.Rahmenanteil.h1)
            xmlWriter.WriteAttributeString("h2", DEFAULT_Projekt.Fenster.Rahmenanteil.h2)
            xmlWriter.WriteAttributeString("b1", DEFAULT_Projekt.Fenster.Rahmenanteil.b1)
            xmlWriter.WriteAttributeString("b2", DEFAULT_Projekt.Fenster.Rahmenanteil.b2)
            xmlWriter.WriteAttributeString("a", DEFAULT_Projekt.Fenster.Rahmenanteil.a)
            xmlWriter.WriteAttributeString("bRV_oben", DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_oben)
            xmlWriter.WriteAttributeString("bRV_Seite_h1", DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_Seite_h1)
            xmlWriter.WriteAttributeString("bRV_Seite_h2", DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_Seite_h2)
            xmlWriter.WriteAttributeString("bRV_unten", DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_unten)
            xmlWriter.WriteAttributeString("bRV_unter_h2", DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_unter_h2)
            xmlWriter.WriteAttributeString("RV_oben", DEFAULT_Projekt.Fenster.Rahmenanteil.RV_oben)
            xmlWriter.WriteAttributeString("RV_Seite_h1", DEFAULT_Projekt.Fenster.Rahmenanteil.RV_Seite_h1)
            xmlWriter.WriteAttributeString("RV_Seite_h2", DEFAULT_Projekt.Fenster.Rahmenanteil.RV_Seite_h2)
            xmlWriter.WriteAttributeString("RV_unten", DEFAULT_Projekt.Fenster.Rahmenanteil.RV_unten)
            xmlWriter.WriteAttributeString("RV_unter_h2", DEFAULT_Projekt.Fenster.Rahmenanteil.RV_unter_h2)
            xmlWriter.WriteEndElement()

            '-------------------------------------------------------------------------------------
            xmlWriter.WriteStartElement("Verglasungsinfo1")
            xmlWriter.WriteAttributeString("Baujahr", DEFAULT_Projekt.Fenster.Verglasungsinfo1.Baujahr)
            xmlWriter.WriteAttributeString("gleichFenster", DEFAULT_Projekt.Fenster.Verglasungsinfo1.gleichFenster)
            xmlWriter.WriteAttributeString("Verglasungsaufbau", DEFAULT_Projekt.Fenster.Verglasungsinfo1.Verglasungsaufbau)
            ' The nested Sprossen record is flattened into the two attributes SprossenArt and
            ' SprossenKreuz on this element. The loader writes them back into
            ' Verglasungsinfo1.Sprossen.
            xmlWriter.WriteAttributeString("SprossenArt", DEFAULT_Projekt.Fenster.Verglasungsinfo1.Sprossen.SprossenArt)
            xmlWriter.WriteAttributeString("SprossenKreuz", DEFAULT_Projekt.Fenster.Verglasungsinfo1.Sprossen.SprossenKreuz)
            xmlWriter.WriteAttributeString("RandverbundAbstand", DEFAULT_Projekt.Fenster.Verglasungsinfo1.RandverbundAbstand)
            xmlWriter.WriteAttributeString("RandverbundThermisch", DEFAULT_Projekt.Fenster.Verglasungsinfo1.RandverbundThermisch)
            xmlWriter.WriteAttributeString("Scheibenzwischenraeume", DEFAULT_Projekt.Fenster.Verglasungsinfo1.Scheibenzwischenraeume)
            xmlWriter.WriteAttributeString("Beschichtung", DEFAULT_Projekt.Fenster.Verglasungsinfo1.Beschichtung)
            xmlWriter.WriteAttributeString("Zustand_Beschlag", DEFAULT_Projekt.Fenster.Verglasungsinfo1.Zustand_Beschlag)
            xmlWriter.WriteAttributeString("Zustand_Schaeden", DEFAULT_Projekt.Fenster.Verglasungsinfo1.Zustand_Schaeden)
            xmlWriter.WriteAttributeString("Zustand_Gasfuellung", DEFAULT_Projekt.Fenster.Verglasungsinfo1.Zustand_Gasfuellung)
            xmlWriter.WriteAttributeString("Messwert", DEFAULT_Projekt.Fenster.Verglasungsinfo1.Messwert)
            xmlWriter.WriteAttributeString("UgWert_Berechnet", DEFAULT_Projekt.Fenster.Verglasungsinfo1.UgWert_Berechnet)
            xmlWriter.WriteAttributeString("UgWert_Messwert", DEFAULT_Projekt.Fenster.Verglasungsinfo1.UgWert_Messwert)
            xmlWriter.WriteEndElement()

            '-------------------------------------------------------------------------------------
            xmlWriter.WriteStartElement("Einbauinfo")
            ' The defaults hold only four Einbauinfo attributes. Project files add
            ' Fenstertuer_Sonstiges, Ausbau_erschwert, Ausbau_Schadstoffe, BodengleicheSchwelle
            ' and Sonstiges, which Standard_einlesen does not read.
            xmlWriter.WriteAttributeString("FugeInnen", DEFAULT_Projekt.Fenster.Einbauinfo.FugeInnen)
            xmlWriter.WriteAttributeString("FugeAussen", DEFAULT_Projekt.Fenster.Einbauinfo.FugeAussen)
            xmlWriter.WriteAttributeString("Einbausituation", DEFAULT_Projekt.Fenster.Einbauinfo.Einbausituation)
            xmlWriter.WriteAttributeString("erschwerterAusbau", DEFAULT_Projekt.Fenster.Einbauinfo.erschwerterAusbau)
            xmlWriter.WriteEndElement()

            '-------------------------------------------------------------------------------------
            xmlWriter.WriteStartElement("Rollladenkasten")
            xmlWriter.WriteAttributeString("Rollladenkasten", DEFAULT_Projekt.Fenster.Rollladen.Rollladenkasten)
            xmlWriter.WriteAttributeString("Hohe_AufsatzRK", DEFAULT_Projekt.Fenster.Rollladen.Hohe_AufsatzRK)
            xmlWriter.WriteAttributeString("UWert_AufsatzRK", DEFAULT_Projekt.Fenster.Rollladen.UWert_AufsatzRK)
            ' The attribute is named Behang_VorbauRK, while the field is Vorbau_Behang. Both
            ' loaders test for Behang_VorbauRK, so renaming only one side would make the value
            ' disappear on the next load without any error.
            xmlWriter.WriteAttributeString("Behang_VorbauRK", DEFAULT_Projekt.Fenster.Rollladen.Vorbau_Behang)
            xmlWriter.WriteAttributeString("Bedienung", DEFAULT_Projekt.Fenster.Rollladen.Bedienung)
            xmlWriter.WriteEndElement()

            '-------------------------------------------------------------------------------------
            xmlWriter.WriteStartElement("Referenz")
            ' The Referenz element flattens the Austauschfenster record into one element. The
            ' nested F_Rahmenanteil geometry gets the prefix F_Rahmenanteil_, so F_Rahmenanteil.h1
            ' is written as F_Rahmenanteil_h1. Standard_einlesen tests these full prefixed names,
            ' and it converts only F_Rahmenanteil_Fenstertyp with CInt.
            xmlWriter.WriteAttributeString("F_Geometrie", DEFAULT_Projekt.Fenster.Austauschfenster.F_Geometrie)
            xmlWriter.WriteAttributeString("F_Rahmenanteil_Fenstertyp", DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.Fenstertyp)
            xmlWriter.WriteAttributeString("F_Rahmenanteil_a", DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.a)
            xmlWriter.WriteAttributeString("F_Rahmenanteil_b1", DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.b1)
            xmlWriter.WriteAttributeString("F_Rahmenanteil_b2", DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.b2)
            xmlWriter.WriteAttributeString("F_Rahmenanteil_h1", DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.h1)
            xmlWriter.WriteAttributeString("F_Rahmenanteil_h2", DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.h2)
            xmlWriter.WriteAttributeString("F_Rahmenanteil_bRV_oben", DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_oben)
            xmlWriter.WriteAttributeString("F_Rahmenanteil_bRV_unten", DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_unten)
            xmlWriter.WriteAttributeString("F_Rahmenanteil_bRV_unter_h2", DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_unter_h2)
            xmlWriter.WriteAttributeString("F_Rahmenanteil_bRV_Seite_h1", DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_Seite_h1)
            xmlWriter.WriteAttributeString("F_Rahmenanteil_bRV_Seite_h2", DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_Seite_h2)
            xmlWriter.WriteAttributeString("F_Rahmenanteil_RV_oben", DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_oben)
            xmlWriter.WriteAttributeString("F_Rahmenanteil_RV_unten", DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_unten)
            xmlWriter.WriteAttributeString("F_Rahmenanteil_RV_unter_h2", DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_unter_h2)
            xmlWriter.WriteAttributeString("F_Rahmenanteil_RV_Seite_h1", DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_Seite_h1)
            xmlWriter.WriteAttributeString("F_Rahmenanteil_RV_Seite_h2", DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_Seite_h2)
            ' In the defaults file the two Sprossen attributes carry the prefix R_Sprossen_.
            ' Project files write the same two values as plain SprossenArt and SprossenKreuz on
            ' their Referenz element. Each loader tests the spelling its own writer uses.
            xmlWriter.WriteAttributeString("R_Sprossen_VonBestand", DEFAULT_Projekt.Fenster.Austauschfenster.R_Sprossen_VonBestand)
            xmlWriter.WriteAttributeString("R_Sprossen_SprossenArt", DEFAULT_Projekt.Fenster.Austauschfenster.R_Sprossen.SprossenArt)
            xmlWriter.WriteAttributeString("R_Sprossen_SprossenKreuz", DEFAULT_Projekt.Fenster.Austauschfenster.R_Sprossen.SprossenKreuz)
            xmlWriter.WriteAttributeString("RL_VonBestand", DEFAULT_Projekt.Fenster.Austauschfenster.RL_VonBestand)
            xmlWriter.WriteAttributeString("RL_Typ", DEFAULT_Projekt.Fenster.Austauschfenster.RL_Typ)
            xmlWriter.WriteAttributeString("RL_Durchgangskoeff", DEFAULT_Projekt.Fenster.Austauschfenster.RL_Durchgangskoeff)
            xmlWriter.WriteAttributeString("RL_Hoehe", DEFAULT_Projekt.Fenster.Austauschfenster.RL_Hoehe)

            ' Here the reference-window values are written without a prefix
            ' (P_Durchlasswiderstand, R_Uf, R_Werkstoff, V_g, V_Psi, V_Ug), except the name, which
            ' is Referenzfenster_Bezeichnung. Projekt_speichern prefixes all seven with
            ' Referenzfenster_, so a change to these names must be made in the matching loader as
            ' well.
            xmlWriter.WriteAttributeString("Referenzfenster_Bezeichnung", DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.Bezeichnung)
            xmlWriter.WriteAttributeString("P_Durchlasswiderstand", DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.P_Durchlasswiderstand)
            xmlWriter.WriteAttributeString("R_Uf", DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.R_Uf)
            xmlWriter.WriteAttributeString("R_Werkstoff", DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.R_Werkstoff)
            xmlWriter.WriteAttributeString("V_g", DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.V_g)
            xmlWriter.WriteAttributeString("V_Psi", DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.V_Psi)
            xmlWriter.WriteAttributeString("V_Ug", DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.V_Ug)
            xmlWriter.WriteEndElement()


            ' This call and the next close Fenster and then the Projekt root, in the reverse order
            ' of their start tags.
            xmlWriter.WriteEndElement()

            xmlWriter.WriteEndElement()

            ' Close flushes UWin.DEF to disk and releases it, so Standard_einlesen can open it.
            xmlWriter.Close()

        Catch ex As Exception
            ' The exception is shown here instead of being passed on. The method returns normally,
            ' and a failed save does not change DEFAULT_Projekt in memory.
            MsgBox("Die Standardeinstellungen konnten nicht gespeichert werden." & vbCrLf & ex.Message, MsgBoxStyle.OkOnly, "Standardeinstellungen")
        End Try
    End Sub

    ''' <summary>
    ''' Loads UWin.DEF into DEFAULT_Projekt and stProjekt_Pfad by matching element names, whatever
    ''' their nesting. Nothing is cleared first, so a field whose attribute is missing keeps its
    ''' current value, and an element that appears twice is applied twice, with the later values
    ''' winning. No exception is caught here. A missing file, malformed XML or an attribute that
    ''' does not convert to its field stops the load at that point and reaches the caller, and the
    ''' assignments made before it are kept.
    ''' </summary>
    Public Sub Standard_einlesen()

        Dim xmlReader As XmlReader

        xmlReader = New XmlTextReader(exeDir & "\UWin.DEF")
        DirectCast(xmlReader, XmlTextReader).XmlResolver = Nothing

        ' Read moves through every node in document order and returns False at the end of the
        ' file. A malformed document raises XmlException from Read, after the sections before the
        ' error have already been applied.
        While xmlReader.Read()

            Select Case xmlReader.NodeType
                Case XmlNodeType.Element
                    ' Each case fills one section of DEFAULT_Projekt. Standard_speichern writes
                    ' each element name once, so the lack of depth tracking does not matter, and
                    ' the Fassade and Fenster sections map to the single default facade and
                    ' window.
                    Select Case xmlReader.Name
                        Case "Pfad"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()

                                    If xmlReader.Name = "Projekt_Pfad" Then
                                        stProjekt_Pfad = xmlReader.Value
                                        ' stProjekt_Pfad takes the file's value first, and
                                        ' DirectoryInfo then checks that folder on disk. If the
                                        ' stored folder has been deleted since the last save,
                                        ' stProjekt_Pfad ends up as the process's current
                                        ' directory. An empty attribute value makes the
                                        ' DirectoryInfo constructor throw ArgumentException, which
                                        ' leaves this method.
                                        Dim dInfo As New IO.DirectoryInfo(stProjekt_Pfad)
                                        If dInfo.Exists = False Then stProjekt_Pfad = System.IO.Directory.GetCurrentDirectory
                                    End If

                                End While

                            End If

                        ' The nine names tested here are exactly the ones Standard_speichern
                        ' writes for this element. Any other attribute on it is ignored.
                        Case "FensterChecker"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()

                                    If xmlReader.Name = "EMail" Then DEFAULT_Projekt.FensterChecker.EMail = xmlReader.Value
                                    If xmlReader.Name = "Firma" Then DEFAULT_Projekt.FensterChecker.Firma = xmlReader.Value
                                    If xmlReader.Name = "Land" Then DEFAULT_Projekt.FensterChecker.Land = xmlReader.Value
                                    If xmlReader.Name = "Name" Then DEFAULT_Projekt.FensterChecker.Name = xmlReader.Value
                                    If xmlReader.Name = "Nr" Then DEFAULT_Projekt.FensterChecker.Nr = xmlReader.Value
                                    If xmlReader.Name = "Ort" Then DEFAULT_Projekt.FensterChecker.Ort = xmlReader.Value
                                    If xmlReader.Name = "PLZ" Then DEFAULT_Projekt.FensterChecker.PLZ = xmlReader.Value
                                    If xmlReader.Name = "Strasse" Then DEFAULT_Projekt.FensterChecker.Strasse = xmlReader.Value
                                    If xmlReader.Name = "Telefon" Then DEFAULT_Projekt.FensterChecker.Telefon = xmlReader.Value

                                End While

                            End If

                        ' Standort is read without Hoch and Rechts, matching what
                        ' Standard_speichern writes. If a file contains those attributes, they are
                        ' skipped.
                        Case "Standort"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()

                                    If xmlReader.Name = "Breitengrad" Then DEFAULT_Projekt.Standort.Breitengrad = xmlReader.Value
                                    If xmlReader.Name = "Bundesland" Then DEFAULT_Projekt.Standort.Bundesland = xmlReader.Value
                                    If xmlReader.Name = "Fluglaerm" Then DEFAULT_Projekt.Standort.Fluglaerm = xmlReader.Value
                                    If xmlReader.Name = "HoeheNN" Then DEFAULT_Projekt.Standort.HoeheNN = xmlReader.Value
                                    If xmlReader.Name = "Jahresniederschlag" Then DEFAULT_Projekt.Standort.Jahresniederschlag = xmlReader.Value
                                    If xmlReader.Name = "Laengengrad" Then DEFAULT_Projekt.Standort.Laengengrad = xmlReader.Value
                                    If xmlReader.Name = "Radon" Then DEFAULT_Projekt.Standort.Radon = xmlReader.Value
                                    If xmlReader.Name = "Schlagregen_Gruppe" Then DEFAULT_Projekt.Standort.Schlagregen_Gruppe = xmlReader.Value
                                    If xmlReader.Name = "SommerKlimaregion" Then DEFAULT_Projekt.Standort.SommerKlimaregion = xmlReader.Value
                                    If xmlReader.Name = "strTRY" Then DEFAULT_Projekt.Standort.strTRY = xmlReader.Value
                                    If xmlReader.Name = "Windgeschwindigkeit" Then DEFAULT_Projekt.Standort.Windgeschwindigkeit = xmlReader.Value
                                    If xmlReader.Name = "Windzone" Then DEFAULT_Projekt.Standort.Windzone = xmlReader.Value
                                End While

                            End If

                        ' The case label and the Gebäudehöhe test must keep their umlauts to match
                        ' what both writers produce. The value lands in
                        ' GebaeudeInfo.Gebaeudehoehe, whose name is spelled without umlauts.
                        Case "Gebäudeinfo"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()

                                    If xmlReader.Name = "Baujahr" Then DEFAULT_Projekt.GebaeudeInfo.Baujahr = xmlReader.Value
                                    If xmlReader.Name = "Gebäudehöhe" Then DEFAULT_Projekt.GebaeudeInfo.Gebaeudehoehe = xmlReader.Value
                                    If xmlReader.Name = "GebNutzung" Then DEFAULT_Projekt.GebaeudeInfo.GebNutzung = xmlReader.Value
                                    If xmlReader.Name = "Gebaeudetyp" Then DEFAULT_Projekt.GebaeudeInfo.Gebaeudetyp = xmlReader.Value
                                    If xmlReader.Name = "Heizsystem" Then DEFAULT_Projekt.GebaeudeInfo.Heizsystem = xmlReader.Value
                                    If xmlReader.Name = "Geschosszahl" Then DEFAULT_Projekt.GebaeudeInfo.Geschosszahl = xmlReader.Value
                                    If xmlReader.Name = "istSaniert" Then DEFAULT_Projekt.GebaeudeInfo.istSaniert = xmlReader.Value
                                    If xmlReader.Name = "JahrSaniert" Then DEFAULT_Projekt.GebaeudeInfo.JahrSaniert = xmlReader.Value
                                    If xmlReader.Name = "Restnutzung" Then DEFAULT_Projekt.GebaeudeInfo.Restnutzung = xmlReader.Value
                                    If xmlReader.Name = "SollTemperaturen" Then DEFAULT_Projekt.GebaeudeInfo.SollTemperaturen = xmlReader.Value
                                    If xmlReader.Name = "Lueftung" Then DEFAULT_Projekt.GebaeudeInfo.Lueftung = xmlReader.Value

                                End While

                            End If

                        ' DEFAULT_Projekt.Fassade is a single record here, unlike Projekt.Fassade,
                        ' which Projekt_einlesen grows as an array. The same Fassade case
                        ' therefore takes no index.
                        Case "Fassade"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()

                                    If xmlReader.Name = "Aussenlaermsituation" Then DEFAULT_Projekt.Fassade.Aussenlaermsituation = xmlReader.Value
                                    If xmlReader.Name = "Beurteilungspegel" Then DEFAULT_Projekt.Fassade.Beurteilungspegel = xmlReader.Value
                                    If xmlReader.Name = "Bezeichnung" Then DEFAULT_Projekt.Fassade.Bezeichnung = xmlReader.Value
                                    If xmlReader.Name = "Himmelsrichtung" Then DEFAULT_Projekt.Fassade.Himmelsrichtung = xmlReader.Value
                                    If xmlReader.Name = "Schalldaemmung" Then DEFAULT_Projekt.Fassade.Schalldaemmung = xmlReader.Value
                                    If xmlReader.Name = "Schienenverkehr" Then DEFAULT_Projekt.Fassade.Schienenverkehr = xmlReader.Value
                                    If xmlReader.Name = "Schienenverkehrssituation" Then DEFAULT_Projekt.Fassade.Schienenverkehrssituation = xmlReader.Value
                                    If xmlReader.Name = "Strahlungsaustausch" Then DEFAULT_Projekt.Fassade.Strahlungsaustausch = xmlReader.Value
                                    If xmlReader.Name = "Strassenverkehr" Then DEFAULT_Projekt.Fassade.Strassenverkehr = xmlReader.Value
                                    If xmlReader.Name = "Strassenverkehrssituation" Then DEFAULT_Projekt.Fassade.Strassenverkehrssituation = xmlReader.Value
                                    If xmlReader.Name = "StrassenVerkehrtsaufkommen" Then DEFAULT_Projekt.Fassade.StrassenVerkehrtsaufkommen = xmlReader.Value
                                    If xmlReader.Name = "Windexposition" Then DEFAULT_Projekt.Fassade.Windexposition = xmlReader.Value
                                End While

                            End If

                        ' The Fenster element has no case here because it carries no attributes in
                        ' UWin.DEF, so only its child sections need handling. Fensterinfo is
                        ' tested in a different order than it is written. Each attribute has its
                        ' own If, so order never matters, but a name must appear in both routines
                        ' for its value to round-trip.
                        Case "Fensterinfo"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()

                                    If xmlReader.Name = "Anzahl" Then DEFAULT_Projekt.Fenster.Fensterinfo.Anzahl = xmlReader.Value
                                    If xmlReader.Name = "Schallschutzfenster" Then DEFAULT_Projekt.Fenster.Fensterinfo.Schallschutzfenster = xmlReader.Value
                                    If xmlReader.Name = "BaujahrAbweichend" Then DEFAULT_Projekt.Fenster.Fensterinfo.BaujahrAbweichend = xmlReader.Value
                                    If xmlReader.Name = "Baujahr" Then DEFAULT_Projekt.Fenster.Fensterinfo.Baujahr = xmlReader.Value
                                    If xmlReader.Name = "Himmelsrichtung" Then DEFAULT_Projekt.Fenster.Fensterinfo.Himmelsrichtung = xmlReader.Value
                                    If xmlReader.Name = "lfdNr" Then DEFAULT_Projekt.Fenster.Fensterinfo.lfdNr = xmlReader.Value
                                    If xmlReader.Name = "Neigung" Then DEFAULT_Projekt.Fenster.Fensterinfo.Neigung = xmlReader.Value
                                    If xmlReader.Name = "Brandschutz" Then DEFAULT_Projekt.Fenster.Fensterinfo.Brandschutz = xmlReader.Value
                                    If xmlReader.Name = "Sicherheit" Then DEFAULT_Projekt.Fenster.Fensterinfo.Sicherheit = xmlReader.Value
                                    If xmlReader.Name = "OrientierungAbweichend" Then DEFAULT_Projekt.Fenster.Fensterinfo.OrientierungAbweichend = xmlReader.Value
                                    If xmlReader.Name = "Verschattung_Links" Then DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Links = xmlReader.Value
                                    If xmlReader.Name = "Verschattung_Oben" Then DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Oben = xmlReader.Value
                                    If xmlReader.Name = "Verschattung_Rechts" Then DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Rechts = xmlReader.Value
                                    If xmlReader.Name = "Verschattung_Vorne" Then DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Vorne = xmlReader.Value
                                End While

                            End If

                        Case "Rahmeninfo"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()

                                    If xmlReader.Name = "Blendrahmen" Then DEFAULT_Projekt.Fenster.Rahmeninfo.Blendrahmen = xmlReader.Value
                                    If xmlReader.Name = "Fluegelrahmen" Then DEFAULT_Projekt.Fenster.Rahmeninfo.Fluegelrahmen = xmlReader.Value
                                    If xmlReader.Name = "Rahmenluefter" Then DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenluefter = xmlReader.Value
                                    If xmlReader.Name = "Funktionsfugen" Then DEFAULT_Projekt.Fenster.Rahmeninfo.Funktionsfugen = xmlReader.Value
                                    If xmlReader.Name = "Rahmenart" Then DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenart = xmlReader.Value
                                    If xmlReader.Name = "Rahmenmaterial" Then DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenmaterial = xmlReader.Value
                                    If xmlReader.Name = "RahmenmaterialArt" Then DEFAULT_Projekt.Fenster.Rahmeninfo.RahmenmaterialArt = xmlReader.Value
                                End While

                            End If

                        ' These sixteen geometry attributes match the count Standard_speichern
                        ' writes. Missing ones keep the current default geometry.
                        Case "Rahmenanteil"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()
                                    If xmlReader.Name = "a" Then DEFAULT_Projekt.Fenster.Rahmenanteil.a = xmlReader.Value
                                    If xmlReader.Name = "b1" Then DEFAULT_Projekt.Fenster.Rahmenanteil.b1 = xmlReader.Value
                                    If xmlReader.Name = "b2" Then DEFAULT_Projekt.Fenster.Rahmenanteil.b2 = xmlReader.Value
                                    If xmlReader.Name = "Fenstertyp" Then DEFAULT_Projekt.Fenster.Rahmenanteil.Fenstertyp = xmlReader.Value
                                    If xmlReader.Name = "h1" Then DEFAULT_Projekt.Fenster.Rahmenanteil.h1 = xmlReader.Value
                                    If xmlReader.Name = "h2" Then DEFAULT_Projekt.Fenster.Rahmenanteil.h2 = xmlReader.Value
                                    If xmlReader.Name = "bRV_oben" Then DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_oben = xmlReader.Value
                                    If xmlReader.Name = "bRV_Seite_h1" Then DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_Seite_h1 = xmlReader.Value
                                    If xmlReader.Name = "bRV_Seite_h2" Then DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_Seite_h2 = xmlReader.Value
                                    If xmlReader.Name = "bRV_unten" Then DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_unten = xmlReader.Value
                                    If xmlReader.Name = "bRV_unter_h2" Then DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_unter_h2 = xmlReader.Value
                                    If xmlReader.Name = "RV_oben" Then DEFAULT_Projekt.Fenster.Rahmenanteil.RV_oben = xmlReader.Value
                                    If xmlReader.Name = "RV_Seite_h1" Then DEFAULT_Projekt.Fenster.Rahmenanteil.RV_Seite_h1 = xmlReader.Value
                                    If xmlReader.Name = "RV_Seite_h2" Then DEFAULT_Projekt.Fenster.Rahmenanteil.RV_Seite_h2 = xmlReader.Value
                                    If xmlReader.Name = "RV_unten" Then DEFAULT_Projekt.Fenster.Rahmenanteil.RV_unten = xmlReader.Value
                                    If xmlReader.Name = "RV_unter_h2" Then DEFAULT_Projekt.Fenster.Rahmenanteil.RV_unter_h2 = xmlReader.Value
                                End While

                            End If

                        ' SprossenArt and SprossenKreuz are read back into the nested Sprossen
                        ' record, which reverses the flattening done by the writer.
                        Case "Verglasungsinfo1"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()
                                    If xmlReader.Name = "Baujahr" Then DEFAULT_Projekt.Fenster.Verglasungsinfo1.Baujahr = xmlReader.Value
                                    If xmlReader.Name = "gleichFenster" Then DEFAULT_Projekt.Fenster.Verglasungsinfo1.gleichFenster = xmlReader.Value
                                    If xmlReader.Name = "RandverbundAbstand" Then DEFAULT_Projekt.Fenster.Verglasungsinfo1.RandverbundAbstand = xmlReader.Value
                                    If xmlReader.Name = "RandverbundThermisch" Then DEFAULT_Projekt.Fenster.Verglasungsinfo1.RandverbundThermisch = xmlReader.Value
                                    If xmlReader.Name = "Scheibenzwischenraeume" Then DEFAULT_Projekt.Fenster.Verglasungsinfo1.Scheibenzwischenraeume = xmlReader.Value
                                    If xmlReader.Name = "SprossenArt" Then DEFAULT_Projekt.Fenster.Verglasungsinfo1.Sprossen.SprossenArt = xmlReader.Value
                                    If xmlReader.Name = "SprossenKreuz" Then DEFAULT_Projekt.Fenster.Verglasungsinfo1.Sprossen.SprossenKreuz = xmlReader.Value
                                    If xmlReader.Name = "Verglasungsaufbau" Then DEFAULT_Projekt.Fenster.Verglasungsinfo1.Verglasungsaufbau = xmlReader.Value
                                    If xmlReader.Name = "Beschichtung" Then DEFAULT_Projekt.Fenster.Verglasungsinfo1.Beschichtung = xmlReader.Value
                                    If xmlReader.Name = "Messwert" Then DEFAULT_Projekt.Fenster.Verglasungsinfo1.Messwert = xmlReader.Value
                                    If xmlReader.Name = "UgWert_Berechnet" Then DEFAULT_Projekt.Fenster.Verglasungsinfo1.UgWert_Berechnet = xmlReader.Value
                                    If xmlReader.Name = "UgWert_Messwert" Then DEFAULT_Projekt.Fenster.Verglasungsinfo1.UgWert_Messwert = xmlReader.Value
                                    If xmlReader.Name = "Zustand_Beschlag" Then DEFAULT_Projekt.Fenster.Verglasungsinfo1.Zustand_Beschlag = xmlReader.Value
                                    If xmlReader.Name = "Zustand_Schaeden" Then DEFAULT_Projekt.Fenster.Verglasungsinfo1.Zustand_Schaeden = xmlReader.Value
                                    If xmlReader.Name = "Zustand_Gasfuellung" Then DEFAULT_Projekt.Fenster.Verglasungsinfo1.Zustand_Gasfuellung = xmlReader.Value
                                End While

                            End If

                        ' These are the four Einbauinfo attributes of the shorter section the
                        ' defaults file carries.
                        Case "Einbauinfo"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()

                                    If xmlReader.Name = "Einbausituation" Then DEFAULT_Projekt.Fenster.Einbauinfo.Einbausituation = xmlReader.Value
                                    If xmlReader.Name = "erschwerterAusbau" Then DEFAULT_Projekt.Fenster.Einbauinfo.erschwerterAusbau = xmlReader.Value
                                    If xmlReader.Name = "FugeAussen" Then DEFAULT_Projekt.Fenster.Einbauinfo.FugeAussen = xmlReader.Value
                                    If xmlReader.Name = "FugeInnen" Then DEFAULT_Projekt.Fenster.Einbauinfo.FugeInnen = xmlReader.Value
                                End While

                            End If

                        ' The case label Rollladenkasten equals one of its attribute names. The
                        ' case tests xmlReader.Name while the reader is still on the element, and
                        ' inside the loop the same name refers to the attribute the reader has
                        ' moved to.
                        Case "Rollladenkasten"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()

                                    If xmlReader.Name = "Rollladenkasten" Then DEFAULT_Projekt.Fenster.Rollladen.Rollladenkasten = xmlReader.Value
                                    If xmlReader.Name = "Hohe_AufsatzRK" Then DEFAULT_Projekt.Fenster.Rollladen.Hohe_AufsatzRK = xmlReader.Value
                                    If xmlReader.Name = "UWert_AufsatzRK" Then DEFAULT_Projekt.Fenster.Rollladen.UWert_AufsatzRK = xmlReader.Value
                                    If xmlReader.Name = "Behang_VorbauRK" Then DEFAULT_Projekt.Fenster.Rollladen.Vorbau_Behang = xmlReader.Value
                                    If xmlReader.Name = "Bedienung" Then DEFAULT_Projekt.Fenster.Rollladen.Bedienung = xmlReader.Value
                                End While
                            End If

                        ' In UWin.DEF the Referenz element belongs to the default window. Ref.DEF
                        ' also has a root named Referenz, but that file is read only by
                        ' Referenz_einlesen, which has no case for this name.
                        Case "Referenz"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()

                                    If xmlReader.Name = "F_Geometrie" Then DEFAULT_Projekt.Fenster.Austauschfenster.F_Geometrie = xmlReader.Value
                                    ' Only Fenstertyp is converted explicitly with CInt; the other
                                    ' values use the assignment's implicit conversion. CInt parses
                                    ' the text with the current culture and rounds to the nearest
                                    ' integer, with halves going to the even number. Where the
                                    ' period is the decimal separator, "3" gives 3 and "2.5" gives
                                    ' 2. An empty or non-numeric value raises
                                    ' InvalidCastException.
                                    If xmlReader.Name = "F_Rahmenanteil_Fenstertyp" Then DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.Fenstertyp = CInt(xmlReader.Value)
                                    If xmlReader.Name = "F_Rahmenanteil_a" Then DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.a = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_b1" Then DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.b1 = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_b2" Then DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.b2 = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_h1" Then DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.h1 = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_h2" Then DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.h2 = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_bRV_oben" Then DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_oben = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_bRV_unten" Then DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_unten = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_bRV_unter_h2" Then DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_unter_h2 = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_bRV_Seite_h1" Then DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_Seite_h1 = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_bRV_Seite_h2" Then DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_Seite_h2 = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_RV_oben" Then DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_oben = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_RV_unten" Then DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_unten = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_RV_unter_h2" Then DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_unter_h2 = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_RV_Seite_h1" Then DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_Seite_h1 = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_RV_Seite_h2" Then DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_Seite_h2 = xmlReader.Value

                                    If xmlReader.Name = "R_Sprossen_VonBestand" Then DEFAULT_Projekt.Fenster.Austauschfenster.R_Sprossen_VonBestand = xmlReader.Value

                                    ' The Sprossen values are matched with their R_Sprossen_
                                    ' prefix. Projekt_einlesen looks for the bare names
                                    ' SprossenArt and SprossenKreuz instead, so each loader
                                    ' understands only the spelling of its own writer.
                                    If xmlReader.Name = "R_Sprossen_SprossenArt" Then DEFAULT_Projekt.Fenster.Austauschfenster.R_Sprossen.SprossenArt = xmlReader.Value
                                    If xmlReader.Name = "R_Sprossen_SprossenKreuz" Then DEFAULT_Projekt.Fenster.Austauschfenster.R_Sprossen.SprossenKreuz = xmlReader.Value

                                    If xmlReader.Name = "RL_VonBestand" Then DEFAULT_Projekt.Fenster.Austauschfenster.RL_VonBestand = xmlReader.Value
                                    If xmlReader.Name = "RL_Typ" Then DEFAULT_Projekt.Fenster.Austauschfenster.RL_Typ = xmlReader.Value
                                    If xmlReader.Name = "RL_Durchgangskoeff" Then DEFAULT_Projekt.Fenster.Austauschfenster.RL_Durchgangskoeff = xmlReader.Value
                                    If xmlReader.Name = "RL_Hoehe" Then DEFAULT_Projekt.Fenster.Austauschfenster.RL_Hoehe = xmlReader.Value

                                    ' In this file Bezeichnung is the only reference-window
                                    ' attribute with the Referenzfenster_ prefix. The six values
                                    ' after it are matched without a prefix, exactly as
                                    ' Standard_speichern writes them.
                                    If xmlReader.Name = "Referenzfenster_Bezeichnung" Then DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.Bezeichnung = xmlReader.Value
                                    If xmlReader.Name = "P_Durchlasswiderstand" Then DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.P_Durchlasswiderstand = xmlReader.Value
                                    If xmlReader.Name = "R_Uf" Then DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.R_Uf = xmlReader.Value
                                    If xmlReader.Name = "R_Werkstoff" Then DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.R_Werkstoff = xmlReader.Value
                                    If xmlReader.Name = "V_g" Then DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.V_g = xmlReader.Value
                                    If xmlReader.Name = "V_Psi" Then DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.V_Psi = xmlReader.Value
                                    If xmlReader.Name = "V_Ug" Then DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.V_Ug = xmlReader.Value
                                End While
                            End If

                    End Select

            End Select

        End While

        ' Close releases UWin.DEF, so Standard_speichern can reopen the same path for writing.
        xmlReader.Close()

    End Sub

    ''' <summary>
    ''' Writes Projekt to a .UWin file. The layout is a Projekt root with the header sections, then
    ''' one Fassade per facade, each holding one Fenster per window with seven section elements.
    ''' Every exception is caught and reported in a message box, so a failed save is not taken for a
    ''' written file.
    ''' </summary>
    Public Sub Projekt_speichern(ByVal bXML As Boolean, Optional ByVal Pfad As String = "")
        Try

            ' The default target joins the project folder, a backslash, the project name and the
            ' extension .UWin. With folder X and name Haus the file is X\Haus.UWin.
            ' Projekt_einlesen builds the same path, so a project saved this way can be reopened
            ' without further input.
            Dim strPfadUndName As String = stProjekt_Pfad & "\" & stProjekt_Name & ".UWin"
            ' With bXML True, Pfad is used as the complete file path, extension included. If Pfad
            ' stays at its empty default, the writer constructor below throws, nothing is saved and
            ' the message at the end says so.
            If bXML = True Then strPfadUndName = Pfad

            ' Checking Count first keeps Controls(0) from being indexed on an empty panel, which
            ' would throw and end the save in the message at the end. Only the first child control
            ' is toggled, and it is visible again afterwards.
            If Form_Haupt.Panel_Anzeige.Controls.Count > 0 Then
                ' Schreibfelhler verursacht durch Textboxen.Clear()
                ' Daher hier einmal neu zeichnen
                Form_Haupt.Panel_Anzeige.Controls(0).Visible = False
                Form_Haupt.Panel_Anzeige.Controls(0).Visible = True
            End If


            Dim encoding As New System.Text.UnicodeEncoding
            ' Creating the writer creates or replaces the target file at once, before any data is
            ' written.
            Dim xmlWriter As New XmlTextWriter(strPfadUndName, encoding)


            xmlWriter.Formatting = Formatting.Indented
            xmlWriter.Indentation = 4

            xmlWriter.WriteStartDocument()


            '-------------------------------------------------------------------------------------
            xmlWriter.WriteStartElement("Projekt")
            '-------------------------------------------------------------------------------------
            xmlWriter.WriteAttributeString("Datum", Projekt.Datum)
            ' The two switches are stored as root attributes through the implicit conversion to
            ' String, which gives the text True or False for Boolean values. Projekt_einlesen
            ' converts them back and sets the matching controls on Form_Haupt from them.
            xmlWriter.WriteAttributeString("bMitLueftungswaermeverluste", Projekt.bMitLueftungswaermeverluste)
            xmlWriter.WriteAttributeString("bMitSolargewinne", Projekt.bMitSolargewinne)

            '-------------------------------------------------------------------------------------
            xmlWriter.WriteStartElement("FensterChecker")
            ' Projekt_einlesen reads these back by the same nine names that Standard_einlesen uses
            ' for UWin.DEF.
            xmlWriter.WriteAttributeString("EMail", Projekt.FensterChecker.EMail)
            xmlWriter.WriteAttributeString("Firma", Projekt.FensterChecker.Firma)
            xmlWriter.WriteAttributeString("Land", Projekt.FensterChecker.Land)
            xmlWriter.WriteAttributeString("Name", Projekt.FensterChecker.Name)
            xmlWriter.WriteAttributeString("Nr", Projekt.FensterChecker.Nr)
            xmlWriter.WriteAttributeString("Ort", Projekt.FensterChecker.Ort)
            xmlWriter.WriteAttributeString("PLZ", Projekt.FensterChecker.PLZ)
            xmlWriter.WriteAttributeString("Strasse", Projekt.FensterChecker.Strasse)
            xmlWriter.WriteAttributeString("Telefon", Projekt.FensterChecker.Telefon)
            xmlWriter.WriteEndElement()

            '-------------------------------------------------------------------------------------
            xmlWriter.WriteStartElement("Auftraggeber")
            ' Auftraggeber appears only in project files; the defaults file holds no such section.
            ' The element and one of its attributes share the name Auftraggeber.
            xmlWriter.WriteAttributeString("Anrede", Projekt.Auftraggeber.Anrede)
            xmlWriter.WriteAttributeString("Auftraggeber", Projekt.Auftraggeber.Auftraggeber)
            xmlWriter.WriteAttributeString("EMail", Projekt.Auftraggeber.EMail)
            xmlWriter.WriteAttributeString("Land", Projekt.Auftraggeber.Land)
            xmlWriter.WriteAttributeString("Nr", Projekt.Auftraggeber.Nr)
            xmlWriter.WriteAttributeString("Ort", Projekt.Auftraggeber.Ort)
            xmlWriter.WriteAttributeString("PLZ", Projekt.Auftraggeber.PLZ)
            xmlWriter.WriteAttributeString("Strasse", Projekt.Auftraggeber.Strasse)
            xmlWriter.WriteAttributeString("Telefon", Projekt.Auftraggeber.Telefon)
            xmlWriter.WriteAttributeString("Titel", Projekt.Auftraggeber.Titel)
            xmlWriter.WriteEndElement()

            xmlWriter.WriteStartElement("Objekt")
            ' Like Auftraggeber, Objekt exists only in project files. Projekt_einlesen reads its
            ' ten attributes back by name.
            xmlWriter.WriteAttributeString("Anrede", Projekt.Objekt.Anrede)
            xmlWriter.WriteAttributeString("EMail", Projekt.Objekt.EMail)
            xmlWriter.WriteAttributeString("Nr", Projekt.Objekt.Nr)
            xmlWriter.WriteAttributeString("Nutzer", Projekt.Objekt.Nutzer)
            xmlWriter.WriteAttributeString("Ort", Projekt.Objekt.Ort)
            xmlWriter.WriteAttributeString("PLZ", Projekt.Objekt.PLZ)
            xmlWriter.WriteAttributeString("Strasse", Projekt.Objekt.Strasse)
            xmlWriter.WriteAttributeString("Telefon", Projekt.Objekt.Telefon)
            xmlWriter.WriteAttributeString("Titel", Projekt.Objekt.Titel)
            xmlWriter.WriteAttributeString("Wohneinheit", Projekt.Objekt.Wohneinheit)
            xmlWriter.WriteEndElement()

            '-------------------------------------------------------------------------------------
            xmlWriter.WriteStartElement("Standort")
            ' Project Standort adds Hoch and Rechts to the twelve attributes of the defaults file,
            ' fourteen in all.
            xmlWriter.WriteAttributeString("Breitengrad", Projekt.Standort.Breitengrad)
            xmlWriter.WriteAttributeString("Bundesland", Projekt.Standort.Bundesland)
            xmlWriter.WriteAttributeString("Fluglaerm", Projekt.Standort.Fluglaerm)
            xmlWriter.WriteAttributeString("Hoch", Projekt.Standort.Hoch)
            xmlWriter.WriteAttributeString("HoeheNN", Projekt.Standort.HoeheNN)
            xmlWriter.WriteAttributeString("Jahresniederschlag", Projekt.Standort.Jahresniederschlag)
            xmlWriter.WriteAttributeString("Laengengrad", Projekt.Standort.Laengengrad)
            xmlWriter.WriteAttributeString("Radon", Projekt.Standort.Radon)
            xmlWriter.WriteAttributeString("Rechts", Projekt.Standort.Rechts)
            xmlWriter.WriteAttributeString("Schlagregen_Gruppe", Projekt.Standort.Schlagregen_Gruppe)
            xmlWriter.WriteAttributeString("SommerKlimaregion", Projekt.Standort.SommerKlimaregion)
            xmlWriter.WriteAttributeString("strTRY", Projekt.Standort.strTRY)
            xmlWriter.WriteAttributeString("Windgeschwindigkeit", Projekt.Standort.Windgeschwindigkeit)
            xmlWriter.WriteAttributeString("Windzone", Projekt.Standort.Windzone)
            xmlWriter.WriteEndElement()

            '-------------------------------------------------------------------------------------
            xmlWriter.WriteStartElement("Gebäudeinfo")
            ' These are the same eleven Gebäudeinfo attributes as in the defaults file.
            ' Gebaeudetyp and GebNutzung are written in swapped order, which the name-based loader
            ' does not notice.
            xmlWriter.WriteAttributeString("Baujahr", Projekt.GebaeudeInfo.Baujahr)
            xmlWriter.WriteAttributeString("Gebäudehöhe", Projekt.GebaeudeInfo.Gebaeudehoehe)
            xmlWriter.WriteAttributeString("Gebaeudetyp", Projekt.GebaeudeInfo.Gebaeudetyp)
            xmlWriter.WriteAttributeString("GebNutzung", Projekt.GebaeudeInfo.GebNutzung)
            xmlWriter.WriteAttributeString("Heizsystem", Projekt.GebaeudeInfo.Heizsystem)
            xmlWriter.WriteAttributeString("Geschosszahl", Projekt.GebaeudeInfo.Geschosszahl)
            xmlWriter.WriteAttributeString("istSaniert", Projekt.GebaeudeInfo.istSaniert)
            xmlWriter.WriteAttributeString("JahrSaniert", Projekt.GebaeudeInfo.JahrSaniert)
            xmlWriter.WriteAttributeString("Restnutzung", Projekt.GebaeudeInfo.Restnutzung)
            xmlWriter.WriteAttributeString("SollTemperaturen", Projekt.GebaeudeInfo.SollTemperaturen)
            xmlWriter.WriteAttributeString("Lueftung", Projekt.GebaeudeInfo.Lueftung)
            xmlWriter.WriteEndElement()

            ' Without a facade array, the root holds only the header sections. Projekt_einlesen
            ' then never resizes Projekt.Fassade, because it grows that array only when it reads a
            ' Fassade element.
            If Not IsNothing(Projekt.Fassade) Then

                ' Facades are written in array order, and Projekt_einlesen rebuilds them in file
                ' order, so their indices survive a save and load. Each Fassade stays open until
                ' its windows are written, which places the windows inside it.
                For f = 0 To Projekt.Fassade.Length - 1
                    '[1].......................................................................................
                    xmlWriter.WriteStartElement("Fassade")
                    ' All twelve facade attributes are written on every Fassade, so AttributeCount
                    ' is above zero when the file is read. Projekt_einlesen allocates the facade
                    ' slot only in that case, and the windows read afterwards index that slot.
                    xmlWriter.WriteAttributeString("Aussenlaermsituation", Projekt.Fassade(f).Aussenlaermsituation)
                    xmlWriter.WriteAttributeString("Beurteilungspegel", Projekt.Fassade(f).Beurteilungspegel)
                    xmlWriter.WriteAttributeString("Bezeichnung", Projekt.Fassade(f).Bezeichnung)
                    xmlWriter.WriteAttributeString("Himmelsrichtung", Projekt.Fassade(f).Himmelsrichtung)
                    xmlWriter.WriteAttributeString("Schalldaemmung", Projekt.Fassade(f).Schalldaemmung)
                    xmlWriter.WriteAttributeString("Schienenverkehr", Projekt.Fassade(f).Schienenverkehr)
                    xmlWriter.WriteAttributeString("Schienenverkehrssituation", Projekt.Fassade(f).Schienenverkehrssituation)
                    xmlWriter.WriteAttributeString("Strahlungsaustausch", Projekt.Fassade(f).Strahlungsaustausch)
                    xmlWriter.WriteAttributeString("Strassenverkehr", Projekt.Fassade(f).Strassenverkehr)
                    xmlWriter.WriteAttributeString("Strassenverkehrssituation", Projekt.Fassade(f).Strassenverkehrssituation)
                    xmlWriter.WriteAttributeString("StrassenVerkehrtsaufkommen", Projekt.Fassade(f).StrassenVerkehrtsaufkommen)
                    xmlWriter.WriteAttributeString("Windexposition", Projekt.Fassade(f).Windexposition)
                    '[2]..............................................................................

                    If Not IsNothing(Projekt.Fassade(f).Fenster) Then

                        ' Windows are written in array order inside their facade. A facade whose
                        ' Fenster array is Nothing is written with no Fenster children.
                        For fd = 0 To Projekt.Fassade(f).Fenster.Length - 1

                            ' The Fenster element carries no attributes. Its start tag alone tells
                            ' Projekt_einlesen to add a window slot, and the seven sections that
                            ' follow are assigned to that slot. The sections must therefore stay
                            ' after this start tag and before the next Fenster or Fassade.
                            xmlWriter.WriteStartElement("Fenster")
                            '[3].......................................................................................

                            xmlWriter.WriteStartElement("Fensterinfo")
                            xmlWriter.WriteAttributeString("Anzahl", Projekt.Fassade(f).Fenster(fd).Fensterinfo.Anzahl)
                            xmlWriter.WriteAttributeString("lfdNr", Projekt.Fassade(f).Fenster(fd).Fensterinfo.lfdNr)
                            ' Kommentar is stored only in project files. The writer escapes
                            ' quotes, ampersands and angle brackets in attribute values, so such
                            ' characters in the text survive a save and load.
                            xmlWriter.WriteAttributeString("Kommentar", Projekt.Fassade(f).Fenster(fd).Fensterinfo.Kommentar)
                            xmlWriter.WriteAttributeString("Neigung", Projekt.Fassade(f).Fenster(fd).Fensterinfo.Neigung)
                            xmlWriter.WriteAttributeString("Brandschutz", Projekt.Fassade(f).Fenster(fd).Fensterinfo.Brandschutz)
                            xmlWriter.WriteAttributeString("Sicherheit", Projekt.Fassade(f).Fenster(fd).Fensterinfo.Sicherheit)
                            xmlWriter.WriteAttributeString("Schallschutzfenster", Projekt.Fassade(f).Fenster(fd).Fensterinfo.Schallschutzfenster)
                            xmlWriter.WriteAttributeString("BaujahrAbweichend", Projekt.Fassade(f).Fenster(fd).Fensterinfo.BaujahrAbweichend)
                            xmlWriter.WriteAttributeString("Baujahr", Projekt.Fassade(f).Fenster(fd).Fensterinfo.Baujahr)
                            xmlWriter.WriteAttributeString("OrientierungAbweichend", Projekt.Fassade(f).Fenster(fd).Fensterinfo.OrientierungAbweichend)
                            xmlWriter.WriteAttributeString("Himmelsrichtung", Projekt.Fassade(f).Fenster(fd).Fensterinfo.Himmelsrichtung)
                            xmlWriter.WriteAttributeString("Verschattung_Oben", Projekt.Fassade(f).Fenster(fd).Fensterinfo.Verschattung_Oben)
                            xmlWriter.WriteAttributeString("Verschattung_Links", Projekt.Fassade(f).Fenster(fd).Fensterinfo.Verschattung_Links)
                            xmlWriter.WriteAttributeString("Verschattung_Rechts", Projekt.Fassade(f).Fenster(fd).Fensterinfo.Verschattung_Rechts)
                            xmlWriter.WriteAttributeString("Verschattung_Vorne", Projekt.Fassade(f).Fenster(fd).Fensterinfo.Verschattung_Vorne)
                            xmlWriter.WriteEndElement()

                            '[3].......................................................................................
                            xmlWriter.WriteStartElement("Rahmeninfo")
                            ' Rahmeninfo has the same seven attributes as in the defaults file,
                            ' and Projekt_einlesen maps them to the current window.
                            xmlWriter.WriteAttributeString("Blendrahmen", Projekt.Fassade(f).Fenster(fd).Rahmeninfo.Blendrahmen)
                            xmlWriter.WriteAttributeString("Fluegelrahmen", Projekt.Fassade(f).Fenster(fd).Rahmeninfo.Fluegelrahmen)
                            xmlWriter.WriteAttributeString("Rahmenart", Projekt.Fassade(f).Fenster(fd).Rahmeninfo.Rahmenart)
                            xmlWriter.WriteAttributeString("Rahmenmaterial", Projekt.Fassade(f).Fenster(fd).Rahmeninfo.Rahmenmaterial)
                            xmlWriter.WriteAttributeString("RahmenmaterialArt", Projekt.Fassade(f).Fenster(fd).Rahmeninfo.RahmenmaterialArt)
                            xmlWriter.WriteAttributeString("Rahmenluefter", Projekt.Fassade(f).Fenster(fd).Rahmeninfo.Rahmenluefter)
                            xmlWriter.WriteAttributeString("Funktionsfugen", Projekt.Fassade(f).Fenster(fd).Rahmeninfo.Funktionsfugen)
                            xmlWriter.WriteEndElement()
                            '[3].......................................................................................
                            xmlWriter.WriteStartElement("Rahmenanteil")
                            ' The geometry attributes are named like their fields.
                            ' Projekt_einlesen reads this Fenstertyp through implicit conversion,
                            ' whereas the F_Rahmenanteil_Fenstertyp attribute of the Referenz
                            ' element goes through CInt.
                            xmlWriter.WriteAttributeString("Fenstertyp", Projekt.Fassade(f).Fenster(fd).Rahmenanteil.Fenstertyp)
                            xmlWriter.WriteAttributeString("h1", Projekt.Fassade(f).Fenster(fd).Rahmenanteil.h1)
                            xmlWriter.WriteAttributeString("h2", Projekt.Fassade(f).Fenster(fd).Rahmenanteil.h2)
                            xmlWriter.WriteAttributeString("b1", Projekt.Fassade(f).Fenster(fd).Rahmenanteil.b1)
                            xmlWriter.WriteAttributeString("b2", Projekt.Fassade(f).Fenster(fd).Rahmenanteil.b2)
                            xmlWriter.WriteAttributeString("a", Projekt.Fassade(f).Fenster(fd).Rahmenanteil.a)
                            xmlWriter.WriteAttributeString("bRV_oben", Projekt.Fassade(f).Fenster(fd).Rahmenanteil.bRV_oben)
                            xmlWriter.WriteAttributeString("bRV_Seite_h1", Projekt.Fassade(f).Fenster(fd).Rahmenanteil.bRV_Seite_h1)
                            xmlWriter.WriteAttributeString("bRV_Seite_h2", Projekt.Fassade(f).Fenster(fd).Rahmenanteil.bRV_Seite_h2)
                            xmlWriter.WriteAttributeString("bRV_unten", Projekt.Fassade(f).Fenster(fd).Rahmenanteil.bRV_unten)
                            xmlWriter.WriteAttributeString("bRV_unter_h2", Projekt.Fassade(f).Fenster(fd).Rahmenanteil.bRV_unter_h2)
                            xmlWriter.WriteAttributeString("RV_oben", Projekt.Fassade(f).Fenster(fd).Rahmenanteil.RV_oben)
                            xmlWriter.WriteAttributeString("RV_Seite_h1", Projekt.Fassade(f).Fenster(fd).Rahmenanteil.RV_Seite_h1)
                            xmlWriter.WriteAttributeString("RV_Seite_h2", Projekt.Fassade(f).Fenster(fd).Rahmenanteil.RV_Seite_h2)
                            xmlWriter.WriteAttributeString("RV_unten", Projekt.Fassade(f).Fenster(fd).Rahmenanteil.RV_unten)
                            xmlWriter.WriteAttributeString("RV_unter_h2", Projekt.Fassade(f).Fenster(fd).Rahmenanteil.RV_unter_h2)
                            xmlWriter.WriteEndElement()
                            '[3].......................................................................................
                            xmlWriter.WriteStartElement("Verglasungsinfo1")
                            ' These are fifteen glazing attributes, with the Sprossen record
                            ' flattened into SprossenArt and SprossenKreuz. On this element those
                            ' two names map back to Verglasungsinfo1.Sprossen.
                            xmlWriter.WriteAttributeString("Baujahr", Projekt.Fassade(f).Fenster(fd).Verglasungsinfo1.Baujahr)
                            xmlWriter.WriteAttributeString("gleichFenster", Projekt.Fassade(f).Fenster(fd).Verglasungsinfo1.gleichFenster)
                            xmlWriter.WriteAttributeString("Verglasungsaufbau", Projekt.Fassade(f).Fenster(fd).Verglasungsinfo1.Verglasungsaufbau)
                            xmlWriter.WriteAttributeString("SprossenArt", Projekt.Fassade(f).Fenster(fd).Verglasungsinfo1.Sprossen.SprossenArt)
                            xmlWriter.WriteAttributeString("SprossenKreuz", Projekt.Fassade(f).Fenster(fd).Verglasungsinfo1.Sprossen.SprossenKreuz)
                            xmlWriter.WriteAttributeString("RandverbundAbstand", Projekt.Fassade(f).Fenster(fd).Verglasungsinfo1.RandverbundAbstand)
                            xmlWriter.WriteAttributeString("RandverbundThermisch", Projekt.Fassade(f).Fenster(fd).Verglasungsinfo1.RandverbundThermisch)
                            xmlWriter.WriteAttributeString("Scheibenzwischenraeume", Projekt.Fassade(f).Fenster(fd).Verglasungsinfo1.Scheibenzwischenraeume)
                            xmlWriter.WriteAttributeString("Beschichtung", Projekt.Fassade(f).Fenster(fd).Verglasungsinfo1.Beschichtung)
                            xmlWriter.WriteAttributeString("Zustand_Beschlag", Projekt.Fassade(f).Fenster(fd).Verglasungsinfo1.Zustand_Beschlag)
                            xmlWriter.WriteAttributeString("Zustand_Schaeden", Projekt.Fassade(f).Fenster(fd).Verglasungsinfo1.Zustand_Schaeden)
                            xmlWriter.WriteAttributeString("Zustand_Gasfuellung", Projekt.Fassade(f).Fenster(fd).Verglasungsinfo1.Zustand_Gasfuellung)
                            xmlWriter.WriteAttributeString("Messwert", Projekt.Fassade(f).Fenster(fd).Verglasungsinfo1.Messwert)
                            xmlWriter.WriteAttributeString("UgWert_Berechnet", Projekt.Fassade(f).Fenster(fd).Verglasungsinfo1.UgWert_Berechnet)
                            xmlWriter.WriteAttributeString("UgWert_Messwert", Projekt.Fassade(f).Fenster(fd).Verglasungsinfo1.UgWert_Messwert)
                            xmlWriter.WriteEndElement()

                            '[3].......................................................................................
                            xmlWriter.WriteStartElement("Einbauinfo")
                            ' Project files store nine Einbauinfo attributes. The last five exist
                            ' only here and not in UWin.DEF.
                            xmlWriter.WriteAttributeString("FugeInnen", Projekt.Fassade(f).Fenster(fd).Einbauinfo.FugeInnen)
                            xmlWriter.WriteAttributeString("FugeAussen", Projekt.Fassade(f).Fenster(fd).Einbauinfo.FugeAussen)
                            xmlWriter.WriteAttributeString("Einbausituation", Projekt.Fassade(f).Fenster(fd).Einbauinfo.Einbausituation)
                            xmlWriter.WriteAttributeString("erschwerterAusbau", Projekt.Fassade(f).Fenster(fd).Einbauinfo.erschwerterAusbau)
                            xmlWriter.WriteAttributeString("Fenstertuer_Sonstiges", Projekt.Fassade(f).Fenster(fd).Einbauinfo.Fenstertuer_Sonstiges)
                            xmlWriter.WriteAttributeString("Ausbau_erschwert", Projekt.Fassade(f).Fenster(fd).Einbauinfo.Ausbau_erschwert)
                            xmlWriter.WriteAttributeString("Ausbau_Schadstoffe", Projekt.Fassade(f).Fenster(fd).Einbauinfo.Ausbau_Schadstoffe)
                            xmlWriter.WriteAttributeString("BodengleicheSchwelle", Projekt.Fassade(f).Fenster(fd).Einbauinfo.BodengleicheSchwelle)
                            xmlWriter.WriteAttributeString("Sonstiges", Projekt.Fassade(f).Fenster(fd).Einbauinfo.Sonstiges)
                            xmlWriter.WriteEndElement()

                            '[3].......................................................................................
                            xmlWriter.WriteStartElement("Rollladenkasten")
                            ' These are the same five Rollladenkasten attributes as in the
                            ' defaults, including the name Behang_VorbauRK for the Vorbau_Behang
                            ' field.
                            xmlWriter.WriteAttributeString("Rollladenkasten", Projekt.Fassade(f).Fenster(fd).Rollladen.Rollladenkasten)
                            xmlWriter.WriteAttributeString("Hohe_AufsatzRK", Projekt.Fassade(f).Fenster(fd).Rollladen.Hohe_AufsatzRK)
                            xmlWriter.WriteAttributeString("UWert_AufsatzRK", Projekt.Fassade(f).Fenster(fd).Rollladen.UWert_AufsatzRK)
                            xmlWriter.WriteAttributeString("Behang_VorbauRK", Projekt.Fassade(f).Fenster(fd).Rollladen.Vorbau_Behang)
                            xmlWriter.WriteAttributeString("Bedienung", Projekt.Fassade(f).Fenster(fd).Rollladen.Bedienung)
                            xmlWriter.WriteEndElement()

                            '[3].......................................................................................
                            xmlWriter.WriteStartElement("Referenz")

                            ' The Austauschfenster record is flattened into one element of
                            ' thirty-one attributes. Their order differs from UWin.DEF, which the
                            ' loader does not care about, but the spellings differ too: the
                            ' Sprossen values are unprefixed and every reference-window value has
                            ' the Referenzfenster_ prefix.
                            xmlWriter.WriteAttributeString("F_Geometrie", Projekt.Fassade(f).Fenster(fd).Austauschfenster.F_Geometrie)
                            xmlWriter.WriteAttributeString("F_Rahmenanteil_Fenstertyp", Projekt.Fassade(f).Fenster(fd).Austauschfenster.F_Rahmenanteil.Fenstertyp)
                            xmlWriter.WriteAttributeString("F_Rahmenanteil_a", Projekt.Fassade(f).Fenster(fd).Austauschfenster.F_Rahmenanteil.a)
                            xmlWriter.WriteAttributeString("F_Rahmenanteil_b1", Projekt.Fassade(f).Fenster(fd).Austauschfenster.F_Rahmenanteil.b1)
                            xmlWriter.WriteAttributeString("F_Rahmenanteil_b2", Projekt.Fassade(f).Fenster(fd).Austauschfenster.F_Rahmenanteil.b2)
                            xmlWriter.WriteAttributeString("F_Rahmenanteil_h1", Projekt.Fassade(f).Fenster(fd).Austauschfenster.F_Rahmenanteil.h1)
                            xmlWriter.WriteAttributeString("F_Rahmenanteil_h2", Projekt.Fassade(f).Fenster(fd).Austauschfenster.F_Rahmenanteil.h2)
                            xmlWriter.WriteAttributeString("F_Rahmenanteil_RV_oben", Projekt.Fassade(f).Fenster(fd).Austauschfenster.F_Rahmenanteil.RV_oben)
                            xmlWriter.WriteAttributeString("F_Rahmenanteil_RV_Seite_h1", Projekt.Fassade(f).Fenster(fd).Austauschfenster.F_Rahmenanteil.RV_Seite_h1)
                            xmlWriter.WriteAttributeString("F_Rahmenanteil_RV_Seite_h2", Projekt.Fassade(f).Fenster(fd).Austauschfenster.F_Rahmenanteil.RV_Seite_h2)
                            xmlWriter.WriteAttributeString("F_Rahmenanteil_RV_unten", Projekt.Fassade(f).Fenster(fd).Austauschfenster.F_Rahmenanteil.RV_unten)
                            xmlWriter.WriteAttributeString("F_Rahmenanteil_RV_unter_h2", Projekt.Fassade(f).Fenster(fd).Austauschfenster.F_Rahmenanteil.RV_unter_h2)
                            xmlWriter.WriteAttributeString("F_Rahmenanteil_bRV_oben", Projekt.Fassade(f).Fenster(fd).Austauschfenster.F_Rahmenanteil.bRV_oben)
                            xmlWriter.WriteAttributeString("F_Rahmenanteil_bRV_Seite_h1", Projekt.Fassade(f).Fenster(fd).Austauschfenster.F_Rahmenanteil.bRV_Seite_h1)
                            xmlWriter.WriteAttributeString("F_Rahmenanteil_bRV_Seite_h2", Projekt.Fassade(f).Fenster(fd).Austauschfenster.F_Rahmenanteil.bRV_Seite_h2)
                            xmlWriter.WriteAttributeString("F_Rahmenanteil_bRV_unten", Projekt.Fassade(f).Fenster(fd).Austauschfenster.F_Rahmenanteil.bRV_unten)
                            xmlWriter.WriteAttributeString("F_Rahmenanteil_bRV_unter_h2", Projekt.Fassade(f).Fenster(fd).Austauschfenster.F_Rahmenanteil.bRV_unter_h2)

                            ' Unlike UWin.DEF, the Sprossen values are written here as plain
                            ' SprossenArt and SprossenKreuz, the same names used on
                            ' Verglasungsinfo1.
                            xmlWriter.WriteAttributeString("SprossenArt", Projekt.Fassade(f).Fenster(fd).Austauschfenster.R_Sprossen.SprossenArt)
                            xmlWriter.WriteAttributeString("SprossenKreuz", Projekt.Fassade(f).Fenster(fd).Austauschfenster.R_Sprossen.SprossenKreuz)
                            xmlWriter.WriteAttributeString("R_Sprossen_VonBestand", Projekt.Fassade(f).Fenster(fd).Austauschfenster.R_Sprossen_VonBestand)

                            xmlWriter.WriteAttributeString("RL_Durchgangskoeff", Projekt.Fassade(f).Fenster(fd).Austauschfenster.RL_Durchgangskoeff)
                            xmlWriter.WriteAttributeString("RL_Hoehe", Projekt.Fassade(f).Fenster(fd).Austauschfenster.RL_Hoehe)
                            xmlWriter.WriteAttributeString("RL_Typ", Projekt.Fassade(f).Fenster(fd).Austauschfenster.RL_Typ)
                            xmlWriter.WriteAttributeString("RL_VonBestand", Projekt.Fassade(f).Fenster(fd).Austauschfenster.RL_VonBestand)

                            ' In project files all seven reference-window values carry the
                            ' Referenzfenster_ prefix, while UWin.DEF prefixes only the name.
                            ' Projekt_einlesen tests these prefixed names, so the two loaders
                            ' cannot exchange these values.
                            xmlWriter.WriteAttributeString("Referenzfenster_Bezeichnung", Projekt.Fassade(f).Fenster(fd).Austauschfenster.Referenzfenster.Bezeichnung)
                            xmlWriter.WriteAttributeString("Referenzfenster_R_Uf", Projekt.Fassade(f).Fenster(fd).Austauschfenster.Referenzfenster.R_Uf)
                            xmlWriter.WriteAttributeString("Referenzfenster_R_Werkstoff", Projekt.Fassade(f).Fenster(fd).Austauschfenster.Referenzfenster.R_Werkstoff)
                            xmlWriter.WriteAttributeString("Referenzfenster_P_Durchlasswiderstand", Projekt.Fassade(f).Fenster(fd).Austauschfenster.Referenzfenster.P_Durchlasswiderstand)
                            xmlWriter.WriteAttributeString("Referenzfenster_V_Psi", Projekt.Fassade(f).Fenster(fd).Austauschfenster.Referenzfenster.V_Psi)
                            xmlWriter.WriteAttributeString("Referenzfenster_V_g", Projekt.Fassade(f).Fenster(fd).Austauschfenster.Referenzfenster.V_g)
                            xmlWriter.WriteAttributeString("Referenzfenster_V_Ug", Projekt.Fassade(f).Fenster(fd).Austauschfenster.Referenzfenster.V_Ug)
                            xmlWriter.WriteEndElement()

                            '[3].......................................................................................
                            xmlWriter.WriteEndElement()

                        Next 'fd


                    End If 'If Not IsNothing(Projekt.Fassade(f).Fenster) Then


                    ' The Fassade is closed only after all its windows, which keeps each window
                    ' inside the facade it belongs to. Projekt_einlesen relies on this order, not
                    ' on the nesting itself.
                    xmlWriter.WriteEndElement()
                    '[1].......................................................................................
                Next 'f


            End If 'If Not IsNothing(Projekt.Fassade) Then

            ' This closes the Projekt root after the last facade.
            xmlWriter.WriteEndElement()

            ' Close flushes and releases the file. With bXML False, this is the file name
            ' Projekt_einlesen opens.
            xmlWriter.Close()

        Catch ex As Exception
            ' Failure is reported only through this message. Projekt and the form stay as they
            ' were, and bStatus_Projekt is not touched.
            MsgBox("Das Projekt konnte nicht gespeichert werden." & vbCrLf & ex.Message, MsgBoxStyle.OkOnly, "Projekt")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the .UWin file named by stProjekt_Pfad and stProjekt_Name into Projekt, sets the
    ''' paired controls on Form_Haupt and marks the project as loaded. Header sections are copied by
    ''' element name. Fassade and Fenster start tags grow the facade and window arrays, and the
    ''' seven window sections fill the latest window of the latest facade. Projekt is not cleared
    ''' first, so a field with no attribute keeps its earlier value. No exception is caught here,
    ''' and bStatus_Projekt is set only after a complete read.
    ''' </summary>
    Public Sub Projekt_einlesen()

        Dim xmlReader As XmlReader

        ' This path ignores any Pfad passed to Projekt_speichern with bXML set. Only a file at the
        ' folder and name held in the globals is read.
        xmlReader = New XmlTextReader(stProjekt_Pfad & "\" & stProjekt_Name & ".UWin")
        DirectCast(xmlReader, XmlTextReader).XmlResolver = Nothing
        ' fd is the index of the current window inside the current facade. It is reset to -1 at
        ' every Fassade, so the first Fenster becomes 0.
        Dim fd As Integer = 0
        ' f counts the Fassade elements read so far, so the current facade is f - 1. Example:
        ' after the second Fassade start tag f is 2, and window sections go to Projekt.Fassade(1).
        Dim f As Integer = 0
        '----------------------------------------------------------------------------
        While xmlReader.Read()

            Select Case xmlReader.NodeType
                Case XmlNodeType.Element
                    Select Case xmlReader.Name

                        Case "Projekt"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()


                                    If xmlReader.Name = "Datum" Then Projekt.Datum = xmlReader.Value
                                    ' The flags are assigned from the text Projekt_speichern
                                    ' wrote. For Boolean fields the texts True and False convert
                                    ' back, and text that does not convert raises
                                    ' InvalidCastException.
                                    If xmlReader.Name = "bMitLueftungswaermeverluste" Then Projekt.bMitLueftungswaermeverluste = xmlReader.Value
                                    If xmlReader.Name = "bMitSolargewinne" Then Projekt.bMitSolargewinne = xmlReader.Value

                                End While

                            End If

                        ' FensterChecker and the other header sections map attributes to fields of
                        ' one record and do not depend on the facade and window counters.
                        Case "FensterChecker"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()

                                    If xmlReader.Name = "EMail" Then Projekt.FensterChecker.EMail = xmlReader.Value
                                    If xmlReader.Name = "Firma" Then Projekt.FensterChecker.Firma = xmlReader.Value
                                    If xmlReader.Name = "Land" Then Projekt.FensterChecker.Land = xmlReader.Value
                                    If xmlReader.Name = "Name" Then Projekt.FensterChecker.Name = xmlReader.Value
                                    If xmlReader.Name = "Nr" Then Projekt.FensterChecker.Nr = xmlReader.Value
                                    If xmlReader.Name = "Ort" Then Projekt.FensterChecker.Ort = xmlReader.Value
                                    If xmlReader.Name = "PLZ" Then Projekt.FensterChecker.PLZ = xmlReader.Value
                                    If xmlReader.Name = "Strasse" Then Projekt.FensterChecker.Strasse = xmlReader.Value
                                    If xmlReader.Name = "Telefon" Then Projekt.FensterChecker.Telefon = xmlReader.Value

                                End While

                            End If

                        Case "Auftraggeber"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()

                                    If xmlReader.Name = "Anrede" Then Projekt.Auftraggeber.Anrede = xmlReader.Value
                                    ' This test sees the attribute named Auftraggeber. The outer
                                    ' case matched the element of the same name before the loop
                                    ' moved onto attributes.
                                    If xmlReader.Name = "Auftraggeber" Then Projekt.Auftraggeber.Auftraggeber = xmlReader.Value
                                    If xmlReader.Name = "EMail" Then Projekt.Auftraggeber.EMail = xmlReader.Value
                                    If xmlReader.Name = "Land" Then Projekt.Auftraggeber.Land = xmlReader.Value
                                    If xmlReader.Name = "Nr" Then Projekt.Auftraggeber.Nr = xmlReader.Value
                                    If xmlReader.Name = "Ort" Then Projekt.Auftraggeber.Ort = xmlReader.Value
                                    If xmlReader.Name = "PLZ" Then Projekt.Auftraggeber.PLZ = xmlReader.Value
                                    If xmlReader.Name = "Strasse" Then Projekt.Auftraggeber.Strasse = xmlReader.Value
                                    If xmlReader.Name = "Telefon" Then Projekt.Auftraggeber.Telefon = xmlReader.Value
                                    If xmlReader.Name = "Titel" Then Projekt.Auftraggeber.Titel = xmlReader.Value

                                End While

                            End If

                        Case "Objekt"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()

                                    If xmlReader.Name = "Anrede" Then Projekt.Objekt.Anrede = xmlReader.Value
                                    If xmlReader.Name = "EMail" Then Projekt.Objekt.EMail = xmlReader.Value
                                    If xmlReader.Name = "Nr" Then Projekt.Objekt.Nr = xmlReader.Value
                                    If xmlReader.Name = "Nutzer" Then Projekt.Objekt.Nutzer = xmlReader.Value
                                    If xmlReader.Name = "Ort" Then Projekt.Objekt.Ort = xmlReader.Value
                                    If xmlReader.Name = "PLZ" Then Projekt.Objekt.PLZ = xmlReader.Value
                                    If xmlReader.Name = "Strasse" Then Projekt.Objekt.Strasse = xmlReader.Value
                                    If xmlReader.Name = "Telefon" Then Projekt.Objekt.Telefon = xmlReader.Value
                                    If xmlReader.Name = "Titel" Then Projekt.Objekt.Titel = xmlReader.Value
                                    If xmlReader.Name = "Wohneinheit" Then Projekt.Objekt.Wohneinheit = xmlReader.Value

                                End While

                            End If


                        Case "Standort"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()

                                    If xmlReader.Name = "Breitengrad" Then Projekt.Standort.Breitengrad = xmlReader.Value
                                    If xmlReader.Name = "Bundesland" Then Projekt.Standort.Bundesland = xmlReader.Value
                                    If xmlReader.Name = "Fluglaerm" Then Projekt.Standort.Fluglaerm = xmlReader.Value
                                    If xmlReader.Name = "Hoch" Then Projekt.Standort.Hoch = xmlReader.Value
                                    If xmlReader.Name = "HoeheNN" Then Projekt.Standort.HoeheNN = xmlReader.Value
                                    If xmlReader.Name = "Jahresniederschlag" Then Projekt.Standort.Jahresniederschlag = xmlReader.Value
                                    If xmlReader.Name = "Laengengrad" Then Projekt.Standort.Laengengrad = xmlReader.Value
                                    If xmlReader.Name = "Radon" Then Projekt.Standort.Radon = xmlReader.Value
                                    If xmlReader.Name = "Rechts" Then Projekt.Standort.Rechts = xmlReader.Value
                                    If xmlReader.Name = "Schlagregen_Gruppe" Then Projekt.Standort.Schlagregen_Gruppe = xmlReader.Value
                                    If xmlReader.Name = "SommerKlimaregion" Then Projekt.Standort.SommerKlimaregion = xmlReader.Value
                                    If xmlReader.Name = "strTRY" Then Projekt.Standort.strTRY = xmlReader.Value
                                    If xmlReader.Name = "Windgeschwindigkeit" Then Projekt.Standort.Windgeschwindigkeit = xmlReader.Value
                                    If xmlReader.Name = "Windzone" Then Projekt.Standort.Windzone = xmlReader.Value
                                End While
                            End If

                        Case "Gebäudeinfo"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()

                                    If xmlReader.Name = "Baujahr" Then Projekt.GebaeudeInfo.Baujahr = xmlReader.Value
                                    If xmlReader.Name = "Gebäudehöhe" Then Projekt.GebaeudeInfo.Gebaeudehoehe = xmlReader.Value
                                    If xmlReader.Name = "GebNutzung" Then Projekt.GebaeudeInfo.GebNutzung = xmlReader.Value
                                    If xmlReader.Name = "Gebaeudetyp" Then Projekt.GebaeudeInfo.Gebaeudetyp = xmlReader.Value
                                    If xmlReader.Name = "Heizsystem" Then Projekt.GebaeudeInfo.Heizsystem = xmlReader.Value
                                    If xmlReader.Name = "Geschosszahl" Then Projekt.GebaeudeInfo.Geschosszahl = xmlReader.Value
                                    If xmlReader.Name = "istSaniert" Then Projekt.GebaeudeInfo.istSaniert = xmlReader.Value
                                    If xmlReader.Name = "JahrSaniert" Then Projekt.GebaeudeInfo.JahrSaniert = xmlReader.Value
                                    If xmlReader.Name = "Restnutzung" Then Projekt.GebaeudeInfo.Restnutzung = xmlReader.Value
                                    If xmlReader.Name = "SollTemperaturen" Then Projekt.GebaeudeInfo.SollTemperaturen = xmlReader.Value
                                    If xmlReader.Name = "Lueftung" Then Projekt.GebaeudeInfo.Lueftung = xmlReader.Value

                                End While

                            End If

                        ' Each Fassade start tag opens a new facade slot at index f, and then f
                        ' moves on. Example: with f = 0, the first Fassade resizes Projekt.Fassade
                        ' to one slot and fills index 0. f then becomes 1, and the window sections
                        ' that follow use index f - 1 = 0.
                        Case "Fassade"
                            If xmlReader.AttributeCount > 0 Then
                                ' ReDim Preserve sets the length to f + 1 and keeps the slots
                                ' below it, including anything left from a previously loaded
                                ' project. The array therefore ends up as long as the file's
                                ' facade count, but its slots may still hold older values. The
                                ' slot is allocated only when the element has attributes, which
                                ' Projekt_speichern always writes.
                                ReDim Preserve Projekt.Fassade(f)

                                While xmlReader.MoveToNextAttribute()
                                    ' ff is a copy of f taken for each attribute. f does not
                                    ' change inside this loop, so every attribute of the element
                                    ' goes to the same slot.
                                    Dim ff As Integer = f
                                    '[1].......................................................................................
                                    If xmlReader.Name = "Aussenlaermsituation" Then Projekt.Fassade(ff).Aussenlaermsituation = xmlReader.Value
                                    If xmlReader.Name = "Beurteilungspegel" Then Projekt.Fassade(ff).Beurteilungspegel = xmlReader.Value
                                    If xmlReader.Name = "Bezeichnung" Then Projekt.Fassade(ff).Bezeichnung = xmlReader.Value
                                    If xmlReader.Name = "Himmelsrichtung" Then Projekt.Fassade(ff).Himmelsrichtung = xmlReader.Value
                                    If xmlReader.Name = "Schalldaemmung" Then Projekt.Fassade(ff).Schalldaemmung = xmlReader.Value
                                    If xmlReader.Name = "Schienenverkehr" Then Projekt.Fassade(ff).Schienenverkehr = xmlReader.Value
                                    If xmlReader.Name = "Schienenverkehrssituation" Then Projekt.Fassade(ff).Schienenverkehrssituation = xmlReader.Value
                                    If xmlReader.Name = "Strahlungsaustausch" Then Projekt.Fassade(ff).Strahlungsaustausch = xmlReader.Value
                                    If xmlReader.Name = "Strassenverkehr" Then Projekt.Fassade(ff).Strassenverkehr = xmlReader.Value
                                    If xmlReader.Name = "Strassenverkehrssituation" Then Projekt.Fassade(ff).Strassenverkehrssituation = xmlReader.Value
                                    If xmlReader.Name = "StrassenVerkehrtsaufkommen" Then Projekt.Fassade(ff).StrassenVerkehrtsaufkommen = xmlReader.Value
                                    If xmlReader.Name = "Windexposition" Then Projekt.Fassade(ff).Windexposition = xmlReader.Value
                                    '-------------------------------------------------------------------------------------------
                                End While
                            End If
                            ' f is advanced after the attributes are read, outside the If. For
                            ' files written by Projekt_speichern, the slot at f - 1 has been
                            ' allocated by this point.
                            f = f + 1
                            ' fd is set to -1 so that the next Fenster, which increments first,
                            ' becomes index 0 of this facade.
                            fd = -1

                        Case "Fenster"
                            ' Incrementing before use turns the -1 from the facade reset into 0.
                            ' Example: a Fassade with three Fenster children gives fd = 0, 1 and 2
                            ' and a window array of length three.
                            fd = fd + 1
                            ' The window array of the current facade (f - 1) is resized to fd + 1
                            ' slots, keeping the earlier windows. A Fenster start tag before any
                            ' Fassade would give index -1 and an IndexOutOfRangeException, so the
                            ' file must list a facade before its windows.
                            ReDim Preserve Projekt.Fassade(f - 1).Fenster(fd)
                            If xmlReader.AttributeCount > 0 Then


                            End If


                        ' Every window section writes into Projekt.Fassade(f - 1).Fenster(fd), the
                        ' window opened by the last Fenster start tag. A section appearing before
                        ' any Fenster of the current facade would use fd = -1 and throw, and
                        ' Projekt_speichern writes the sections only after the Fenster start tag.
                        Case "Fensterinfo"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()
                                    Dim ff As Integer = f - 1
                                    Dim fdd As Integer = fd
                                    '[3].......................................................................................
                                    If xmlReader.Name = "Anzahl" Then Projekt.Fassade(ff).Fenster(fdd).Fensterinfo.Anzahl = xmlReader.Value
                                    If xmlReader.Name = "lfdNr" Then Projekt.Fassade(ff).Fenster(fdd).Fensterinfo.lfdNr = xmlReader.Value
                                    ' Kommentar is written only to project files, so only this
                                    ' loader restores it.
                                    If xmlReader.Name = "Kommentar" Then Projekt.Fassade(ff).Fenster(fdd).Fensterinfo.Kommentar = xmlReader.Value
                                    If xmlReader.Name = "Neigung" Then Projekt.Fassade(ff).Fenster(fdd).Fensterinfo.Neigung = xmlReader.Value

                                    If xmlReader.Name = "Brandschutz" Then Projekt.Fassade(ff).Fenster(fdd).Fensterinfo.Brandschutz = xmlReader.Value
                                    If xmlReader.Name = "Sicherheit" Then Projekt.Fassade(ff).Fenster(fdd).Fensterinfo.Sicherheit = xmlReader.Value

                                    If xmlReader.Name = "Schallschutzfenster" Then Projekt.Fassade(ff).Fenster(fdd).Fensterinfo.Schallschutzfenster = xmlReader.Value
                                    If xmlReader.Name = "BaujahrAbweichend" Then Projekt.Fassade(ff).Fenster(fdd).Fensterinfo.BaujahrAbweichend = xmlReader.Value
                                    If xmlReader.Name = "Baujahr" Then Projekt.Fassade(ff).Fenster(fdd).Fensterinfo.Baujahr = xmlReader.Value
                                    If xmlReader.Name = "Himmelsrichtung" Then Projekt.Fassade(ff).Fenster(fdd).Fensterinfo.Himmelsrichtung = xmlReader.Value
                                    If xmlReader.Name = "OrientierungAbweichend" Then Projekt.Fassade(ff).Fenster(fdd).Fensterinfo.OrientierungAbweichend = xmlReader.Value
                                    If xmlReader.Name = "Verschattung_Links" Then Projekt.Fassade(ff).Fenster(fdd).Fensterinfo.Verschattung_Links = xmlReader.Value
                                    If xmlReader.Name = "Verschattung_Oben" Then Projekt.Fassade(ff).Fenster(fdd).Fensterinfo.Verschattung_Oben = xmlReader.Value

                                    If xmlReader.Name = "Verschattung_Rechts" Then Projekt.Fassade(ff).Fenster(fdd).Fensterinfo.Verschattung_Rechts = xmlReader.Value
                                    If xmlReader.Name = "Verschattung_Vorne" Then Projekt.Fassade(ff).Fenster(fdd).Fensterinfo.Verschattung_Vorne = xmlReader.Value

                                    '-------------------------------------------------------------------------------------------
                                End While
                            End If
                        ' Rahmeninfo fills the same window slot as Fensterinfo. Any new window
                        ' section needs the same f - 1 and fd indexing to land in the right
                        ' window.
                        Case "Rahmeninfo"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()
                                    Dim ff As Integer = f - 1
                                    Dim fdd As Integer = fd
                                    '[3].......................................................................................
                                    If xmlReader.Name = "Blendrahmen" Then Projekt.Fassade(ff).Fenster(fdd).Rahmeninfo.Blendrahmen = xmlReader.Value
                                    If xmlReader.Name = "Fluegelrahmen" Then Projekt.Fassade(ff).Fenster(fdd).Rahmeninfo.Fluegelrahmen = xmlReader.Value
                                    If xmlReader.Name = "Rahmenluefter" Then Projekt.Fassade(ff).Fenster(fdd).Rahmeninfo.Rahmenluefter = xmlReader.Value
                                    If xmlReader.Name = "Funktionsfugen" Then Projekt.Fassade(ff).Fenster(fdd).Rahmeninfo.Funktionsfugen = xmlReader.Value
                                    If xmlReader.Name = "Rahmenart" Then Projekt.Fassade(ff).Fenster(fdd).Rahmeninfo.Rahmenart = xmlReader.Value
                                    If xmlReader.Name = "Rahmenmaterial" Then Projekt.Fassade(ff).Fenster(fdd).Rahmeninfo.Rahmenmaterial = xmlReader.Value
                                    If xmlReader.Name = "RahmenmaterialArt" Then Projekt.Fassade(ff).Fenster(fdd).Rahmeninfo.RahmenmaterialArt = xmlReader.Value

                                    '-------------------------------------------------------------------------------------------
                                End While
                            End If

                        ' Here Rahmenanteil.Fenstertyp is assigned without CInt, unlike the
                        ' F_Rahmenanteil_Fenstertyp attribute of the Referenz element below. Both
                        ' rely on the text being a value the field accepts.
                        Case "Rahmenanteil"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()
                                    Dim ff As Integer = f - 1
                                    Dim fdd As Integer = fd
                                    '[3].......................................................................................
                                    If xmlReader.Name = "a" Then Projekt.Fassade(ff).Fenster(fdd).Rahmenanteil.a = xmlReader.Value
                                    If xmlReader.Name = "b1" Then Projekt.Fassade(ff).Fenster(fdd).Rahmenanteil.b1 = xmlReader.Value
                                    If xmlReader.Name = "b2" Then Projekt.Fassade(ff).Fenster(fdd).Rahmenanteil.b2 = xmlReader.Value

                                    If xmlReader.Name = "Fenstertyp" Then Projekt.Fassade(ff).Fenster(fdd).Rahmenanteil.Fenstertyp = xmlReader.Value
                                    If xmlReader.Name = "h1" Then Projekt.Fassade(ff).Fenster(fdd).Rahmenanteil.h1 = xmlReader.Value
                                    If xmlReader.Name = "h2" Then Projekt.Fassade(ff).Fenster(fdd).Rahmenanteil.h2 = xmlReader.Value
                                    If xmlReader.Name = "bRV_oben" Then Projekt.Fassade(ff).Fenster(fdd).Rahmenanteil.bRV_oben = xmlReader.Value
                                    If xmlReader.Name = "bRV_Seite_h1" Then Projekt.Fassade(ff).Fenster(fdd).Rahmenanteil.bRV_Seite_h1 = xmlReader.Value
                                    If xmlReader.Name = "bRV_Seite_h2" Then Projekt.Fassade(ff).Fenster(fdd).Rahmenanteil.bRV_Seite_h2 = xmlReader.Value
                                    If xmlReader.Name = "bRV_unten" Then Projekt.Fassade(ff).Fenster(fdd).Rahmenanteil.bRV_unten = xmlReader.Value
                                    If xmlReader.Name = "bRV_unter_h2" Then Projekt.Fassade(ff).Fenster(fdd).Rahmenanteil.bRV_unter_h2 = xmlReader.Value

                                    If xmlReader.Name = "RV_oben" Then Projekt.Fassade(ff).Fenster(fdd).Rahmenanteil.RV_oben = xmlReader.Value
                                    If xmlReader.Name = "RV_Seite_h1" Then Projekt.Fassade(ff).Fenster(fdd).Rahmenanteil.RV_Seite_h1 = xmlReader.Value
                                    If xmlReader.Name = "RV_Seite_h2" Then Projekt.Fassade(ff).Fenster(fdd).Rahmenanteil.RV_Seite_h2 = xmlReader.Value
                                    If xmlReader.Name = "RV_unten" Then Projekt.Fassade(ff).Fenster(fdd).Rahmenanteil.RV_unten = xmlReader.Value
                                    If xmlReader.Name = "RV_unter_h2" Then Projekt.Fassade(ff).Fenster(fdd).Rahmenanteil.RV_unter_h2 = xmlReader.Value

                                    '-------------------------------------------------------------------------------------------
                                End While
                            End If
                        Case "Verglasungsinfo1"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()
                                    Dim ff As Integer = f - 1
                                    Dim fdd As Integer = fd
                                    '[3].......................................................................................
                                    If xmlReader.Name = "Baujahr" Then Projekt.Fassade(ff).Fenster(fdd).Verglasungsinfo1.Baujahr = xmlReader.Value
                                    If xmlReader.Name = "gleichFenster" Then Projekt.Fassade(ff).Fenster(fdd).Verglasungsinfo1.gleichFenster = xmlReader.Value
                                    If xmlReader.Name = "RandverbundAbstand" Then Projekt.Fassade(ff).Fenster(fdd).Verglasungsinfo1.RandverbundAbstand = xmlReader.Value
                                    If xmlReader.Name = "RandverbundThermisch" Then Projekt.Fassade(ff).Fenster(fdd).Verglasungsinfo1.RandverbundThermisch = xmlReader.Value
                                    If xmlReader.Name = "Scheibenzwischenraeume" Then Projekt.Fassade(ff).Fenster(fdd).Verglasungsinfo1.Scheibenzwischenraeume = xmlReader.Value
                                    If xmlReader.Name = "SprossenArt" Then Projekt.Fassade(ff).Fenster(fdd).Verglasungsinfo1.Sprossen.SprossenArt = xmlReader.Value
                                    If xmlReader.Name = "SprossenKreuz" Then Projekt.Fassade(ff).Fenster(fdd).Verglasungsinfo1.Sprossen.SprossenKreuz = xmlReader.Value
                                    If xmlReader.Name = "Verglasungsaufbau" Then Projekt.Fassade(ff).Fenster(fdd).Verglasungsinfo1.Verglasungsaufbau = xmlReader.Value
                                    If xmlReader.Name = "Beschichtung" Then Projekt.Fassade(ff).Fenster(fdd).Verglasungsinfo1.Beschichtung = xmlReader.Value
                                    If xmlReader.Name = "Messwert" Then Projekt.Fassade(ff).Fenster(fdd).Verglasungsinfo1.Messwert = xmlReader.Value
                                    If xmlReader.Name = "UgWert_Messwert" Then Projekt.Fassade(ff).Fenster(fdd).Verglasungsinfo1.UgWert_Messwert = xmlReader.Value
                                    If xmlReader.Name = "UgWert_Berechnet" Then Projekt.Fassade(ff).Fenster(fdd).Verglasungsinfo1.UgWert_Berechnet = xmlReader.Value
                                    If xmlReader.Name = "Zustand_Beschlag" Then Projekt.Fassade(ff).Fenster(fdd).Verglasungsinfo1.Zustand_Beschlag = xmlReader.Value
                                    If xmlReader.Name = "Zustand_Schaeden" Then Projekt.Fassade(ff).Fenster(fdd).Verglasungsinfo1.Zustand_Schaeden = xmlReader.Value
                                    If xmlReader.Name = "Zustand_Gasfuellung" Then Projekt.Fassade(ff).Fenster(fdd).Verglasungsinfo1.Zustand_Gasfuellung = xmlReader.Value
                                    '-------------------------------------------------------------------------------------------
                                End While
                            End If
                        ' Einbauinfo reads all nine attributes, including the five that only
                        ' project files contain.
                        Case "Einbauinfo"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()
                                    Dim ff As Integer = f - 1
                                    Dim fdd As Integer = fd
                                    '[3].......................................................................................
                                    If xmlReader.Name = "Einbausituation" Then Projekt.Fassade(ff).Fenster(fdd).Einbauinfo.Einbausituation = xmlReader.Value
                                    If xmlReader.Name = "erschwerterAusbau" Then Projekt.Fassade(ff).Fenster(fdd).Einbauinfo.erschwerterAusbau = xmlReader.Value
                                    If xmlReader.Name = "FugeAussen" Then Projekt.Fassade(ff).Fenster(fdd).Einbauinfo.FugeAussen = xmlReader.Value
                                    If xmlReader.Name = "FugeInnen" Then Projekt.Fassade(ff).Fenster(fdd).Einbauinfo.FugeInnen = xmlReader.Value

                                    If xmlReader.Name = "Fenstertuer_Sonstiges" Then Projekt.Fassade(ff).Fenster(fdd).Einbauinfo.Fenstertuer_Sonstiges = xmlReader.Value
                                    If xmlReader.Name = "Ausbau_erschwert" Then Projekt.Fassade(ff).Fenster(fdd).Einbauinfo.Ausbau_erschwert = xmlReader.Value
                                    If xmlReader.Name = "Ausbau_Schadstoffe" Then Projekt.Fassade(ff).Fenster(fdd).Einbauinfo.Ausbau_Schadstoffe = xmlReader.Value
                                    If xmlReader.Name = "BodengleicheSchwelle" Then Projekt.Fassade(ff).Fenster(fdd).Einbauinfo.BodengleicheSchwelle = xmlReader.Value
                                    If xmlReader.Name = "Sonstiges" Then Projekt.Fassade(ff).Fenster(fdd).Einbauinfo.Sonstiges = xmlReader.Value
                                    '-------------------------------------------------------------------------------------------
                                End While
                            End If
                        ' Behang_VorbauRK is the stored name for Rollladen.Vorbau_Behang in both
                        ' kinds of file. The If for Rollladenkasten inside the loop matches the
                        ' attribute, while the case label matched the element.
                        Case "Rollladenkasten"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()
                                    Dim ff As Integer = f - 1
                                    Dim fdd As Integer = fd
                                    '[3].......................................................................................
                                    If xmlReader.Name = "Rollladenkasten" Then Projekt.Fassade(ff).Fenster(fdd).Rollladen.Rollladenkasten = xmlReader.Value
                                    If xmlReader.Name = "Hohe_AufsatzRK" Then Projekt.Fassade(ff).Fenster(fdd).Rollladen.Hohe_AufsatzRK = xmlReader.Value
                                    If xmlReader.Name = "UWert_AufsatzRK" Then Projekt.Fassade(ff).Fenster(fdd).Rollladen.UWert_AufsatzRK = xmlReader.Value
                                    If xmlReader.Name = "Behang_VorbauRK" Then Projekt.Fassade(ff).Fenster(fdd).Rollladen.Vorbau_Behang = xmlReader.Value
                                    If xmlReader.Name = "Bedienung" Then Projekt.Fassade(ff).Fenster(fdd).Rollladen.Bedienung = xmlReader.Value
                                    '-------------------------------------------------------------------------------------------
                                End While
                            End If
                        ' Reads the Austauschfenster record of the current window. The names
                        ' tested here follow Projekt_speichern: bare SprossenArt and
                        ' SprossenKreuz, and the Referenzfenster_ prefix on every reference-window
                        ' value, which differ from what Standard_einlesen tests for UWin.DEF.
                        Case "Referenz"
                            If xmlReader.AttributeCount > 0 Then
                                While xmlReader.MoveToNextAttribute()
                                    Dim ff As Integer = f - 1
                                    Dim fdd As Integer = fd
                                    '[3].......................................................................................
                                    If xmlReader.Name = "F_Geometrie" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.F_Geometrie = xmlReader.Value
                                    ' CInt converts the text to Integer with rounding. An empty
                                    ' value raises InvalidCastException and ends the load.
                                    If xmlReader.Name = "F_Rahmenanteil_Fenstertyp" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.F_Rahmenanteil.Fenstertyp = CInt(xmlReader.Value)
                                    If xmlReader.Name = "F_Rahmenanteil_a" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.F_Rahmenanteil.a = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_b1" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.F_Rahmenanteil.b1 = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_b2" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.F_Rahmenanteil.b2 = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_h1" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.F_Rahmenanteil.h1 = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_h2" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.F_Rahmenanteil.h2 = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_RV_oben" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.F_Rahmenanteil.RV_oben = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_RV_Seite_h1" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.F_Rahmenanteil.RV_Seite_h1 = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_RV_Seite_h2" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.F_Rahmenanteil.RV_Seite_h2 = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_RV_unten" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.F_Rahmenanteil.RV_unten = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_RV_unter_h2" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.F_Rahmenanteil.RV_unter_h2 = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_bRV_oben" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.F_Rahmenanteil.bRV_oben = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_bRV_Seite_h1" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.F_Rahmenanteil.bRV_Seite_h1 = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_bRV_Seite_h2" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.F_Rahmenanteil.bRV_Seite_h2 = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_bRV_unten" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.F_Rahmenanteil.bRV_unten = xmlReader.Value
                                    If xmlReader.Name = "F_Rahmenanteil_bRV_unter_h2" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.F_Rahmenanteil.bRV_unter_h2 = xmlReader.Value

                                    ' On this element SprossenArt and SprossenKreuz go into
                                    ' Austauschfenster.R_Sprossen, while the same names on
                                    ' Verglasungsinfo1 go into Verglasungsinfo1.Sprossen. This
                                    ' works because the element's case is chosen before attribute
                                    ' names are compared.
                                    If xmlReader.Name = "SprossenArt" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.R_Sprossen.SprossenArt = xmlReader.Value
                                    If xmlReader.Name = "SprossenKreuz" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.R_Sprossen.SprossenKreuz = xmlReader.Value

                                    If xmlReader.Name = "R_Sprossen_VonBestand" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.R_Sprossen_VonBestand = xmlReader.Value

                                    If xmlReader.Name = "RL_Durchgangskoeff" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.RL_Durchgangskoeff = xmlReader.Value
                                    If xmlReader.Name = "RL_Hoehe" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.RL_Hoehe = xmlReader.Value
                                    If xmlReader.Name = "RL_Typ" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.RL_Typ = xmlReader.Value
                                    If xmlReader.Name = "RL_VonBestand" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.RL_VonBestand = xmlReader.Value


                                    ' Only the stored name is restored here. It is not looked up
                                    ' in REFERENZ_Fenster, so the window keeps the values saved
                                    ' with it even if the catalogue entry of that name has
                                    ' changed.
                                    If xmlReader.Name = "Referenzfenster_Bezeichnung" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.Referenzfenster.Bezeichnung = xmlReader.Value
                                    If xmlReader.Name = "Referenzfenster_R_Uf" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.Referenzfenster.R_Uf = xmlReader.Value
                                    If xmlReader.Name = "Referenzfenster_R_Werkstoff" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.Referenzfenster.R_Werkstoff = xmlReader.Value
                                    If xmlReader.Name = "Referenzfenster_P_Durchlasswiderstand" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.Referenzfenster.P_Durchlasswiderstand = xmlReader.Value
                                    If xmlReader.Name = "Referenzfenster_V_Psi" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.Referenzfenster.V_Psi = xmlReader.Value
                                    If xmlReader.Name = "Referenzfenster_V_g" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.Referenzfenster.V_g = xmlReader.Value
                                    If xmlReader.Name = "Referenzfenster_V_Ug" Then Projekt.Fassade(ff).Fenster(fdd).Austauschfenster.Referenzfenster.V_Ug = xmlReader.Value
                                    '-------------------------------------------------------------------------------------------
                                End While
                            End If

                    End Select

            End Select

        End While

        ' The reader is closed before the form is touched, so the file is free again while the
        ' controls' event handlers run.
        xmlReader.Close()

        ' The controls are set from the loaded flag. Setting Checked raises the control's
        ' CheckedChanged event when the value changes, so any handlers attached to these controls
        ' run here, after the whole project has been read. Only one control of the pair is set to
        ' True, and neither is set to False explicitly.
        If Projekt.bMitLueftungswaermeverluste = True Then
            Form_Haupt.RB_mitLueftungswaermeverluste.Checked = True
        Else
            Form_Haupt.RB_ohneLueftungswaermeverluste.Checked = True
        End If

        ' The Solargewinne pair follows the same pattern: the flag decides which of the two
        ' controls has Checked set to True.
        If Projekt.bMitSolargewinne = True Then
            Form_Haupt.RB_mitSolargewinne.Checked = True
        Else
            Form_Haupt.RB_ohneSolargewinne.Checked = True
        End If

        ' This point is reached only when the file was read to the end without an exception, so
        ' bStatus_Projekt marks a completed load. A failed load leaves it as it was.
        bStatus_Projekt = True

    End Sub

End Module
