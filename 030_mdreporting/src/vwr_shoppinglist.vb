''' <summary>
''' Viewer that fills ds_shopList when loaded, binds it to ReportDocument1 and shows that report.
''' </summary>
Public Class vwr_shoppinglist

    Private Sub vwr_shoppinglist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_shopList.Fill()
        ReportDocument1.SetDataSource(ds_shopList)
        CrystalReportViewer1.ReportSource = ReportDocument1
    End Sub

End Class
