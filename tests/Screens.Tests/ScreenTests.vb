Imports C1.Data

''' <summary>
''' Each screen that main_FitnessStudy opens shows the rows of its data set's main rowset; an edit screen's
''' Save writes a changed value (of the main rowset, or of a table of the data set where that is a view).
''' </summary>
Public Class ScreenTests
    Implements IClassFixture(Of SeededDatabase)

    ''' <summary>
    ''' Each row names the screen type, the assembly-qualified data class, the member of that class
    ''' holding the schema, the expected data set name and grid DataMember, and the table whose edit
    ''' Save must persist. Nothing in the last slot marks a screen whose grid must be read-only and
    ''' have no Save button. Where the last two differ, the grid shows one rowset and the test edits
    ''' another table of the same data set. For example, fm_athlete_Diets shows Ath_AthleteInfo but
    ''' edits AthleteDietStages.
    ''' </summary>
    <Theory>
    <InlineData("md_nutrients.fm_nutrients", "obdalia.DataClass, obdalia", "Schema_nutrients", "ds_nutrients", "Nutrients", "Nutrients")>
    <InlineData("md_nutrients.fm_diets", "dl_diets.DataClass, dldiets", "Schema_Diets", "ds_Diets", "Diets", "Diets")>
    <InlineData("md_nutrients.fm_recipies", "dl_recipies.DataClass, dlrecipies", "Schema_Recipes", "ds_recipes", "Recipes", "Recipes")>
    <InlineData("md_nutrients.fm_recipe_struc", "dl_recipies.DataClass, dlrecipies", "Schema_Recipes", "ds_recipe_struc", "RecipeClasses", "RecipeClasses")>
    <InlineData("md_nutrients.fm_MealEvents", "mirolix.DataClass, mirolix", "dc_mealplans", "ds_mealevent", "MealEvents", "MealEvents")>
    <InlineData("md_nutrients.fm_mealplans", "mirolix.DataClass, mirolix", "dc_mealplans", "ds_mealplans", "MealPlans", "MealPlans")>
    <InlineData("md_nutrients.fm_athlete_Diets", "dl_athletes.DataClass, dlathletes", "Schema_Athletes", "ds_athlete_diets", "Ath_AthleteInfo", "AthleteDietStages")>
    <InlineData("md_nutrients.fm_vendor", "obdalia.DataClass, obdalia", "Schema_nutrients", "ds_vendors", "Vendors", "Vendors")>
    <InlineData("md_nutrients.fm_shoplist", "obdalia.DataClass, obdalia", "Schema_nutrients", "ds_shopList", "ShoppingLists", "ShoppingLists")>
    <InlineData("md_nutrients.fm_shopevent", "obdalia.DataClass, obdalia", "Schema_nutrients", "ds_shopping", "ShoppingEvents", "ShoppingEvents")>
    <InlineData("md_nutrients.fm_locations", "obdalia.DataClass, obdalia", "Schema_nutrients", "ds_locations", "StorageLocations", "StorageLocations")>
    <InlineData("md_supplements.fm_supplements", "seldebex.DataClass, seldebex", "Schema_supplements", "ds_supplements", "Supplements", "Supplements")>
    <InlineData("md_supplements.fm_supplementevents", "seldebex.DataClass, seldebex", "Schema_supplements", "ds_supplementEvents", "SupplementEvents", "SupplementEvents")>
    <InlineData("md_supplements.fm_supplementplans", "seldebex.DataClass, seldebex", "Schema_supplements", "ds_supplementplans", "SupplementPlans", "SupplementPlans")>
    <InlineData("md_supplements.fm_drugs", "seldebex.DataClass, seldebex", "Schema_supplements", "ds_drugs", "Drugs", "Drugs")>
    <InlineData("md_woplans.fm_exercises", "lanlanex.DataClass, lanlanex", "Schema_exercises", "ds_exercises", "Exercises", "Exercises")>
    <InlineData("md_woplans.fm_equipment", "lanlanex.DataClass, lanlanex", "Schema_exercises", "ds_equipment", "Equipment", "Equipment")>
    <InlineData("md_woplans.fm_workdistance", "lanlanex.DataClass, lanlanex", "Schema_exercises", "ds_workdistance", "ExerciseWorkDistance", "ExerciseWorkDistance")>
    <InlineData("md_woplans.fm_woplans", "lanlalin.DataClass, lanlalin", "Schema_woplans", "ds_WOplans", "WOPlans", "WOPlans")>
    <InlineData("md_woplans.fm_woMaxLoad", "lanlalin.DataClass, lanlalin", "Schema_woplans", "ds_WOmaxLoad", "MaxLoadReadEvents", "MaxLoadReadEvents")>
    <InlineData("md_woplans.fm_woEvents", "lanlalin.DataClass, lanlalin", "Schema_woplans", "ds_WOEvents", "WOEvents", "WOEvents")>
    <InlineData("md_woplans.fm_sportconfig", "lanlalin.DataClass, lanlalin", "Schema_woplans", "ds_SportConfig", "Sports", "Sports")>
    <InlineData("md_woplans.fm_sportplan", "lanlalin.DataClass, lanlalin", "Schema_woplans", "ds_SportPlans", "SportPlans", "SportPlans")>
    <InlineData("md_woplans.fm_sportevents", "lanlalin.DataClass, lanlalin", "Schema_woplans", "ds_SportEvents", "SportEvents", "SportEvents")>
    <InlineData("md_woplans.fm_circumstances", "lanlalin.DataClass, lanlalin", "Schema_woplans", "ds_circumstances", "Circumstances", "Circumstances")>
    <InlineData("md_studies.fm_gen_studies", "ixnolix.DataClass, ixnolix", "Schema_studies", "ds_gen_studies", "Studies", "Studies")>
    <InlineData("md_studies.fm_testgroup", "ixnolix.DataClass, ixnolix", "Schema_studies", "ds_testgroups", "StudyTestGroups", "StudyTestGroups")>
    <InlineData("md_studies.fm_testgroupresults", "ixnolix.DataClass, ixnolix", "Schema_studies", "ds_supplement_result", "StudResult_studyInfo", "StudResults_Results")>
    <InlineData("md_studies.fm_studyresults", "ixnolix.DataClass, ixnolix", "Schema_studies", "ds_question_result", "StudResult_studyInfo", "StudyQuestionResults")>
    <InlineData("md_studies.fm_athletes", "dl_athletes.DataClass, dlathletes", "Schema_Athletes", "ds_athletes", "Athletes", "Athletes")>
    <InlineData("md_studies.fm_athlete_config", "dl_athletes.DataClass, dlathletes", "Schema_Athletes", "ds_athlete_config", "Athletes", "Athletes")>
    <InlineData("md_fitness.md_activities", "lanlanex.DataClass, lanlanex", "Schema_exercises", "ds_activities", "Activities", "Activities")>
    <InlineData("md_fitness.fm_activityEvents", "lanlanex.DataClass, lanlanex", "Schema_exercises", "ds_activityevents", "ActivityEvents", "ActivityEvents")>
    <InlineData("md_fitness.fm_activityplan", "lanlanex.DataClass, lanlanex", "Schema_exercises", "ds_activityplans", "ActivityPlans", "ActivityPlans")>
    <InlineData("md_fitness.fm_fittest", "garrelor.DataClass, garrelor", "Schema_fitness", "ds_cond_tests", "FitTests", "FitTests")>
    <InlineData("md_fitness.fm_fitnessplan", "garrelor.DataClass, garrelor", "Schema_fitness", "ds_cond_plan", "ConditionPlans", "ConditionPlans")>
    <InlineData("md_fitness.fm_fitevent", "garrelor.DataClass, garrelor", "Schema_fitness", "ds_cond_events", "ConditionEvents", "ConditionEvents")>
    <InlineData("md_fitness.fm_recuperatesetup", "garrelor.DataClass, garrelor", "Schema_fitness", "ds_recup_setup", "RecupType", "RecupType")>
    <InlineData("md_fitness.fm_recupevent", "garrelor.DataClass, garrelor", "Schema_fitness", "ds_recup_events", "RecupEvents", "RecupEvents")>
    <InlineData("md_readingtypes.fm_readingEvents", "dl_readingtypes.DataClass, dlreadingtypes", "Schema_readingtypes", "ds_ReadingEvents", "ReadingEvents", "ReadingEvents")>
    <InlineData("md_readingtypes.fm_readingtypes", "dl_readingtypes.DataClass, dlreadingtypes", "Schema_readingtypes", "ds_ReadingTypes", "ReadingClasses", "ReadingClasses")>
    <InlineData("md_readingtypes.fm_readingPlans", "dl_readingtypes.DataClass, dlreadingtypes", "Schema_readingtypes", "ds_ReadingPlans", "ReadingPlans", "ReadingPlans")>
    <InlineData("md_lookups.fm_question", "dl_lookups.DataClass, dllookups", "Schema_lookups", "ds_lu_questions", "Questions", "Questions")>
    <InlineData("md_lookups.fm_claims", "dl_lookups.DataClass, dllookups", "Schema_lookups", "ds_lu_claims", "Claims", "Claims")>
    <InlineData("md_lookups.fm_facts", "dl_lookups.DataClass, dllookups", "Schema_lookups", "ds_lu_facts", "Facts", "Facts")>
    <InlineData("md_lookups.fm_manufacturers", "dl_lookups.DataClass, dllookups", "Schema_lookups", "ds_lu_manuf", "Manufacturers", "Manufacturers")>
    <InlineData("md_lookups.fm_unitofmeasure", "dl_lookups.DataClass, dllookups", "Schema_lookups", "ds_lu_UOM", "UOM", "UOM")>
    <InlineData("md_lookups.fm_elements", "dl_lookups.DataClass, dllookups", "Schema_lookups", "ds_lookups", "Elements", "Elements")>
    <InlineData("md_lookups.fm_resources", "dl_lookups.DataClass, dllookups", "Schema_lookups", "ds_lu_resources", "Resources", "Resources")>
    <InlineData("md_lookups.fm_countries", "dl_lookups.DataClass, dllookups", "Schema_lookups", "ds_lu_countries", "Countries", "Countries")>
    <InlineData("md_lookups.fm_containers", "dl_lookups.DataClass, dllookups", "Schema_lookups", "ds_lu_containers", "Containers", "Containers")>
    <InlineData("md_lookups.fm_disorders", "seldebex.DataClass, seldebex", "Schema_supplements", "ds_drug_setup", "Disorders", "Disorders")>
    <InlineData("md_lookups.fm_drugclasses", "seldebex.DataClass, seldebex", "Schema_supplements", "ds_drug_setup", "DrugClasses", "DrugClasses")>
    <InlineData("md_research.fm_research_woread_", "caltero.dc_research, caltero", "Schema_Research", "ds_research_WO_reading", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_research_wosuppl", "caltero.dc_research, caltero", "Schema_Research", "ds_research_WO_supplement", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_reasearch_wodrug", "caltero.dc_research, caltero", "Schema_Research", "ds_research_WO_drug", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_rsch_wo_mealfacts", "caltero.dc_research, caltero", "Schema_Research", "ds_research_WO_mealfacts", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_rsrch_worecup", "caltero.dc_research, caltero", "Schema_Research", "ds_research_WO_recup", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_rsrch_woblood", "caltero.dc_research, caltero", "Schema_Research", "ds_research_WO_bloodtype", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_rsrch_Dietread", "caltero.dc_research, caltero", "Schema_Research", "ds_research_Diet_readings", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_rsch_dietcalories", "caltero.dc_research, caltero", "Schema_Research", "ds_research_Diet_calories", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_rsch_DietFacts", "caltero.dc_research, caltero", "Schema_Research", "ds_research_Diet_facts", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_rs_dietblood", "caltero.dc_research, caltero", "Schema_Research", "ds_research_blood_readings", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_rs_SportDrug", "caltero.dc_research, caltero", "Schema_Research", "ds_research_Sport_Drugs", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_rs_SportSupl", "caltero.dc_research, caltero", "Schema_Research", "ds_research_Sport_Supl", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_rs_SportFood", "caltero.dc_research, caltero", "Schema_Research", "ds_research_Sport_Food", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_rs_SportRecup", "caltero.dc_research, caltero", "Schema_Research", "ds_research_Sport_Recup", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_rs_SportRead", "caltero.dc_research, caltero", "Schema_Research", "ds_research_Sport_Read", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_rs_sportblood", "caltero.dc_research, caltero", "Schema_Research", "ds_research_Sport_blood", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_rs_fitread", "caltero.dc_research, caltero", "Schema_Research", "ds_research_fit_Read", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_rs_fitrecup", "caltero.dc_research, caltero", "Schema_Research", "ds_research_fit_Recup", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_rs_fitsuppl", "caltero.dc_research, caltero", "Schema_Research", "ds_research_fit_suppl", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_rs_fitfood", "caltero.dc_research, caltero", "Schema_Research", "ds_research_fit_food", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_rs_fitdrug", "caltero.dc_research, caltero", "Schema_Research", "ds_research_fit_drugs", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_rs_fit_blood", "caltero.dc_research, caltero", "Schema_Research", "ds_research_fit_blood", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_rs_readsupl", "caltero.dc_research, caltero", "Schema_Research", "ds_research_read_supl", "Research_Ath_info", Nothing)>
    <InlineData("md_research.fm_rs_readdrug", "caltero.dc_research, caltero", "Schema_Research", "ds_research_read_drug", "Research_Ath_info", Nothing)>
    Public Sub ScreenShowsItsRowsAndSavesAChange(screen As String, library As String, schemaField As String, dataSet As String, rowset As String, editRowset As String)
        ' The assembly name is taken as the screen's namespace prefix. "md_nutrients.fm_nutrients"
        ' resolves as "md_nutrients.fm_nutrients, md_nutrients". Because throwOnError is True, an
        ' unknown type throws instead of returning Nothing, and CreateInstance needs a public
        ' parameterless constructor.
        Dim form As Form = CType(Activator.CreateInstance(Type.GetType(screen & ", " & screen.Split("."c)(0), True)), Form)
        ' Everything after the form exists sits in Try, so Finally closes it on a pass, a failed
        ' assertion or the early Return for read-only screens.
        Try
            form.Show()
            ' Show raises the form's Load event. DoEvents then processes queued window messages so
            ' that work posted while showing has run before the controls are inspected.
            Application.DoEvents()
            ' Only the form's direct child controls are searched. Single throws unless exactly one
            ' DataGrid sits directly on the form.
            Dim grid As DataGrid = form.Controls.OfType(Of DataGrid)().Single()
            ' The cast throws if the grid is bound to anything other than a C1DataSet.
            Dim data As C1DataSet = CType(grid.DataSource, C1DataSet)
            ' Comparing two-element arrays checks the data set name and the bound rowset in one
            ' assertion, and a failure reports both pairs.
            Assert.Equal({dataSet, rowset}, {data.DataSetName, grid.DataMember})
            ' This is the row count of the binding for that rowset on this form. It can be nonzero
            ' only because the fixture seeded one row in every table.
            Assert.NotEqual(0, form.BindingContext(data, rowset).Count)
            ' SingleOrDefault gives Nothing when the form has no Button and throws when it has
            ' more than one.
            Dim save As Button = form.Controls.OfType(Of Button)().SingleOrDefault()
            If editRowset Is Nothing Then
                ' A screen without an edit rowset must not let the user change grid cells.
                Assert.True(grid.ReadOnly)
                ' A screen without an edit rowset must also offer no Save button.
                Assert.Null(save)
                ' Returning here still runs Finally, so the form is closed.
                Return
            End If
            ' The target is the first column that is not a *Key column (matched
            ' case-insensitively), not Boolean and not Byte(). The fixture sets every *Key column
            ' to 1 so that views join, and leaving them alone keeps that join intact. A Boolean
            ' seeded from 1 is already True, so writing 42 would show no change. Byte() does not
            ' go through Convert.ChangeType. First throws if the table has no such column.
            Dim column As DataColumn = data.Tables(editRowset).Columns.Cast(Of DataColumn)().First(
                Function(c) Not c.ColumnName.EndsWith("Key", StringComparison.OrdinalIgnoreCase) AndAlso c.DataType IsNot GetType(Boolean) AndAlso c.DataType IsNot GetType(Byte()))
            ' Each value differs from its seed. A string gets the screen name instead of "seed",
            ' and a DateTime gets 2001-02-03 instead of 2000-01-01. Any other type gets 42
            ' converted from Int32, such as 42 for Int32, 42D for Decimal or 42.0 for Double,
            ' where the seed was 1.
            Dim value As Object = If(column.DataType Is GetType(String), screen,
                If(column.DataType Is GetType(DateTime), New DateTime(2001, 2, 3), Convert.ChangeType(42, column.DataType)))
            ' Row 0 is the only row the fixture seeded. Writing through the form's own data set
            ' marks that row as modified for the save handler.
            data.Tables(editRowset).Rows(0)(column) = value
            ' PerformClick runs the screen's Click handler as a user click would. Save cannot be
            ' Nothing here, because edit screens are required to have the button.
            save.PerformClick()
            ' A separate instance of the data class is created, and the member named by
            ' schemaField is read through late binding. The check therefore reads from the
            ' database rather than from the data the form already holds in memory.
            Dim schemaDef As C1SchemaDef = CType(CallByName(Activator.CreateInstance(Type.GetType(library, True)), schemaField, CallType.Get), C1SchemaDef)
            ' Building a data set with the same name from that schema gives the same tables and
            ' views the screen used.
            Dim fresh As New C1DataSet(schemaDef, dataSet)
            ' Fill loads current database contents, so the new value appears here only if Save
            ' wrote it.
            fresh.Fill()
            ' The column is looked up by name because the DataColumn object belongs to the form's
            ' data set. Row 0 is again the single seeded row.
            Assert.Equal(value, fresh.Tables(editRowset).Rows(0)(column.ColumnName))
        Finally
            ' Closing the form keeps it from lingering into the next theory case, which runs one
            ' after another because parallelization is disabled.
            form.Close()
        End Try
    End Sub

End Class
