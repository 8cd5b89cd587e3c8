''' <summary>
''' Fills ds_recipes on load, sets it as ws_recipes1's data source and displays that report.
''' </summary>
Public Class vwr_recipes

    Private Sub vwr_recipes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_recipes.Fill()
        ws_recipes1.SetDataSource(ds_recipes)
        CrystalReportViewer1.ReportSource = ws_recipes1
    End Sub

End Class
