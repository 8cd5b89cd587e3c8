''' <summary>
''' Fills ds_research_Sport_Drugs when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_rs_SportDrug

    Private Sub fm_rs_SportDrug_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_Sport_Drugs.Fill()
    End Sub

End Class
