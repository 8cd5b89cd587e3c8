''' <summary>
''' Fills ds_WOplanReport on load, sets it as ReportDocument1's data source and shows that report.
''' </summary>
Public Class vwr_woplans

    Private Sub vwr_woplans_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_WOplanReport.Fill()
        ReportDocument1.SetDataSource(ds_WOplanReport)
        CrystalReportViewer1.ReportSource = ReportDocument1
    End Sub

End Class
