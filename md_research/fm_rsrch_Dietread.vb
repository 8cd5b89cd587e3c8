''' <summary>
''' Fills ds_research_Diet_readings when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_rsrch_Dietread

    Private Sub fm_rsrch_Dietread_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_Diet_readings.Fill()
    End Sub

End Class
