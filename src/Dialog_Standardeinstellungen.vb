' Declares, as the designer part of a partial Form class, every control of a tabbed settings
' dialog plus the components container and one private Boolean; no control is created, sized or
' placed here. The fields are WithEvents, so handlers written with Handles clauses in other parts
' of the same class attach to whichever control instance a field currently holds. All parts of a
' Partial class compile into one type, so each field below is directly usable from those parts,
' and the Friend fields from anywhere in the assembly as well. The controls fall into families by
' prefix: TB_ text boxes, CB_ combo boxes, NUD_ numeric up-downs, ChB_ check boxes, RB_ radio
' buttons and PB_ picture boxes, alongside panels, group boxes, labels and tab pages.
Imports System.Windows


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Dialog_Standardeinstellungen
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields compile to properties: assigning a new control unhooks the Handles-bound
    ''' handlers from the old instance and hooks them to the new one, and assigning Nothing leaves
    ''' them unhooked. Because the fields are Friend, renaming one breaks every reference to it
    ''' elsewhere in the assembly, not only in this class.
    ''' </summary>
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' A form shown with ShowDialog closes on a button click only when the button's DialogResult
    ''' property is set or a handler sets the form's DialogResult; declaring OK_Button and
    ''' Cancel_Button does neither.
    ''' </summary>
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    ''' <summary>
    ''' TabControl1 shows its pages in the order of its TabPages collection, not in the order the
    ''' TabPage fields are declared, so TabPage5 to TabPage7, declared much further down, are not
    ''' placed last on screen by that fact alone.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Label numbers follow no order in this list (Label3 comes before Label1, Label14 before
    ''' Label5), so the number does not tie a label to the input control declared next to it.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' The nine TB_FeC_ text boxes form one group by prefix, declared interleaved with labels;
    ''' their Text property is a String, so entries in TB_FeC_PLZ or TB_FeC_Nr stay text unless code
    ''' converts them.
    ''' </summary>
    Friend WithEvents TB_FeC_Land As System.Windows.Forms.TextBox
    Friend WithEvents TB_FeC_Firma As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TB_FeC_Telefon As System.Windows.Forms.TextBox
    Friend WithEvents TB_FeC_Email As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TB_FeC_Nr As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TB_FeC_Strasse As System.Windows.Forms.TextBox
    Friend WithEvents TB_FeC_PLZ As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TB_FeC_Ort As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TB_FeC_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label_Geschosszahl As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' While no entry is chosen, a ComboBox reports SelectedIndex -1 and SelectedItem Nothing, so
    ''' code that uses the selection of a CB_ field such as CB_Gebaeudehoehe to index a list has to
    ''' handle that case first.
    ''' </summary>
    Friend WithEvents CB_Gebaeudehoehe As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Geschosszahl As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CB_Fenster_Orientierung As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CB_Baujahr As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CB_Windexposition As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Lueftung As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A NumericUpDown holds its Value as a Decimal kept between Minimum and Maximum; assigning a
    ''' value outside that range throws ArgumentOutOfRangeException, so defaults written into NUD_
    ''' fields such as NUD_Gebaeude_Baujahr or NUD_SollTemperaturen must fit the bounds set on each
    ''' control.
    ''' </summary>
    Friend WithEvents NUD_Restnutzung As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_Gebaeude_Baujahr As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_SollTemperaturen As System.Windows.Forms.NumericUpDown
    Friend WithEvents CB_Gebaeudenutzung As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CB_Fassade_Orientierung As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents CB_Strahlungsaustausch As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Windows Forms makes radio buttons mutually exclusive only among siblings in the same parent
    ''' control, so whether RB_Schalldaemmung, RB_Beurteilungspegel, RB_Abschaetzung and
    ''' RB_keinAussenlaerm exclude each other depends on the container they sit in, not on their
    ''' shared prefix.
    ''' </summary>
    Friend WithEvents RB_Schalldaemmung As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Beurteilungspegel As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Abschaetzung As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents NUD_Schalldaemmung As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_Beurteilungspegel As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Setting Enabled or Visible to False on a Panel such as Panel_Abschaetzung applies to all of
    ''' its child controls at once, whatever those children's own settings are.
    ''' </summary>
    Friend WithEvents Panel_Abschaetzung As System.Windows.Forms.Panel
    Friend WithEvents CB_Strassensituation As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' ChB_Schienenverkehr pairs by name with CB_Schienenverkehr, as ChB_Fenster_Orientierung does
    ''' with CB_Fenster_Orientierung and ChB_Verglasung_Sprossen with CB_Verglasung_Sprossen; a
    ''' CheckBox and a ComboBox keep independent state, so the pairing exists only in the names.
    ''' </summary>
    Friend WithEvents ChB_Schienenverkehr As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Schienenverkehr As System.Windows.Forms.ComboBox
    Friend WithEvents ChB_Fenster_Orientierung As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CB_Neigung As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' ChB_links, ChB_rechts, ChB_oben and ChB_vorne are independent check boxes, so unlike radio
    ''' buttons any combination of the four, none or all included, can be checked at once.
    ''' </summary>
    Friend WithEvents ChB_links As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_rechts As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_oben As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_vorne As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' NUD_h1, NUD_b1, NUD_h2 and NUD_b2 are four separate numeric fields; nothing in their
    ''' declarations links one value to another.
    ''' </summary>
    Friend WithEvents NUD_b2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_h2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents NUD_b1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_h1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    ''' <summary>
    ''' NUD_Fenstertyp yields a Decimal, and converting it with CInt rounds half to even: CInt(2.5D)
    ''' gives 2 and CInt(3.5D) gives 4, so only whole values pass through such a conversion
    ''' unchanged.
    ''' </summary>
    Friend WithEvents NUD_Fenstertyp As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents CB_Funktionsfuge As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents NUD_Fluegelrahmen As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_Blendrahmen As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' CB_HolzAlu, CB_AluStahl, CB_Holz and CB_Kunststoff are separate combo boxes beside
    ''' CB_Rahmenmaterial; each keeps its own selection, so changing CB_Rahmenmaterial leaves the
    ''' others as they were unless code resets them.
    ''' </summary>
    Friend WithEvents CB_HolzAlu As System.Windows.Forms.ComboBox
    Friend WithEvents CB_AluStahl As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Holz As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Kunststoff As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CB_Rahmenmaterial As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CB_Rahmenart As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ChB_Verglasung_BaujahrgleichFenster As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Verglasung_BaujahrgleichFenster As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Verglasungsaufbau As System.Windows.Forms.ComboBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents ChB_Verglasung_Sprossen As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Verglasung_SprossenKreuz As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Verglasung_Sprossen As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Verglasung_Randverbund As System.Windows.Forms.ComboBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents CB_Verglasung_Scheibenzwischenraeume As System.Windows.Forms.ComboBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents CB_Verglasung_Beschichtung As System.Windows.Forms.ComboBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents ChB_Verglasung_Beschlag As System.Windows.Forms.CheckBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents ChB_Verglasung_Gasfuellung As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_Verglasung_Schaeden As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' ChB_Verglasung_MesswertEingabe and NUD_Verglasung_Ug are declared together but hold
    ''' independent state; checking the box does not by itself enable, disable or change the numeric
    ''' field.
    ''' </summary>
    Friend WithEvents ChB_Verglasung_MesswertEingabe As System.Windows.Forms.CheckBox
    Friend WithEvents NUD_Verglasung_Ug As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents CB_Einbausituation As System.Windows.Forms.ComboBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents ChB_erschwerterAusbau As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CB_Rollladenkasten As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Bedienung As System.Windows.Forms.ComboBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Button_Standard As System.Windows.Forms.Button
    Friend WithEvents ChB_Fenster_Baujahr As System.Windows.Forms.CheckBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents NUD_a As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel_Hoehe_AufbauRK As System.Windows.Forms.Panel
    Friend WithEvents NUD_Hoehe_RK As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents ChB_Saniert As System.Windows.Forms.CheckBox
    Friend WithEvents NUD_Saniert As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label64 As System.Windows.Forms.Label
    ''' <summary>
    ''' ChB_RV_h1 and ChB_RV_h2 pair by name with NUD_RV_Seite_h1 and NUD_RV_Seite_h2, which carry
    ''' an extra Seite_ part, while ChB_RV_oben and ChB_RV_unten match NUD_RV_oben and NUD_RV_unten
    ''' exactly; a text search for one name of the first two pairs misses its partner.
    ''' </summary>
    Friend WithEvents ChB_RV_oben As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_RV_h2 As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_RV_unten As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_RV_h1 As System.Windows.Forms.CheckBox
    Friend WithEvents NUD_RV_Seite_h1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_RV_unten As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_RV_oben As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_RV_Seite_h2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents CB_Heizsystem As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Gebaeudetyp As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' TB_Laengengrad, TB_Breitengrad and the other TB_ fields on this page return text;
    ''' Double.Parse fails on empty or non-numeric input and reads the decimal separator from the
    ''' current culture, so "51.5" and "51,5" parse to different values depending on system
    ''' settings.
    ''' </summary>
    Friend WithEvents TB_Laengengrad As System.Windows.Forms.TextBox
    Friend WithEvents TB_Breitengrad As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TB_Radon As System.Windows.Forms.TextBox
    Friend WithEvents TB_Menge_Schlagregen As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents TB_Windgeschwindigkeit As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TB_Testreferenzjahr As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents TB_Bundesland As System.Windows.Forms.TextBox
    Friend WithEvents ChB_Fluglaerm As System.Windows.Forms.CheckBox
    Friend WithEvents TB_Hoehe As System.Windows.Forms.TextBox
    Friend WithEvents TB_Klima As System.Windows.Forms.TextBox
    Friend WithEvents TB_Windlastzone As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents TB_Schlagregen As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button_GK As System.Windows.Forms.Button
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ChB_Strassenverkehr As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Vorbau_Behang As System.Windows.Forms.ComboBox
    Friend WithEvents RB_keinAussenlaerm As System.Windows.Forms.RadioButton
    Friend WithEvents CB_Rahmenluefter As System.Windows.Forms.ComboBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    ''' <summary>
    ''' NUD_RV_unter_h2 and ChB_RV_unter_h2 come with their own Panel_RV_unter_h2, which the other
    ''' RV pairs lack; its counterpart in the A_ set is Panel_A_RV_unter_h2.
    ''' </summary>
    Friend WithEvents NUD_RV_unter_h2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ChB_RV_unter_h2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel_RV_unter_h2 As System.Windows.Forms.Panel
    Friend WithEvents ChB_Schallschutzfenster As System.Windows.Forms.CheckBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CB_Sicherheit As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Brandschutz As System.Windows.Forms.ComboBox
    Friend WithEvents Panel_b2 As System.Windows.Forms.Panel
    Friend WithEvents Panel_h2 As System.Windows.Forms.Panel
    Friend WithEvents Button_Fenstertyp_Auswahl As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    ''' <summary>
    ''' RB_Luftdicht_Ja, RB_Luftdicht_Nein, RB_Schlagregen_Ja and RB_Schlagregen_Nein form two
    ''' two-button pairs only if each pair has its own parent; if all four shared one parent, only
    ''' one of the four could be checked at a time.
    ''' </summary>
    Friend WithEvents RB_Luftdicht_Ja As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Luftdicht_Nein As System.Windows.Forms.RadioButton
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents RB_Schlagregen_Ja As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Schlagregen_Nein As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' GB_Rollladen spells the word with three l while Panel_Rolladen uses two, so searching for
    ''' one spelling does not find both fields.
    ''' </summary>
    Friend WithEvents GB_Rollladen As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_Rolladen As System.Windows.Forms.Panel
    ''' <summary>
    ''' The A_ fields from here on, for example CB_A_Sprossen, NUD_A_h1, PB_A_Bemassung and
    ''' Button_A_Fenstertyp, mirror controls declared earlier without the prefix; they are separate
    ''' instances, so a value entered in one set is not reflected in the other unless code copies
    ''' it.
    ''' </summary>
    Friend WithEvents ChB_A_RL_VonBestand As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GB_Rahmen As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_Sprossen As System.Windows.Forms.Panel
    Friend WithEvents CB_A_SprossenKreuz As System.Windows.Forms.ComboBox
    Friend WithEvents CB_A_Sprossen As System.Windows.Forms.ComboBox
    Friend WithEvents ChB_A_Sprossen As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_Typ As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Aufsatz_UWert As System.Windows.Forms.ComboBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    ''' <summary>
    ''' PB_Bemassung and PB_A_Bemassung are separate PictureBox controls; each shows only the image
    ''' assigned to its own Image property.
    ''' </summary>
    Friend WithEvents PB_Bemassung As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_Aufsatzrollladenkasten As System.Windows.Forms.Panel
    ''' <summary>
    ''' RB_A_RL_Aufsatz and RB_A_RL_entfaellt are declared beside Panel_Aufsatzrollladenkasten;
    ''' checking one clears the other only when both share a parent, just as with
    ''' RB_FenstertypVonBestand and RB_neuerFenstertyp further down.
    ''' </summary>
    Friend WithEvents RB_A_RL_Aufsatz As System.Windows.Forms.RadioButton
    Friend WithEvents RB_A_RL_entfaellt As System.Windows.Forms.RadioButton
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents CB_ReferenzTyp As System.Windows.Forms.ComboBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents NUD_A_RL_Durchgangskoeff As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_RL_Hoehe As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents RB_FenstertypVonBestand As System.Windows.Forms.RadioButton
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents RB_neuerFenstertyp As System.Windows.Forms.RadioButton
    Friend WithEvents Panel_Fenstertyp As System.Windows.Forms.Panel
    Friend WithEvents PB_A_Bemassung As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_A_h2 As System.Windows.Forms.Panel
    Friend WithEvents NUD_A_h2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Panel_A_b2 As System.Windows.Forms.Panel
    Friend WithEvents NUD_A_b2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Panel_A_RV_unter_h2 As System.Windows.Forms.Panel
    Friend WithEvents ChB_A_RV_unter_h2 As System.Windows.Forms.CheckBox
    Friend WithEvents NUD_A_RV_unter_h2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Button_A_Fenstertyp As System.Windows.Forms.Button
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents ChB_A_RV_oben As System.Windows.Forms.CheckBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    ''' <summary>
    ''' In the A_ set the side fields are NUD_A_RV_h1 and NUD_A_RV_h2, without the Seite_ part of
    ''' NUD_RV_Seite_h1 and NUD_RV_Seite_h2, so the two sets cannot be matched by simply adding or
    ''' dropping the A_ prefix.
    ''' </summary>
    Friend WithEvents NUD_A_RV_h2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_a As System.Windows.Forms.NumericUpDown
    Friend WithEvents ChB_A_RV_h1 As System.Windows.Forms.CheckBox
    Friend WithEvents NUD_A_h1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_RV_h1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_b1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ChB_A_RV_unten As System.Windows.Forms.CheckBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents NUD_A_RV_unten As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents ChB_A_RV_h2 As System.Windows.Forms.CheckBox
    Friend WithEvents NUD_A_Fenstertyp As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_RV_oben As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label88 As System.Windows.Forms.Label
    ''' <summary>
    ''' CB_StrassenVerkehrtsaufkommen writes the word as Verkehrts, unlike ChB_Strassenverkehr and
    ''' CB_Strassensituation, so name searches on one form of the word miss the other.
    ''' </summary>
    Friend WithEvents CB_StrassenVerkehrtsaufkommen As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Dim at class level declares a Private instance field; it starts as False in each new dialog
    ''' instance and is the only field here that is neither a control nor the components container,
    ''' so its meaning comes solely from the code that sets and reads it.
    ''' </summary>
    Dim bLoad As Boolean

End Class
