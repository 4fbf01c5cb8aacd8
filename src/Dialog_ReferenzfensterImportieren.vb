''' <summary>
''' Lets the user open an Excel import template and import a chosen workbook. The text returned by
''' Referenzfenster_XLS_einlesen is shown in TB_Fehlerliste, followed by a completion line. OK and
''' Cancel only set the dialog result and close.
''' </summary>
Public Class Dialog_ReferenzfensterImportieren

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button_Vorlage_oeffnen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Vorlage_oeffnen.Click
        ' Process.Start opens the template file under exeDir with the application the shell
        ' associates with it.
        System.Diagnostics.Process.Start(exeDir & "\" & "IMPORT_Referenzfenster_Vorlage.xltx")
    End Sub

    Private Sub Button_Datei_importieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Datei_importieren.Click
        Dim fiExcelFile As IO.FileInfo

        If OpenFileDialog_Import.ShowDialog = Windows.Forms.DialogResult.OK Then
            fiExcelFile = New IO.FileInfo(OpenFileDialog_Import.FileName)
            ' If the chosen file is missing, only its name is shown in a message box and nothing
            ' is imported.
            If fiExcelFile.Exists Then

                ' Each import replaces the box's earlier text rather than appending to it.
                TB_Fehlerliste.Text = Referenzfenster_XLS_einlesen(OpenFileDialog_Import.FileName) & ControlChars.NewLine & "-----   Import abgeschlossen   -----"
            Else
                MsgBox(OpenFileDialog_Import.FileName)
            End If
        End If
    End Sub
End Class
