''' <summary>
''' Fills ds_research_WO_mealfacts when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_rsch_wo_mealfacts

    Private Sub fm_rsch_wo_mealfacts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_WO_mealfacts.Fill()
    End Sub

End Class
