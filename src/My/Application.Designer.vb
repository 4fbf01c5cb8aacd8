Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.UWin_20130304_DEMO.Form_Haupt
        End Sub

    End Class

End Namespace
