''' <summary>
''' Checks that changed defaults survive Standard_speichern, a reset and Standard_einlesen, then
''' resets and saves again so later runs start from the reset defaults.
''' </summary>
Public Class DataIOTests

    <Fact>
    Public Sub Standardwerte_ueberstehen_Speichern_und_Einlesen()
        Haupt()
        Set_StandardDEFAULT()
        DEFAULT_Projekt.Fassade.Himmelsrichtung = 90
        DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenmaterial = 3
        Standard_speichern()
        Set_StandardDEFAULT()
        Standard_einlesen()
        Assert.Equal(90.0F, DEFAULT_Projekt.Fassade.Himmelsrichtung)
        Assert.Equal(CByte(3), DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenmaterial)
        Set_StandardDEFAULT()
        Standard_speichern()
    End Sub

End Class
