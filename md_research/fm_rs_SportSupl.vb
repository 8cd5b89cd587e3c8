''' <summary>
''' Fills ds_research_Sport_Supl when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_rs_SportSupl

    Private Sub fm_rs_SportSupl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_Sport_Supl.Fill()
    End Sub

End Class
