''' <summary>
''' Fills ds_research_fit_food when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_rs_fitfood

    Private Sub fm_rs_fitfood_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_fit_food.Fill()
    End Sub

End Class
