Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports md_reporting

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ReportTests

    ' A typed report reads its layout, and each SectionN property gives the section of that name.
    <Theory>
    <InlineData(GetType(ws_recipes))>
    <InlineData(GetType(ws_readingplans))>
    <InlineData(GetType(ws_mealplan))>
    <InlineData(GetType(ws_maxloadexer))>
    Public Sub SectionPropertiesGiveTheSectionsTheyName(report As Type)
        Dim rpt As ReportDocument = CType(Activator.CreateInstance(report), ReportDocument)
        ' Like "Section#*" keeps names of Section followed by a digit, such as Section1 or
        ' Section12, and skips names like Sections.
        Dim properties = report.GetProperties().Where(Function(p) p.Name Like "Section#*").ToArray()
        ' Equal counts, with each name matching below, mean every section of the layout has
        ' exactly one property.
        Assert.Equal(properties.Length, rpt.ReportDefinition.Sections.Count)
        For Each p In properties
            ' Nothing as index because the SectionN properties take no parameters.
            Assert.Equal(p.Name, CType(p.GetValue(rpt, Nothing), Section).Name)
        Next
    End Sub

    ' A cached report source gives a new report of its class, on its own site.
    <Theory>
    <InlineData(GetType(Cachedws_recipes), GetType(ws_recipes))>
    <InlineData(GetType(Cachedws_readingplans), GetType(ws_readingplans))>
    <InlineData(GetType(Cachedws_mealplan), GetType(ws_mealplan))>
    <InlineData(GetType(Cachedws_maxloadexer), GetType(ws_maxloadexer))>
    Public Sub CachedReportCreatesItsReport(cached As Type, report As Type)
        ' Disposing the container at the end of Using disposes the cached report added to it.
        Using container As New Container()
            Dim cache As ICachedReport = CType(Activator.CreateInstance(cached), ICachedReport)
            ' Adding the component to the container is what gives it a Site to pass on.
            container.Add(CType(cache, IComponent))
            Dim rpt As ReportDocument = cache.CreateReport()
            Assert.IsType(report, rpt)
            ' The created report must share the cache's site rather than get one of its own.
            Assert.Same(CType(cache, IComponent).Site, rpt.Site)
            ' A second CreateReport call must give a new object, not the same report again.
            Assert.NotSame(rpt, cache.CreateReport())
        End Using
    End Sub

End Class
