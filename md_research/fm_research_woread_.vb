''' <summary>
''' Fills ds_research_WO_reading when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_research_woread_

    Private Sub fm_research_woread__Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_WO_reading.Fill()
    End Sub

End Class
