' Declares the state of a designer-generated Windows Forms form: public report parameters, flags,
' counters and strings that other code can read and set, plus private strings.
Imports System.Math
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Data.OleDb.OleDbConnection
Imports System.Data.Common
Imports System.Threading
Imports Microsoft.Reporting.WinForms
Imports System.Net.Mail
Imports QRCoder
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FormSNg
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ReportParameter comes from Microsoft.Reporting.WinForms, and each of these fields stays
    ''' Nothing until it is assigned.
    ''' </summary>
    Public p1 As ReportParameter
    Public p2 As ReportParameter
    ''' <summary>
    ''' These are declared As Object, so they accept any value and calls on them bind late.
    ''' </summary>
    Public FlUc, ZTarif, FlVnesEE, Sob, ZTarifW, FlVnesW As Object
    Public Kob, IdRs As Integer
    Public Hdoc, ZPrDog, VybRs, PoteriVm As Boolean
    Public SSiteSt, Kv_Osnovanie, Kv_FIO, Kv_Summa, Kv_Adr, Cs As String
    Public i As Object
    Public Tochka, OtvZa, OtvPr, OtvVz, VisiblMsg, ClenT As Boolean
    Public OtvR, KolGolosa, KolUc As Integer
    Public NraUc As String
    Public PosG As Integer

    ''' <summary>
    ''' Only code in FormSNg, across all its partial declarations, can reach these private strings.
    ''' </summary>
    Private Nazva As String
    Private Rsc As String
    Private KorSc As String
    Private Bik As String
    Private Bank As String
    Private Inn As String
    Private NaznPl As String
    Private SumPl As String
    Private Platel As String
    Private QrString As String

    'Потребляется конструктором форм Windows Forms
    Private components As System.ComponentModel.IContainer

End Class
