' Builds a C1 data schema from resources embedded with this class inside a designer component,
' alongside an empty RemoteDataService subclass.
Imports C1.Data
Imports System.ComponentModel

Public Class RemoteService
    Inherits C1.Data.RemoteDataService
End Class

Public Class DataClass
    Inherits System.ComponentModel.Component

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' Runs the parameterless constructor first, so the schema is loaded before the component
        ' joins the container.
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
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Set during construction by InitializeComponent, which reads its options and serialized
    ''' schema from this class's resources.
    ''' </summary>
    Public WithEvents Schema_fitness As C1.Data.C1SchemaDef

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DataClass))
        Me.Schema_fitness = New C1.Data.C1SchemaDef()
        CType(Me.Schema_fitness, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Schema_fitness
        '
        Me.Schema_fitness.DataLibraryOptions = CType(resources.GetObject("Schema_fitness.DataLibraryOptions"), C1.Data.Design.DataLibraryOptions)
        Me.Schema_fitness.DataObjectsAssemblyFlags = C1.Data.DataObjectsAssemblyFlags.DictionaryObjects Or C1.Data.DataObjectsAssemblyFlags.DataObjects
        Me.Schema_fitness.SerializedSchema = Me.Schema_fitness.GetSchemaFromResources2(resources, "Schema_fitness", Me)
        CType(Me.Schema_fitness, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
