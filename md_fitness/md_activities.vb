''' <summary>
''' Fills ds_activities when the form loads, and calls Update on it only from actionSave.
''' </summary>
Public Class md_activities

    Private Sub md_activities_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_activities.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_activities.Update()
    End Sub

End Class
