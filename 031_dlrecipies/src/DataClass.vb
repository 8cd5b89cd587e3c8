Imports C1.Data.Design
Imports C1.Data
Imports Microsoft.VisualBasic

Public Class RemoteService
     Inherits C1.Data.RemoteDataService
 End Class

Public Class DataClass
 Inherits System.ComponentModel.Component

 ''' <summary>
 ''' Filled from embedded resources by InitializeComponent.
 ''' </summary>
 Public WithEvents Schema_Recipes As C1.Data.C1SchemaDef
 Private components As System.ComponentModel.IContainer


#Region " Component Designer generated code "

 Public Sub New(ByVal Container As System.ComponentModel.IContainer)
     ' MyClass.New runs this class's parameterless constructor, so the schema is built before
     ' the component joins the container.
     MyClass.New()

     ' Required for Windows.Forms Class Composition Designer support
     Container.Add(Me)
 End Sub

 Public Sub New()
     MyBase.New()

     'This call is required by the Component Designer.
Call InitializeComponent
     'Add any initialization after the InitializeComponent() call

 End Sub

 'Component overrides dispose to clean up the component list.

 Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
     ' Child components are disposed only on an explicit Dispose, not from the finalizer.
     If disposing Then
         If Not (components Is Nothing) Then
             components.Dispose()
         End If
     End If
     MyBase.Dispose(disposing)
 End Sub

 'Required by the Component Designer
 'Do not modify the following code in the Code Editor
 <System.Diagnostics.DebuggerStepThrough()> _
 Private Sub InitializeComponent()
   Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DataClass))
   Me.Schema_Recipes = New C1.Data.C1SchemaDef
   CType(Me.Schema_Recipes, System.ComponentModel.ISupportInitialize).BeginInit()
   '
   'Schema_Recipes
   '
   Me.Schema_Recipes.DataLibraryOptions = CType(resources.GetObject("Schema_Recipes.DataLibraryOptions"), C1.Data.Design.DataLibraryOptions)
   Me.Schema_Recipes.DataObjectsAssemblyFlags = C1.Data.DataObjectsAssemblyFlags.UseAnnotatedObject Or C1.Data.DataObjectsAssemblyFlags.UseStronglyTypedValueAccess
   Me.Schema_Recipes.SerializedSchema = Me.Schema_Recipes.GetSchemaFromResources2(resources, "Schema_Recipes", Me)
   CType(Me.Schema_Recipes, System.ComponentModel.ISupportInitialize).EndInit()

 End Sub

#End Region

End Class
