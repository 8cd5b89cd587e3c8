' Four Crystal Reports report types are declared here, each paired with a component that gives the
' report engine's cache a fresh instance of it. Each ReportClass subclass fixes the embedded .rpt
' resource name its layout is loaded from, and exposes that layout's sections as typed properties
' by zero-based position. Each Cached companion implements ICachedReport with constant answers:
' caching is allowed, database logon is not shared, the library's default timeout applies, and no
' custom cache key is given. A viewer or cache calls CreateReport on the companion, which builds
' the matching report and passes its own Site along, so the two classes of a pair must stay
' matched by type.
Option Explicit On 

Imports System.ComponentModel

''' <summary>
''' Report type whose layout comes from ws_recipes.rpt. Its thirteen section properties read
''' positions 0 through 12 of ReportDefinition.Sections, so the .rpt must define at least thirteen
''' sections or the highest lookups cannot resolve.
''' </summary>
Public Class ws_recipes
	Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

	''' <summary>
	''' The engine finds the embedded layout by this name, so it must equal the name the .rpt
	''' resource is built under. The setter ignores its argument, so assigning another name has no
	''' effect and the getter keeps returning the constant.
	''' </summary>
	Public Overrides Property ResourceName() As String
		Get
			Return "ws_recipes.rpt"
		End Get
		Set(ByVal value As String)
			' do nothing
		End Set
	End Property

	''' <summary>
	''' Hidden from the property grid and from designer code serialization, so the designer never
	''' writes this read-only section into the code it serializes.
	''' </summary>
	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' No section object is stored; each read goes back to Me.ReportDefinition and picks
			' the section by position.
			Return Me.ReportDefinition.Sections(0)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(1)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section8() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' The number in a property name is not its position: Section8 reads index 2, the third
			' section. When sections are added to or reordered in the layout, remap each getter by
			' the index it reads, not by its name.
			Return Me.ReportDefinition.Sections(2)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section10() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(3)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section12() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section6() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(5)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(6)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section7() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(7)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section13() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(8)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section11() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(9)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section9() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(10)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(11)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Index 12 is the last one read here, the thirteenth section, even though Section5 has
			' one of the lowest name numbers.
			Return Me.ReportDefinition.Sections(12)
		End Get
	End Property


End Class

''' <summary>
''' ToolboxBitmapAttribute takes the image named report.bmp from the assembly that holds
''' ExportOptions, so the component shows the Crystal report icon in the designer toolbox.
''' </summary>
<System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class Cachedws_recipes
	Inherits System.ComponentModel.Component
	Implements CrystalDecisions.ReportSource.ICachedReport

	''' <summary>
	''' Always True, so the report cache may keep and reuse instances from CreateReport; values
	''' written to the property are discarded.
	''' </summary>
	Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
		Get
			Return True
		End Get
		Set(ByVal value As Boolean)
			' do nothing
		End Set
	End Property

	''' <summary>
	''' Always False, so cached instances do not share database logon information. Setting it has no
	''' effect, so changing this policy means changing the getter.
	''' </summary>
	Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
		Get
			Return False
		End Get
		Set(ByVal value As Boolean)
			' do nothing
		End Set
	End Property

	''' <summary>
	''' Returns the library's default timeout constant; any TimeSpan assigned is dropped, so the
	''' timeout cannot be set per instance from outside.
	''' </summary>
	Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
		Get
			Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set(ByVal value As TimeSpan)
			' do nothing
		End Set
	End Property

	''' <summary>
	''' Factory the cache calls when it needs a report: each call builds a new ws_recipes, whose
	''' layout is then found through ws_recipes.ResourceName.
	''' </summary>
	Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		Dim rpt As ws_recipes = New ws_recipes
		' Copies this component's Site onto the new report so it sits in the same container
		' context; if this component is not sited, the report's Site is Nothing as well.
		rpt.Site = Me.Site
		Return rpt
	End Function

	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		' No custom key is built, and request is not read, so every request for this report gets
		' the same answer here and the choice of key is left to the cache.
		Return Nothing
	End Function
End Class

