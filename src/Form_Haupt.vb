' Declares part of a Windows Forms form class: a component container, WithEvents references to
' menu items, labels, radio buttons, panels and print and save dialogs, plus Byte constants and
' Integer page fields. Methods with a Handles clause on these fields receive their events. PrintNr
' and both constant groups share the Byte type, so they compare without conversion.
Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Array
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_Haupt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds components added to the form's container so they can be disposed together with the
    ''' form; it stays Nothing until assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from other code in the same assembly, and WithEvents
    ''' means assigning a new instance moves any Handles-bound handlers to that instance.
    ''' </summary>
    Friend WithEvents RB_mitLueftungswaermeverluste As System.Windows.Forms.RadioButton
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ZusammenfassungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents RB_mitSolargewinne As System.Windows.Forms.RadioButton
    Friend WithEvents RB_ohneSolargewinne As System.Windows.Forms.RadioButton
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    ''' <summary>
    ''' These four printing components work as a set: the preview, page setup and print dialogs all
    ''' operate on a PrintDocument.
    ''' </summary>
    Friend WithEvents PrintPreviewDialog2 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PageSetupDialog2 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDialog2 As System.Windows.Forms.PrintDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ReferenzfensterWählenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label_Erg_CO2_Aus As System.Windows.Forms.Label
    Friend WithEvents Label_Erg_Qe_Aus As System.Windows.Forms.Label
    Friend WithEvents Label_Erg_Aw_Aus As System.Windows.Forms.Label
    Friend WithEvents Label_Erg_Uw_Aus As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Untermenue_Projekt_XmlDateiErzeugen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFD_XML As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' Despite their names, both are ToolStripSeparator instances, so they draw dividers and raise
    ''' no menu-item clicks.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' Byte suits the print constants below, whose values 1, 2, 4, 5 and 6 are all distinct, so
    ''' PrintNr holds exactly one of them at a time.
    ''' </summary>
    Private PrintNr As Byte
    Private Const bPrint_Fenster_Seite1 As Byte = 1
    Private Const bPrint_Fenster_Seite2 As Byte = 2
    Private Const bPrint_Fassade As Byte = 4
    Private Const bPrint_Abschluss As Byte = 5
    Private Const bPrint_Ende As Byte = 6

    ''' <summary>
    ''' Each tag constant has its own Byte value, from 1 to 17 with 14 not assigned, so no two tags
    ''' compare equal.
    ''' </summary>
    Private Const TAG_Projekt As Byte = 1
    Private Const TAG_Projektdaten As Byte = 2
    Private Const TAG_StandortEigenschaften As Byte = 3
    Private Const TAG_Gebaeudeinfo As Byte = 4
    Private Const TAG_Fassaden As Byte = 5
    Private Const TAG_Fassade As Byte = 6
    Private Const TAG_Mikroklima As Byte = 7
    Private Const TAG_Aussenlaermsituation As Byte = 8
    Private Const TAG_Fenster As Byte = 9
    Private Const TAG_Fensterinfo1 As Byte = 10
    Private Const TAG_Rahmeninfo1 As Byte = 11
    Private Const TAG_Rahmeninfo2 As Byte = 12
    Private Const TAG_Verglasungsinfo1 As Byte = 13
    Private Const TAG_Einbauinfo1 As Byte = 15
    Private Const TAG_Rollladenkasten As Byte = 16
    Private Const TAG_Referenzfenster As Byte = 17

    ''' <summary>
    ''' Integer fields start at zero until code assigns them.
    ''' </summary>
    Private iPage, wPage, hPage As Integer
    Private xPage, yPage As Integer
End Class
