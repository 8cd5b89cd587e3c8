Imports C1.Data

Public Class RemoteService
    Inherits C1.Data.RemoteDataService
End Class
Public Class DataClass
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()
        ' Registering with the container makes the container dispose this component along with its
        ' other members.
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit Dispose releases owned components; the finalizer path skips them, since
        ' they may already be finalized.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer.
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer.
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DataClass))
        Me.Schema_supplements = New C1.Data.C1SchemaDef()
        CType(Me.Schema_supplements, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Schema_supplements
        '
        Me.Schema_supplements.DataLibraryOptions = CType(resources.GetObject("Schema_supplements.DataLibraryOptions"), C1.Data.Design.DataLibraryOptions)
        Me.Schema_supplements.DataObjectsAssemblyFlags = C1.Data.DataObjectsAssemblyFlags.Design Or C1.Data.DataObjectsAssemblyFlags.SchemaOnly
        Me.Schema_supplements.SerializedSchema = Me.Schema_supplements.GetSchemaFromResources2(resources, "Schema_supplements", Me)
        CType(Me.Schema_supplements, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

    Public WithEvents Schema_supplements As C1.Data.C1SchemaDef
End Class
