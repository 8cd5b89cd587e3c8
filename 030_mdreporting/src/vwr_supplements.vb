''' <summary>
''' Fills ds_supplementplans once when the window loads, binds it to ReportDocument1 and then shows
''' that report.
''' </summary>
Public Class vwr_supplements

    Private Sub vwr_supplements_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_supplementplans.Fill()
        ReportDocument1.SetDataSource(ds_supplementplans)
        CrystalReportViewer1.ReportSource = ReportDocument1
    End Sub

End Class
