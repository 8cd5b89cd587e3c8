''' <summary>
''' Fills ds_research_fit_suppl when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_rs_fitsuppl

    Private Sub fm_rs_fitsuppl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_fit_suppl.Fill()
    End Sub

End Class
