Partial Public Class main_FitnessStudy
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    ''' <summary>
    ''' Windows Forms expects a single-threaded apartment on the UI thread; without STAThread,
    ''' clipboard, drag-and-drop and the common dialogs can fail.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' This catch mainly sees failures while the form is built or while Run starts.
        ' Exceptions raised later in click handlers are normally routed to the Windows Forms
        ' unhandled-exception dialog and do not reach here.
        Try
            Dim appl As New main_FitnessStudy
            ' Passing this form to Application.Run makes it the main form. Closing it ends the
            ' message loop, and with it every screen opened from the menu, since they all run
            ' on this thread.
            Application.Run(appl)
        Catch errAppl As System.Exception
            ' Only the message text is shown, not the stack trace. After OK, Main returns and
            ' the process ends, so there is no retry.
            MessageBox.Show("Application load error: " & errAppl.Message, "Tallarex", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#Region "Command cccess via Tree Menu"
    ' Overview piecewise screens

    Private Sub cmd_nutrients_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_nutrients.Click
        ' Every menu handler follows this pattern: a new instance per click, shown modeless
        ' and without an owner. Repeated clicks open extra copies, the screens stay
        ' independent of this window when it is minimized, and each copy is disposed when its
        ' own window closes.
        Dim fftest As New md_nutrients.fm_nutrients
        fftest.Show()
    End Sub
    Private Sub cmd_supplements_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_supplements.Click
        Dim fftest As New md_supplements.fm_supplements
        fftest.Show()
    End Sub

    Private Sub cmd_diets_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_diets.Click
        Dim fftest As New md_nutrients.fm_diets
        fftest.Show()
    End Sub

    ''' <summary>
    ''' Runs for cmd_meals, not cmd_recipes; the handler bound to cmd_recipes is
    ''' cmd_recipes_Click_1.
    ''' </summary>
    Private Sub cmd_recipes_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_meals.Click
        Dim fftest As New md_nutrients.fm_recipies
        fftest.Show()
    End Sub
    Private Sub cmd_recipe_classes_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_recipe_classes.Click
        Dim fftest As New md_nutrients.fm_recipe_struc
        fftest.Show()
    End Sub


    Private Sub cmd_exercises_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_exercises.Click
        Dim fftest As New md_woplans.fm_exercises
        fftest.Show()
    End Sub

    Private Sub cmd_equipment_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_equipment.Click
        Dim fftest As New md_woplans.fm_equipment
        fftest.Show()
    End Sub

    Private Sub cmd_study_general_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_study_general.Click
        Dim fftest As New md_studies.fm_gen_studies
        fftest.Show()
    End Sub

    Private Sub cmd_woplans_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_woplans.Click
        Dim fftest As New md_woplans.fm_woplans
        fftest.Show()
    End Sub
    Private Sub cmd_activities_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_activities.Click
        ' The type created here is md_fitness.md_activities, used as a form only through Show;
        ' its name is kept as it stands.
        Dim fftest As New md_fitness.md_activities
        fftest.Show()
    End Sub

    Private Sub cmd_Testgroups_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_testgroups.Click
        Dim fftest As New md_studies.fm_testgroup
        fftest.Show()
    End Sub
    Private Sub cmd_readings_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_readings.Click
        Dim fftest As New md_readingtypes.fm_readingEvents
        fftest.Show()
    End Sub

    Private Sub cmd_mealIntake_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_mealIntake.Click
        Dim fftest As New md_nutrients.fm_MealEvents
        fftest.Show()
    End Sub

    Private Sub cmd_intk_supplements_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_intk_supplements.Click
        Dim fftest As New md_supplements.fm_supplementevents
        fftest.Show()
    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, decides the binding: this runs for
    ''' cmd_supplement_results and opens the test group results screen.
    ''' </summary>
    Private Sub cmd_test_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_supplement_results.Click
        Dim fftest As New md_studies.fm_testgroupresults
        fftest.Show()
    End Sub
    Private Sub cmd_rec_activities_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rec_activities.Click
        Dim fftest As New md_fitness.fm_activityEvents
        fftest.Show()
    End Sub

    Private Sub cmd_athlete_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_athlete.Click
        Dim fftest As New md_studies.fm_athletes
        fftest.Show()
    End Sub

    Private Sub cmd_readingtypes_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_readingtypes.Click
        Dim fftest As New md_readingtypes.fm_readingtypes
        fftest.Show()
    End Sub
    Private Sub cmd_maxload_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_maxload.Click
        Dim fftest As New md_woplans.fm_woMaxLoad
        fftest.Show()
    End Sub
    Private Sub cmd_workouts_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_workouts.Click
        Dim fftest As New md_woplans.fm_woEvents
        fftest.Show()
    End Sub
    Private Sub cmd_questions_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_questions.Click
        Dim fftest As New md_lookups.fm_question
        fftest.Show()
    End Sub
    Private Sub cmd_claims_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_claims.Click
        Dim fftest As New md_lookups.fm_claims
        fftest.Show()
    End Sub
    Private Sub cmd_fact_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_fact.Click
        Dim fftest As New md_lookups.fm_facts
        fftest.Show()
    End Sub
    Private Sub cmd_manuf_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_manuf.Click
        Dim fftest As New md_lookups.fm_manufacturers
        fftest.Show()
    End Sub
    Private Sub cmd_UOM_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_UOM.Click
        Dim fftest As New md_lookups.fm_unitofmeasure
        fftest.Show()
    End Sub
    ''' <summary>
    ''' cmd_recipes and cmd_meals both open fm_recipies; each click builds a separate instance,
    ''' so the two menu entries can show two independent copies side by side.
    ''' </summary>
    Private Sub cmd_recipes_Click_1(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_recipes.Click
        Dim fftest As New md_nutrients.fm_recipies
        fftest.Show()
    End Sub
    Private Sub cmd_mealplans_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_mealplans.Click
        Dim fftest As New md_nutrients.fm_mealplans
        fftest.Show()
    End Sub
    Private Sub cmd_Supplement_Plans_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_Supplement_Plans.Click
        Dim fftest As New md_supplements.fm_supplementplans
        fftest.Show()
    End Sub
    Private Sub cmd_reading_plans_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_reading_plans.Click
        Dim fftest As New md_readingtypes.fm_readingPlans
        fftest.Show()
    End Sub

    Private Sub cmd_activity_plans_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_activity_plans.Click
        Dim fftest As New md_fitness.fm_activityplan
        fftest.Show()
    End Sub


    Private Sub cmd_elements_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_elements.Click
        Dim fftest As New md_lookups.fm_elements
        fftest.Show()
    End Sub

    Private Sub cmd_fitness_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_fitness.Click
        Dim fftest As New md_fitness.fm_fittest
        fftest.Show()
    End Sub

    Private Sub cmd_resources_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_resources.Click
        Dim fftest As New md_lookups.fm_resources
        fftest.Show()
    End Sub

    Private Sub cmd_fitnesstest_plan_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_fitnesstest_plan.Click
        Dim fftest As New md_fitness.fm_fitnessplan
        fftest.Show()
    End Sub

    Private Sub cmd_record_fitnesstest_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_record_fitnesstest.Click
        Dim fftest As New md_fitness.fm_fitevent
        fftest.Show()
    End Sub
    Private Sub cmd_question_results_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_question_results.Click
        Dim fftest As New md_studies.fm_studyresults
        fftest.Show()
    End Sub

    Private Sub cmd_drugclasses_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_drugclasses.Click
        Dim fftest As New md_lookups.fm_disorders
        fftest.Show()
    End Sub

    Private Sub cmd_drugs_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_drugs.Click
        Dim fftest As New md_supplements.fm_drugs
        fftest.Show()
    End Sub

#Region "Sportcation"

    ''' <summary>
    ''' The Sportcation screens come from both md_fitness and md_woplans, so the namespace in
    ''' each New decides which screen a command opens.
    ''' </summary>
    Private Sub cmd_recuptypes_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_recuptypes.Click
        Dim fftest As New md_fitness.fm_recuperatesetup
        fftest.Show()
    End Sub
    Private Sub cmd_recupevents_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_recupevents.Click
        Dim fftest As New md_fitness.fm_recupevent
        fftest.Show()
    End Sub

    Private Sub cmd_configsports_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_configsports.Click
        Dim fftest As New md_woplans.fm_sportconfig
        fftest.Show()
    End Sub
    Private Sub cmd_sportplans_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_sportplans.Click
        Dim fftest As New md_woplans.fm_sportplan
        fftest.Show()
    End Sub
    Private Sub cmd_sportevents_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_sportevents.Click
        Dim fftest As New md_woplans.fm_sportevents
        fftest.Show()
    End Sub
#End Region

#Region "Research Observables"
    Private Sub cmd_wo_read_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_wo_read.Click
        ' The research screens share no state with this window. Each opens as its own
        ' instance, so several analyses can be open at once.
        Dim fftest As New md_research.fm_research_woread_
        fftest.Show()
    End Sub

    Private Sub cmd_wosupplement_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_wosupplement.Click
        Dim fftest As New md_research.fm_research_wosuppl
        fftest.Show()
    End Sub

    Private Sub cmd_wo_drugs_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_wo_drugs.Click
        Dim fftest As New md_research.fm_reasearch_wodrug
        fftest.Show()
    End Sub
    Private Sub cmd_rs_wo_mealfacts_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_wo_mealfacts.Click
        Dim fftest As New md_research.fm_rsch_wo_mealfacts
        fftest.Show()
    End Sub

    ''' <summary>
    ''' Bound through Handles to C1Command3 and opens fm_rsrch_worecup; search by the command
    ''' name, not the method name, to find its menu entry.
    ''' </summary>
    Private Sub C1Command3_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1Command3.Click
        Dim fftest As New md_research.fm_rsrch_worecup
        fftest.Show()
    End Sub
    Private Sub cmd_woblood_compl_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_woblood_compl.Click
        Dim fftest As New md_research.fm_rsrch_woblood
        fftest.Show()
    End Sub
#End Region

#Region "Athlete Observables and FitTEst"

    ''' <summary>
    ''' Athlete setup opens from md_studies, while the athlete diet screen below comes from
    ''' md_nutrients and the athlete analyses from md_research.
    ''' </summary>
    Private Sub cmd_athlete_config_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_athlete_config.Click
        Dim fftest As New md_studies.fm_athlete_config
        fftest.Show()
    End Sub

#Region "Diet"
    Private Sub cmd_athlete_diets_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_athlete_diets.Click
        Dim fftest As New md_nutrients.fm_athlete_Diets
        fftest.Show()
    End Sub

    Private Sub cmd_diet_readings_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_diet_readings.Click
        Dim fftest As New md_research.fm_rsrch_Dietread
        fftest.Show()
    End Sub

    Private Sub cmd_calories_foodactivty_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_calories_foodactivty.Click
        Dim fftest As New md_research.fm_rsch_dietcalories
        fftest.Show()
    End Sub

    Private Sub cmd_dietfoodfacts_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_dietfoodfacts.Click
        Dim fftest As New md_research.fm_rsch_DietFacts
        fftest.Show()
    End Sub

    Private Sub cmd_rs_bloodread_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_bloodread.Click
        Dim fftest As New md_research.fm_rs_dietblood
        fftest.Show()
    End Sub

#End Region

#Region "Training"

    Private Sub cmd_rs_sportdrug_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_sportdrug.Click
        Dim fftest As New md_research.fm_rs_SportDrug
        fftest.Show()
    End Sub

    Private Sub cmd_rs_sportsuppl_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_sportsuppl.Click
        Dim fftest As New md_research.fm_rs_SportSupl
        fftest.Show()
    End Sub

    Private Sub cmd_rs_sportfood_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_sportfood.Click
        Dim fftest As New md_research.fm_rs_SportFood
        fftest.Show()
    End Sub

    Private Sub cmd_rs_sportRecup_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_sportRecup.Click
        Dim fftest As New md_research.fm_rs_SportRecup
        fftest.Show()
    End Sub

    Private Sub cmd_rs_sportread_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_sportread.Click
        Dim fftest As New md_research.fm_rs_SportRead
        fftest.Show()
    End Sub

    Private Sub cmd_rs_sportblood_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_sportblood.Click
        Dim fftest As New md_research.fm_rs_sportblood
        fftest.Show()
    End Sub

#End Region

#Region "Fitness"

    Private Sub cmd_rs_fitread_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_fitread.Click
        Dim fftest As New md_research.fm_rs_fitread
        fftest.Show()
    End Sub

    Private Sub cmd_rs_fitrecup_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_fitrecup.Click
        Dim fftest As New md_research.fm_rs_fitrecup
        fftest.Show()
    End Sub

    Private Sub cmd_rs_fitsuppl_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_fitsuppl.Click
        Dim fftest As New md_research.fm_rs_fitsuppl
        fftest.Show()
    End Sub

    Private Sub cmd_rs_fitfood_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_fitfood.Click
        Dim fftest As New md_research.fm_rs_fitfood
        fftest.Show()
    End Sub

    Private Sub cmd_rs_fitdrugs_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_fitdrugs.Click
        Dim fftest As New md_research.fm_rs_fitdrug
        fftest.Show()
    End Sub

    Private Sub cmd_rs_fitblood_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_fitblood.Click
        Dim fftest As New md_research.fm_rs_fit_blood
        fftest.Show()
    End Sub
#End Region

#End Region

#End Region

#End Region



#Region "Commerce"

    ''' <summary>
    ''' Commerce lookups, such as countries and containers, come from md_lookups, while vendors,
    ''' shopping lists and shopping events come from md_nutrients.
    ''' </summary>
    Private Sub cmd_countries_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_countries.Click
        Dim fftest As New md_lookups.fm_countries
        fftest.Show()
    End Sub

    Private Sub cmd_vendors_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_vendors.Click
        Dim fftest As New md_nutrients.fm_vendor
        fftest.Show()
    End Sub

    Private Sub cmd_shoppingLists_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_shoppingLists.Click
        Dim fftest As New md_nutrients.fm_shoplist
        fftest.Show()
    End Sub

    Private Sub cmd_shopevent_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_shopevent.Click
        Dim fftest As New md_nutrients.fm_shopevent
        fftest.Show()
    End Sub

    Private Sub cmd_containers_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_containers.Click
        Dim fftest As New md_lookups.fm_containers
        fftest.Show()
    End Sub

    Private Sub cmd_shoplist_prnt_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_shoplist_prnt.Click
        ' The print entries for shopping lists and recipes are viewers, not edit screens; like
        ' the others they are created fresh on every click.
        Dim fftest As New md_reporting.vwr_shoppinglist
        fftest.Show()
    End Sub
    Private Sub cmd_prnt_recipes_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_prnt_recipes.Click
        Dim fftest As New md_reporting.vwr_recipes
        fftest.Show()
    End Sub

#End Region




#Region "WorkSheets"
    ''' <summary>
    ''' Worksheet entries open md_reporting viewers the same way the data screens open: a fresh,
    ''' ownerless, modeless window per click, so two clicks give two viewers.
    ''' </summary>
    Private Sub cmd_ws_workout_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_ws_workout.Click
        Dim fftest As New md_reporting.vwr_woplans
        fftest.Show()
    End Sub
    Private Sub cmd_ws_maxload_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_ws_maxload.Click
        Dim fftest As New md_reporting.vwr_maxloadexer
        fftest.Show()
    End Sub
    Private Sub cmd_ws_supl_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_ws_supl.Click
        Dim fftest As New md_reporting.vwr_supplements
        fftest.Show()
    End Sub

    Private Sub cmd_workdistance_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_workdistance.Click
        Dim fftest As New md_woplans.fm_workdistance
        fftest.Show()
    End Sub

    Private Sub cmd_hlp_contents_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_hlp_contents.Click
        ' The help file shown is whatever hp_Overviews.HelpNamespace holds; passing Me makes
        ' this window the parent of the help viewer.
        Help.ShowHelp(Me, hp_Overviews.HelpNamespace, "C:\Program Files\Common Files\Help\FitnessStudy_Help.chm")
    End Sub
    Private Sub cmd_ws_readings_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_ws_readings.Click
        Dim fftest As New md_reporting.vwr_readingplans
        fftest.Show()
    End Sub

    Private Sub cmd_ws_activity_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_ws_activity.Click
        Dim fftest As New md_reporting.vwr_activityplan
        fftest.Show()
    End Sub
    Private Sub cmd_ws_fitness_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_ws_fitness.Click
        Dim fftest As New md_reporting.vwr_fitplan
        fftest.Show()
    End Sub
    Private Sub cmd_ws_training_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_ws_training.Click
        Dim fftest As New md_reporting.vwr_training
        fftest.Show()
    End Sub

    Private Sub cmd_nav_mealworksheet_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_nav_mealworksheet.Click
        Dim fftest As New md_reporting.vwr_mealplan
        fftest.Show()
    End Sub

#End Region


    Private Sub main_FitnessStudy_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim c1p As C1.Win.C1Command.C1DockingTabPage

        ' Index 0 requires C1DockingTab5 to have at least one page; with none, this lookup
        ' fails during Load.
        c1p = C1DockingTab5.TabPages(0)
        ' Shows the first page when the window loads, regardless of which page is active in
        ' the designer.
        c1p.Show()
    End Sub

    Private Sub cmd_read_supplement_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_read_supplement.Click
        Dim fftest As New md_research.fm_rs_readsupl
        fftest.Show()
    End Sub

    Private Sub cmd_read_drug_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_read_drug.Click
        Dim fftest As New md_research.fm_rs_readdrug
        fftest.Show()
    End Sub


    Private Sub cmd_nav_circumstances_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_nav_circumstances.Click
        Dim fftest As New md_woplans.fm_circumstances
        fftest.Show()
    End Sub

    Private Sub cmd_nav_locations_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_nav_locations.Click
        Dim fftest As New md_nutrients.fm_locations
        fftest.Show()
    End Sub

    ''' <summary>
    ''' cmd_nav_drugclasses opens fm_drugclasses. A separate handler, cmd_drugclasses_Click, is
    ''' bound to its own command and opens its own screen.
    ''' </summary>
    Private Sub cmd_nav_drugclasses_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_nav_drugclasses.Click
        Dim fftest As New md_lookups.fm_drugclasses
        fftest.Show()
    End Sub

    Private Sub cmd_about_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_about.Click
        ' VB names are case-insensitive, so FFTest here and fftest on the next line are the
        ' same variable; changing the case of one spelling changes nothing.
        Dim FFTest As New fm_about
        fftest.Show()
    End Sub
End Class