''' <summary>
''' Report type backed by ws_readingplans.rpt, with fifteen section properties covering positions 0
''' through 14.
''' </summary>
Public Class ws_readingplans
	Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

	''' <summary>
	''' Must match the embedded resource name of the ws_readingplans layout; assignments are
	''' ignored, so renaming the resource means changing this string.
	''' </summary>
	Public Overrides Property ResourceName() As String
		Get
			Return "ws_readingplans.rpt"
		End Get
		Set(ByVal value As String)
			' do nothing
		End Set
	End Property

	''' <summary>
	''' Same two designer attributes as in ws_recipes, listed in the opposite order, which does not
	''' change their effect.
	''' </summary>
	<DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
	 Browsable(False)> _
	Public Overloads ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(0)
		End Get
	End Property

	<DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
	 Browsable(False)> _
	Public Overloads ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(1)
		End Get
	End Property

	<DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
	 Browsable(False)> _
	Public Overloads ReadOnly Property Section6() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(2)
		End Get
	End Property

	<DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
	 Browsable(False)> _
	Public Overloads ReadOnly Property Section8() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(3)
		End Get
	End Property

	<DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
	 Browsable(False)> _
	Public Overloads ReadOnly Property Section10() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property

	<DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
	 Browsable(False)> _
	Public Overloads ReadOnly Property Section12() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(5)
		End Get
	End Property

	<DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
	 Browsable(False)> _
	Public Overloads ReadOnly Property Section14() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Section14 sits at index 6 in this layout. Name-to-index pairing differs between
			' report types; for example Section6 is index 5 in ws_recipes but index 2 here, so a
			' getter cannot be copied from one class to another without checking the target
			' layout.
			Return Me.ReportDefinition.Sections(6)
		End Get
	End Property

	<DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
	 Browsable(False)> _
	Public Overloads ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(7)
		End Get
	End Property

	<DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
	 Browsable(False)> _
	Public Overloads ReadOnly Property Section15() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(8)
		End Get
	End Property

	<DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
	 Browsable(False)> _
	Public Overloads ReadOnly Property Section13() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(9)
		End Get
	End Property

	<DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
	 Browsable(False)> _
	Public Overloads ReadOnly Property Section11() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(10)
		End Get
	End Property

	<DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
	 Browsable(False)> _
	Public Overloads ReadOnly Property Section9() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(11)
		End Get
	End Property

	<DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
	 Browsable(False)> _
	Public Overloads ReadOnly Property Section7() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(12)
		End Get
	End Property

	<DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
	 Browsable(False)> _
	Public Overloads ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(13)
		End Get
	End Property

	<DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
	 Browsable(False)> _
	Public Overloads ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Index 14 is the fifteenth and last section this class reads.
			Return Me.ReportDefinition.Sections(14)
		End Get
	End Property


End Class

''' <summary>
''' Companion factory for ws_readingplans; apart from the report type it builds, it answers the
''' cache exactly as Cachedws_recipes does.
''' </summary>
<System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class Cachedws_readingplans
	Inherits System.ComponentModel.Component
	Implements CrystalDecisions.ReportSource.ICachedReport

	''' <summary>
	''' Caching is allowed whatever is assigned; the setter discards its value.
	''' </summary>
	Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
		Get
			Return True
		End Get
		Set(ByVal value As Boolean)
			' do nothing
		End Set
	End Property

	''' <summary>
	''' Logon information is not shared across cached instances of this report.
	''' </summary>
	Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
		Get
			Return False
		End Get
		Set(ByVal value As Boolean)
			' do nothing
		End Set
	End Property

	''' <summary>
	''' The library's default timeout; it cannot be changed through the setter.
	''' </summary>
	Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
		Get
			Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set(ByVal value As TimeSpan)
			' do nothing
		End Set
	End Property

	''' <summary>
	''' Each call returns a new ws_readingplans instance; whether it is kept and reused is the
	''' cache's decision, guided by IsCacheable.
	''' </summary>
	Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		Dim rpt As ws_readingplans = New ws_readingplans
		' Passes the component's Site to the report so services from the same container reach it.
		rpt.Site = Me.Site
		Return rpt
	End Function

	''' <summary>
	''' Returns Nothing for every request and never reads request.
	''' </summary>
	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		Return Nothing
	End Function
End Class

''' <summary>
''' Report type with its layout in ws_mealplan.rpt and seventeen section properties over indexes 0
''' through 16, the most of the four report types.
''' </summary>
Public Class ws_mealplan
	Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

	''' <summary>
	''' Resource name of the ws_mealplan layout; since assigned values are discarded, renaming the
	''' .rpt resource requires changing this string.
	''' </summary>
	Public Overrides Property ResourceName() As String
		Get
			Return "ws_mealplan.rpt"
		End Get
		Set(ByVal value As String)
			' do nothing
		End Set
	End Property

	''' <summary>
	''' Section1 maps to position 0, as in every report type here; only positions 0 and 1 carry the
	''' same names, Section1 and Section2, in all four classes.
	''' </summary>
	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(0)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(1)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section6() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(2)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section8() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(3)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section10() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section12() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(5)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section14() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(6)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section16() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Section16 is found only in this report type and sits at index 7, between Section14
			' and Section3.
			Return Me.ReportDefinition.Sections(7)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(8)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section17() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(9)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section15() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(10)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section13() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(11)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section11() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(12)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section9() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(13)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section7() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(14)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(15)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Index 16, the seventeenth section; the ws_mealplan .rpt must have at least this many
			' sections for this getter to resolve.
			Return Me.ReportDefinition.Sections(16)
		End Get
	End Property


