''' <summary>Extras > Standardeinstellungen: OK keeps the defaults (also in UWin.DEF), Cancel does not.</summary>
Public Class StandardeinstellungenTests

    ''' <summary>
    ''' The dialog handler is arranged first, then the dialog is opened from the Extras menu so the
    ''' handler can fill it and close it.
    ''' </summary>
    Private Sub Oeffne(ByVal F As Form_Haupt, ByVal Eingabe As Action(Of Dialog_Standardeinstellungen))
        BeiDialog(Of Dialog_Standardeinstellungen)(Eingabe)
        F.Untermenue_Extras_Standardeinstellungen.PerformClick()
    End Sub

    <Fact>
    Public Sub OK_behaelt_die_Standardwerte_fuer_neue_Fassaden_und_den_naechsten_Start()
        Dim F As Form_Haupt = Demo()
        Oeffne(F, Sub(D)
                      ' Nord is stored in the defaults as 0.
                      D.CB_Fassade_Orientierung.Text = "Nord"
                      D.CB_Rahmenmaterial.Text = Get_Str_Rahmenmaterial(3)
                      D.CB_Vorbau_Behang.Text = Get_Str_RK_Vorbau_Behang(Vorbau_BehangAussen)
                      D.OK_Button.PerformClick()
                  End Sub)
        Assert.Equal(0.0F, DEFAULT_Projekt.Fassade.Himmelsrichtung)
        Assert.Equal(CByte(3), DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenmaterial)

        ' A new facade is built from the current defaults, so it must carry the orientation, frame
        ' material and shutter setting just chosen.
        Zeige(F.TreeView_Navi.Nodes(0).Nodes(3))
        F.Untermenue_Bearbeiten_NeueFassade.PerformClick()
        Assert.Equal(0.0F, Projekt.Fassade(1).Himmelsrichtung)
        Assert.Equal(CByte(3), Projekt.Fassade(1).Fenster(0).Rahmeninfo.Rahmenmaterial)
        Assert.Equal(Vorbau_BehangAussen, Projekt.Fassade(1).Fenster(0).Rollladen.Vorbau_Behang)

        ' The close handler also writes the reference list, as the reference tests show, so that
        ' list is read from file first; the defaults it writes are read back after a reset.
        Referenz_einlesen()
        Rufe(F, "Form_Haupt_FormClosed", F, New FormClosedEventArgs(CloseReason.UserClosing))
        Set_StandardDEFAULT()
        Standard_einlesen()
        Assert.Equal(0.0F, DEFAULT_Projekt.Fassade.Himmelsrichtung)
        Assert.Equal(CByte(3), DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenmaterial)
        ' Reset and save at the end so the defaults file holds the reset values for other tests.
        Set_StandardDEFAULT()
        Standard_speichern()
    End Sub

    <Fact>
    Public Sub Abbrechen_laesst_die_Standardwerte_wie_sie_waren()
        Dim F As Form_Haupt = Demo()
        ' b1 is captured first because Cancel must leave it unchanged, together with the
        ' orientation of 270 (West) from the reset.
        Dim b1 As Integer = DEFAULT_Projekt.Fenster.Rahmenanteil.b1
        Oeffne(F, Sub(D)
                      D.CB_Fassade_Orientierung.Text = "Nord"
                      D.NUD_b1.Value = 1500
                      D.Cancel_Button.PerformClick()
                  End Sub)
        Assert.Equal(270.0F, DEFAULT_Projekt.Fassade.Himmelsrichtung)
        Assert.Equal(b1, DEFAULT_Projekt.Fenster.Rahmenanteil.b1)
    End Sub

    <Fact>
    Public Sub Standard_stellt_die_Werte_von_Set_StandardDEFAULT_her()
        Dim F As Form_Haupt = Demo()
        DEFAULT_Projekt.Fassade.Himmelsrichtung = 90
        DEFAULT_Projekt.GebaeudeInfo.Heizsystem = 8
        Dim Gezeigt As String = ""
        Oeffne(F, Sub(D)
                      ' Button_Standard puts the Set_StandardDEFAULT values into the dialog, so
                      ' after OK the 90 and 8 set above are replaced by West (270) and heating 3.
                      D.Button_Standard.PerformClick()
                      Gezeigt = D.CB_Fassade_Orientierung.Text
                      D.OK_Button.PerformClick()
                  End Sub)
        Assert.Equal("West", Gezeigt)
        Assert.Equal(270.0F, DEFAULT_Projekt.Fassade.Himmelsrichtung)
        Assert.Equal(CByte(3), DEFAULT_Projekt.GebaeudeInfo.Heizsystem)
    End Sub

    <Fact>
    Public Sub Koordinaten_die_keine_Zahl_sind_werden_nicht_nachgeschlagen()
        Using D As New Dialog_Standardeinstellungen
            ' An empty latitude is not a number, so Button_GK_Click must skip the lookup and leave
            ' the state field empty.
            D.TB_Breitengrad.Text = ""
            Rufe(D, "Button_GK_Click", D.Button_GK, EventArgs.Empty)
            Assert.Equal("", D.TB_Bundesland.Text)
        End Using
    End Sub

End Class
