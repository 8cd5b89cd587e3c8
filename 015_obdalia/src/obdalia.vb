' Provides a schema definition as a designer component, plus a subclass of the remote data
' service. DataClass builds its C1SchemaDef in InitializeComponent, reading the options and
' serialized schema from resources attached to the DataClass type.
Imports C1.Data

Public Class RemoteService
    Inherits C1.Data.RemoteDataService

    Public Sub New()
        MyBase.New()
    End Sub

End Class

Public Class DataClass
    Inherits System.ComponentModel.Component

#Region "UI Designer Generated Code"

#Region "Component Constructor"


    '*** Required by the COMPONENT Designer ***

#Region " Constructors "
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' Runs the parameterless constructor first, so the schema is built before the component is
        ' registered with the container.
        Me.New()

        'Required by Windows.Forms Class Composition Designer
        Container.Add(Me)

    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()


    End Sub
#End Region

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        'CODEGEN: Component Designer requires the following procedure
        'DO NOT MODIFY with code editor
        If disposing Then
            ' Runs only on explicit disposal, so finalization does not touch managed members.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Dim components As System.ComponentModel.IContainer

#End Region

    Public WithEvents Schema_nutrients As C1.Data.C1SchemaDef

#Region " Component Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DataClass))
        Me.Schema_nutrients = New C1.Data.C1SchemaDef()
        CType(Me.Schema_nutrients, System.ComponentModel.ISupportInitialize).BeginInit()
        'Schema_nutrients
        Me.Schema_nutrients.DataLibraryOptions = CType(resources.GetObject("Schema_nutrients.DataLibraryOptions"), C1.Data.Design.DataLibraryOptions)
        Me.Schema_nutrients.DataObjectsAssemblyFlags = C1.Data.DataObjectsAssemblyFlags.VBDataObjects Or C1.Data.DataObjectsAssemblyFlags.TableFillAllMethods _
                    Or C1.Data.DataObjectsAssemblyFlags.Datasets
        Me.Schema_nutrients.SerializedSchema = Me.Schema_nutrients.GetSchemaFromResources2(resources, "Schema_nutrients", Me)
        CType(Me.Schema_nutrients, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

#End Region
End Class
