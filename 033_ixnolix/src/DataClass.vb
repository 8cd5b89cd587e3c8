''' <summary>
''' Adds nothing to the base remote service.
''' </summary>
Public Class RemoteService
  Inherits C1.Data.RemoteDataService
End Class

Public Class DataClass
  Inherits System.ComponentModel.Component
#Region " Component Designer generated code "

  Public Sub New(ByVal Container As System.ComponentModel.IContainer)
    ' MyClass.New runs the parameterless constructor first, so the schema is loaded before the
    ' component is added to the container.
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
    ' Only dispose owned components on an explicit Dispose call; on the finalizer path they may
    ' already be finalized.
    If disposing Then
      If Not (components Is Nothing) Then
        components.Dispose()
      End If
    End If
    MyBase.Dispose(disposing)
  End Sub

  'Component required by the Component Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Component Designer
  'It can be modified using the Component Designer.
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DataClass))
    Me.Schema_studies = New C1.Data.C1SchemaDef
    CType(Me.Schema_studies, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Schema_studies
    '
    Me.Schema_studies.DataLibraryOptions = CType(resources.GetObject("Schema_studies.DataLibraryOptions"), C1.Data.Design.DataLibraryOptions)
    Me.Schema_studies.DataObjectsAssemblyFlags = C1.Data.DataObjectsAssemblyFlags.WinForms Or C1.Data.DataObjectsAssemblyFlags.SerializedSchema
    Me.Schema_studies.SerializedSchema = Me.Schema_studies.GetSchemaFromResources2(resources, "Schema_studies", Me)
    CType(Me.Schema_studies, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub

#End Region

#Region " SCHEMA BUILDER GENERATED CODE "

#Region " C1SCHEMADEF (schema document) "
  Public WithEvents Schema_studies As C1.Data.C1SchemaDef
#End Region

#End Region

End Class
