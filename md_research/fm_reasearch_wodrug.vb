''' <summary>
''' Fills ds_research_WO_drug when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_reasearch_wodrug

    Private Sub fm_reasearch_wodrug_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_WO_drug.Fill()
    End Sub

End Class
