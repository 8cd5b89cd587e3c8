Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports C1.Data
Imports C1.Data.Design

Public Class RemoteService
    Inherits RemoteDataService

    Public Sub New()
    End Sub
End Class

''' <summary>
''' Component that holds the Schema_Diets schema, loaded from this class's embedded resources when
''' InitializeComponent runs in the parameterless constructor.
''' </summary>
Public Class DataClass
	Inherits Component
	
    Public Sub New(Container As IContainer)
        ' Runs the parameterless constructor first, so the schema is loaded before this component
        ' joins the container.
        MyClass.New()
        ' Once added, this component is disposed along with the container.
        Container.Add(Me)
    End Sub

	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub
	
	Protected Overloads Overrides Sub Dispose(disposing As Boolean)
        ' Owned components are released only on explicit disposal, not finalization.
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
		MyBase.Dispose(disposing)
	End Sub
	
	''' <summary>
	''' WithEvents lets other code handle the schema's events through Handles clauses.
	''' </summary>
	Public WithEvents Schema_Diets As C1SchemaDef
	'Required by the Component Designer
	Private components As IContainer

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DataClass))
        Me.Schema_Diets = New C1.Data.C1SchemaDef
        CType(Me.Schema_Diets, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Schema_Diets
        '
        Me.Schema_Diets.DataLibraryOptions = CType(resources.GetObject("Schema_Diets.DataLibraryOptions"), C1.Data.Design.DataLibraryOptions)
        Me.Schema_Diets.DataObjectsAssemblyFlags = C1.Data.DataObjectsAssemblyFlags.All
        Me.Schema_Diets.SerializedSchema = Me.Schema_Diets.GetSchemaFromResources2(resources, "Schema_Diets", Me)
        CType(Me.Schema_Diets, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
