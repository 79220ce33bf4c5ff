' Fills and shows a report for one vote, built from the state of FormSNg when this form loads. The
' connection string, owner name, count and vote title are all read from FormSNg, so that form must
' have them set before this one opens.
Imports Microsoft.Reporting.WinForms
Public Class Bulut0
    Private Sub Bulut0_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.VoprosGolosTableAdapter.Connection.ConnectionString = FormSNg.Cs
        Dim paramFIO As New ReportParameter("FIO", FormSNg.Hozjain.Text)
        Dim paramNomUc As New ReportParameter("NomUc", FormSNg.NraUc)
        Dim paramKolG As New ReportParameter("KolGolos", FormSNg.KolGolosa)
        Dim paramNazvaGolos As New ReportParameter("NazvaGolos", FormSNg.NazvaGolos.Text)
        Dim paramCl As New ReportParameter("Cl", FormSNg.ClenT)
        ' ClenT chooses Fill or Fill0, and both filter the rows by the vote currently selected in
        ' NazvaGolos.
        If FormSNg.ClenT = True Then
            VoprosGolosTableAdapter.Fill(Me.SYTEVODataSet.VoprosGolos, FormSNg.NazvaGolos.SelectedValue)
        Else
            VoprosGolosTableAdapter.Fill0(Me.SYTEVODataSet.VoprosGolos, FormSNg.NazvaGolos.SelectedValue)
        End If
        ' "DataSet1" has to match the dataset name in the report definition, or the report finds
        ' no rows.
        Dim rDataSource As New ReportDataSource("DataSet1", VoprosGolosBindingSource)
        ReportViewerBul.LocalReport.SetParameters(paramFIO)
        ReportViewerBul.LocalReport.SetParameters(paramNomUc)
        ReportViewerBul.LocalReport.SetParameters(paramKolG)
        ReportViewerBul.LocalReport.SetParameters(paramNazvaGolos)
        ReportViewerBul.LocalReport.SetParameters(paramCl)

        ReportViewerBul.LocalReport.DataSources.Add(rDataSource)

        ' Runs last, so the report renders with all parameters and the filled data source in
        ' place.
        ReportViewerBul.RefreshReport()

    End Sub
End Class
