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
            ' The form is built inside the Try, so an exception thrown while it is constructed
            ' lands in the Catch below rather than escaping Main.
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
        Dim window As New md_nutrients.fm_nutrients
        ' Show returns at once, so the handler ends while the screen stays open. The local
        ' variable going out of scope does not close it, because Windows Forms keeps open forms
        ' referenced until they close.
        window.Show()
    End Sub
    ''' <summary>
    ''' Opens the supplement master screen from md_supplements; supplement plans, intake events and
    ''' drugs come from the same namespace through other commands.
    ''' </summary>
    Private Sub cmd_supplements_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_supplements.Click
        Dim window As New md_supplements.fm_supplements
        window.Show()
    End Sub

    ''' <summary>
    ''' Diets open from md_nutrients, like meals, recipes, meal plans, vendors and shopping lists
    ''' elsewhere in this class.
    ''' </summary>
    Private Sub cmd_diets_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_diets.Click
        Dim window As New md_nutrients.fm_diets
        window.Show()
    End Sub

    ''' <summary>
    ''' cmd_meals opens the recipe form fm_recipies. A rename of that class has to change this New
    ''' and the one in cmd_recipes_Click together.
    ''' </summary>
    Private Sub cmd_meals_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_meals.Click
        Dim window As New md_nutrients.fm_recipies
        window.Show()
    End Sub
    ''' <summary>
    ''' Recipe classes open fm_recipe_struc, a separate form from fm_recipies.
    ''' </summary>
    Private Sub cmd_recipe_classes_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_recipe_classes.Click
        Dim window As New md_nutrients.fm_recipe_struc
        window.Show()
    End Sub


    ''' <summary>
    ''' Exercises and equipment are md_woplans screens; workout plans, max loads, workout events and
    ''' sport setup come from the same namespace.
    ''' </summary>
    Private Sub cmd_exercises_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_exercises.Click
        Dim window As New md_woplans.fm_exercises
        window.Show()
    End Sub

    ''' <summary>
    ''' The parameterless New passes no selection from other open screens, so every screen opened
    ''' here starts on its own.
    ''' </summary>
    Private Sub cmd_equipment_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_equipment.Click
        Dim window As New md_woplans.fm_equipment
        window.Show()
    End Sub

    ''' <summary>
    ''' General studies open from md_studies, together with test groups, group results, athletes,
    ''' study results and athlete setup.
    ''' </summary>
    Private Sub cmd_study_general_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_study_general.Click
        Dim window As New md_studies.fm_gen_studies
        window.Show()
    End Sub

    ''' <summary>
    ''' Workout plans open fm_woplans for editing. The worksheet command cmd_ws_workout opens
    ''' vwr_woplans instead, whose shown code only fills and displays ds_WOplanReport.
    ''' </summary>
    Private Sub cmd_woplans_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_woplans.Click
        Dim window As New md_woplans.fm_woplans
        window.Show()
    End Sub
    ''' <summary>
    ''' md_activities fills ds_activities on its Load and writes it back only through its actionSave
    ''' handler.
    ''' </summary>
    Private Sub cmd_activities_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_activities.Click
        ' md_fitness.md_activities is a form like the fm_* screens, despite its md_ prefix.
        Dim window As New md_fitness.md_activities
        window.Show()
    End Sub

    ''' <summary>
    ''' Test groups open fm_testgroup; the results for those groups open through
    ''' cmd_supplement_results.
    ''' </summary>
    Private Sub cmd_Testgroups_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_testgroups.Click
        Dim window As New md_studies.fm_testgroup
        window.Show()
    End Sub
    ''' <summary>
    ''' cmd_readings opens the reading events screen, fm_readingEvents. Reading types and reading
    ''' plans are separate md_readingtypes forms further down.
    ''' </summary>
    Private Sub cmd_readings_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_readings.Click
        Dim window As New md_readingtypes.fm_readingEvents
        window.Show()
    End Sub

    ''' <summary>
    ''' Meal intake is recorded in fm_MealEvents, apart from the recipe form that cmd_meals opens.
    ''' </summary>
    Private Sub cmd_mealIntake_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_mealIntake.Click
        Dim window As New md_nutrients.fm_MealEvents
        window.Show()
    End Sub

    ''' <summary>
    ''' Supplement intake events open fm_supplementevents from md_supplements.
    ''' </summary>
    Private Sub cmd_intk_supplements_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_intk_supplements.Click
        Dim window As New md_supplements.fm_supplementevents
        window.Show()
    End Sub

    ''' <summary>
    ''' cmd_supplement_results opens fm_testgroupresults from md_studies, not a screen in
    ''' md_supplements.
    ''' </summary>
    Private Sub cmd_supplement_results_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_supplement_results.Click
        Dim window As New md_studies.fm_testgroupresults
        window.Show()
    End Sub
    ''' <summary>
    ''' fm_activityEvents fills ds_activityevents only in its Load, so each copy keeps the rows it
    ''' read when it opened, even after another copy saves.
    ''' </summary>
    Private Sub cmd_rec_activities_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rec_activities.Click
        Dim window As New md_fitness.fm_activityEvents
        window.Show()
    End Sub

    ''' <summary>
    ''' Athlete records open fm_athletes; athlete configuration is a separate form,
    ''' fm_athlete_config.
    ''' </summary>
    Private Sub cmd_athlete_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_athlete.Click
        Dim window As New md_studies.fm_athletes
        window.Show()
    End Sub

    ''' <summary>
    ''' Reading types, reading events and reading plans are three separate md_readingtypes forms,
    ''' each opened by its own command.
    ''' </summary>
    Private Sub cmd_readingtypes_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_readingtypes.Click
        Dim window As New md_readingtypes.fm_readingtypes
        window.Show()
    End Sub
    ''' <summary>
    ''' Max-load entries are edited in fm_woMaxLoad; their worksheet is vwr_maxloadexer, opened by
    ''' cmd_ws_maxload.
    ''' </summary>
    Private Sub cmd_maxload_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_maxload.Click
        Dim window As New md_woplans.fm_woMaxLoad
        window.Show()
    End Sub
    ''' <summary>
    ''' Workout events open fm_woEvents from md_woplans.
    ''' </summary>
    Private Sub cmd_workouts_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_workouts.Click
        Dim window As New md_woplans.fm_woEvents
        window.Show()
    End Sub
    ''' <summary>
    ''' Questions, claims, facts, manufacturers and units of measure are all md_lookups screens.
    ''' fm_claims, for example, fills ds_lu_claims on Load and calls Update only from actionSave.
    ''' </summary>
    Private Sub cmd_questions_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_questions.Click
        Dim window As New md_lookups.fm_question
        window.Show()
    End Sub
    ''' <summary>
    ''' Claims open fm_claims, which loads ds_lu_claims when its window loads.
    ''' </summary>
    Private Sub cmd_claims_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_claims.Click
        Dim window As New md_lookups.fm_claims
        window.Show()
    End Sub
    ''' <summary>
    ''' Facts open md_lookups.fm_facts.
    ''' </summary>
    Private Sub cmd_fact_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_fact.Click
        Dim window As New md_lookups.fm_facts
        window.Show()
    End Sub
    ''' <summary>
    ''' Manufacturers open md_lookups.fm_manufacturers.
    ''' </summary>
    Private Sub cmd_manuf_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_manuf.Click
        Dim window As New md_lookups.fm_manufacturers
        window.Show()
    End Sub
    ''' <summary>
    ''' Units of measure open md_lookups.fm_unitofmeasure.
    ''' </summary>
    Private Sub cmd_UOM_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_UOM.Click
        Dim window As New md_lookups.fm_unitofmeasure
        window.Show()
    End Sub
    ''' <summary>
    ''' cmd_recipes and cmd_meals both open fm_recipies; each click builds a separate instance,
    ''' so the two menu entries can show two independent copies side by side.
    ''' </summary>
    Private Sub cmd_recipes_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_recipes.Click
        Dim window As New md_nutrients.fm_recipies
        window.Show()
    End Sub
    ''' <summary>
    ''' Meal plans are edited in fm_mealplans; vwr_mealplan, opened by cmd_nav_mealworksheet, only
    ''' fills and shows ds_mealplans.
    ''' </summary>
    Private Sub cmd_mealplans_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_mealplans.Click
        Dim window As New md_nutrients.fm_mealplans
        window.Show()
    End Sub
    ''' <summary>
    ''' Supplement plans are edited here; vwr_supplements, opened by cmd_ws_supl, fills
    ''' ds_supplementplans for its report.
    ''' </summary>
    Private Sub cmd_Supplement_Plans_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_Supplement_Plans.Click
        Dim window As New md_supplements.fm_supplementplans
        window.Show()
    End Sub
    ''' <summary>
    ''' Reading plans are edited here; vwr_readingplans, opened by cmd_ws_readings, fills
    ''' ds_ReadingPlans for its report.
    ''' </summary>
    Private Sub cmd_reading_plans_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_reading_plans.Click
        Dim window As New md_readingtypes.fm_readingPlans
        window.Show()
    End Sub

    ''' <summary>
    ''' fm_activityplan fills ds_activityplans on Load and saves through actionSave.
    ''' vwr_activityplan, from cmd_ws_activity, fills a component of the same name only on its own
    ''' Load, so a viewer already open does not show later saves.
    ''' </summary>
    Private Sub cmd_activity_plans_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_activity_plans.Click
        Dim window As New md_fitness.fm_activityplan
        window.Show()
    End Sub


    ''' <summary>
    ''' Elements open md_lookups.fm_elements.
    ''' </summary>
    Private Sub cmd_elements_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_elements.Click
        Dim window As New md_lookups.fm_elements
        window.Show()
    End Sub

    ''' <summary>
    ''' cmd_fitness opens fm_fittest, which fills ds_cond_tests. Fitness plans and recorded fitness
    ''' tests use fm_fitnessplan and fm_fitevent.
    ''' </summary>
    Private Sub cmd_fitness_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_fitness.Click
        Dim window As New md_fitness.fm_fittest
        window.Show()
    End Sub

    ''' <summary>
    ''' Resources open md_lookups.fm_resources.
    ''' </summary>
    Private Sub cmd_resources_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_resources.Click
        Dim window As New md_lookups.fm_resources
        window.Show()
    End Sub

    ''' <summary>
    ''' fm_fitnessplan edits ds_cond_plan, the same component name that vwr_fitplan fills for the
    ''' fitness worksheet opened by cmd_ws_fitness.
    ''' </summary>
    Private Sub cmd_fitnesstest_plan_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_fitnesstest_plan.Click
        Dim window As New md_fitness.fm_fitnessplan
        window.Show()
    End Sub

    ''' <summary>
    ''' Recorded fitness tests open fm_fitevent, which fills ds_cond_events on Load and updates it
    ''' from actionSave.
    ''' </summary>
    Private Sub cmd_record_fitnesstest_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_record_fitnesstest.Click
        Dim window As New md_fitness.fm_fitevent
        window.Show()
    End Sub
    ''' <summary>
    ''' cmd_question_results opens fm_studyresults from md_studies.
    ''' </summary>
    Private Sub cmd_question_results_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_question_results.Click
        Dim window As New md_studies.fm_studyresults
        window.Show()
    End Sub

    ''' <summary>
    ''' cmd_drugclasses opens md_lookups.fm_disorders, whose Load fills ds_drug_setup;
    ''' fm_drugclasses opens through cmd_nav_drugclasses.
    ''' </summary>
    Private Sub cmd_drugclasses_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_drugclasses.Click
        Dim window As New md_lookups.fm_disorders
        window.Show()
    End Sub

    ''' <summary>
    ''' Drugs open from md_supplements, not md_lookups.
    ''' </summary>
    Private Sub cmd_drugs_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_drugs.Click
        Dim window As New md_supplements.fm_drugs
        window.Show()
    End Sub

#Region "Sportcation"

    ''' <summary>
    ''' The Sportcation screens come from both md_fitness and md_woplans, so the namespace in
    ''' each New decides which screen a command opens.
    ''' </summary>
    Private Sub cmd_recuptypes_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_recuptypes.Click
        Dim window As New md_fitness.fm_recuperatesetup
        window.Show()
    End Sub
    ''' <summary>
    ''' Recuperation events open fm_recupevent, which fills ds_recup_events. The recuperation types
    ''' opened by the command above fill ds_recup_setup in fm_recuperatesetup.
    ''' </summary>
    Private Sub cmd_recupevents_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_recupevents.Click
        Dim window As New md_fitness.fm_recupevent
        window.Show()
    End Sub

    ''' <summary>
    ''' Sport configuration opens md_woplans.fm_sportconfig.
    ''' </summary>
    Private Sub cmd_configsports_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_configsports.Click
        Dim window As New md_woplans.fm_sportconfig
        window.Show()
    End Sub
    ''' <summary>
    ''' Sport plans are edited in fm_sportplan; the training worksheet from cmd_ws_training opens
    ''' vwr_training, which fills ds_SportPlans.
    ''' </summary>
    Private Sub cmd_sportplans_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_sportplans.Click
        Dim window As New md_woplans.fm_sportplan
        window.Show()
    End Sub
    ''' <summary>
    ''' Sport events open md_woplans.fm_sportevents.
    ''' </summary>
    Private Sub cmd_sportevents_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_sportevents.Click
        Dim window As New md_woplans.fm_sportevents
        window.Show()
    End Sub
#End Region

#Region "Research Observables"
    Private Sub cmd_wo_read_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_wo_read.Click
        ' The research screens share no state with this window. Each opens as its own
        ' instance, so several analyses can be open at once.
        Dim window As New md_research.fm_research_woread_
        ' The class opened here is fm_research_woread_, trailing underscore included; New must
        ' name it exactly.
        window.Show()
    End Sub

    ''' <summary>
    ''' Workout and supplement analysis opens fm_research_wosuppl.
    ''' </summary>
    Private Sub cmd_wosupplement_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_wosupplement.Click
        Dim window As New md_research.fm_research_wosuppl
        window.Show()
    End Sub

    ''' <summary>
    ''' Research classes use several prefixes (fm_research_, fm_reasearch_, fm_rsch_, fm_rsrch_,
    ''' fm_rs_), so look each one up by its exact name, as here with fm_reasearch_wodrug.
    ''' </summary>
    Private Sub cmd_wo_drugs_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_wo_drugs.Click
        Dim window As New md_research.fm_reasearch_wodrug
        window.Show()
    End Sub
    ''' <summary>
    ''' Workout and meal facts analysis opens fm_rsch_wo_mealfacts.
    ''' </summary>
    Private Sub cmd_rs_wo_mealfacts_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_wo_mealfacts.Click
        Dim window As New md_research.fm_rsch_wo_mealfacts
        window.Show()
    End Sub

    ''' <summary>
    ''' Bound through Handles to C1Command3 and opens fm_rsrch_worecup; search by the command
    ''' name, not the method name, to find its menu entry.
    ''' </summary>
    Private Sub C1Command3_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1Command3.Click
        Dim window As New md_research.fm_rsrch_worecup
        window.Show()
    End Sub
    ''' <summary>
    ''' Workout blood analysis opens fm_rsrch_woblood.
    ''' </summary>
    Private Sub cmd_woblood_compl_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_woblood_compl.Click
        Dim window As New md_research.fm_rsrch_woblood
        window.Show()
    End Sub
#End Region

#Region "Athlete Observables and FitTEst"

    ''' <summary>
    ''' Athlete setup opens from md_studies, while the athlete diet screen below comes from
    ''' md_nutrients and the athlete analyses from md_research.
    ''' </summary>
    Private Sub cmd_athlete_config_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_athlete_config.Click
        Dim window As New md_studies.fm_athlete_config
        window.Show()
    End Sub

#Region "Diet"
    ''' <summary>
    ''' The athlete diet screen comes from md_nutrients, while every analysis that follows in this
    ''' region comes from md_research.
    ''' </summary>
    Private Sub cmd_athlete_diets_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_athlete_diets.Click
        Dim window As New md_nutrients.fm_athlete_Diets
        window.Show()
    End Sub

    ''' <summary>
    ''' Diet against readings opens fm_rsch_Dietread.
    ''' </summary>
    Private Sub cmd_diet_readings_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_diet_readings.Click
        Dim window As New md_research.fm_rsrch_Dietread
        window.Show()
    End Sub

    ''' <summary>
    ''' The command is named cmd_calories_foodactivty; search by that exact name to find its menu
    ''' entry. It opens fm_rsch_dietcalories.
    ''' </summary>
    Private Sub cmd_calories_foodactivty_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_calories_foodactivty.Click
        Dim window As New md_research.fm_rsch_dietcalories
        window.Show()
    End Sub

    ''' <summary>
    ''' Diet food facts open fm_rsch_DietFacts.
    ''' </summary>
    Private Sub cmd_dietfoodfacts_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_dietfoodfacts.Click
        Dim window As New md_research.fm_rsch_DietFacts
        window.Show()
    End Sub

    ''' <summary>
    ''' Diet against blood readings opens fm_rs_dietblood.
    ''' </summary>
    Private Sub cmd_rs_bloodread_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_bloodread.Click
        Dim window As New md_research.fm_rs_dietblood
        window.Show()
    End Sub

#End Region

#Region "Training"

    ''' <summary>
    ''' The training analyses open the fm_rs_Sport classes from md_research; this one covers drugs.
    ''' </summary>
    Private Sub cmd_rs_sportdrug_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_sportdrug.Click
        Dim window As New md_research.fm_rs_SportDrug
        window.Show()
    End Sub

    ''' <summary>
    ''' Training against supplements opens fm_rs_SportSupl.
    ''' </summary>
    Private Sub cmd_rs_sportsuppl_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_sportsuppl.Click
        Dim window As New md_research.fm_rs_SportSupl
        window.Show()
    End Sub

    ''' <summary>
    ''' Training against food opens fm_rs_SportFood.
    ''' </summary>
    Private Sub cmd_rs_sportfood_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_sportfood.Click
        Dim window As New md_research.fm_rs_SportFood
        window.Show()
    End Sub

    ''' <summary>
    ''' Training against recuperation opens fm_rs_SportRecup.
    ''' </summary>
    Private Sub cmd_rs_sportRecup_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_sportRecup.Click
        Dim window As New md_research.fm_rs_SportRecup
        window.Show()
    End Sub

    ''' <summary>
    ''' Training against readings opens fm_rs_SportRead.
    ''' </summary>
    Private Sub cmd_rs_sportread_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_sportread.Click
        Dim window As New md_research.fm_rs_SportRead
        window.Show()
    End Sub

    ''' <summary>
    ''' Training against blood readings opens fm_rs_sportblood.
    ''' </summary>
    Private Sub cmd_rs_sportblood_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_sportblood.Click
        Dim window As New md_research.fm_rs_sportblood
        window.Show()
    End Sub

#End Region

#Region "Fitness"

    ''' <summary>
    ''' The fitness analyses open the fm_rs_fit classes from md_research; this one covers readings.
    ''' </summary>
    Private Sub cmd_rs_fitread_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_fitread.Click
        Dim window As New md_research.fm_rs_fitread
        window.Show()
    End Sub

    ''' <summary>
    ''' Fitness against recuperation opens fm_rs_fitrecup.
    ''' </summary>
    Private Sub cmd_rs_fitrecup_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_fitrecup.Click
        Dim window As New md_research.fm_rs_fitrecup
        window.Show()
    End Sub

    ''' <summary>
    ''' Fitness against supplements opens fm_rs_fitsuppl.
    ''' </summary>
    Private Sub cmd_rs_fitsuppl_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_fitsuppl.Click
        Dim window As New md_research.fm_rs_fitsuppl
        window.Show()
    End Sub

    ''' <summary>
    ''' Fitness against food opens fm_rs_fitfood.
    ''' </summary>
    Private Sub cmd_rs_fitfood_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_fitfood.Click
        Dim window As New md_research.fm_rs_fitfood
        window.Show()
    End Sub

    ''' <summary>
    ''' The command is cmd_rs_fitdrugs, but the class is fm_rs_fitdrug, with no final s.
    ''' </summary>
    Private Sub cmd_rs_fitdrugs_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_fitdrugs.Click
        Dim window As New md_research.fm_rs_fitdrug
        window.Show()
    End Sub

    ''' <summary>
    ''' The blood analysis class is fm_rs_fit_blood, with an underscore the other fitness analyses
    ''' lack.
    ''' </summary>
    Private Sub cmd_rs_fitblood_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_rs_fitblood.Click
        Dim window As New md_research.fm_rs_fit_blood
        window.Show()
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
        Dim window As New md_lookups.fm_countries
        window.Show()
    End Sub

    ''' <summary>
    ''' Vendors open md_nutrients.fm_vendor.
    ''' </summary>
    Private Sub cmd_vendors_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_vendors.Click
        Dim window As New md_nutrients.fm_vendor
        window.Show()
    End Sub

    ''' <summary>
    ''' Shopping lists are edited in fm_shoplist; the printable list is vwr_shoppinglist, which
    ''' fills ds_shopList on its own Load.
    ''' </summary>
    Private Sub cmd_shoppingLists_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_shoppingLists.Click
        Dim window As New md_nutrients.fm_shoplist
        window.Show()
    End Sub

    ''' <summary>
    ''' Shopping events open md_nutrients.fm_shopevent.
    ''' </summary>
    Private Sub cmd_shopevent_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_shopevent.Click
        Dim window As New md_nutrients.fm_shopevent
        window.Show()
    End Sub

    ''' <summary>
    ''' Containers open fm_containers, which fills ds_lu_containers on Load and updates it from
    ''' actionSave.
    ''' </summary>
    Private Sub cmd_containers_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_containers.Click
        Dim window As New md_lookups.fm_containers
        window.Show()
    End Sub

    Private Sub cmd_shoplist_prnt_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_shoplist_prnt.Click
        ' The print entries for shopping lists and recipes are viewers, not edit screens; like
        ' the others they are created fresh on every click.
        Dim window As New md_reporting.vwr_shoppinglist
        window.Show()
    End Sub
    ''' <summary>
    ''' vwr_recipes fills ds_recipes in its Load, so every click re-reads the data, because each new
    ''' viewer runs its own Load.
    ''' </summary>
    Private Sub cmd_prnt_recipes_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_prnt_recipes.Click
        Dim window As New md_reporting.vwr_recipes
        window.Show()
    End Sub

#End Region




#Region "WorkSheets"
    ''' <summary>
    ''' Worksheet entries open md_reporting viewers the same way the data screens open: a fresh,
    ''' ownerless, modeless window per click, so two clicks give two viewers.
    ''' </summary>
    Private Sub cmd_ws_workout_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_ws_workout.Click
        Dim window As New md_reporting.vwr_woplans
        window.Show()
    End Sub
    ''' <summary>
    ''' vwr_maxloadexer binds ds_WOmaxLoad to ws_maxloadexer1 rather than to a ReportDocument1. Like
    ''' the other viewers, it sets the data source before assigning ReportSource.
    ''' </summary>
    Private Sub cmd_ws_maxload_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_ws_maxload.Click
        Dim window As New md_reporting.vwr_maxloadexer
        window.Show()
    End Sub
    ''' <summary>
    ''' The supplements worksheet opens vwr_supplements.
    ''' </summary>
    Private Sub cmd_ws_supl_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_ws_supl.Click
        Dim window As New md_reporting.vwr_supplements
        window.Show()
    End Sub

    ''' <summary>
    ''' cmd_workdistance sits among the worksheets, but it opens md_woplans.fm_workdistance, an
    ''' ordinary screen and not a vwr_ viewer.
    ''' </summary>
    Private Sub cmd_workdistance_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_workdistance.Click
        Dim window As New md_woplans.fm_workdistance
        window.Show()
    End Sub

    Private Sub cmd_hlp_contents_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_hlp_contents.Click
        ' The help file shown is whatever hp_Overviews.HelpNamespace holds; passing Me makes
        ' this window the parent of the help viewer.
        Help.ShowHelp(Me, hp_Overviews.HelpNamespace, HelpNavigator.TableOfContents)
    End Sub
    ''' <summary>
    ''' The readings worksheet opens vwr_readingplans.
    ''' </summary>
    Private Sub cmd_ws_readings_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_ws_readings.Click
        Dim window As New md_reporting.vwr_readingplans
        window.Show()
    End Sub

    ''' <summary>
    ''' The activity worksheet opens vwr_activityplan.
    ''' </summary>
    Private Sub cmd_ws_activity_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_ws_activity.Click
        Dim window As New md_reporting.vwr_activityplan
        window.Show()
    End Sub
    ''' <summary>
    ''' The fitness worksheet opens vwr_fitplan.
    ''' </summary>
    Private Sub cmd_ws_fitness_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_ws_fitness.Click
        Dim window As New md_reporting.vwr_fitplan
        window.Show()
    End Sub
    ''' <summary>
    ''' The training worksheet opens vwr_training.
    ''' </summary>
    Private Sub cmd_ws_training_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_ws_training.Click
        Dim window As New md_reporting.vwr_training
        window.Show()
    End Sub

    ''' <summary>
    ''' The meal worksheet opens vwr_mealplan.
    ''' </summary>
    Private Sub cmd_nav_mealworksheet_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_nav_mealworksheet.Click
        Dim window As New md_reporting.vwr_mealplan
        window.Show()
    End Sub

#End Region


    Private Sub main_FitnessStudy_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the first page when the window loads, regardless of which page is active in
        ' the designer. Index 0 requires C1DockingTab5 to have at least one page; with none,
        ' this lookup fails during Load.
        C1DockingTab5.TabPages(0).Show()
    End Sub

    ''' <summary>
    ''' Readings against supplements open fm_rs_readsupl.
    ''' </summary>
    Private Sub cmd_read_supplement_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_read_supplement.Click
        Dim window As New md_research.fm_rs_readsupl
        window.Show()
    End Sub

    ''' <summary>
    ''' Readings against drugs open fm_rs_readdrug.
    ''' </summary>
    Private Sub cmd_read_drug_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_read_drug.Click
        Dim window As New md_research.fm_rs_readdrug
        window.Show()
    End Sub


    ''' <summary>
    ''' Circumstances open md_woplans.fm_circumstances.
    ''' </summary>
    Private Sub cmd_nav_circumstances_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_nav_circumstances.Click
        Dim window As New md_woplans.fm_circumstances
        window.Show()
    End Sub

    ''' <summary>
    ''' Locations open from md_nutrients.
    ''' </summary>
    Private Sub cmd_nav_locations_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_nav_locations.Click
        Dim window As New md_nutrients.fm_locations
        window.Show()
    End Sub

    ''' <summary>
    ''' cmd_nav_drugclasses opens fm_drugclasses. A separate handler, cmd_drugclasses_Click, is
    ''' bound to its own command and opens its own screen.
    ''' </summary>
    Private Sub cmd_nav_drugclasses_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_nav_drugclasses.Click
        Dim window As New md_lookups.fm_drugclasses
        window.Show()
    End Sub

    ''' <summary>
    ''' fm_about is a class in this project and opens modeless like the other screens, so repeated
    ''' clicks stack About windows, and its OK button closes only its own copy.
    ''' </summary>
    Private Sub cmd_about_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmd_about.Click
        Dim window As New fm_about
        window.Show()
    End Sub
End Class
