' Declares the form's label arrays per day of the month and per period, with its constructor and
' its disposal; command3_Click reads ORE_LAVORATE by day number.
Imports System.ComponentModel
Imports System.Math


Partial Public Class obridex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bound 31 gives 32 slots, 0 to 31, so a day number from 1 to 31 is used as the index
    ''' directly, and every element starts as Nothing.
    ''' </summary>
    Public FESTIVO(31) As Label, PROGR(31) As Label, GIORNO(31) As Label
    Public ORE_LAVORATE(31) As Label
    Public ORE_FESTIVITA(31) As Label
    Public CA_A(31) As Label, CA_ON(31) As Label, CA_CM(31) As Label,
    CA_F(31) As Label, CA_G(31) As Label, CA_I(31) As Label,
    CA_IR(31) As Label, CA_M(31) As Label, CA_MR(31) As Label,
    CA_SM(31) As Label, CA_P(31) As Label, CA_PR(31) As Label,
    CA_S(31) As Label, CA_SN(31) As Label, CA_SF(31) As Label,
    CA_IN(31) As Label, CA_LS(31) As Label, CA_SR(31) As Label,
    CA_CV(31) As Label
    Public TOT_CAUSALI(31) As Label

    Public trim(6) As Label, trim_lav(6) As Label
    Public contr_sett(7) As Label, contr_sett_lav(7) As Label
    Public trim_contr(6) As Label, trim_contr_lav(6) As Label

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is still disposed when components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
