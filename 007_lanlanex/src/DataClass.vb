Imports lanlanex.DataObjects

Public Class DataClass
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' Runs the parameterless constructor first, so the schema is loaded before the container
        ' takes ownership of this component.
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
        ' Base cleanup runs whether or not disposing is true.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Set only by InitializeComponent.
    ''' </summary>
    Public WithEvents Schema_exercises As C1.Data.C1SchemaDef

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DataClass))
        Me.Schema_exercises = New C1.Data.C1SchemaDef
        CType(Me.Schema_exercises, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Schema_exercises
        '
        Me.Schema_exercises.DataLibraryOptions = CType(resources.GetObject("Schema_exercises.DataLibraryOptions"), C1.Data.Design.DataLibraryOptions)
        Me.Schema_exercises.DataObjectsAssemblyFlags = CType(3, C1.Data.DataObjectsAssemblyFlags)
        Me.Schema_exercises.SerializedSchema = Me.Schema_exercises.GetSchemaFromResources2(resources, "Schema_exercises", Me)
        CType(Me.Schema_exercises, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

End Class
