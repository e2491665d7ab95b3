' Declares the controls of a Windows Forms dialog that inherits Form, as Friend WithEvents fields:
' a TabControl with two TabPage fields, text boxes, masked text boxes, combo boxes, check boxes,
' radio buttons, buttons and GroupBox fields, plus many Label fields named with numbers. Because
' every control field is Friend, any code in the same assembly can read or set these controls
' directly. Because each is WithEvents, methods of this class can attach to their events with
' Handles clauses. The class also keeps two private Integer fields that start at zero and are
' shared by every part of the partial class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EDIT_CREATE_LAVORATORE
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The TabControl and the TabPage2 and TabPage3 fields are declared like any other control
    ''' here. Which controls appear on which page is set by adding them to each page's Controls
    ''' collection, not by the order of these declarations.
    ''' </summary>
    Friend WithEvents tabella As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RadioButtons uncheck each other automatically only when they share a parent container, so
    ''' badante and colf_ act as a single choice only while both are children of the same control.
    ''' Code reading them should test Checked on each one.
    ''' </summary>
    Friend WithEvents badante As System.Windows.Forms.RadioButton
    Friend WithEvents colf_ As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' emersione, pensione and the other CheckBox fields expose Checked as a Boolean and CheckState
    ''' as a three-way value. Unless ThreeState is turned on, Checked alone gives the full state.
    ''' </summary>
    Friend WithEvents emersione As System.Windows.Forms.CheckBox
    Friend WithEvents pensione As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Depending on TextMaskFormat, the Text of a MaskedTextBox such as scadenza_permesso can
    ''' include the mask's literal and prompt characters. Code that converts these values to other
    ''' types must allow for the mask, not just the characters typed.
    ''' </summary>
    Friend WithEvents scadenza_permesso As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    ''' <summary>
    ''' Plain TextBox fields such as codice_INPS have no input mask. Any format rule on them has to
    ''' be enforced by the code that reads their Text.
    ''' </summary>
    Friend WithEvents codice_INPS As System.Windows.Forms.TextBox
    Friend WithEvents rilasciato_permesso As System.Windows.Forms.TextBox
    Friend WithEvents numero_permesso As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    ''' <summary>
    ''' With an editable DropDownStyle, a ComboBox like codice_asl_LAVORATORE can hold typed Text
    ''' that matches no entry in Items. In that case SelectedIndex is -1 while Text is not blank, so
    ''' code should choose deliberately between Text and SelectedItem.
    ''' </summary>
    Friend WithEvents codice_asl_LAVORATORE As System.Windows.Forms.ComboBox
    Friend WithEvents scadenza_documento_lavoratore As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents natoil_lavoratore As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents numero_documento_lavoratore As System.Windows.Forms.TextBox
    Friend WithEvents rilasciato_documento_lavoratore As System.Windows.Forms.TextBox
    Friend WithEvents tipo_documento_lavoratore As System.Windows.Forms.TextBox
    Friend WithEvents email_lavoratore As System.Windows.Forms.TextBox
    Friend WithEvents stato_lavoratore As System.Windows.Forms.TextBox
    ''' <summary>
    ''' NUM_CIV_lettera_LAVORATORE and NUM_CIV_LAVORATORE are two separate TextBoxes. A reference to
    ''' one does not reach the other, even though the names overlap.
    ''' </summary>
    Friend WithEvents NUM_CIV_lettera_LAVORATORE As System.Windows.Forms.TextBox
    Friend WithEvents NUM_CIV_LAVORATORE As System.Windows.Forms.TextBox
    Friend WithEvents cap_lavoratore As System.Windows.Forms.TextBox
    Friend WithEvents provincia_lavoratore As System.Windows.Forms.TextBox
    Friend WithEvents nato_stato_lavoratore As System.Windows.Forms.TextBox
    Friend WithEvents nato_provincia_lavoratore As System.Windows.Forms.TextBox
    Friend WithEvents natoa_lavoratore As System.Windows.Forms.TextBox
    Friend WithEvents sesso_lavoratore As System.Windows.Forms.ComboBox
    Friend WithEvents codice_istat_LAVORATORE As System.Windows.Forms.ComboBox
    Friend WithEvents citta_lavoratore As System.Windows.Forms.TextBox
    Friend WithEvents indirizzo_lavoratore As System.Windows.Forms.TextBox
    Friend WithEvents professione_lavoratore As System.Windows.Forms.TextBox
    Friend WithEvents codfisc_lavoratore As System.Windows.Forms.TextBox
    Friend WithEvents nome_lavoratore As System.Windows.Forms.TextBox
    Friend WithEvents cognome_nubile_LAVORATORE As System.Windows.Forms.TextBox
    Friend WithEvents cognome_lavoratore As System.Windows.Forms.TextBox
    Friend WithEvents assicurato_inps As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label151 As System.Windows.Forms.Label
    ''' <summary>
    ''' ore_eff_u_sett and the other TextBoxes in this block hold strings, so any arithmetic first
    ''' needs a conversion. CDbl or Double.Parse use the current culture's decimal separator, and
    ''' both throw on text that is not a number, including a blank box.
    ''' </summary>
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
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' CALC_FERIE_MESE with CALC_FERIE_ORA, and CALC_RETR_MESE with CALC_RETR_ORA, form two
    ''' separate RadioButton pairs. Keeping each pair in its own container is what stops a choice in
    ''' one pair from clearing the other, because all RadioButtons with the same parent form one
    ''' group.
    ''' </summary>
    Friend WithEvents CALC_FERIE_MESE As System.Windows.Forms.RadioButton
    Friend WithEvents CALC_FERIE_ORA As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents CALC_RETR_MESE As System.Windows.Forms.RadioButton
    Friend WithEvents CALC_RETR_ORA As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    ''' <summary>
    ''' cap_LAVORATORE2, provincia_LAVORATORE2, citta_LAVORATORE2 and indirizzo_LAVORATORE2 are
    ''' separate controls from cap_lavoratore, provincia_lavoratore, citta_lavoratore and
    ''' indirizzo_lavoratore. VB identifiers ignore case, so the trailing 2, not the capitals, keeps
    ''' the names apart. Dropping the 2 would make them duplicate declarations.
    ''' </summary>
    Friend WithEvents cap_LAVORATORE2 As System.Windows.Forms.TextBox
    Friend WithEvents provincia_LAVORATORE2 As System.Windows.Forms.TextBox
    Friend WithEvents citta_LAVORATORE2 As System.Windows.Forms.TextBox
    Friend WithEvents indirizzo_LAVORATORE2 As System.Windows.Forms.TextBox
    Friend WithEvents c_o_LAVORATORE As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents ferie_residue As System.Windows.Forms.TextBox
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents FERIE_GODUTE As System.Windows.Forms.TextBox
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents FERIE_MATURATE As System.Windows.Forms.TextBox
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents ferie_residue_anno_prec As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents NON_autorizza_rivaluta_scatti As System.Windows.Forms.CheckBox
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents num_scatti As System.Windows.Forms.TextBox
    Friend WithEvents bonus_scatti As System.Windows.Forms.TextBox
    Friend WithEvents data_ultimo_scatto As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents ultimo_mese_calcolato As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents mesi_x_13ma As System.Windows.Forms.TextBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    ''' <summary>
    ''' The six tfr TextBoxes come as a set without the 2000 suffix and a set with it. Each is an
    ''' independent field, so keeping the two sets in step is left to the code that fills and reads
    ''' them.
    ''' </summary>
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
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents COLAZIONE As System.Windows.Forms.TextBox
    Friend WithEvents cassa_colf As System.Windows.Forms.CheckBox
    Friend WithEvents assegni As System.Windows.Forms.CheckBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents ALLOGGIO As System.Windows.Forms.TextBox
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents CENA As System.Windows.Forms.TextBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents pranzo As System.Windows.Forms.TextBox
    Friend WithEvents lavoro_tempo_determinato As System.Windows.Forms.CheckBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents livello As System.Windows.Forms.ComboBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents contratto As System.Windows.Forms.ComboBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents giorni_preavviso As System.Windows.Forms.TextBox
    Friend WithEvents patrono_LAVORATORE As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents licenziatoil As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents assuntoil As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_RETR_ORARIA As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents retribuzione_lorda As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents retribuzione_oraria As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents tot_ore As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents varie As System.Windows.Forms.TextBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents indennita As System.Windows.Forms.TextBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents premio As System.Windows.Forms.TextBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents super_minimo As System.Windows.Forms.TextBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents paga_base As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    ''' <summary>
    ''' The seven giorno_settimana ComboBoxes are separate fields, not an array. Code that walks
    ''' them as a series must name each one or look them up by name, for example
    ''' Controls.Find("giorno_settimana_" &amp; i, True) for i from 1 to 7. That lookup returns an
    ''' empty array if a name is mistyped.
    ''' </summary>
    Friend WithEvents giorno_settimana_7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents giorno_settimana_6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents giorno_settimana_5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents giorno_settimana_4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents giorno_settimana_3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents giorno_settimana_2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents giorno_settimana_1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Button1, Button2 and Button3 are named only by number, so their purpose shows only in the
    ''' handlers attached to their Click events. Changing which Button field a Handles clause names
    ''' changes which control runs that code.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents fax_lavoratore As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tel_cell_lavoratore As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tel_uff_lavoratore As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tel_casa_lavoratore As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' FAX_LAVORATORE2, TEL_CELL_LAVORATORE2 and TEL_CASA_LAVORATORE2 differ from fax_lavoratore,
    ''' tel_cell_lavoratore and tel_casa_lavoratore only by the trailing 2, since case does not
    ''' count in VB names. No field with the 2 suffix is declared for tel_uff_lavoratore.
    ''' </summary>
    Friend WithEvents FAX_LAVORATORE2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TEL_CELL_LAVORATORE2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TEL_CASA_LAVORATORE2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' The fields ending in _DOMICILIO duplicate the NUM_CIV, cap, provincia, citta and indirizzo
    ''' fields declared earlier, and only that suffix tells them apart. Code that copies one set
    ''' into the other must pair each field with its own counterpart.
    ''' </summary>
    Friend WithEvents NUM_CIV_lettera_LAVORATORE_DOMICILIO As System.Windows.Forms.TextBox
    Friend WithEvents NUM_CIV_LAVORATORE_DOMICILIO As System.Windows.Forms.TextBox
    Friend WithEvents cap_lavoratore_DOMICILIO As System.Windows.Forms.TextBox
    Friend WithEvents provincia_lavoratore_DOMICILIO As System.Windows.Forms.TextBox
    Friend WithEvents citta_lavoratore_DOMICILIO As System.Windows.Forms.TextBox
    Friend WithEvents indirizzo_lavoratore_DOMICILIO As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents indennita_art34_7 As System.Windows.Forms.CheckBox
    Friend WithEvents indennita_art34_4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents super_minimo_NON_assorbibile As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' indennità_art34 uses an accented letter, which VB allows in identifiers. It is a distinct
    ''' name from any unaccented spelling, so every reference must use the accented form. The
    ''' neighbouring indennita_art34_3, indennita_art34_4 and indennita_art34_7 fields are spelled
    ''' without the accent.
    ''' </summary>
    Friend WithEvents indennità_art34 As System.Windows.Forms.TextBox
    Friend WithEvents label_art_34_3 As System.Windows.Forms.Label
    ''' <summary>
    ''' indennita_art34_3 is a ComboBox, while indennita_art34_4 and indennita_art34_7 are
    ''' CheckBoxes. Code treating the three as one series must read Text or SelectedItem from the
    ''' first and Checked from the other two.
    ''' </summary>
    Friend WithEvents indennita_art34_3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents qualifica As System.Windows.Forms.TextBox
    Friend WithEvents contributi_lavoratore_al_50 As System.Windows.Forms.CheckBox
    Friend WithEvents LABEL_RETR_MESE As System.Windows.Forms.Label
    Friend WithEvents arrotonda_netto_a As System.Windows.Forms.TextBox
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents arrotonda_netto_contributi_lavoratore As System.Windows.Forms.CheckBox
    Friend WithEvents stampa_tfr_cedolino As System.Windows.Forms.CheckBox
    Friend WithEvents stampa_ferie_cedolino As System.Windows.Forms.CheckBox
    Friend WithEvents anticipa_13a_nel_mese As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' anticipa_13a_nel_mese, non_stampare_foglio_presenze and the other CheckBoxes just above
    ''' start from whatever Checked value the form sets when it is built. Nothing in these
    ''' declarations gives them a value.
    ''' </summary>
    Friend WithEvents non_stampare_foglio_presenze As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Dim at class level declares Private fields, so DISPLAY_MESSAGGIO and controlla_importi_orari
    ''' start at 0 for each new instance of the form. Every method in any part of this partial class
    ''' shares them, but other forms cannot see them. Being Integer rather than Boolean, they can
    ''' hold any value, so a test on them should compare against the exact values the code assigns.
    ''' </summary>
    Dim DISPLAY_MESSAGGIO As Integer
    Dim controlla_importi_orari As Integer
End Class
