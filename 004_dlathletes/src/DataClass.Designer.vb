Public Class DataClass
    Inherits System.ComponentModel.Component
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)

    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents Schema_Athletes As C1.Data.C1SchemaDef

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DataClass))
        Me.Schema_Athletes = New C1.Data.C1SchemaDef
        CType(Me.Schema_Athletes, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Schema_Athletes
        '
        Me.Schema_Athletes.DataLibraryOptions = CType(resources.GetObject("Schema_Athletes.DataLibraryOptions"), C1.Data.Design.DataLibraryOptions)
        Me.Schema_Athletes.DataObjectsAssemblyFlags = C1.Data.DataObjectsAssemblyFlags.SchemaView
        Me.Schema_Athletes.SerializedSchema = Me.Schema_Athletes.GetSchemaFromResources2(resources, "Schema_Athletes", Me)
        CType(Me.Schema_Athletes, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
