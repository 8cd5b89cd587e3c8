Public Class DataClass
	Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
		' MyClass.New runs the parameterless constructor, so InitializeComponent finishes before
		' the container takes ownership.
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
		' Owned components are released only on explicit disposal, not during finalization.
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Component Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Component Designer
	'It can be modified using the Component Designer.  Do not modify it
	'using the code editor.
	Public WithEvents dc_mealplans As C1.Data.C1SchemaDef
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DataClass))
		Me.dc_mealplans = New C1.Data.C1SchemaDef
		CType(Me.dc_mealplans, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.dc_mealplans.DataLibraryOptions = CType(resources.GetObject("dc_mealplans.DataLibraryOptions"), C1.Data.Design.DataLibraryOptions)
		Me.dc_mealplans.DataObjectsAssemblyFlags = CType(3, C1.Data.DataObjectsAssemblyFlags)
		Me.dc_mealplans.SerializedSchema = Me.dc_mealplans.GetSchemaFromResources2(resources, "dc_mealplans", Me)
		CType(Me.dc_mealplans, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub

#End Region

End Class
