''' <summary>
''' Viewer that fills ds_SportPlans on load, binds it to ReportDocument1, then displays that report.
''' </summary>
Public Class vwr_training

    Private Sub vwr_training_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_SportPlans.Fill()
        ReportDocument1.SetDataSource(ds_SportPlans)
        CrystalReportViewer1.ReportSource = ReportDocument1
    End Sub

End Class
