''' <summary>
''' Fills ds_research_fit_Read when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_rs_fitread

    Private Sub fm_rs_fitread_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_fit_Read.Fill()
    End Sub

End Class
