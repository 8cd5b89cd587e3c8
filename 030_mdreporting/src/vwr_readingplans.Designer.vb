Partial Public Class vwr_readingplans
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

    Friend WithEvents DataClass1 As dl_readingtypes.DataClass
    Friend WithEvents ds_ReadingPlans As C1.Data.C1DataSet
    Friend WithEvents ws_readingplans1 As ws_readingplans
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.DataClass1 = New dl_readingtypes.DataClass(Me.components)
        Me.ds_ReadingPlans = New C1.Data.C1DataSet(Me.DataClass1.Schema_readingtypes, "ds_ReadingPlans")
        Me.ws_readingplans1 = New ws_readingplans
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.TabIndex = 0
        '
        'vwr_readingplans
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Name = "vwr_readingplans"
        Me.Text = "Reading Worksheet"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
