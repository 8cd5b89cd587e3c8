''' <summary>
''' Fills ds_research_Diet_calories when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_rsch_dietcalories

    Private Sub fm_rsch_dietcalories_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_Diet_calories.Fill()
    End Sub

End Class
