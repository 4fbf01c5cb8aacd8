' Declares a Windows Forms user control whose fields are its child controls: numeric up-down
' inputs, text boxes grouped in table layout panels, labels, picture boxes, a checkbox with a
' panel, and a button. The constructor builds the control tree through InitializeComponent.
' Dispose releases the components container before handing off to the base class. Three private
' fields hold integer and boolean state for the rest of the class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UserControl_10_Rahmenanteil
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' InitializeComponent must run first, because until it does every control field declared below
    ''' is Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Dispose still runs even when disposing the
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed objects such as
            ' the container are left alone. The Nothing check covers the case where no container
            ' was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring each control WithEvents lets handler methods bind to it with Handles clauses.
    ''' Assigning a new control to one of these fields moves those handlers over to the new control.
    ''' </summary>
    Friend WithEvents PB_12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    ''' <summary>
    ''' A NumericUpDown stores its value as a Decimal and keeps it within the control's Minimum and
    ''' Maximum.
    ''' </summary>
    Friend WithEvents NUD_a As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TLP_Anteil As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TB_FA_Element As System.Windows.Forms.TextBox
    Friend WithEvents TB_FA_Paneel As System.Windows.Forms.TextBox
    Friend WithEvents TB_FA_Rahmen As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TB_FA_Verglasung As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button_Standard As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents NUD_b1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TB_Ll_Anschlussfuge As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ll_Dichtungen As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ll_RVGlas As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ll_RVPaneel As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents NUD_h1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PB_Bemassung As System.Windows.Forms.PictureBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NUD_RV_unter_h2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ChB_RV_unter_h2 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_RV_unter_h2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label

    ''' <summary>
    ''' These fields start at 0, 0 and False until something in the class assigns them.
    ''' </summary>
    Private iFassade As Integer
    Private iFenster As Integer
    Private bLoad As Boolean

End Class
