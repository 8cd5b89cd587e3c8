''' <summary>
''' Fills ds_activityplans when the form loads, and calls Update on it only from the actionSave
''' button.
''' </summary>
Public Class fm_activityplan

    Private Sub fm_activityplan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_activityplans.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_activityplans.Update()
    End Sub

End Class
