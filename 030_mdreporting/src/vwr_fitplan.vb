''' <summary>
''' Fills ds_cond_plan on load, binds it to ReportDocument1 and only then hands that report to the
''' viewer.
''' </summary>
Public Class vwr_fitplan

    Private Sub vwr_fitplan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_cond_plan.Fill()
        ReportDocument1.SetDataSource(ds_cond_plan)
        CrystalReportViewer1.ReportSource = ReportDocument1
    End Sub

End Class
