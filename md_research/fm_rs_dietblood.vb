''' <summary>
''' Fills ds_research_blood_readings when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_rs_dietblood

    Private Sub fm_rs_dietblood_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_blood_readings.Fill()
    End Sub

End Class
