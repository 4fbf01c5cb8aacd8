Public Class Form_Projekt_einrichten

    Private Sub Form_Projekt_einrichten_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' "Speichern unter" fills the folder before ShowDialog, so only an empty field is preset.
        If TB_Projektverzeichnis.Text = "" Then TB_Projektverzeichnis.Text = stProjekt_Pfad
    End Sub

    Private Sub Button_Projektverzeichnis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Projektverzeichnis.Click
        FolderBrowserDialog1.SelectedPath = TB_Projektverzeichnis.Text
        If FolderBrowserDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            TB_Projektverzeichnis.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Sets stProjekt_Name (without ".UWin") and stProjekt_Pfad (without trailing "\"), the way
    ''' Projekt_speichern builds the file path, and creates the folder it saves into.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim stName As String = TB_Projektname.Text.Trim()
        If stName.EndsWith(".UWin", StringComparison.OrdinalIgnoreCase) Then stName = stName.Substring(0, stName.Length - 5)
        Dim stPfad As String = TB_Projektverzeichnis.Text.Trim().TrimEnd("\"c)
        If stPfad <> "" Then System.IO.Directory.CreateDirectory(stPfad)

        stProjekt_Name = stName
        stProjekt_Pfad = stPfad
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
