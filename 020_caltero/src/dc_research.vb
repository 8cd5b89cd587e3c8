Option Strict Off
Imports C1.Data.Design
Imports C1.Data

Public Class RemoteService
    Inherits C1.Data.RemoteDataService
End Class

''' <summary>
''' The dc_research class represents an collection of data objects
''' that query, insert, update and delete data in the database.
''' </summary>
Public Class dc_research
    Inherits System.ComponentModel.Component

#Region " Designer Generated "

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' Runs the parameterless constructor first, so the schema is initialized before this
        ' component joins the container.
        MyClass.New()
        Container.Add(me)
    End Sub

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on an explicit Dispose, never from the finalizer.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents Schema_Research As C1.Data.C1SchemaDef

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(dc_research))
        Me.Schema_Research = New C1.Data.C1SchemaDef()
        CType(Me.Schema_Research, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Schema_Research
        '
        Me.Schema_Research.DataLibraryOptions = CType(resources.GetObject("Schema_Research.DataLibraryOptions"), C1.Data.Design.DataLibraryOptions)
        Me.Schema_Research.DataObjectsAssemblyFlags = CType(3, C1.Data.DataObjectsAssemblyFlags)
        Me.Schema_Research.SerializedSchema = Me.Schema_Research.GetSchemaFromResources2(resources, "Schema_Research", Me)
        CType(Me.Schema_Research, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

End Class
