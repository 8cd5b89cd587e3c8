Option Strict On
Option Explicit On 

Imports System.ComponentModel
Imports C1.Data

Public Class RemoteService
    Inherits RemoteDataService
End Class

''' <summary>
''' Shared DataClass used on server and client.
''' </summary>
Public Class DataClass
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    ''' <summary>
    ''' Container must not be Nothing.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' Runs the parameterless constructor first, so the schema is built before the component is
        ' added to the container.
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Base disposal runs last, after owned components, whether or not disposing is true.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    Public WithEvents Schema_readingtypes As C1.Data.C1SchemaDef
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DataClass))
        Me.Schema_readingtypes = New C1.Data.C1SchemaDef()
        CType(Me.Schema_readingtypes, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Schema_readingtypes
        '
        Me.Schema_readingtypes.DataLibraryOptions = CType(resources.GetObject("Schema_readingtypes.DataLibraryOptions"), C1.Data.Design.DataLibraryOptions)
        Me.Schema_readingtypes.DataObjectsAssemblyFlags = CType(3, C1.Data.DataObjectsAssemblyFlags)
        Me.Schema_readingtypes.SerializedSchema = Me.Schema_readingtypes.GetSchemaFromResources2(resources, "Schema_readingtypes", Me)
        CType(Me.Schema_readingtypes, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

End Class
