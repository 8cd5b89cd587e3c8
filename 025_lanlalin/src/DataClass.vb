Imports System.ComponentModel
''' <summary>
''' Wraps one C1SchemaDef, built during construction from resources stored under this class's type.
''' </summary>
Public Class DataClass
    Inherits System.ComponentModel.Component

    Public Sub New(ByVal Container As IContainer)
        ' Builds the schema before the container takes ownership.
        Me.New()
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Assigned once in InitializeComponent, with its options and serialized schema set between
    ''' BeginInit and EndInit.
    ''' </summary>
    Public WithEvents Schema_woplans As C1.Data.C1SchemaDef
    Private components As System.ComponentModel.IContainer
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on explicit disposal, not finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs whether or not disposing is true.
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DataClass))
        Me.Schema_woplans = New C1.Data.C1SchemaDef
        CType(Me.Schema_woplans, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Schema_woplans
        '
        Me.Schema_woplans.DataLibraryOptions = CType(resources.GetObject("Schema_woplans.DataLibraryOptions"), C1.Data.Design.DataLibraryOptions)
        Me.Schema_woplans.DataObjectsAssemblyFlags = CType(3, C1.Data.DataObjectsAssemblyFlags)
        Me.Schema_woplans.SerializedSchema = Me.Schema_woplans.GetSchemaFromResources2(resources, "Schema_woplans", Me)
        CType(Me.Schema_woplans, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
