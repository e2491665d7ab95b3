<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class info
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelA As System.Windows.Forms.Label
    Friend WithEvents LabelC As System.Windows.Forms.Label
    Friend WithEvents CONTR_SETT_6 As System.Windows.Forms.Label
    Friend WithEvents CONTR_SETT_5 As System.Windows.Forms.Label
    Friend WithEvents CONTR_SETT_4 As System.Windows.Forms.Label
    Friend WithEvents CONTR_SETT_3 As System.Windows.Forms.Label
    Friend WithEvents CONTR_SETT_2 As System.Windows.Forms.Label
    Friend WithEvents CONTR_SETT_1 As System.Windows.Forms.Label
    Friend WithEvents ore_lav_sett_6 As System.Windows.Forms.Label
    Friend WithEvents ore_lav_sett_5 As System.Windows.Forms.Label
    Friend WithEvents ore_lav_sett_4 As System.Windows.Forms.Label
    Friend WithEvents ore_lav_sett_3 As System.Windows.Forms.Label
    Friend WithEvents ore_lav_sett_2 As System.Windows.Forms.Label
    Friend WithEvents ore_lav_sett_1 As System.Windows.Forms.Label
    Friend WithEvents LabelC6 As System.Windows.Forms.Label
    Friend WithEvents LabelC5 As System.Windows.Forms.Label
    Friend WithEvents LabelC4 As System.Windows.Forms.Label
    Friend WithEvents LabelC3 As System.Windows.Forms.Label
    Friend WithEvents LabelC2 As System.Windows.Forms.Label
    Friend WithEvents LabelC1 As System.Windows.Forms.Label
    Friend WithEvents CONTR_SETT_LAV_6 As System.Windows.Forms.Label
    Friend WithEvents CONTR_SETT_LAV_5 As System.Windows.Forms.Label
    Friend WithEvents CONTR_SETT_LAV_4 As System.Windows.Forms.Label
    Friend WithEvents CONTR_SETT_LAV_3 As System.Windows.Forms.Label
    Friend WithEvents CONTR_SETT_LAV_2 As System.Windows.Forms.Label
    Friend WithEvents CONTR_SETT_LAV_1 As System.Windows.Forms.Label
    Friend WithEvents trim_contr_lav_LABEL As System.Windows.Forms.Label
    Friend WithEvents trim_contr_LABEL As System.Windows.Forms.Label
    Friend WithEvents CONTR_SETT_LAV_LABEL As System.Windows.Forms.Label
    Friend WithEvents CONTR_SETT_LABEL As System.Windows.Forms.Label
    Friend WithEvents CASSA_LABEL As System.Windows.Forms.Label
    Friend WithEvents cassa_6 As System.Windows.Forms.Label
    Friend WithEvents cassa_5 As System.Windows.Forms.Label
    Friend WithEvents cassa_4 As System.Windows.Forms.Label
    Friend WithEvents cassa_3 As System.Windows.Forms.Label
    Friend WithEvents cassa_2 As System.Windows.Forms.Label
    Friend WithEvents cassa_1 As System.Windows.Forms.Label
    Friend WithEvents ore_lav_sett_LABEL As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents ore_eff_u_sett As System.Windows.Forms.Label
    Friend WithEvents ore_effetive_ultima_settimana As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents conguaglio_dat As System.Windows.Forms.Label
    Friend WithEvents diff_dat As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents conguaglio_lav As System.Windows.Forms.Label
    Friend WithEvents diff_lav As System.Windows.Forms.Label
    Friend WithEvents trim_contr_lav_5 As System.Windows.Forms.Label
    Friend WithEvents trim_contr_lav_4 As System.Windows.Forms.Label
    Friend WithEvents trim_contr_lav_3 As System.Windows.Forms.Label
    Friend WithEvents trim_contr_lav_2 As System.Windows.Forms.Label
    Friend WithEvents trim_contr_lav_1 As System.Windows.Forms.Label
    Friend WithEvents trim_contr_5 As System.Windows.Forms.Label
    Friend WithEvents trim_contr_4 As System.Windows.Forms.Label
    Friend WithEvents trim_contr_3 As System.Windows.Forms.Label
    Friend WithEvents trim_contr_2 As System.Windows.Forms.Label
    Friend WithEvents trim_contr_1 As System.Windows.Forms.Label
    Friend WithEvents LabelA5 As System.Windows.Forms.Label
    Friend WithEvents LabelA4 As System.Windows.Forms.Label
    Friend WithEvents LabelA3 As System.Windows.Forms.Label
    Friend WithEvents LabelA2 As System.Windows.Forms.Label
    Friend WithEvents LabelA1 As System.Windows.Forms.Label
    Friend WithEvents LabelB As System.Windows.Forms.Label
    Friend WithEvents trim_lav_5 As System.Windows.Forms.Label
    Friend WithEvents trim_lav_4 As System.Windows.Forms.Label
    Friend WithEvents trim_lav_3 As System.Windows.Forms.Label
    Friend WithEvents trim_lav_2 As System.Windows.Forms.Label
    Friend WithEvents trim_lav_1 As System.Windows.Forms.Label
    Friend WithEvents trim_lav_0 As System.Windows.Forms.Label
    Friend WithEvents trim_5 As System.Windows.Forms.Label
    Friend WithEvents trim_4 As System.Windows.Forms.Label
    Friend WithEvents trim_3 As System.Windows.Forms.Label
    Friend WithEvents trim_2 As System.Windows.Forms.Label
    Friend WithEvents trim_1 As System.Windows.Forms.Label
    Friend WithEvents trim_0 As System.Windows.Forms.Label
    Friend WithEvents LabelB6 As System.Windows.Forms.Label
    Friend WithEvents LabelB5 As System.Windows.Forms.Label
    Friend WithEvents LabelB4 As System.Windows.Forms.Label
    Friend WithEvents LabelB3 As System.Windows.Forms.Label
    Friend WithEvents LabelB2 As System.Windows.Forms.Label
    Friend WithEvents LabelB1 As System.Windows.Forms.Label
    Friend WithEvents trim_lav_LABEL As System.Windows.Forms.Label
    Friend WithEvents TRIM_LABEL As System.Windows.Forms.Label
    Friend WithEvents cassa_tot As System.Windows.Forms.Label
    Friend WithEvents CONTR_SETT_lav_tot As System.Windows.Forms.Label
    Friend WithEvents CONTR_SETT_tot As System.Windows.Forms.Label
    Friend WithEvents ore_lav_sett_tot As System.Windows.Forms.Label
    Friend WithEvents LabelC7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GG_malattia_ANNO As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents malattia As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents infortunio As System.Windows.Forms.Label
    Friend WithEvents TITOLO As System.Windows.Forms.Label
    Friend WithEvents T1A As System.Windows.Forms.Label
    Friend WithEvents T2A As System.Windows.Forms.Label
    Friend WithEvents T3A As System.Windows.Forms.Label
    Friend WithEvents T3B As System.Windows.Forms.Label
    Friend WithEvents T2B As System.Windows.Forms.Label
    Friend WithEvents T1B As System.Windows.Forms.Label
    Friend WithEvents retr_eff_oraria As System.Windows.Forms.Label
    Friend WithEvents T4A As System.Windows.Forms.Label
    Friend WithEvents contr_retr_eff_oraria As System.Windows.Forms.Label
    Friend WithEvents T5A As System.Windows.Forms.Label
    Friend WithEvents TOT_LABEL As System.Windows.Forms.Label
    Friend WithEvents tot_6 As System.Windows.Forms.Label
    Friend WithEvents tot_5 As System.Windows.Forms.Label
    Friend WithEvents tot_4 As System.Windows.Forms.Label
    Friend WithEvents tot_3 As System.Windows.Forms.Label
    Friend WithEvents tot_2 As System.Windows.Forms.Label
    Friend WithEvents tot_1 As System.Windows.Forms.Label
    Friend WithEvents tot_7 As System.Windows.Forms.Label
    Friend WithEvents contr_orario_applicato_LABEL As System.Windows.Forms.Label
    Friend WithEvents contr_orario_applicato_6 As System.Windows.Forms.Label
    Friend WithEvents contr_orario_applicato_5 As System.Windows.Forms.Label
    Friend WithEvents contr_orario_applicato_4 As System.Windows.Forms.Label
    Friend WithEvents contr_orario_applicato_3 As System.Windows.Forms.Label
    Friend WithEvents contr_orario_applicato_2 As System.Windows.Forms.Label
    Friend WithEvents contr_orario_applicato_1 As System.Windows.Forms.Label
    Friend WithEvents contr_orario_applicato_7 As System.Windows.Forms.Label
    Friend WithEvents warningmsg As System.Windows.Forms.Label
    Friend WithEvents tot_registrato As System.Windows.Forms.Label
    Friend WithEvents CONTR_SETT_lav_tot_registrato As System.Windows.Forms.Label
    Friend WithEvents CONTR_SETT_tot_registrato As System.Windows.Forms.Label
    Friend WithEvents warningmsg2 As System.Windows.Forms.Label
    Friend WithEvents contr_orario_applicato_registrato As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
