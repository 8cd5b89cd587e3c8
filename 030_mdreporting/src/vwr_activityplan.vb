''' <summary>
''' Viewer that fills ds_activityplans, sets it as ReportDocument1's data source, then shows
''' ReportDocument1 in CrystalReportViewer1.
''' </summary>
Public Class vwr_activityplan

    Private Sub vwr_activityplan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_activityplans.Fill()
        ReportDocument1.SetDataSource(ds_activityplans)
        CrystalReportViewer1.ReportSource = ReportDocument1
    End Sub

End Class
