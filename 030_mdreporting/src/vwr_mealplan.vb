''' <summary>
''' Fills ds_mealplans when the window loads, binds it to ws_mealplan1, then shows that report.
''' </summary>
Public Class vwr_mealplan

    Private Sub vwr_mealplan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_mealplans.Fill()
        ws_mealplan1.SetDataSource(ds_mealplans)
        CrystalReportViewer1.ReportSource = ws_mealplan1
    End Sub

End Class
