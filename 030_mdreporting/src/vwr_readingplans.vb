''' <summary>
''' Viewer that fills ds_ReadingPlans on load, binds it to ws_readingplans1 and shows that report.
''' </summary>
Public Class vwr_readingplans

    Private Sub vwr_readingplans_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_ReadingPlans.Fill()
        ws_readingplans1.SetDataSource(ds_ReadingPlans)
        CrystalReportViewer1.ReportSource = ws_readingplans1
    End Sub

End Class
