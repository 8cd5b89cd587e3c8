Partial Public Class fm_activityplan
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataClass1 As lanlanex.DataClass
    Friend WithEvents ds_activityplans As C1.Data.C1DataSet
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents actionSave As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.DataClass1 = New lanlanex.DataClass(Me.components)
        Me.ds_activityplans = New C1.Data.C1DataSet(Me.DataClass1.Schema_exercises, "ds_activityplans")
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.actionSave = New System.Windows.Forms.Button
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGrid1
        '
        Me.DataGrid1.DataMember = "ActivityPlans"
        Me.DataGrid1.DataSource = Me.ds_activityplans
        Me.DataGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.TabIndex = 0
        '
        'actionSave
        '
        Me.actionSave.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.actionSave.Name = "actionSave"
        Me.actionSave.Size = New System.Drawing.Size(640, 24)
        Me.actionSave.TabIndex = 1
        Me.actionSave.Text = "Save"
        '
        'fm_activityplan
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(640, 400)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.actionSave)
        Me.Name = "fm_activityplan"
        Me.Text = "Activity Planning"
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
