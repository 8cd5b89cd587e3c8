''' <summary>
''' Fills ds_research_Diet_facts when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_rsch_DietFacts

    Private Sub fm_rsch_DietFacts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_Diet_facts.Fill()
    End Sub

End Class
