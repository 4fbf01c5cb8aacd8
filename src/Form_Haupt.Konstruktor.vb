' Builds the form's controls on construction and, when disposed, releases the designer component
' container before the base form cleans up.
Partial Public Class Form_Haupt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both public fields start at -1, and nothing in this class reads or changes them.
    ''' </summary>
    Public Print_Fassade As Integer = -1
    Public Print_Fenster As Integer = -1

    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
