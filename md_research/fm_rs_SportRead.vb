''' <summary>
''' Fills ds_research_Sport_Read when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_rs_SportRead

    Private Sub fm_rs_SportRead_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_Sport_Read.Fill()
    End Sub

End Class
