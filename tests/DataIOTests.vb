''' <summary>
''' Checks that changed default settings survive Standard_speichern and Standard_einlesen, and that
''' saving the reference windows, the default settings and the project into a folder that does not
''' exist each opens a form titled after what was being saved.
''' </summary>
Public Class DataIOTests

    <Fact>
    Public Sub Standardwerte_ueberstehen_Speichern_und_Einlesen()
        Haupt()
        Set_StandardDEFAULT()
        DEFAULT_Projekt.Fassade.Himmelsrichtung = 90
        DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenmaterial = 3
        Standard_speichern()
        ' Resetting before reading lets the asserts pass only if both values come back from the
        ' saved file.
        Set_StandardDEFAULT()
        Standard_einlesen()
        Assert.Equal(90.0F, DEFAULT_Projekt.Fassade.Himmelsrichtung)
        Assert.Equal(CByte(3), DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenmaterial)
        Set_StandardDEFAULT()
        Standard_speichern()
    End Sub

    <Fact>
    Public Sub Speichern_in_einen_fehlenden_Ordner_wird_gemeldet()
        Demo()
        Dim Programmordner As String = exeDir
        Dim Gemeldet As New List(Of String)
        Try
            exeDir = IO.Path.Combine(IO.Path.GetTempPath(), "UWinFehlt")
            stProjekt_Pfad = exeDir
            For Each Titel As String In {"Referenzfenster", "Standardeinstellungen", "Projekt"}
                ' The timer is armed before each save because the save call blocks until its
                ' message form closes, which this handler does after recording the title.
                BeiDialog(Of Form)(Sub(M)
                                       Gemeldet.Add(M.Text)
                                       M.Close()
                                   End Sub, Titel)
                If Titel = "Referenzfenster" Then Referenz_speichern()
                If Titel = "Standardeinstellungen" Then Standard_speichern()
                If Titel = "Projekt" Then Projekt_speichern(False, "")
            Next
        Finally
            exeDir = Programmordner
        End Try
        Assert.Equal({"Referenzfenster", "Standardeinstellungen", "Projekt"}, Gemeldet)
    End Sub

End Class
