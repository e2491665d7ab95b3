' Declares one part of a partial Windows Forms form class marked as designer-generated: the fields
' that hold the form's controls, plus a few private fields for thread signalling and list sorting.
' Each control is held in a Friend WithEvents field, so a Sub anywhere in the class with a Handles
' clause naming that field is hooked to the control's events whenever the field is assigned. The
' Imports at the top apply only to this file and let its code use those namespaces' names without
' qualifying them.
Imports System.Drawing.Drawing2D
Imports System.IO.Path
Imports System.Threading
Imports System.ComponentModel
Imports ADODB

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class obridex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Components added to this container are disposed together with it, while controls are
    ''' disposed through the form's Controls collection. The class has the same name as its
    ''' enclosing namespace obridex, so code outside the namespace reaches it as obridex.obridex.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Assigning a new control to any WithEvents field detaches the Handles-bound handlers from the
    ''' previous control and attaches them to the new one. While a field is Nothing, no handler
    ''' bound to it can run.
    ''' </summary>
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Radio buttons that share a parent container and keep the default AutoCheck let the user
    ''' check at most one of them at a time, so code reading these two should expect that behaviour.
    ''' </summary>
    Friend WithEvents CALC_RETR_MESE As System.Windows.Forms.RadioButton
    Friend WithEvents CALC_RETR_ORA As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents tfr_conferito_a_fondo As System.Windows.Forms.TextBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents tfr_rivalutazione2000 As System.Windows.Forms.TextBox
    Friend WithEvents tfr_anticipato2000 As System.Windows.Forms.TextBox
    Friend WithEvents tfr2000 As System.Windows.Forms.TextBox
    Friend WithEvents tfr_rivalutazione As System.Windows.Forms.TextBox
    Friend WithEvents tfr_anticipato As System.Windows.Forms.TextBox
    Friend WithEvents tfr As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A MaskedTextBox limits input to its Mask, and what its Text returns, with or without prompt
    ''' and literal characters, depends on TextMaskFormat. Keep that in mind when parsing this value
    ''' as a month or date.
    ''' </summary>
    Friend WithEvents ultimo_mese_calcolato As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents mesi_x_13ma As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents data_ultimo_scatto As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents ferie_residue As System.Windows.Forms.TextBox
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents FERIE_GODUTE As System.Windows.Forms.TextBox
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents FERIE_MATURATE As System.Windows.Forms.TextBox
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents ferie_residue_anno_prec As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The checkbox's Checked value is a plain Boolean, so any code that reads it gets only on or
    ''' off here, never an indeterminate state unless ThreeState is enabled.
    ''' </summary>
    Friend WithEvents NON_autorizza_rivaluta_scatti As System.Windows.Forms.CheckBox
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents num_scatti As System.Windows.Forms.TextBox
    Friend WithEvents bonus_scatti As System.Windows.Forms.TextBox
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents ore_eff_u_sett As System.Windows.Forms.TextBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents conguaglio_lav As System.Windows.Forms.TextBox
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents conguaglio_dat As System.Windows.Forms.TextBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents tredicesima_stampata As System.Windows.Forms.TextBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents GG_malattia_anno As System.Windows.Forms.TextBox
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents infortunio As System.Windows.Forms.TextBox
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents malattia As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Menu items are linked to this strip through its Items collection, and each one raises its
    ''' own Click event. Handles clauses naming these fields therefore run per item, not per menu.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents aggiungiDatore As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents modificadatore As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cancelladatore As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents aggiungilavoratore As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents modificalavoratore As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cancellalavoratore As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COLAZIONE As System.Windows.Forms.TextBox
    Friend WithEvents Label_RETR_ORARIA As System.Windows.Forms.Label
    Friend WithEvents Label1_34 As System.Windows.Forms.Label
    Friend WithEvents arbutton1 As System.Windows.Forms.Button
    Friend WithEvents LabelOREDALAL As System.Windows.Forms.Label
    ''' <summary>
    ''' Both dialogs return a DialogResult from ShowDialog. The chosen folder or file is only
    ''' meaningful when that result is OK, and it is read from the dialog's properties after it
    ''' closes.
    ''' </summary>
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents IMAGE2_1 As System.Windows.Forms.PictureBox
    Friend WithEvents IMAGE2_0 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture1 As System.Windows.Forms.PictureBox
    Friend WithEvents vedi_tutti As System.Windows.Forms.RadioButton
    Friend WithEvents vedi_solo_aperti As System.Windows.Forms.RadioButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' This field and the one two declarations below it differ only by an accented letter,
    ''' indennita against indennità. Visual Basic treats them as separate identifiers, so each
    ''' reference must spell the exact name of the control it means.
    ''' </summary>
    Friend WithEvents indennita_art34_3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents indennità_art34 As System.Windows.Forms.TextBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents indennita_art34_7 As System.Windows.Forms.CheckBox
    Friend WithEvents indennita_art34_4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents super_minimo_NON_assorbibile As System.Windows.Forms.TextBox
    Friend WithEvents tot_ore As System.Windows.Forms.TextBox
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents varie As System.Windows.Forms.TextBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents indennita As System.Windows.Forms.TextBox
    Friend WithEvents premio As System.Windows.Forms.TextBox
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents super_minimo As System.Windows.Forms.TextBox
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents paga_base As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The seven weekday combo boxes are separate fields, not an array. Code that walks them must
    ''' name each one, or look them up through the Controls collection.
    ''' </summary>
    Friend WithEvents giorno_settimana_7 As System.Windows.Forms.ComboBox
    Friend WithEvents giorno_settimana_6 As System.Windows.Forms.ComboBox
    Friend WithEvents giorno_settimana_5 As System.Windows.Forms.ComboBox
    Friend WithEvents giorno_settimana_4 As System.Windows.Forms.ComboBox
    Friend WithEvents giorno_settimana_3 As System.Windows.Forms.ComboBox
    Friend WithEvents giorno_settimana_2 As System.Windows.Forms.ComboBox
    Friend WithEvents giorno_settimana_1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents qualifica As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents SALVA_MEMO As System.Windows.Forms.Button
    Friend WithEvents PORTAINPRIMOPIANO As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A RichTextBox exposes both Text and Rtf. Saving one and loading the other drops or shows raw
    ''' formatting, so reads and writes of the memo must use the same property.
    ''' </summary>
    Friend WithEvents TESTO_MEMO As System.Windows.Forms.RichTextBox
    Friend WithEvents arrotonda_netto_a As System.Windows.Forms.TextBox
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents contributi_lavoratore_al_50 As System.Windows.Forms.CheckBox
    Friend WithEvents arrotonda_netto_contributi_lavoratore As System.Windows.Forms.CheckBox
    Friend WithEvents controllatabelle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents trattenuta_del_quinto As System.Windows.Forms.TextBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button

    ''' <summary>
    ''' The field starts as Nothing and must be assigned an AutoResetEvent before Set or WaitOne is
    ''' called on it. Each Set releases a single waiting thread and then resets on its own, so a Set
    ''' made while nothing is waiting is kept for just one later wait.
    ''' </summary>
    Private arEvent As AutoResetEvent

    ''' <summary>
    ''' Declared without WithEvents, so no Handles clause can bind to events of this object. It
    ''' stays Nothing until the class assigns it.
    ''' </summary>
    Private lvwColumnSorter_CAUSALE As ListViewColumnSorter
    ''' <summary>
    ''' Being Public, this field can be read or replaced from any code holding a reference to the
    ''' form. It starts as Nothing, so a column check must handle that case first.
    ''' </summary>
    Public m_SortingColumn As ColumnHeader

    ''' <summary>
    ''' Being a Const, Max is inlined at every use within this class, so changing it here changes
    ''' every bound or size built from it at once.
    ''' </summary>
    Private Const Max As Integer = 31


End Class