End Class

''' <summary>
''' Factory component for ws_mealplan, shown in the toolbox with the same report.bmp icon as the
''' other companions.
''' </summary>
<System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class Cachedws_mealplan
	Inherits System.ComponentModel.Component
	Implements CrystalDecisions.ReportSource.ICachedReport

	''' <summary>
	''' Always reports the instance as cacheable; the setter keeps nothing.
	''' </summary>
	Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
		Get
			Return True
		End Get
		Set(ByVal value As Boolean)
			' do nothing
		End Set
	End Property

	''' <summary>
	''' Logon details stay per instance, as in the other companions.
	''' </summary>
	Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
		Get
			Return False
		End Get
		Set(ByVal value As Boolean)
			' do nothing
		End Set
	End Property

	''' <summary>
	''' Fixed to the library's default cache timeout.
	''' </summary>
	Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
		Get
			Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set(ByVal value As TimeSpan)
			' do nothing
		End Set
	End Property

	''' <summary>
	''' Builds a new ws_mealplan on every call; the local is typed as the concrete class but
	''' returned as ReportDocument, a base of ReportClass.
	''' </summary>
	Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		Dim rpt As ws_mealplan = New ws_mealplan
		' Carries this component's Site over to the report before the cache receives it.
		rpt.Site = Me.Site
		Return rpt
	End Function

	''' <summary>
	''' No customized key for any request; the request argument is unused.
	''' </summary>
	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		Return Nothing
	End Function
End Class

''' <summary>
''' Report type loaded from ws_maxloadexer.rpt, with fifteen sections at indexes 0 through 14: the
''' same count as ws_readingplans, but with a different order of names.
''' </summary>
Public Class ws_maxloadexer
	Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

	''' <summary>
	''' Resource name of the ws_maxloadexer layout; assignment does not change it.
	''' </summary>
	Public Overrides Property ResourceName() As String
		Get
			Return "ws_maxloadexer.rpt"
		End Get
		Set(ByVal value As String)
			' do nothing
		End Set
	End Property

	''' <summary>
	''' Position 0, as in the other three report types.
	''' </summary>
	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(0)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(1)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section6() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(2)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section8() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(3)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section10() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section12() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(5)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section18() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Section18 at index 6 is found only in this class.
			Return Me.ReportDefinition.Sections(6)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(7)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section19() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Section19 at index 8 is likewise unique to this layout, placed right after Section3.
			Return Me.ReportDefinition.Sections(8)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section13() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(9)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section11() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(10)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section9() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(11)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section7() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(12)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(13)
		End Get
	End Property

	<Browsable(False), _
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Overloads ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Index 14 is the fifteenth and last section read, so the .rpt needs at least fifteen
			' sections.
			Return Me.ReportDefinition.Sections(14)
		End Get
	End Property


End Class

''' <summary>
''' Companion factory for ws_maxloadexer, marked for the toolbox with the report.bmp icon.
''' </summary>
<System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class Cachedws_maxloadexer
	Inherits System.ComponentModel.Component
	Implements CrystalDecisions.ReportSource.ICachedReport

	''' <summary>
	''' Caching is always allowed; written values are ignored.
	''' </summary>
	Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
		Get
			Return True
		End Get
		Set(ByVal value As Boolean)
			' do nothing
		End Set
	End Property

	''' <summary>
	''' Database logon information is never shared between cached instances.
	''' </summary>
	Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
		Get
			Return False
		End Get
		Set(ByVal value As Boolean)
			' do nothing
		End Set
	End Property

	''' <summary>
	''' Uses the library's default timeout; the setter does not store the given TimeSpan.
	''' </summary>
	Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
		Get
			Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set(ByVal value As TimeSpan)
			' do nothing
		End Set
	End Property

	''' <summary>
	''' Each call creates a new ws_maxloadexer, so two calls never return the same object from here.
	''' </summary>
	Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		Dim rpt As ws_maxloadexer = New ws_maxloadexer
		' Gives the new report this component's Site, or Nothing when the component is not sited.
		rpt.Site = Me.Site
		Return rpt
	End Function

	''' <summary>
	''' Returns Nothing whatever the request holds, the same as every other companion here.
	''' </summary>
	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		Return Nothing
	End Function
End Class
