Imports C1.Data
Imports md_reporting

' Each viewer opens on a database that holds a row of its main rowset and shows that row.
Public Class ViewerTests

    Shared Sub New()
        StandInDatabase.StandInDatabase.Create()
    End Sub

    ' Adds a row with a marker text to the rowset through a data set of that name ("" for the schema level), opens the viewer,
    ' checks that its viewer control shows the marker, and gives the report the viewer shows.
    Private Shared Function Open(Of T As {Form, New})(schema As C1SchemaDef, dataSet As String, rowset As String) As Object
        Dim data As New C1DataSet(schema, dataSet)
        data.Fill()
        Dim table As DataTable = data.Tables(rowset)
        Dim row As DataRow = table.NewRow()
        Dim marker As String = "marker " & GetType(T).Name
        row(table.Columns.Cast(Of DataColumn)().First(Function(c) c.DataType Is GetType(String))) = marker
        table.Rows.Add(row)
        data.Update()
        Using viewer As New T()
            viewer.Show()
            Dim control As CrystalDecisions.Windows.Forms.CrystalReportViewer = CType(viewer.Controls("CrystalReportViewer1"), CrystalDecisions.Windows.Forms.CrystalReportViewer)
            Assert.Contains(marker, control.Text)
            viewer.Close()
            Return control.ReportSource
        End Using
    End Function

    <Fact>
    Public Sub RecipesViewerShowsTheRecipeWorksheet()
        Assert.IsType(Of ws_recipes)(Open(Of vwr_recipes)(New dl_recipies.DataClass().Schema_Recipes, "ds_recipes", "Recipes"))
    End Sub

    <Fact>
    Public Sub ReadingPlansViewerShowsTheReadingWorksheet()
        Assert.IsType(Of ws_readingplans)(Open(Of vwr_readingplans)(New dl_readingtypes.DataClass().Schema_readingtypes, "ds_ReadingPlans", "ReadingPlans"))
    End Sub

    <Fact>
    Public Sub MealPlanViewerShowsTheMealPlanWorksheet()
        Assert.IsType(Of ws_mealplan)(Open(Of vwr_mealplan)(New mirolix.DataClass().dc_mealplans, "ds_mealplans", "MealPlans"))
    End Sub

    <Fact>
    Public Sub MaxLoadViewerShowsTheMaxLoadWorksheet()
        Assert.IsType(Of ws_maxloadexer)(Open(Of vwr_maxloadexer)(New lanlalin.DataClass().Schema_woplans, "ds_WOmaxLoad", "MaxLoadReadEvents"))
    End Sub

    <Fact>
    Public Sub ShoppingListViewerShowsShoppingLists()
        Open(Of vwr_shoppinglist)(New obdalia.DataClass().Schema_nutrients, "ds_shopList", "ShoppingLists")
    End Sub

    ' The workout worksheet's rowset is a view of the athletes: the row goes into the athletes' table.
    <Fact>
    Public Sub WorkoutViewerShowsAthletes()
        Open(Of vwr_woplans)(New dl_athletes.DataClass().Schema_Athletes, "", "Athletes")
    End Sub

    <Fact>
    Public Sub SupplementsViewerShowsSupplementPlans()
        Open(Of vwr_supplements)(New seldebex.DataClass().Schema_supplements, "ds_supplementplans", "SupplementPlans")
    End Sub

    <Fact>
    Public Sub ActivityPlanViewerShowsActivityPlans()
        Open(Of vwr_activityplan)(New lanlanex.DataClass().Schema_exercises, "ds_activityplans", "ActivityPlans")
    End Sub

    <Fact>
    Public Sub FitPlanViewerShowsConditionPlans()
        Open(Of vwr_fitplan)(New garrelor.DataClass().Schema_fitness, "ds_cond_plan", "ConditionPlans")
    End Sub

    <Fact>
    Public Sub TrainingViewerShowsSportPlans()
        Open(Of vwr_training)(New lanlalin.DataClass().Schema_woplans, "ds_SportPlans", "SportPlans")
    End Sub

End Class
