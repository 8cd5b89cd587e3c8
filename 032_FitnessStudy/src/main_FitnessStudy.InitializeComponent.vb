#Region " Imports "

Imports System.Web.Mail
Imports System.Drawing.Imaging
Imports System.IO
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Channels
Imports System.Runtime.Remoting.Channels.Http

Imports C1.Win.C1Command
Imports C1.Win.C1Chart
Imports C1.Win.C1Input
Imports C1.Win.C1List
Imports C1.Win.C1TrueDBGrid
Imports C1.Win.C1FlexGrid

Imports caltero


#End Region

Partial Public Class main_FitnessStudy
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(main_FitnessStudy))
        Me.C1MainMenu1 = New C1.Win.C1Command.C1MainMenu
        Me.CommandHolder01 = New C1.Win.C1Command.C1CommandHolder
        Me.C1CommandMenu1 = New C1.Win.C1Command.C1CommandMenu
        Me.C1CommandLink3 = New C1.Win.C1Command.C1CommandLink
        Me.C1Command2 = New C1.Win.C1Command.C1Command
        Me.C1CommandMenu2 = New C1.Win.C1Command.C1CommandMenu
        Me.C1CommandLink4 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandMenu3 = New C1.Win.C1Command.C1CommandMenu
        Me.C1CommandLink35 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_claims = New C1.Win.C1Command.C1Command
        Me.C1CommandLink164 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_containers = New C1.Win.C1Command.C1Command
        Me.C1CommandLink20 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_fact = New C1.Win.C1Command.C1Command
        Me.C1CommandLink174 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_nav_drugclasses = New C1.Win.C1Command.C1Command
        Me.C1CommandLink8 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_elements = New C1.Win.C1Command.C1Command
        Me.C1CommandLink82 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_countries = New C1.Win.C1Command.C1Command
        Me.C1CommandLink36 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_manuf = New C1.Win.C1Command.C1Command
        Me.cmdlink_questions = New C1.Win.C1Command.C1CommandLink
        Me.cmd_questions = New C1.Win.C1Command.C1Command
        Me.C1CommandLink37 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_UOM = New C1.Win.C1Command.C1Command
        Me.cmdlink_readingtypes = New C1.Win.C1Command.C1CommandLink
        Me.cmd_readingtypes = New C1.Win.C1Command.C1Command
        Me.C1CommandLink18 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_drugclasses = New C1.Win.C1Command.C1Command
        Me.C1CommandLink16 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_recipe_classes = New C1.Win.C1Command.C1Command
        Me.C1CommandLink32 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_resources = New C1.Win.C1Command.C1Command
        Me.C1CommandLink46 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_recuptypes = New C1.Win.C1Command.C1Command
        Me.C1CommandMenu4 = New C1.Win.C1Command.C1CommandMenu
        Me.C1CommandLink41 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_mealplans = New C1.Win.C1Command.C1Command
        Me.C1CommandLink42 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_Supplement_Plans = New C1.Win.C1Command.C1Command
        Me.C1CommandLink43 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_reading_plans = New C1.Win.C1Command.C1Command
        Me.C1CommandLink44 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_activity_plans = New C1.Win.C1Command.C1Command
        Me.C1CommandLink45 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_woplans = New C1.Win.C1Command.C1Command
        Me.C1CommandLink33 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_fitnesstest_plan = New C1.Win.C1Command.C1Command
        Me.C1CommandLink51 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_sportplans = New C1.Win.C1Command.C1Command
        Me.C1CommandLink84 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_shoppingLists = New C1.Win.C1Command.C1Command
        Me.C1CommandMenu5 = New C1.Win.C1Command.C1CommandMenu
        Me.C1CommandLink19 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_maxload = New C1.Win.C1Command.C1Command
        Me.C1CommandLink10 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_readings = New C1.Win.C1Command.C1Command
        Me.C1CommandLink85 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_shopevent = New C1.Win.C1Command.C1Command
        Me.C1CommandLink30 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_intk_supplements = New C1.Win.C1Command.C1Command
        Me.C1CommandLink28 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_mealIntake = New C1.Win.C1Command.C1Command
        Me.C1CommandLink31 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_rec_activities = New C1.Win.C1Command.C1Command
        Me.C1CommandLink29 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_workouts = New C1.Win.C1Command.C1Command
        Me.C1CommandLink34 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_record_fitnesstest = New C1.Win.C1Command.C1Command
        Me.C1CommandLink49 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_recupevents = New C1.Win.C1Command.C1Command
        Me.C1CommandLink52 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_sportevents = New C1.Win.C1Command.C1Command
        Me.C1CommandMenu8 = New C1.Win.C1Command.C1CommandMenu
        Me.C1CommandLink83 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_vendors = New C1.Win.C1Command.C1Command
        Me.cmdlink_nutrients = New C1.Win.C1Command.C1CommandLink
        Me.cmd_nutrients = New C1.Win.C1Command.C1Command
        Me.C1CommandLink6 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_recipes = New C1.Win.C1Command.C1Command
        Me.C1CommandLink15 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_diets = New C1.Win.C1Command.C1Command
        Me.C1CommandLink27 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_drugs = New C1.Win.C1Command.C1Command
        Me.cmdlink_supplements = New C1.Win.C1Command.C1CommandLink
        Me.cmd_supplements = New C1.Win.C1Command.C1Command
        Me.C1CommandLink26 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_activities = New C1.Win.C1Command.C1Command
        Me.C1CommandLink21 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_exercises = New C1.Win.C1Command.C1Command
        Me.C1CommandLink22 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_equipment = New C1.Win.C1Command.C1Command
        Me.C1CommandLink25 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_fitness = New C1.Win.C1Command.C1Command
        Me.C1CommandLink50 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_configsports = New C1.Win.C1Command.C1Command
        Me.C1CommandLink24 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_study_general = New C1.Win.C1Command.C1Command
        Me.C1CommandLink61 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_athlete_config = New C1.Win.C1Command.C1Command
        Me.C1CommandMenu7 = New C1.Win.C1Command.C1CommandMenu
        Me.C1CommandLink14 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_hlp_contents = New C1.Win.C1Command.C1Command
        Me.C1CommandLink175 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_about = New C1.Win.C1Command.C1Command
        Me.cmd_athletes = New C1.Win.C1Command.C1Command
        Me.cmd_athlete = New C1.Win.C1Command.C1Command
        Me.cmd_facts = New C1.Win.C1Command.C1Command
        Me.cmd_lookup = New C1.Win.C1Command.C1Command
        Me.cmd_meals = New C1.Win.C1Command.C1Command
        Me.cmd_prefab = New C1.Win.C1Command.C1Command
        Me.cmd_research = New C1.Win.C1Command.C1CommandMenu
        Me.C1CommandLink55 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandMenu10 = New C1.Win.C1Command.C1CommandMenu
        Me.C1CommandLink56 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_wo_read = New C1.Win.C1Command.C1Command
        Me.C1CommandLink57 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_wosupplement = New C1.Win.C1Command.C1Command
        Me.C1CommandLink58 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_wo_drugs = New C1.Win.C1Command.C1Command
        Me.C1CommandLink23 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_rs_wo_mealfacts = New C1.Win.C1Command.C1Command
        Me.C1CommandLink53 = New C1.Win.C1Command.C1CommandLink
        Me.C1Command3 = New C1.Win.C1Command.C1Command
        Me.C1CommandLink54 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_woblood_compl = New C1.Win.C1Command.C1Command
        Me.C1CommandLink63 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandMenu12 = New C1.Win.C1Command.C1CommandMenu
        Me.C1CommandLink66 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_dietfoodfacts = New C1.Win.C1Command.C1Command
        Me.C1CommandLink64 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_diet_readings = New C1.Win.C1Command.C1Command
        Me.C1CommandLink65 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_calories_foodactivty = New C1.Win.C1Command.C1Command
        Me.C1CommandLink73 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_rs_bloodread = New C1.Win.C1Command.C1Command
        Me.C1CommandLink67 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandMenu13 = New C1.Win.C1Command.C1CommandMenu
        Me.C1CommandLink68 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_rs_sportdrug = New C1.Win.C1Command.C1Command
        Me.C1CommandLink69 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_rs_sportsuppl = New C1.Win.C1Command.C1Command
        Me.C1CommandLink70 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_rs_sportfood = New C1.Win.C1Command.C1Command
        Me.C1CommandLink71 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_rs_sportRecup = New C1.Win.C1Command.C1Command
        Me.C1CommandLink72 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_rs_sportread = New C1.Win.C1Command.C1Command
        Me.C1CommandLink74 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_rs_sportblood = New C1.Win.C1Command.C1Command
        Me.C1CommandLink75 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandMenu14 = New C1.Win.C1Command.C1CommandMenu
        Me.C1CommandLink76 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_rs_fitread = New C1.Win.C1Command.C1Command
        Me.C1CommandLink77 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_rs_fitrecup = New C1.Win.C1Command.C1Command
        Me.C1CommandLink78 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_rs_fitsuppl = New C1.Win.C1Command.C1Command
        Me.C1CommandLink79 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_rs_fitfood = New C1.Win.C1Command.C1Command
        Me.C1CommandLink80 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_rs_fitdrugs = New C1.Win.C1Command.C1Command
        Me.C1CommandLink81 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_rs_fitblood = New C1.Win.C1Command.C1Command
        Me.C1CommandLink119 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandMenu16 = New C1.Win.C1Command.C1CommandMenu
        Me.C1CommandLink170 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_read_supplement = New C1.Win.C1Command.C1Command
        Me.C1CommandLink171 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_read_drug = New C1.Win.C1Command.C1Command
        Me.cmd_supplementgroups = New C1.Win.C1Command.C1Command
        Me.cmd_studysupplements = New C1.Win.C1Command.C1Command
        Me.cmd_supplement_results = New C1.Win.C1Command.C1Command
        Me.cmd_testgroups = New C1.Win.C1Command.C1Command
        Me.cmd_study_results = New C1.Win.C1Command.C1Command
        Me.cmd_question_results = New C1.Win.C1Command.C1Command
        Me.cmd_athlete_diets = New C1.Win.C1Command.C1Command
        Me.C1Command1 = New C1.Win.C1Command.C1Command
        Me.C1CommandMenu9 = New C1.Win.C1Command.C1CommandMenu
        Me.C1CommandLink38 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink39 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandMenu11 = New C1.Win.C1Command.C1CommandMenu
        Me.C1CommandLink60 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink12 = New C1.Win.C1Command.C1CommandLink
        Me.C1Command4 = New C1.Win.C1Command.C1Command
        Me.C1CommandMenu6 = New C1.Win.C1Command.C1CommandMenu
        Me.C1CommandLink62 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink47 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink48 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandMenu15 = New C1.Win.C1Command.C1CommandMenu
        Me.C1CommandLink104 = New C1.Win.C1Command.C1CommandLink
        Me.cmd_fancymenu = New C1.Win.C1Command.C1Command
        Me.cmd_ws_supl = New C1.Win.C1Command.C1Command
        Me.cmd_ws_training = New C1.Win.C1Command.C1Command
        Me.cmd_ws_fitness = New C1.Win.C1Command.C1Command
        Me.cmd_ws_maxload = New C1.Win.C1Command.C1Command
        Me.cmd_ws_workout = New C1.Win.C1Command.C1Command
        Me.cmd_ws_activity = New C1.Win.C1Command.C1Command
        Me.cmd_ws_meals = New C1.Win.C1Command.C1Command
        Me.cmd_ws_readings = New C1.Win.C1Command.C1Command
        Me.cmd_shoplist_prnt = New C1.Win.C1Command.C1Command
        Me.cmd_prnt_recipes = New C1.Win.C1Command.C1Command
        Me.cmd_workdistance = New C1.Win.C1Command.C1Command
        Me.cmd_nav_rs_workout_readings = New C1.Win.C1Command.C1Command
        Me.cmd_nav_mealworksheet = New C1.Win.C1Command.C1Command
        Me.cmd_nav_circumstances = New C1.Win.C1Command.C1Command
        Me.cmd_nav_locations = New C1.Win.C1Command.C1Command
        Me.C1CommandLink1 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink2 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink103 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink5 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink17 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink7 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink40 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink9 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink11 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink59 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink13 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink158 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink157 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink156 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink154 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink153 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink173 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink165 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink144 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink143 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink142 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink141 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink140 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink147 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink146 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink166 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink145 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink151 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink136 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink150 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink149 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink167 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink148 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink139 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink125 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink137 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink131 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink133 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink135 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink117 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandDock5 = New C1.Win.C1Command.C1CommandDock
        Me.C1DockingTab5 = New C1.Win.C1Command.C1DockingTab
        Me.C1DockingTabPage5 = New C1.Win.C1Command.C1DockingTabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.C1OutBar1 = New C1.Win.C1Command.C1OutBar
        Me.C1OutPage1 = New C1.Win.C1Command.C1OutPage
        Me.C1ToolBar1 = New C1.Win.C1Command.C1ToolBar
        Me.C1CommandLink127 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink134 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink138 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink155 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink159 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink162 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink168 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink169 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink191 = New C1.Win.C1Command.C1CommandLink
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.C1PictureBox5 = New C1.Win.C1Input.C1PictureBox
        Me.C1OutBar5 = New C1.Win.C1Command.C1OutBar
        Me.C1DockingTabPage9 = New C1.Win.C1Command.C1DockingTabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.C1OutBar10 = New C1.Win.C1Command.C1OutBar
        Me.C1OutPage18 = New C1.Win.C1Command.C1OutPage
        Me.C1ToolBar18 = New C1.Win.C1Command.C1ToolBar
        Me.C1CommandLink100 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink118 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink160 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink161 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink163 = New C1.Win.C1Command.C1CommandLink
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.C1PictureBox10 = New C1.Win.C1Input.C1PictureBox
        Me.C1DockingTabPage8 = New C1.Win.C1Command.C1DockingTabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.C1OutBar13 = New C1.Win.C1Command.C1OutBar
        Me.C1OutPage11 = New C1.Win.C1Command.C1OutPage
        Me.C1ToolBar5 = New C1.Win.C1Command.C1ToolBar
        Me.C1OutBar11 = New C1.Win.C1Command.C1OutBar
        Me.C1OutBar9 = New C1.Win.C1Command.C1OutBar
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.C1PictureBox9 = New C1.Win.C1Input.C1PictureBox
        Me.C1DockingTabPage2 = New C1.Win.C1Command.C1DockingTabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.C1OutBar2 = New C1.Win.C1Command.C1OutBar
        Me.C1OutPage2 = New C1.Win.C1Command.C1OutPage
        Me.C1ToolBar2 = New C1.Win.C1Command.C1ToolBar
        Me.C1OutPage19 = New C1.Win.C1Command.C1OutPage
        Me.C1ToolBar12 = New C1.Win.C1Command.C1ToolBar
        Me.C1OutPage20 = New C1.Win.C1Command.C1OutPage
        Me.C1ToolBar19 = New C1.Win.C1Command.C1ToolBar
        Me.C1OutPage21 = New C1.Win.C1Command.C1OutPage
        Me.C1ToolBar20 = New C1.Win.C1Command.C1ToolBar
        Me.C1OutPage22 = New C1.Win.C1Command.C1OutPage
        Me.C1ToolBar21 = New C1.Win.C1Command.C1ToolBar
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.C1PictureBox3 = New C1.Win.C1Input.C1PictureBox
        Me.C1DockingTabPage3 = New C1.Win.C1Command.C1DockingTabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.C1OutBar3 = New C1.Win.C1Command.C1OutBar
        Me.C1OutPage3 = New C1.Win.C1Command.C1OutPage
        Me.C1ToolBar3 = New C1.Win.C1Command.C1ToolBar
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.C1PictureBox4 = New C1.Win.C1Input.C1PictureBox
        Me.C1DockingTabPage4 = New C1.Win.C1Command.C1DockingTabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.C1OutBar4 = New C1.Win.C1Command.C1OutBar
        Me.C1OutPage4 = New C1.Win.C1Command.C1OutPage
        Me.C1ToolBar4 = New C1.Win.C1Command.C1ToolBar
        Me.C1CommandLink114 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink113 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink111 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink112 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink110 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink108 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink109 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink105 = New C1.Win.C1Command.C1CommandLink
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.C1PictureBox2 = New C1.Win.C1Input.C1PictureBox
        Me.C1DockingTabPage10 = New C1.Win.C1Command.C1DockingTabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.C1OutBar12 = New C1.Win.C1Command.C1OutBar
        Me.C1OutPage12 = New C1.Win.C1Command.C1OutPage
        Me.C1ToolBar13 = New C1.Win.C1Command.C1ToolBar
        Me.C1CommandLink172 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink102 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink101 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink99 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink97 = New C1.Win.C1Command.C1CommandLink
        Me.C1OutPage13 = New C1.Win.C1Command.C1OutPage
        Me.C1ToolBar15 = New C1.Win.C1Command.C1ToolBar
        Me.C1CommandLink152 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink121 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink106 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink120 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink122 = New C1.Win.C1Command.C1CommandLink
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.C1PictureBox7 = New C1.Win.C1Input.C1PictureBox
        Me.C1DockingTabPage7 = New C1.Win.C1Command.C1DockingTabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.C1OutBar7 = New C1.Win.C1Command.C1OutBar
        Me.C1OutPage7 = New C1.Win.C1Command.C1OutPage
        Me.C1ToolBar7 = New C1.Win.C1Command.C1ToolBar
        Me.C1CommandLink128 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink129 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink107 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink126 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink124 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink123 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink132 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink130 = New C1.Win.C1Command.C1CommandLink
        Me.C1OutPage10 = New C1.Win.C1Command.C1OutPage
        Me.C1ToolBar11 = New C1.Win.C1Command.C1ToolBar
        Me.C1CommandLink116 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink115 = New C1.Win.C1Command.C1CommandLink
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.C1PictureBox6 = New C1.Win.C1Input.C1PictureBox
        Me.C1ToolBar8 = New C1.Win.C1Command.C1ToolBar
        Me.C1CommandLink86 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink98 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink87 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink88 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink89 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink90 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink91 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink92 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink93 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink94 = New C1.Win.C1Command.C1CommandLink
        Me.C1OutPage8 = New C1.Win.C1Command.C1OutPage
        Me.C1ToolBar9 = New C1.Win.C1Command.C1ToolBar
        Me.C1CommandLink95 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink96 = New C1.Win.C1Command.C1CommandLink
        Me.C1OutPage9 = New C1.Win.C1Command.C1OutPage
        Me.C1OutBar8 = New C1.Win.C1Command.C1OutBar
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.C1PictureBox8 = New C1.Win.C1Input.C1PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.hp_Overviews = New System.Windows.Forms.HelpProvider
        Me.C1CommandLink176 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink177 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink178 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink179 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink180 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink181 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink182 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink183 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink184 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink185 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink186 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink187 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink188 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink189 = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandLink190 = New C1.Win.C1Command.C1CommandLink
        Me.C1OutPage5 = New C1.Win.C1Command.C1OutPage
        CType(Me.CommandHolder01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1CommandDock5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1CommandDock5.SuspendLayout()
        CType(Me.C1DockingTab5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab5.SuspendLayout()
        Me.C1DockingTabPage5.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.C1OutBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1OutBar1.SuspendLayout()
        Me.C1OutPage1.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.C1OutBar5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage9.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.C1OutBar10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1OutBar10.SuspendLayout()
        Me.C1OutPage18.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.C1DockingTabPage8.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.C1OutBar13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1OutBar13.SuspendLayout()
        Me.C1OutPage11.SuspendLayout()
        CType(Me.C1OutBar11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1OutBar9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.C1DockingTabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.C1OutBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1OutBar2.SuspendLayout()
        Me.C1OutPage2.SuspendLayout()
        Me.C1OutPage19.SuspendLayout()
        Me.C1OutPage20.SuspendLayout()
        Me.C1OutPage21.SuspendLayout()
        Me.C1OutPage22.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.C1DockingTabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.C1OutBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1OutBar3.SuspendLayout()
        Me.C1OutPage3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.C1DockingTabPage4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.C1OutBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1OutBar4.SuspendLayout()
        Me.C1OutPage4.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.C1DockingTabPage10.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.C1OutBar12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1OutBar12.SuspendLayout()
        Me.C1OutPage12.SuspendLayout()
        Me.C1OutPage13.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.C1DockingTabPage7.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.C1OutBar7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1OutBar7.SuspendLayout()
        Me.C1OutPage7.SuspendLayout()
        Me.C1OutPage10.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.C1OutBar8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C1MainMenu1
        '
        Me.C1MainMenu1.CommandHolder = Me.CommandHolder01
        Me.C1MainMenu1.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink1, Me.C1CommandLink2, Me.C1CommandLink103, Me.C1CommandLink5, Me.C1CommandLink17, Me.C1CommandLink7, Me.C1CommandLink40, Me.C1CommandLink9, Me.C1CommandLink11, Me.C1CommandLink59, Me.C1CommandLink13})
        Me.C1MainMenu1.Dock = System.Windows.Forms.DockStyle.Top
        Me.C1MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.C1MainMenu1.Name = "C1MainMenu1"
        Me.C1MainMenu1.Size = New System.Drawing.Size(1016, 19)
        Me.C1MainMenu1.Text = "C1MainMenu1"
        '
        'CommandHolder01
        '
        Me.CommandHolder01.Commands.Add(Me.C1CommandMenu1)
        Me.CommandHolder01.Commands.Add(Me.C1Command2)
        Me.CommandHolder01.Commands.Add(Me.C1CommandMenu2)
        Me.CommandHolder01.Commands.Add(Me.C1CommandMenu3)
        Me.CommandHolder01.Commands.Add(Me.C1CommandMenu4)
        Me.CommandHolder01.Commands.Add(Me.C1CommandMenu5)
        Me.CommandHolder01.Commands.Add(Me.C1CommandMenu8)
        Me.CommandHolder01.Commands.Add(Me.C1CommandMenu7)
        Me.CommandHolder01.Commands.Add(Me.cmd_activities)
        Me.CommandHolder01.Commands.Add(Me.cmd_activity_plans)
        Me.CommandHolder01.Commands.Add(Me.cmd_athletes)
        Me.CommandHolder01.Commands.Add(Me.cmd_athlete)
        Me.CommandHolder01.Commands.Add(Me.cmd_claims)
        Me.CommandHolder01.Commands.Add(Me.cmd_countries)
        Me.CommandHolder01.Commands.Add(Me.cmd_diets)
        Me.CommandHolder01.Commands.Add(Me.cmd_equipment)
        Me.CommandHolder01.Commands.Add(Me.cmd_elements)
        Me.CommandHolder01.Commands.Add(Me.cmd_exercises)
        Me.CommandHolder01.Commands.Add(Me.cmd_intk_supplements)
        Me.CommandHolder01.Commands.Add(Me.cmd_facts)
        Me.CommandHolder01.Commands.Add(Me.cmd_fact)
        Me.CommandHolder01.Commands.Add(Me.cmd_lookup)
        Me.CommandHolder01.Commands.Add(Me.cmd_manuf)
        Me.CommandHolder01.Commands.Add(Me.cmd_maxload)
        Me.CommandHolder01.Commands.Add(Me.cmd_meals)
        Me.CommandHolder01.Commands.Add(Me.cmd_mealIntake)
        Me.CommandHolder01.Commands.Add(Me.cmd_mealplans)
        Me.CommandHolder01.Commands.Add(Me.cmd_nutrients)
        Me.CommandHolder01.Commands.Add(Me.cmd_prefab)
        Me.CommandHolder01.Commands.Add(Me.cmd_questions)
        Me.CommandHolder01.Commands.Add(Me.cmd_research)
        Me.CommandHolder01.Commands.Add(Me.cmd_readings)
        Me.CommandHolder01.Commands.Add(Me.cmd_readingtypes)
        Me.CommandHolder01.Commands.Add(Me.cmd_reading_plans)
        Me.CommandHolder01.Commands.Add(Me.cmd_rec_activities)
        Me.CommandHolder01.Commands.Add(Me.cmd_recipe_classes)
        Me.CommandHolder01.Commands.Add(Me.cmd_supplements)
        Me.CommandHolder01.Commands.Add(Me.cmd_supplementgroups)
        Me.CommandHolder01.Commands.Add(Me.cmd_recipes)
        Me.CommandHolder01.Commands.Add(Me.cmd_study_general)
        Me.CommandHolder01.Commands.Add(Me.cmd_studysupplements)
        Me.CommandHolder01.Commands.Add(Me.cmd_supplement_results)
        Me.CommandHolder01.Commands.Add(Me.cmd_Supplement_Plans)
        Me.CommandHolder01.Commands.Add(Me.cmd_testgroups)
        Me.CommandHolder01.Commands.Add(Me.cmd_UOM)
        Me.CommandHolder01.Commands.Add(Me.cmd_woplans)
        Me.CommandHolder01.Commands.Add(Me.cmd_workouts)
        Me.CommandHolder01.Commands.Add(Me.cmd_fitness)
        Me.CommandHolder01.Commands.Add(Me.cmd_resources)
        Me.CommandHolder01.Commands.Add(Me.cmd_fitnesstest_plan)
        Me.CommandHolder01.Commands.Add(Me.cmd_record_fitnesstest)
        Me.CommandHolder01.Commands.Add(Me.cmd_study_results)
        Me.CommandHolder01.Commands.Add(Me.cmd_question_results)
        Me.CommandHolder01.Commands.Add(Me.cmd_drugclasses)
        Me.CommandHolder01.Commands.Add(Me.cmd_recuptypes)
        Me.CommandHolder01.Commands.Add(Me.cmd_recupevents)
        Me.CommandHolder01.Commands.Add(Me.cmd_configsports)
        Me.CommandHolder01.Commands.Add(Me.cmd_sportplans)
        Me.CommandHolder01.Commands.Add(Me.cmd_sportevents)
        Me.CommandHolder01.Commands.Add(Me.cmd_wo_read)
        Me.CommandHolder01.Commands.Add(Me.cmd_wosupplement)
        Me.CommandHolder01.Commands.Add(Me.cmd_wo_drugs)
        Me.CommandHolder01.Commands.Add(Me.cmd_woblood_compl)
        Me.CommandHolder01.Commands.Add(Me.cmd_athlete_config)
        Me.CommandHolder01.Commands.Add(Me.cmd_athlete_diets)
        Me.CommandHolder01.Commands.Add(Me.cmd_calories_foodactivty)
        Me.CommandHolder01.Commands.Add(Me.cmd_diet_readings)
        Me.CommandHolder01.Commands.Add(Me.cmd_dietfoodfacts)
        Me.CommandHolder01.Commands.Add(Me.cmd_drugs)
        Me.CommandHolder01.Commands.Add(Me.cmd_rs_sportdrug)
        Me.CommandHolder01.Commands.Add(Me.cmd_rs_sportsuppl)
        Me.CommandHolder01.Commands.Add(Me.cmd_rs_sportfood)
        Me.CommandHolder01.Commands.Add(Me.cmd_rs_sportRecup)
        Me.CommandHolder01.Commands.Add(Me.cmd_rs_sportread)
        Me.CommandHolder01.Commands.Add(Me.cmd_rs_bloodread)
        Me.CommandHolder01.Commands.Add(Me.cmd_rs_sportblood)
        Me.CommandHolder01.Commands.Add(Me.cmd_rs_fitread)
        Me.CommandHolder01.Commands.Add(Me.cmd_rs_fitrecup)
        Me.CommandHolder01.Commands.Add(Me.cmd_rs_fitsuppl)
        Me.CommandHolder01.Commands.Add(Me.cmd_rs_fitfood)
        Me.CommandHolder01.Commands.Add(Me.cmd_rs_fitdrugs)
        Me.CommandHolder01.Commands.Add(Me.cmd_rs_fitblood)
        Me.CommandHolder01.Commands.Add(Me.cmd_rs_wo_mealfacts)
        Me.CommandHolder01.Commands.Add(Me.cmd_shoppingLists)
        Me.CommandHolder01.Commands.Add(Me.cmd_shopevent)
        Me.CommandHolder01.Commands.Add(Me.cmd_vendors)
        Me.CommandHolder01.Commands.Add(Me.C1Command1)
        Me.CommandHolder01.Commands.Add(Me.C1CommandMenu9)
        Me.CommandHolder01.Commands.Add(Me.C1CommandMenu10)
        Me.CommandHolder01.Commands.Add(Me.C1CommandMenu11)
        Me.CommandHolder01.Commands.Add(Me.C1Command4)
        Me.CommandHolder01.Commands.Add(Me.C1Command3)
        Me.CommandHolder01.Commands.Add(Me.C1CommandMenu12)
        Me.CommandHolder01.Commands.Add(Me.C1CommandMenu6)
        Me.CommandHolder01.Commands.Add(Me.C1CommandMenu13)
        Me.CommandHolder01.Commands.Add(Me.C1CommandMenu15)
        Me.CommandHolder01.Commands.Add(Me.C1CommandMenu14)
        Me.CommandHolder01.Commands.Add(Me.cmd_fancymenu)
        Me.CommandHolder01.Commands.Add(Me.cmd_ws_supl)
        Me.CommandHolder01.Commands.Add(Me.cmd_ws_training)
        Me.CommandHolder01.Commands.Add(Me.cmd_ws_fitness)
        Me.CommandHolder01.Commands.Add(Me.cmd_ws_maxload)
        Me.CommandHolder01.Commands.Add(Me.cmd_ws_workout)
        Me.CommandHolder01.Commands.Add(Me.cmd_ws_activity)
        Me.CommandHolder01.Commands.Add(Me.cmd_ws_meals)
        Me.CommandHolder01.Commands.Add(Me.cmd_ws_readings)
        Me.CommandHolder01.Commands.Add(Me.cmd_containers)
        Me.CommandHolder01.Commands.Add(Me.cmd_shoplist_prnt)
        Me.CommandHolder01.Commands.Add(Me.cmd_prnt_recipes)
        Me.CommandHolder01.Commands.Add(Me.cmd_workdistance)
        Me.CommandHolder01.Commands.Add(Me.cmd_hlp_contents)
        Me.CommandHolder01.Commands.Add(Me.cmd_nav_rs_workout_readings)
        Me.CommandHolder01.Commands.Add(Me.cmd_nav_mealworksheet)
        Me.CommandHolder01.Commands.Add(Me.C1CommandMenu16)
        Me.CommandHolder01.Commands.Add(Me.cmd_read_supplement)
        Me.CommandHolder01.Commands.Add(Me.cmd_read_drug)
        Me.CommandHolder01.Commands.Add(Me.cmd_nav_circumstances)
        Me.CommandHolder01.Commands.Add(Me.cmd_nav_locations)
        Me.CommandHolder01.Commands.Add(Me.cmd_nav_drugclasses)
        Me.CommandHolder01.Commands.Add(Me.cmd_about)
        Me.CommandHolder01.Owner = Me
        '
        'C1CommandMenu1
        '
        Me.C1CommandMenu1.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink3})
        Me.C1CommandMenu1.Name = "C1CommandMenu1"
        Me.C1CommandMenu1.Text = "Edit"
        '
        'C1CommandLink3
        '
        Me.C1CommandLink3.Command = Me.C1Command2
        '
        'C1Command2
        '
        Me.C1Command2.Name = "C1Command2"
        Me.C1Command2.Text = "Undo"
        '
        'C1CommandMenu2
        '
        Me.C1CommandMenu2.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink4})
        Me.C1CommandMenu2.Name = "C1CommandMenu2"
        Me.C1CommandMenu2.Text = "File"
        '
        'C1CommandLink4
        '
        Me.C1CommandLink4.Text = "New Command"
        '
        'C1CommandMenu3
        '
        Me.C1CommandMenu3.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink35, Me.C1CommandLink164, Me.C1CommandLink20, Me.C1CommandLink174, Me.C1CommandLink8, Me.C1CommandLink82, Me.C1CommandLink36, Me.cmdlink_questions, Me.C1CommandLink37, Me.cmdlink_readingtypes, Me.C1CommandLink18, Me.C1CommandLink16, Me.C1CommandLink32, Me.C1CommandLink46})
        Me.C1CommandMenu3.Name = "C1CommandMenu3"
        Me.C1CommandMenu3.Text = "Setup"
        '
        'C1CommandLink35
        '
        Me.C1CommandLink35.Command = Me.cmd_claims
        '
        'cmd_claims
        '
        Me.cmd_claims.Icon = CType(resources.GetObject("cmd_claims.Icon"), System.Drawing.Icon)
        Me.cmd_claims.Name = "cmd_claims"
        Me.cmd_claims.Text = "Claims"
        '
        'C1CommandLink164
        '
        Me.C1CommandLink164.Command = Me.cmd_containers
        '
        'cmd_containers
        '
        Me.cmd_containers.Icon = CType(resources.GetObject("cmd_containers.Icon"), System.Drawing.Icon)
        Me.cmd_containers.Name = "cmd_containers"
        Me.cmd_containers.Text = "Containers"
        '
        'C1CommandLink20
        '
        Me.C1CommandLink20.Command = Me.cmd_fact
        '
        'cmd_fact
        '
        Me.cmd_fact.Icon = CType(resources.GetObject("cmd_fact.Icon"), System.Drawing.Icon)
        Me.cmd_fact.Name = "cmd_fact"
        Me.cmd_fact.Text = "Facts"
        '
        'C1CommandLink174
        '
        Me.C1CommandLink174.Command = Me.cmd_nav_drugclasses
        '
        'cmd_nav_drugclasses
        '
        Me.cmd_nav_drugclasses.Icon = CType(resources.GetObject("cmd_nav_drugclasses.Icon"), System.Drawing.Icon)
        Me.cmd_nav_drugclasses.Name = "cmd_nav_drugclasses"
        Me.cmd_nav_drugclasses.Text = "Drug Classes"
        '
        'C1CommandLink8
        '
        Me.C1CommandLink8.Command = Me.cmd_elements
        '
        'cmd_elements
        '
        Me.cmd_elements.Icon = CType(resources.GetObject("cmd_elements.Icon"), System.Drawing.Icon)
        Me.cmd_elements.Name = "cmd_elements"
        Me.cmd_elements.Text = "Food Elements"
        '
        'C1CommandLink82
        '
        Me.C1CommandLink82.Command = Me.cmd_countries
        '
        'cmd_countries
        '
        Me.cmd_countries.Icon = CType(resources.GetObject("cmd_countries.Icon"), System.Drawing.Icon)
        Me.cmd_countries.Name = "cmd_countries"
        Me.cmd_countries.Text = "Countries"
        '
        'C1CommandLink36
        '
        Me.C1CommandLink36.Command = Me.cmd_manuf
        '
        'cmd_manuf
        '
        Me.cmd_manuf.Icon = CType(resources.GetObject("cmd_manuf.Icon"), System.Drawing.Icon)
        Me.cmd_manuf.Name = "cmd_manuf"
        Me.cmd_manuf.Text = "Manufacturers"
        '
        'cmdlink_questions
        '
        Me.cmdlink_questions.Command = Me.cmd_questions
        Me.cmdlink_questions.Text = "Questions"
        '
        'cmd_questions
        '
        Me.cmd_questions.Icon = CType(resources.GetObject("cmd_questions.Icon"), System.Drawing.Icon)
        Me.cmd_questions.Name = "cmd_questions"
        Me.cmd_questions.Text = "Questions"
        '
        'C1CommandLink37
        '
        Me.C1CommandLink37.Command = Me.cmd_UOM
        '
        'cmd_UOM
        '
        Me.cmd_UOM.Icon = CType(resources.GetObject("cmd_UOM.Icon"), System.Drawing.Icon)
        Me.cmd_UOM.Name = "cmd_UOM"
        Me.cmd_UOM.Text = "1-Unit of Measures"
        '
        'cmdlink_readingtypes
        '
        Me.cmdlink_readingtypes.AlwaysRecent = True
        Me.cmdlink_readingtypes.Command = Me.cmd_readingtypes
        Me.cmdlink_readingtypes.Text = "Reading Types"
        '
        'cmd_readingtypes
        '
        Me.cmd_readingtypes.Icon = CType(resources.GetObject("cmd_readingtypes.Icon"), System.Drawing.Icon)
        Me.cmd_readingtypes.Name = "cmd_readingtypes"
        Me.cmd_readingtypes.Text = "Reading Types"
        '
        'C1CommandLink18
        '
        Me.C1CommandLink18.Command = Me.cmd_drugclasses
        '
        'cmd_drugclasses
        '
        Me.cmd_drugclasses.Icon = CType(resources.GetObject("cmd_drugclasses.Icon"), System.Drawing.Icon)
        Me.cmd_drugclasses.Name = "cmd_drugclasses"
        Me.cmd_drugclasses.Text = "Disorders"
        '
        'C1CommandLink16
        '
        Me.C1CommandLink16.Command = Me.cmd_recipe_classes
        '
        'cmd_recipe_classes
        '
        Me.cmd_recipe_classes.Icon = CType(resources.GetObject("cmd_recipe_classes.Icon"), System.Drawing.Icon)
        Me.cmd_recipe_classes.Name = "cmd_recipe_classes"
        Me.cmd_recipe_classes.Text = "Recipe Classes"
        '
        'C1CommandLink32
        '
        Me.C1CommandLink32.Command = Me.cmd_resources
        '
        'cmd_resources
        '
        Me.cmd_resources.Icon = CType(resources.GetObject("cmd_resources.Icon"), System.Drawing.Icon)
        Me.cmd_resources.Name = "cmd_resources"
        Me.cmd_resources.Text = "Resources"
        '
        'C1CommandLink46
        '
        Me.C1CommandLink46.Command = Me.cmd_recuptypes
        '
        'cmd_recuptypes
        '
        Me.cmd_recuptypes.Icon = CType(resources.GetObject("cmd_recuptypes.Icon"), System.Drawing.Icon)
        Me.cmd_recuptypes.Name = "cmd_recuptypes"
        Me.cmd_recuptypes.Text = "1-Recuperation Types"
        '
        'C1CommandMenu4
        '
        Me.C1CommandMenu4.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink41, Me.C1CommandLink42, Me.C1CommandLink43, Me.C1CommandLink44, Me.C1CommandLink45, Me.C1CommandLink33, Me.C1CommandLink51, Me.C1CommandLink84})
        Me.C1CommandMenu4.Name = "C1CommandMenu4"
        Me.C1CommandMenu4.Text = "Plan"
        '
        'C1CommandLink41
        '
        Me.C1CommandLink41.Command = Me.cmd_mealplans
        '
        'cmd_mealplans
        '
        Me.cmd_mealplans.Icon = CType(resources.GetObject("cmd_mealplans.Icon"), System.Drawing.Icon)
        Me.cmd_mealplans.Name = "cmd_mealplans"
        Me.cmd_mealplans.Text = "Meal Plans"
        '
        'C1CommandLink42
        '
        Me.C1CommandLink42.Command = Me.cmd_Supplement_Plans
        '
        'cmd_Supplement_Plans
        '
        Me.cmd_Supplement_Plans.Icon = CType(resources.GetObject("cmd_Supplement_Plans.Icon"), System.Drawing.Icon)
        Me.cmd_Supplement_Plans.Name = "cmd_Supplement_Plans"
        Me.cmd_Supplement_Plans.Text = "Supplement Plans"
        '
        'C1CommandLink43
        '
        Me.C1CommandLink43.Command = Me.cmd_reading_plans
        '
        'cmd_reading_plans
        '
        Me.cmd_reading_plans.Icon = CType(resources.GetObject("cmd_reading_plans.Icon"), System.Drawing.Icon)
        Me.cmd_reading_plans.Name = "cmd_reading_plans"
        Me.cmd_reading_plans.Text = "Reading Plans"
        '
        'C1CommandLink44
        '
        Me.C1CommandLink44.Command = Me.cmd_activity_plans
        '
        'cmd_activity_plans
        '
        Me.cmd_activity_plans.Icon = CType(resources.GetObject("cmd_activity_plans.Icon"), System.Drawing.Icon)
        Me.cmd_activity_plans.Name = "cmd_activity_plans"
        Me.cmd_activity_plans.Text = "Activity Planning"
        '
        'C1CommandLink45
        '
        Me.C1CommandLink45.Command = Me.cmd_woplans
        '
        'cmd_woplans
        '
        Me.cmd_woplans.Icon = CType(resources.GetObject("cmd_woplans.Icon"), System.Drawing.Icon)
        Me.cmd_woplans.Name = "cmd_woplans"
        Me.cmd_woplans.Text = "Workout Plans"
        '
        'C1CommandLink33
        '
        Me.C1CommandLink33.Command = Me.cmd_fitnesstest_plan
        '
        'cmd_fitnesstest_plan
        '
        Me.cmd_fitnesstest_plan.Icon = CType(resources.GetObject("cmd_fitnesstest_plan.Icon"), System.Drawing.Icon)
        Me.cmd_fitnesstest_plan.Name = "cmd_fitnesstest_plan"
        Me.cmd_fitnesstest_plan.Text = "Fitness Test Plans"
        '
        'C1CommandLink51
        '
        Me.C1CommandLink51.Command = Me.cmd_sportplans
        '
        'cmd_sportplans
        '
        Me.cmd_sportplans.Icon = CType(resources.GetObject("cmd_sportplans.Icon"), System.Drawing.Icon)
        Me.cmd_sportplans.Name = "cmd_sportplans"
        Me.cmd_sportplans.Text = "Sport Plans"
        '
        'C1CommandLink84
        '
        Me.C1CommandLink84.Command = Me.cmd_shoppingLists
        '
        'cmd_shoppingLists
        '
        Me.cmd_shoppingLists.Icon = CType(resources.GetObject("cmd_shoppingLists.Icon"), System.Drawing.Icon)
        Me.cmd_shoppingLists.Name = "cmd_shoppingLists"
        Me.cmd_shoppingLists.Text = "Shopping Lists"
        '
        'C1CommandMenu5
        '
        Me.C1CommandMenu5.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink19, Me.C1CommandLink10, Me.C1CommandLink85, Me.C1CommandLink30, Me.C1CommandLink28, Me.C1CommandLink31, Me.C1CommandLink29, Me.C1CommandLink34, Me.C1CommandLink49, Me.C1CommandLink52})
        Me.C1CommandMenu5.Name = "C1CommandMenu5"
        Me.C1CommandMenu5.Text = "Log"
        '
        'C1CommandLink19
        '
        Me.C1CommandLink19.Command = Me.cmd_maxload
        '
        'cmd_maxload
        '
        Me.cmd_maxload.Icon = CType(resources.GetObject("cmd_maxload.Icon"), System.Drawing.Icon)
        Me.cmd_maxload.Name = "cmd_maxload"
        Me.cmd_maxload.Text = "Exercise Max Load"
        '
        'C1CommandLink10
        '
        Me.C1CommandLink10.Command = Me.cmd_readings
        '
        'cmd_readings
        '
        Me.cmd_readings.Icon = CType(resources.GetObject("cmd_readings.Icon"), System.Drawing.Icon)
        Me.cmd_readings.Name = "cmd_readings"
        Me.cmd_readings.Text = "Log Readings"
        '
        'C1CommandLink85
        '
        Me.C1CommandLink85.Command = Me.cmd_shopevent
        '
        'cmd_shopevent
        '
        Me.cmd_shopevent.Icon = CType(resources.GetObject("cmd_shopevent.Icon"), System.Drawing.Icon)
        Me.cmd_shopevent.Name = "cmd_shopevent"
        Me.cmd_shopevent.Text = "Log Groceries"
        '
        'C1CommandLink30
        '
        Me.C1CommandLink30.Command = Me.cmd_intk_supplements
        '
        'cmd_intk_supplements
        '
        Me.cmd_intk_supplements.Icon = CType(resources.GetObject("cmd_intk_supplements.Icon"), System.Drawing.Icon)
        Me.cmd_intk_supplements.Name = "cmd_intk_supplements"
        Me.cmd_intk_supplements.Text = "Log Supplem Intake"
        '
        'C1CommandLink28
        '
        Me.C1CommandLink28.Command = Me.cmd_mealIntake
        '
        'cmd_mealIntake
        '
        Me.cmd_mealIntake.Icon = CType(resources.GetObject("cmd_mealIntake.Icon"), System.Drawing.Icon)
        Me.cmd_mealIntake.Name = "cmd_mealIntake"
        Me.cmd_mealIntake.Text = "Food Consumption"
        '
        'C1CommandLink31
        '
        Me.C1CommandLink31.Command = Me.cmd_rec_activities
        '
        'cmd_rec_activities
        '
        Me.cmd_rec_activities.Icon = CType(resources.GetObject("cmd_rec_activities.Icon"), System.Drawing.Icon)
        Me.cmd_rec_activities.Name = "cmd_rec_activities"
        Me.cmd_rec_activities.Text = "Daily Activities"
        '
        'C1CommandLink29
        '
        Me.C1CommandLink29.Command = Me.cmd_workouts
        '
        'cmd_workouts
        '
        Me.cmd_workouts.Icon = CType(resources.GetObject("cmd_workouts.Icon"), System.Drawing.Icon)
        Me.cmd_workouts.Name = "cmd_workouts"
        Me.cmd_workouts.Text = "Log Workouts"
        '
        'C1CommandLink34
        '
        Me.C1CommandLink34.Command = Me.cmd_record_fitnesstest
        '
        'cmd_record_fitnesstest
        '
        Me.cmd_record_fitnesstest.Icon = CType(resources.GetObject("cmd_record_fitnesstest.Icon"), System.Drawing.Icon)
        Me.cmd_record_fitnesstest.Name = "cmd_record_fitnesstest"
        Me.cmd_record_fitnesstest.Text = "Fitness Tests"
        '
        'C1CommandLink49
        '
        Me.C1CommandLink49.Command = Me.cmd_recupevents
        '
        'cmd_recupevents
        '
        Me.cmd_recupevents.Icon = CType(resources.GetObject("cmd_recupevents.Icon"), System.Drawing.Icon)
        Me.cmd_recupevents.Name = "cmd_recupevents"
        Me.cmd_recupevents.Text = "Log Recuperation"
        '
        'C1CommandLink52
        '
        Me.C1CommandLink52.Command = Me.cmd_sportevents
        '
        'cmd_sportevents
        '
        Me.cmd_sportevents.Icon = CType(resources.GetObject("cmd_sportevents.Icon"), System.Drawing.Icon)
        Me.cmd_sportevents.Name = "cmd_sportevents"
        Me.cmd_sportevents.Text = "Sport Events"
        '
        'C1CommandMenu8
        '
        Me.C1CommandMenu8.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink83, Me.cmdlink_nutrients, Me.C1CommandLink6, Me.C1CommandLink15, Me.C1CommandLink27, Me.cmdlink_supplements, Me.C1CommandLink26, Me.C1CommandLink21, Me.C1CommandLink22, Me.C1CommandLink25, Me.C1CommandLink50, Me.C1CommandLink24, Me.C1CommandLink61})
        Me.C1CommandMenu8.Name = "C1CommandMenu8"
        Me.C1CommandMenu8.Text = "Configure"
        '
        'C1CommandLink83
        '
        Me.C1CommandLink83.Command = Me.cmd_vendors
        '
        'cmd_vendors
        '
        Me.cmd_vendors.Icon = CType(resources.GetObject("cmd_vendors.Icon"), System.Drawing.Icon)
        Me.cmd_vendors.Name = "cmd_vendors"
        Me.cmd_vendors.Text = "1-Vendors"
        '
        'cmdlink_nutrients
        '
        Me.cmdlink_nutrients.Command = Me.cmd_nutrients
        Me.cmdlink_nutrients.Text = "Nutrients"
        '
        'cmd_nutrients
        '
        Me.cmd_nutrients.Icon = CType(resources.GetObject("cmd_nutrients.Icon"), System.Drawing.Icon)
        Me.cmd_nutrients.Name = "cmd_nutrients"
        Me.cmd_nutrients.Text = "Nutrients"
        '
        'C1CommandLink6
        '
        Me.C1CommandLink6.Command = Me.cmd_recipes
        '
        'cmd_recipes
        '
        Me.cmd_recipes.Icon = CType(resources.GetObject("cmd_recipes.Icon"), System.Drawing.Icon)
        Me.cmd_recipes.Name = "cmd_recipes"
        Me.cmd_recipes.Text = "Recipes"
        '
        'C1CommandLink15
        '
        Me.C1CommandLink15.Command = Me.cmd_diets
        '
        'cmd_diets
        '
        Me.cmd_diets.Icon = CType(resources.GetObject("cmd_diets.Icon"), System.Drawing.Icon)
        Me.cmd_diets.Name = "cmd_diets"
        Me.cmd_diets.Text = "12-Diets"
        '
        'C1CommandLink27
        '
        Me.C1CommandLink27.Command = Me.cmd_drugs
        '
        'cmd_drugs
        '
        Me.cmd_drugs.Icon = CType(resources.GetObject("cmd_drugs.Icon"), System.Drawing.Icon)
        Me.cmd_drugs.Name = "cmd_drugs"
        Me.cmd_drugs.Text = "Drugs"
        '
        'cmdlink_supplements
        '
        Me.cmdlink_supplements.Command = Me.cmd_supplements
        '
        'cmd_supplements
        '
        Me.cmd_supplements.Icon = CType(resources.GetObject("cmd_supplements.Icon"), System.Drawing.Icon)
        Me.cmd_supplements.Name = "cmd_supplements"
        Me.cmd_supplements.Text = "Supplements"
        '
        'C1CommandLink26
        '
        Me.C1CommandLink26.Command = Me.cmd_activities
        '
        'cmd_activities
        '
        Me.cmd_activities.Icon = CType(resources.GetObject("cmd_activities.Icon"), System.Drawing.Icon)
        Me.cmd_activities.Name = "cmd_activities"
        Me.cmd_activities.Text = "Activities"
        '
        'C1CommandLink21
        '
        Me.C1CommandLink21.Command = Me.cmd_exercises
        '
        'cmd_exercises
        '
        Me.cmd_exercises.Icon = CType(resources.GetObject("cmd_exercises.Icon"), System.Drawing.Icon)
        Me.cmd_exercises.Name = "cmd_exercises"
        Me.cmd_exercises.Text = "Exercises"
        '
        'C1CommandLink22
        '
        Me.C1CommandLink22.Command = Me.cmd_equipment
        '
        'cmd_equipment
        '
        Me.cmd_equipment.Icon = CType(resources.GetObject("cmd_equipment.Icon"), System.Drawing.Icon)
        Me.cmd_equipment.Name = "cmd_equipment"
        Me.cmd_equipment.Text = "Equipment"
        '
        'C1CommandLink25
        '
        Me.C1CommandLink25.Command = Me.cmd_fitness
        '
        'cmd_fitness
        '
        Me.cmd_fitness.Icon = CType(resources.GetObject("cmd_fitness.Icon"), System.Drawing.Icon)
        Me.cmd_fitness.Name = "cmd_fitness"
        Me.cmd_fitness.Text = "Fitness Tests"
        '
        'C1CommandLink50
        '
        Me.C1CommandLink50.Command = Me.cmd_configsports
        '
        'cmd_configsports
        '
        Me.cmd_configsports.Icon = CType(resources.GetObject("cmd_configsports.Icon"), System.Drawing.Icon)
        Me.cmd_configsports.Name = "cmd_configsports"
        Me.cmd_configsports.Text = "Sports"
        '
        'C1CommandLink24
        '
        Me.C1CommandLink24.Command = Me.cmd_study_general
        '
        'cmd_study_general
        '
        Me.cmd_study_general.Icon = CType(resources.GetObject("cmd_study_general.Icon"), System.Drawing.Icon)
        Me.cmd_study_general.Name = "cmd_study_general"
        Me.cmd_study_general.Text = "Studies"
        '
        'C1CommandLink61
        '
        Me.C1CommandLink61.Command = Me.cmd_athlete_config
        '
        'cmd_athlete_config
        '
        Me.cmd_athlete_config.Icon = CType(resources.GetObject("cmd_athlete_config.Icon"), System.Drawing.Icon)
        Me.cmd_athlete_config.Name = "cmd_athlete_config"
        Me.cmd_athlete_config.Text = "Athletes"
        '
        'C1CommandMenu7
        '
        Me.C1CommandMenu7.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink14, Me.C1CommandLink175})
        Me.C1CommandMenu7.Name = "C1CommandMenu7"
        Me.C1CommandMenu7.Text = "Help"
        '
        'C1CommandLink14
        '
        Me.C1CommandLink14.Command = Me.cmd_hlp_contents
        '
        'cmd_hlp_contents
        '
        Me.cmd_hlp_contents.Name = "cmd_hlp_contents"
        Me.cmd_hlp_contents.Shortcut = System.Windows.Forms.Shortcut.F1
        Me.cmd_hlp_contents.Text = "Contents"
        '
        'C1CommandLink175
        '
        Me.C1CommandLink175.Command = Me.cmd_about
        Me.C1CommandLink175.Text = "Support and About Hythial Pro"
        '
        'cmd_about
        '
        Me.cmd_about.Name = "cmd_about"
        Me.cmd_about.Text = "About Hythial Pro"
        '
        'cmd_athletes
        '
        Me.cmd_athletes.Name = "cmd_athletes"
        Me.cmd_athletes.Text = "Athletes"
        '
        'cmd_athlete
        '
        Me.cmd_athlete.Icon = CType(resources.GetObject("cmd_athlete.Icon"), System.Drawing.Icon)
        Me.cmd_athlete.Name = "cmd_athlete"
        Me.cmd_athlete.Text = "Log Assignments"
        '
        'cmd_facts
        '
        Me.cmd_facts.Name = "cmd_facts"
        Me.cmd_facts.Text = "General"
        '
        'cmd_lookup
        '
        Me.cmd_lookup.Name = "cmd_lookup"
        Me.cmd_lookup.Text = "Lookup values"
        '
        'cmd_meals
        '
        Me.cmd_meals.Name = "cmd_meals"
        Me.cmd_meals.Text = "Meals"
        '
        'cmd_prefab
        '
        Me.cmd_prefab.Name = "cmd_prefab"
        Me.cmd_prefab.Text = "Prefab Meals"
        '
        'cmd_research
        '
        Me.cmd_research.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink55, Me.C1CommandLink63, Me.C1CommandLink67, Me.C1CommandLink75, Me.C1CommandLink119})
        Me.cmd_research.Name = "cmd_research"
        Me.cmd_research.Text = "Research"
        '
        'C1CommandLink55
        '
        Me.C1CommandLink55.Command = Me.C1CommandMenu10
        '
        'C1CommandMenu10
        '
        Me.C1CommandMenu10.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink56, Me.C1CommandLink57, Me.C1CommandLink58, Me.C1CommandLink23, Me.C1CommandLink53, Me.C1CommandLink54})
        Me.C1CommandMenu10.Name = "C1CommandMenu10"
        Me.C1CommandMenu10.Text = "Workouts"
        '
        'C1CommandLink56
        '
        Me.C1CommandLink56.Command = Me.cmd_wo_read
        '
        'cmd_wo_read
        '
        Me.cmd_wo_read.Name = "cmd_wo_read"
        Me.cmd_wo_read.Text = "Workouts vs Readings"
        '
        'C1CommandLink57
        '
        Me.C1CommandLink57.Command = Me.cmd_wosupplement
        '
        'cmd_wosupplement
        '
        Me.cmd_wosupplement.Name = "cmd_wosupplement"
        Me.cmd_wosupplement.Text = "Workouts vs Supplements"
        '
        'C1CommandLink58
        '
        Me.C1CommandLink58.Command = Me.cmd_wo_drugs
        '
        'cmd_wo_drugs
        '
        Me.cmd_wo_drugs.Name = "cmd_wo_drugs"
        Me.cmd_wo_drugs.Text = "Workouts vs Drugs"
        '
        'C1CommandLink23
        '
        Me.C1CommandLink23.Command = Me.cmd_rs_wo_mealfacts
        '
        'cmd_rs_wo_mealfacts
        '
        Me.cmd_rs_wo_mealfacts.Name = "cmd_rs_wo_mealfacts"
        Me.cmd_rs_wo_mealfacts.Text = "Workouts vs Meal Facts"
        '
        'C1CommandLink53
        '
        Me.C1CommandLink53.Command = Me.C1Command3
        '
        'C1Command3
        '
        Me.C1Command3.Name = "C1Command3"
        Me.C1Command3.Text = "Workouts vs Recuperation"
        '
        'C1CommandLink54
        '
        Me.C1CommandLink54.Command = Me.cmd_woblood_compl
        '
        'cmd_woblood_compl
        '
        Me.cmd_woblood_compl.Name = "cmd_woblood_compl"
        Me.cmd_woblood_compl.Text = "Workouts vs Blood Type Compliance"
        '
        'C1CommandLink63
        '
        Me.C1CommandLink63.Command = Me.C1CommandMenu12
        '
        'C1CommandMenu12
        '
        Me.C1CommandMenu12.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink66, Me.C1CommandLink64, Me.C1CommandLink65, Me.C1CommandLink73})
        Me.C1CommandMenu12.Name = "C1CommandMenu12"
        Me.C1CommandMenu12.Text = "Diets"
        '
        'C1CommandLink66
        '
        Me.C1CommandLink66.Command = Me.cmd_dietfoodfacts
        '
        'cmd_dietfoodfacts
        '
        Me.cmd_dietfoodfacts.Name = "cmd_dietfoodfacts"
        Me.cmd_dietfoodfacts.Text = "Diet Facts vs Food Intake Facts"
        '
        'C1CommandLink64
        '
        Me.C1CommandLink64.Command = Me.cmd_diet_readings
        '
        'cmd_diet_readings
        '
        Me.cmd_diet_readings.Name = "cmd_diet_readings"
        Me.cmd_diet_readings.Text = "Diets vs Readings"
        '
        'C1CommandLink65
        '
        Me.C1CommandLink65.Command = Me.cmd_calories_foodactivty
        '
        'cmd_calories_foodactivty
        '
        Me.cmd_calories_foodactivty.Name = "cmd_calories_foodactivty"
        Me.cmd_calories_foodactivty.Text = "Food Calories vs Activity Calories"
        '
        'C1CommandLink73
        '
        Me.C1CommandLink73.Command = Me.cmd_rs_bloodread
        '
        'cmd_rs_bloodread
        '
        Me.cmd_rs_bloodread.Name = "cmd_rs_bloodread"
        Me.cmd_rs_bloodread.Text = "Blood Compliance vs Readings"
        '
        'C1CommandLink67
        '
        Me.C1CommandLink67.Command = Me.C1CommandMenu13
        '
        'C1CommandMenu13
        '
        Me.C1CommandMenu13.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink68, Me.C1CommandLink69, Me.C1CommandLink70, Me.C1CommandLink71, Me.C1CommandLink72, Me.C1CommandLink74})
        Me.C1CommandMenu13.Name = "C1CommandMenu13"
        Me.C1CommandMenu13.Text = "Sports"
        '
        'C1CommandLink68
        '
        Me.C1CommandLink68.Command = Me.cmd_rs_sportdrug
        '
        'cmd_rs_sportdrug
        '
        Me.cmd_rs_sportdrug.Name = "cmd_rs_sportdrug"
        Me.cmd_rs_sportdrug.Text = "Sport Results vs Drug Intake"
        '
        'C1CommandLink69
        '
        Me.C1CommandLink69.Command = Me.cmd_rs_sportsuppl
        '
        'cmd_rs_sportsuppl
        '
        Me.cmd_rs_sportsuppl.Name = "cmd_rs_sportsuppl"
        Me.cmd_rs_sportsuppl.Text = "Sport Results vs Supplement Intake"
        '
        'C1CommandLink70
        '
        Me.C1CommandLink70.Command = Me.cmd_rs_sportfood
        '
        'cmd_rs_sportfood
        '
        Me.cmd_rs_sportfood.Name = "cmd_rs_sportfood"
        Me.cmd_rs_sportfood.Text = "Sport Results vs Food Intake"
        '
        'C1CommandLink71
        '
        Me.C1CommandLink71.Command = Me.cmd_rs_sportRecup
        '
        'cmd_rs_sportRecup
        '
        Me.cmd_rs_sportRecup.Name = "cmd_rs_sportRecup"
        Me.cmd_rs_sportRecup.Text = "Sport Results vs Recuperation"
        '
        'C1CommandLink72
        '
        Me.C1CommandLink72.Command = Me.cmd_rs_sportread
        '
        'cmd_rs_sportread
        '
        Me.cmd_rs_sportread.Name = "cmd_rs_sportread"
        Me.cmd_rs_sportread.Text = "Sport Results vs Readings"
        '
        'C1CommandLink74
        '
        Me.C1CommandLink74.Command = Me.cmd_rs_sportblood
        '
        'cmd_rs_sportblood
        '
        Me.cmd_rs_sportblood.Name = "cmd_rs_sportblood"
        Me.cmd_rs_sportblood.Text = "Sport Results vs Blood Type Compliance"
        '
        'C1CommandLink75
        '
        Me.C1CommandLink75.Command = Me.C1CommandMenu14
        '
        'C1CommandMenu14
        '
        Me.C1CommandMenu14.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink76, Me.C1CommandLink77, Me.C1CommandLink78, Me.C1CommandLink79, Me.C1CommandLink80, Me.C1CommandLink81})
        Me.C1CommandMenu14.Name = "C1CommandMenu14"
        Me.C1CommandMenu14.Text = "Fitness Tests"
        '
        'C1CommandLink76
        '
        Me.C1CommandLink76.Command = Me.cmd_rs_fitread
        '
        'cmd_rs_fitread
        '
        Me.cmd_rs_fitread.Name = "cmd_rs_fitread"
        Me.cmd_rs_fitread.Text = "Fit Test vs Readings"
        '
        'C1CommandLink77
        '
        Me.C1CommandLink77.Command = Me.cmd_rs_fitrecup
        '
        'cmd_rs_fitrecup
        '
        Me.cmd_rs_fitrecup.Name = "cmd_rs_fitrecup"
        Me.cmd_rs_fitrecup.Text = "Fit Test vs Recuperation"
        '
        'C1CommandLink78
        '
        Me.C1CommandLink78.Command = Me.cmd_rs_fitsuppl
        '
        'cmd_rs_fitsuppl
        '
        Me.cmd_rs_fitsuppl.Name = "cmd_rs_fitsuppl"
        Me.cmd_rs_fitsuppl.Text = "Fit Test vs Supplements"
        '
        'C1CommandLink79
        '
        Me.C1CommandLink79.Command = Me.cmd_rs_fitfood
        '
        'cmd_rs_fitfood
        '
        Me.cmd_rs_fitfood.Name = "cmd_rs_fitfood"
        Me.cmd_rs_fitfood.Text = "Fit Test vs Food Facts"
        '
        'C1CommandLink80
        '
        Me.C1CommandLink80.Command = Me.cmd_rs_fitdrugs
        '
        'cmd_rs_fitdrugs
        '
        Me.cmd_rs_fitdrugs.Name = "cmd_rs_fitdrugs"
        Me.cmd_rs_fitdrugs.Text = "Fit Test vs Drugs"
        '
        'C1CommandLink81
        '
        Me.C1CommandLink81.Command = Me.cmd_rs_fitblood
        '
        'cmd_rs_fitblood
        '
        Me.cmd_rs_fitblood.Name = "cmd_rs_fitblood"
        Me.cmd_rs_fitblood.Text = "Fit Test vs Blood Type Comply"
        '
        'C1CommandLink119
        '
        Me.C1CommandLink119.Command = Me.C1CommandMenu16
        '
        'C1CommandMenu16
        '
        Me.C1CommandMenu16.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink170, Me.C1CommandLink171})
        Me.C1CommandMenu16.Name = "C1CommandMenu16"
        Me.C1CommandMenu16.Text = "Readings"
        '
        'C1CommandLink170
        '
        Me.C1CommandLink170.Command = Me.cmd_read_supplement
        '
        'cmd_read_supplement
        '
        Me.cmd_read_supplement.Name = "cmd_read_supplement"
        Me.cmd_read_supplement.Text = "Readings vs Supplement Intake"
        '
        'C1CommandLink171
        '
        Me.C1CommandLink171.Command = Me.cmd_read_drug
        '
        'cmd_read_drug
        '
        Me.cmd_read_drug.Name = "cmd_read_drug"
        Me.cmd_read_drug.Text = "Readings vs Drug Intake"
        '
        'cmd_supplementgroups
        '
        Me.cmd_supplementgroups.Name = "cmd_supplementgroups"
        Me.cmd_supplementgroups.Text = "Supplement Groups"
        '
        'cmd_studysupplements
        '
        Me.cmd_studysupplements.Name = "cmd_studysupplements"
        Me.cmd_studysupplements.Text = "Study Supplement Plans"
        '
        'cmd_supplement_results
        '
        Me.cmd_supplement_results.Name = "cmd_supplement_results"
        Me.cmd_supplement_results.Text = "Testgroup Supplement Results"
        '
        'cmd_testgroups
        '
        Me.cmd_testgroups.Icon = CType(resources.GetObject("cmd_testgroups.Icon"), System.Drawing.Icon)
        Me.cmd_testgroups.Name = "cmd_testgroups"
        Me.cmd_testgroups.Text = "Testgroups"
        '
        'cmd_study_results
        '
        Me.cmd_study_results.Name = "cmd_study_results"
        Me.cmd_study_results.Text = "Study Results"
        '
        'cmd_question_results
        '
        Me.cmd_question_results.Name = "cmd_question_results"
        Me.cmd_question_results.Text = "Study Question Results"
        '
        'cmd_athlete_diets
        '
        Me.cmd_athlete_diets.Icon = CType(resources.GetObject("cmd_athlete_diets.Icon"), System.Drawing.Icon)
        Me.cmd_athlete_diets.Name = "cmd_athlete_diets"
        Me.cmd_athlete_diets.Text = "Set Diet Targets"
        '
        'C1Command1
        '
        Me.C1Command1.Name = "C1Command1"
        Me.C1Command1.Text = "Frozen Meals"
        '
        'C1CommandMenu9
        '
        Me.C1CommandMenu9.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink38, Me.C1CommandLink39})
        Me.C1CommandMenu9.Name = "C1CommandMenu9"
        Me.C1CommandMenu9.Text = "Meals"
        '
        'C1CommandLink38
        '
        Me.C1CommandLink38.Command = Me.cmd_recipes
        '
        'C1CommandLink39
        '
        Me.C1CommandLink39.Command = Me.cmd_prefab
        '
        'C1CommandMenu11
        '
        Me.C1CommandMenu11.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink60, Me.C1CommandLink12})
        Me.C1CommandMenu11.Name = "C1CommandMenu11"
        Me.C1CommandMenu11.Text = "Results"
        '
        'C1CommandLink60
        '
        Me.C1CommandLink60.Command = Me.cmd_supplement_results
        '
        'C1CommandLink12
        '
        Me.C1CommandLink12.Command = Me.cmd_question_results
        '
        'C1Command4
        '
        Me.C1Command4.Name = "C1Command4"
        Me.C1Command4.Text = "Food Calories vs Activity Calories"
        '
        'C1CommandMenu6
        '
        Me.C1CommandMenu6.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink62, Me.C1CommandLink47, Me.C1CommandLink48})
        Me.C1CommandMenu6.Name = "C1CommandMenu6"
        Me.C1CommandMenu6.Text = "Assign"
        '
        'C1CommandLink62
        '
        Me.C1CommandLink62.Command = Me.cmd_athlete
        '
        'C1CommandLink47
        '
        Me.C1CommandLink47.Command = Me.cmd_athlete_diets
        '
        'C1CommandLink48
        '
        Me.C1CommandLink48.Command = Me.cmd_testgroups
        '
        'C1CommandMenu15
        '
        Me.C1CommandMenu15.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink104})
        Me.C1CommandMenu15.Name = "C1CommandMenu15"
        Me.C1CommandMenu15.Text = "View"
        '
        'C1CommandLink104
        '
        Me.C1CommandLink104.Command = Me.cmd_fancymenu
        '
        'cmd_fancymenu
        '
        Me.cmd_fancymenu.Name = "cmd_fancymenu"
        Me.cmd_fancymenu.Text = "Fancy Menu"
        '
        'cmd_ws_supl
        '
        Me.cmd_ws_supl.Icon = CType(resources.GetObject("cmd_ws_supl.Icon"), System.Drawing.Icon)
        Me.cmd_ws_supl.Name = "cmd_ws_supl"
        Me.cmd_ws_supl.Text = "Suppl. Worksheet"
        '
        'cmd_ws_training
        '
        Me.cmd_ws_training.Icon = CType(resources.GetObject("cmd_ws_training.Icon"), System.Drawing.Icon)
        Me.cmd_ws_training.Name = "cmd_ws_training"
        Me.cmd_ws_training.Text = "Training Worksheet"
        '
        'cmd_ws_fitness
        '
        Me.cmd_ws_fitness.Icon = CType(resources.GetObject("cmd_ws_fitness.Icon"), System.Drawing.Icon)
        Me.cmd_ws_fitness.Name = "cmd_ws_fitness"
        Me.cmd_ws_fitness.Text = "Fitness Worksheet"
        '
        'cmd_ws_maxload
        '
        Me.cmd_ws_maxload.Icon = CType(resources.GetObject("cmd_ws_maxload.Icon"), System.Drawing.Icon)
        Me.cmd_ws_maxload.Name = "cmd_ws_maxload"
        Me.cmd_ws_maxload.Text = "Max Load Worksheet"
        '
        'cmd_ws_workout
        '
        Me.cmd_ws_workout.Icon = CType(resources.GetObject("cmd_ws_workout.Icon"), System.Drawing.Icon)
        Me.cmd_ws_workout.Name = "cmd_ws_workout"
        Me.cmd_ws_workout.Text = "Workout Worksheet"
        '
        'cmd_ws_activity
        '
        Me.cmd_ws_activity.Icon = CType(resources.GetObject("cmd_ws_activity.Icon"), System.Drawing.Icon)
        Me.cmd_ws_activity.Name = "cmd_ws_activity"
        Me.cmd_ws_activity.Text = "Activity Worksheet"
        '
        'cmd_ws_meals
        '
        Me.cmd_ws_meals.Icon = CType(resources.GetObject("cmd_ws_meals.Icon"), System.Drawing.Icon)
        Me.cmd_ws_meals.Name = "cmd_ws_meals"
        Me.cmd_ws_meals.Text = "Meal Worksheet"
        '
        'cmd_ws_readings
        '
        Me.cmd_ws_readings.Icon = CType(resources.GetObject("cmd_ws_readings.Icon"), System.Drawing.Icon)
        Me.cmd_ws_readings.Name = "cmd_ws_readings"
        Me.cmd_ws_readings.Text = "Reading Worksheet"
        '
        'cmd_shoplist_prnt
        '
        Me.cmd_shoplist_prnt.Icon = CType(resources.GetObject("cmd_shoplist_prnt.Icon"), System.Drawing.Icon)
        Me.cmd_shoplist_prnt.Name = "cmd_shoplist_prnt"
        Me.cmd_shoplist_prnt.Text = "Print Shopping List"
        '
        'cmd_prnt_recipes
        '
        Me.cmd_prnt_recipes.Icon = CType(resources.GetObject("cmd_prnt_recipes.Icon"), System.Drawing.Icon)
        Me.cmd_prnt_recipes.Name = "cmd_prnt_recipes"
        Me.cmd_prnt_recipes.Text = "Print Recipe"
        '
        'cmd_workdistance
        '
        Me.cmd_workdistance.Icon = CType(resources.GetObject("cmd_workdistance.Icon"), System.Drawing.Icon)
        Me.cmd_workdistance.Name = "cmd_workdistance"
        Me.cmd_workdistance.Text = "Work distance"
        '
        'cmd_nav_rs_workout_readings
        '
        Me.cmd_nav_rs_workout_readings.Name = "cmd_nav_rs_workout_readings"
        Me.cmd_nav_rs_workout_readings.Text = "Workouts vs Readings"
        '
        'cmd_nav_mealworksheet
        '
        Me.cmd_nav_mealworksheet.Icon = CType(resources.GetObject("cmd_nav_mealworksheet.Icon"), System.Drawing.Icon)
        Me.cmd_nav_mealworksheet.Name = "cmd_nav_mealworksheet"
        Me.cmd_nav_mealworksheet.Text = "Meal Plan Worksheet"
        '
        'cmd_nav_circumstances
        '
        Me.cmd_nav_circumstances.Icon = CType(resources.GetObject("cmd_nav_circumstances.Icon"), System.Drawing.Icon)
        Me.cmd_nav_circumstances.Name = "cmd_nav_circumstances"
        Me.cmd_nav_circumstances.Text = "Circumstances"
        '
        'cmd_nav_locations
        '
        Me.cmd_nav_locations.Icon = CType(resources.GetObject("cmd_nav_locations.Icon"), System.Drawing.Icon)
        Me.cmd_nav_locations.Name = "cmd_nav_locations"
        Me.cmd_nav_locations.Text = "Locations"
        '
        'C1CommandLink1
        '
        Me.C1CommandLink1.Command = Me.C1CommandMenu2
        '
        'C1CommandLink2
        '
        Me.C1CommandLink2.Command = Me.C1CommandMenu1
        '
        'C1CommandLink103
        '
        Me.C1CommandLink103.Command = Me.C1CommandMenu15
        '
        'C1CommandLink5
        '
        Me.C1CommandLink5.Command = Me.C1CommandMenu3
        '
        'C1CommandLink17
        '
        Me.C1CommandLink17.Command = Me.C1CommandMenu8
        '
        'C1CommandLink7
        '
        Me.C1CommandLink7.Command = Me.C1CommandMenu4
        '
        'C1CommandLink40
        '
        Me.C1CommandLink40.Command = Me.C1CommandMenu6
        '
        'C1CommandLink9
        '
        Me.C1CommandLink9.Command = Me.C1CommandMenu5
        '
        'C1CommandLink11
        '
        Me.C1CommandLink11.Command = Me.cmd_research
        '
        'C1CommandLink59
        '
        Me.C1CommandLink59.Command = Me.C1CommandMenu11
        '
        'C1CommandLink13
        '
        Me.C1CommandLink13.Command = Me.C1CommandMenu7
        '
        'C1CommandLink158
        '
        Me.C1CommandLink158.Command = Me.cmd_UOM
        '
        'C1CommandLink157
        '
        Me.C1CommandLink157.Command = Me.cmd_readingtypes
        Me.C1CommandLink157.Text = "2-Reading Types"
        '
        'C1CommandLink156
        '
        Me.C1CommandLink156.Command = Me.cmd_reading_plans
        Me.C1CommandLink156.Text = "3-Reading Planning"
        '
        'C1CommandLink154
        '
        Me.C1CommandLink154.Command = Me.cmd_ws_readings
        Me.C1CommandLink154.Text = "4-Reading Worksheet"
        '
        'C1CommandLink153
        '
        Me.C1CommandLink153.Command = Me.cmd_readings
        Me.C1CommandLink153.Text = "5-Log Readings"
        '
        'C1CommandLink173
        '
        Me.C1CommandLink173.Command = Me.cmd_nav_locations
        Me.C1CommandLink173.Text = "1-Locations"
        '
        'C1CommandLink165
        '
        Me.C1CommandLink165.Command = Me.cmd_containers
        Me.C1CommandLink165.Text = "2-Containers"
        '
        'C1CommandLink144
        '
        Me.C1CommandLink144.Command = Me.cmd_UOM
        Me.C1CommandLink144.Text = "3-Unit of Measures"
        '
        'C1CommandLink143
        '
        Me.C1CommandLink143.Command = Me.cmd_manuf
        Me.C1CommandLink143.Text = "4-Manufacturers"
        '
        'C1CommandLink142
        '
        Me.C1CommandLink142.Command = Me.cmd_fact
        Me.C1CommandLink142.Text = "5-Facts"
        '
        'C1CommandLink141
        '
        Me.C1CommandLink141.Command = Me.cmd_elements
        Me.C1CommandLink141.Text = "6-Food Elements"
        '
        'C1CommandLink140
        '
        Me.C1CommandLink140.Command = Me.cmd_nutrients
        Me.C1CommandLink140.Text = "7-Nutrients"
        '
        'C1CommandLink147
        '
        Me.C1CommandLink147.Command = Me.cmd_vendors
        Me.C1CommandLink147.Text = "8-Vendors"
        '
        'C1CommandLink146
        '
        Me.C1CommandLink146.Command = Me.cmd_shoppingLists
        Me.C1CommandLink146.Text = "9-Shopping Lists"
        '
        'C1CommandLink166
        '
        Me.C1CommandLink166.Command = Me.cmd_shoplist_prnt
        Me.C1CommandLink166.Text = "10-Print Shopping List"
        '
        'C1CommandLink145
        '
        Me.C1CommandLink145.Command = Me.cmd_shopevent
        Me.C1CommandLink145.Text = "11-Log Groceries"
        '
        'C1CommandLink151
        '
        Me.C1CommandLink151.Command = Me.cmd_diets
        '
        'C1CommandLink136
        '
        Me.C1CommandLink136.Command = Me.cmd_athlete_diets
        Me.C1CommandLink136.Text = "13-Set Diet Targets"
        '
        'C1CommandLink150
        '
        Me.C1CommandLink150.Command = Me.cmd_countries
        Me.C1CommandLink150.Text = "14-Countries"
        '
        'C1CommandLink149
        '
        Me.C1CommandLink149.Command = Me.cmd_recipe_classes
        Me.C1CommandLink149.Text = "15-Recipe Classes"
        '
        'C1CommandLink167
        '
        Me.C1CommandLink167.Command = Me.cmd_prnt_recipes
        Me.C1CommandLink167.Text = "16-Print Recipe"
        '
        'C1CommandLink148
        '
        Me.C1CommandLink148.Command = Me.cmd_recipes
        Me.C1CommandLink148.Text = "17-Recipes"
        '
        'C1CommandLink139
        '
        Me.C1CommandLink139.Command = Me.cmd_mealplans
        Me.C1CommandLink139.Text = "18-Meal Plans"
        '
        'C1CommandLink125
        '
        Me.C1CommandLink125.Command = Me.cmd_nav_mealworksheet
        Me.C1CommandLink125.Text = "19-Meal Plan Worksheet"
        '
        'C1CommandLink137
        '
        Me.C1CommandLink137.Command = Me.cmd_mealIntake
        Me.C1CommandLink137.Text = "20-Food Consumption"
        '
        'C1CommandLink131
        '
        Me.C1CommandLink131.Command = Me.cmd_activities
        Me.C1CommandLink131.Text = "1-Activities"
        '
        'C1CommandLink133
        '
        Me.C1CommandLink133.Command = Me.cmd_activity_plans
        Me.C1CommandLink133.Text = "2-Activity Planning"
        '
        'C1CommandLink135
        '
        Me.C1CommandLink135.Command = Me.cmd_ws_activity
        Me.C1CommandLink135.Text = "3-Activity Worksheet"
        '
        'C1CommandLink117
        '
        Me.C1CommandLink117.Command = Me.cmd_rec_activities
        Me.C1CommandLink117.Text = "4-Log Daily Activities"
        '
        'C1CommandDock5
        '
        Me.C1CommandDock5.Controls.Add(Me.C1DockingTab5)
        Me.C1CommandDock5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1CommandDock5.Id = 5
        Me.C1CommandDock5.Location = New System.Drawing.Point(0, 19)
        Me.C1CommandDock5.Name = "C1CommandDock5"
        Me.C1CommandDock5.Size = New System.Drawing.Size(1016, 666)
        '
        'C1DockingTab5
        '
        Me.C1DockingTab5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1DockingTab5.CanAutoHide = True
        Me.C1DockingTab5.CanCloseTabs = True
        Me.C1DockingTab5.CanMoveTabs = True
        Me.C1DockingTab5.Controls.Add(Me.C1DockingTabPage5)
        Me.C1DockingTab5.Controls.Add(Me.C1DockingTabPage9)
        Me.C1DockingTab5.Controls.Add(Me.C1DockingTabPage8)
        Me.C1DockingTab5.Controls.Add(Me.C1DockingTabPage2)
        Me.C1DockingTab5.Controls.Add(Me.C1DockingTabPage3)
        Me.C1DockingTab5.Controls.Add(Me.C1DockingTabPage4)
        Me.C1DockingTab5.Controls.Add(Me.C1DockingTabPage10)
        Me.C1DockingTab5.Controls.Add(Me.C1DockingTabPage7)
        Me.C1DockingTab5.Location = New System.Drawing.Point(0, 0)
        Me.C1DockingTab5.Name = "C1DockingTab5"
        Me.C1DockingTab5.SelectedIndex = 7
        Me.C1DockingTab5.ShowCaption = True
        Me.C1DockingTab5.Size = New System.Drawing.Size(1016, 666)
        Me.C1DockingTab5.TabIndex = 0
        Me.C1DockingTab5.TabSizeMode = C1.Win.C1Command.TabSizeModeEnum.Fixed
        '
        'C1DockingTabPage5
        '
        Me.C1DockingTabPage5.Controls.Add(Me.GroupBox8)
        Me.C1DockingTabPage5.Controls.Add(Me.C1OutBar5)
        Me.C1DockingTabPage5.ImageIndex = -1
        Me.C1DockingTabPage5.Location = New System.Drawing.Point(0, 24)
        Me.C1DockingTabPage5.Name = "C1DockingTabPage5"
        Me.C1DockingTabPage5.Size = New System.Drawing.Size(1016, 642)
        Me.C1DockingTabPage5.TabIndex = 0
        Me.C1DockingTabPage5.Text = "Wizard"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.C1OutBar1)
        Me.GroupBox8.Controls.Add(Me.Panel11)
        Me.GroupBox8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox8.Location = New System.Drawing.Point(0, 20)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(120, 622)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Wizard"
        '
        'C1OutBar1
        '
        Me.C1OutBar1.Controls.Add(Me.C1OutPage1)
        Me.C1OutBar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1OutBar1.Location = New System.Drawing.Point(3, 146)
        Me.C1OutBar1.Name = "C1OutBar1"
        Me.C1OutBar1.SelectedIndex = 0
        Me.C1OutBar1.Size = New System.Drawing.Size(114, 473)
        Me.C1OutBar1.Text = "Setup"
        '
        'C1OutPage1
        '
        Me.C1OutPage1.Controls.Add(Me.C1ToolBar1)
        Me.C1OutPage1.ImageIndex = -1
        Me.C1OutPage1.Location = New System.Drawing.Point(0, 18)
        Me.C1OutPage1.Name = "C1OutPage1"
        Me.C1OutPage1.Size = New System.Drawing.Size(114, 437)
        Me.C1OutPage1.TabIndex = 0
        Me.C1OutPage1.Text = "Setup"
        '
        'C1ToolBar1
        '
        Me.C1ToolBar1.AutoSize = False
        Me.C1ToolBar1.ButtonLookVert = C1.Win.C1Command.ButtonLookFlags.Image Or C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1ToolBar1.CommandHolder = Me.CommandHolder01
        Me.C1ToolBar1.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink127, Me.C1CommandLink134, Me.C1CommandLink138, Me.C1CommandLink155, Me.C1CommandLink159, Me.C1CommandLink162, Me.C1CommandLink168, Me.C1CommandLink169, Me.C1CommandLink191})
        Me.C1ToolBar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1ToolBar1.Horizontal = False
        Me.C1ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.C1ToolBar1.Movable = False
        Me.C1ToolBar1.Name = "C1ToolBar1"
        Me.C1ToolBar1.Size = New System.Drawing.Size(114, 437)
        Me.C1ToolBar1.Text = "Page1"
        '
        'C1CommandLink127
        '
        Me.C1CommandLink127.Command = Me.cmd_athlete_config
        '
        'C1CommandLink134
        '
        Me.C1CommandLink134.Command = Me.cmd_testgroups
        '
        'C1CommandLink138
        '
        Me.C1CommandLink138.Command = Me.cmd_reading_plans
        '
        'C1CommandLink155
        '
        Me.C1CommandLink155.Command = Me.cmd_mealplans
        '
        'C1CommandLink159
        '
        Me.C1CommandLink159.Command = Me.cmd_activity_plans
        '
        'C1CommandLink162
        '
        Me.C1CommandLink162.Command = Me.cmd_Supplement_Plans
        '
        'C1CommandLink168
        '
        Me.C1CommandLink168.Command = Me.cmd_sportplans
        '
        'C1CommandLink169
        '
        Me.C1CommandLink169.Command = Me.cmd_fitnesstest_plan
        '
        'C1CommandLink191
        '
        Me.C1CommandLink191.Command = Me.cmd_woplans
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.C1PictureBox5)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(3, 16)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(114, 130)
        Me.Panel11.TabIndex = 0
        '
        'C1PictureBox5
        '
        Me.C1PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C1PictureBox5.Dock = System.Windows.Forms.DockStyle.Top
        Me.C1PictureBox5.Image = CType(resources.GetObject("C1PictureBox5.Image"), System.Drawing.Image)
        Me.C1PictureBox5.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox5.Name = "C1PictureBox5"
        Me.C1PictureBox5.Size = New System.Drawing.Size(114, 140)
        Me.C1PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C1PictureBox5.TabIndex = 5
        '
        'C1OutBar5
        '
        Me.C1OutBar5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1OutBar5.Location = New System.Drawing.Point(0, 20)
        Me.C1OutBar5.Name = "C1OutBar5"
        Me.C1OutBar5.Size = New System.Drawing.Size(1016, 622)
        Me.C1OutBar5.Text = "C1OutBar5"
        '
        'C1DockingTabPage9
        '
        Me.C1DockingTabPage9.Controls.Add(Me.GroupBox1)
        Me.C1DockingTabPage9.ImageIndex = -1
        Me.C1DockingTabPage9.Location = New System.Drawing.Point(0, 24)
        Me.C1DockingTabPage9.Name = "C1DockingTabPage9"
        Me.C1DockingTabPage9.Size = New System.Drawing.Size(1016, 642)
        Me.C1DockingTabPage9.TabIndex = 1
        Me.C1DockingTabPage9.Text = "1-Athletes"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.C1OutBar10)
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox1.Location = New System.Drawing.Point(0, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(120, 622)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'C1OutBar10
        '
        Me.C1OutBar10.Controls.Add(Me.C1OutPage18)
        Me.C1OutBar10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1OutBar10.Location = New System.Drawing.Point(3, 152)
        Me.C1OutBar10.Name = "C1OutBar10"
        Me.C1OutBar10.SelectedIndex = 0
        Me.C1OutBar10.Size = New System.Drawing.Size(114, 467)
        Me.C1OutBar10.Text = "C1OutBar10"
        '
        'C1OutPage18
        '
        Me.C1OutPage18.Controls.Add(Me.C1ToolBar18)
        Me.C1OutPage18.ImageIndex = -1
        Me.C1OutPage18.Location = New System.Drawing.Point(0, 18)
        Me.C1OutPage18.Name = "C1OutPage18"
        Me.C1OutPage18.Size = New System.Drawing.Size(114, 431)
        Me.C1OutPage18.TabIndex = 0
        Me.C1OutPage18.Text = "Athletes"
        '
        'C1ToolBar18
        '
        Me.C1ToolBar18.AutoSize = False
        Me.C1ToolBar18.ButtonLookVert = C1.Win.C1Command.ButtonLookFlags.Image Or C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1ToolBar18.CommandHolder = Me.CommandHolder01
        Me.C1ToolBar18.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink100, Me.C1CommandLink118, Me.C1CommandLink160, Me.C1CommandLink161, Me.C1CommandLink163})
        Me.C1ToolBar18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1ToolBar18.Horizontal = False
        Me.C1ToolBar18.Location = New System.Drawing.Point(0, 0)
        Me.C1ToolBar18.Movable = False
        Me.C1ToolBar18.Name = "C1ToolBar18"
        Me.C1ToolBar18.Size = New System.Drawing.Size(114, 431)
        Me.C1ToolBar18.Text = "Page18"
        '
        'C1CommandLink100
        '
        Me.C1CommandLink100.Command = Me.cmd_elements
        Me.C1CommandLink100.Text = "1-Food Elements"
        '
        'C1CommandLink118
        '
        Me.C1CommandLink118.Command = Me.cmd_athlete_config
        Me.C1CommandLink118.Text = "2-Athletes"
        '
        'C1CommandLink160
        '
        Me.C1CommandLink160.Command = Me.cmd_questions
        Me.C1CommandLink160.Text = "3-Questions"
        '
        'C1CommandLink161
        '
        Me.C1CommandLink161.Command = Me.cmd_study_general
        Me.C1CommandLink161.Text = "4-Studies"
        '
        'C1CommandLink163
        '
        Me.C1CommandLink163.Command = Me.cmd_testgroups
        Me.C1CommandLink163.Text = "5-Testgroups"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.C1PictureBox10)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(3, 16)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(114, 136)
        Me.Panel4.TabIndex = 0
        '
        'C1PictureBox10
        '
        Me.C1PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C1PictureBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PictureBox10.Image = CType(resources.GetObject("C1PictureBox10.Image"), System.Drawing.Image)
        Me.C1PictureBox10.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox10.Name = "C1PictureBox10"
        Me.C1PictureBox10.Size = New System.Drawing.Size(114, 136)
        Me.C1PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C1PictureBox10.TabIndex = 7
        '
        'C1DockingTabPage8
        '
        Me.C1DockingTabPage8.Controls.Add(Me.GroupBox2)
        Me.C1DockingTabPage8.ImageIndex = -1
        Me.C1DockingTabPage8.Location = New System.Drawing.Point(0, 24)
        Me.C1DockingTabPage8.Name = "C1DockingTabPage8"
        Me.C1DockingTabPage8.Size = New System.Drawing.Size(1016, 642)
        Me.C1DockingTabPage8.TabIndex = 2
        Me.C1DockingTabPage8.Text = "2-Readings"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.C1OutBar13)
        Me.GroupBox2.Controls.Add(Me.C1OutBar11)
        Me.GroupBox2.Controls.Add(Me.C1OutBar9)
        Me.GroupBox2.Controls.Add(Me.Panel5)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox2.Location = New System.Drawing.Point(0, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(120, 622)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Readings"
        '
        'C1OutBar13
        '
        Me.C1OutBar13.Controls.Add(Me.C1OutPage11)
        Me.C1OutBar13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1OutBar13.Location = New System.Drawing.Point(3, 152)
        Me.C1OutBar13.Name = "C1OutBar13"
        Me.C1OutBar13.SelectedIndex = 0
        Me.C1OutBar13.Size = New System.Drawing.Size(114, 467)
        Me.C1OutBar13.Text = "C1OutBar13"
        '
        'C1OutPage11
        '
        Me.C1OutPage11.Controls.Add(Me.C1ToolBar5)
        Me.C1OutPage11.ImageIndex = -1
        Me.C1OutPage11.Location = New System.Drawing.Point(0, 18)
        Me.C1OutPage11.Name = "C1OutPage11"
        Me.C1OutPage11.Size = New System.Drawing.Size(114, 431)
        Me.C1OutPage11.TabIndex = 0
        Me.C1OutPage11.Text = "Readings"
        '
        'C1ToolBar5
        '
        Me.C1ToolBar5.AutoSize = False
        Me.C1ToolBar5.ButtonLookVert = C1.Win.C1Command.ButtonLookFlags.Image Or C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1ToolBar5.CommandHolder = Me.CommandHolder01
        Me.C1ToolBar5.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink158, Me.C1CommandLink157, Me.C1CommandLink156, Me.C1CommandLink154, Me.C1CommandLink153})
        Me.C1ToolBar5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1ToolBar5.Horizontal = False
        Me.C1ToolBar5.Location = New System.Drawing.Point(0, 0)
        Me.C1ToolBar5.Movable = False
        Me.C1ToolBar5.Name = "C1ToolBar5"
        Me.C1ToolBar5.Size = New System.Drawing.Size(114, 431)
        Me.C1ToolBar5.Text = "Readings"
        '
        'C1OutBar11
        '
        Me.C1OutBar11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1OutBar11.Location = New System.Drawing.Point(3, 152)
        Me.C1OutBar11.Name = "C1OutBar11"
        Me.C1OutBar11.Size = New System.Drawing.Size(114, 467)
        Me.C1OutBar11.Text = "C1OutBar11"
        '
        'C1OutBar9
        '
        Me.C1OutBar9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1OutBar9.Location = New System.Drawing.Point(3, 152)
        Me.C1OutBar9.Name = "C1OutBar9"
        Me.C1OutBar9.Size = New System.Drawing.Size(114, 467)
        Me.C1OutBar9.Text = "C1OutBar10"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.C1PictureBox9)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(3, 16)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(114, 136)
        Me.Panel5.TabIndex = 0
        '
        'C1PictureBox9
        '
        Me.C1PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C1PictureBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PictureBox9.Image = CType(resources.GetObject("C1PictureBox9.Image"), System.Drawing.Image)
        Me.C1PictureBox9.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox9.Name = "C1PictureBox9"
        Me.C1PictureBox9.Size = New System.Drawing.Size(114, 136)
        Me.C1PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C1PictureBox9.TabIndex = 1
        '
        'C1DockingTabPage2
        '
        Me.C1DockingTabPage2.Controls.Add(Me.GroupBox3)
        Me.C1DockingTabPage2.ImageIndex = -1
        Me.C1DockingTabPage2.Location = New System.Drawing.Point(0, 24)
        Me.C1DockingTabPage2.Name = "C1DockingTabPage2"
        Me.C1DockingTabPage2.Size = New System.Drawing.Size(1016, 642)
        Me.C1DockingTabPage2.TabIndex = 3
        Me.C1DockingTabPage2.Text = "3-Foods"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.C1OutBar2)
        Me.GroupBox3.Controls.Add(Me.Panel6)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox3.Location = New System.Drawing.Point(0, 20)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(120, 622)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Food"
        '
        'C1OutBar2
        '
        Me.C1OutBar2.Controls.Add(Me.C1OutPage2)
        Me.C1OutBar2.Controls.Add(Me.C1OutPage19)
        Me.C1OutBar2.Controls.Add(Me.C1OutPage20)
        Me.C1OutBar2.Controls.Add(Me.C1OutPage21)
        Me.C1OutBar2.Controls.Add(Me.C1OutPage22)
        Me.C1OutBar2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1OutBar2.Location = New System.Drawing.Point(3, 154)
        Me.C1OutBar2.Name = "C1OutBar2"
        Me.C1OutBar2.SelectedIndex = 0
        Me.C1OutBar2.Size = New System.Drawing.Size(114, 465)
        Me.C1OutBar2.Text = "C1OutBar2"
        '
        'C1OutPage2
        '
        Me.C1OutPage2.Controls.Add(Me.C1ToolBar2)
        Me.C1OutPage2.ImageIndex = -1
        Me.C1OutPage2.Location = New System.Drawing.Point(0, 18)
        Me.C1OutPage2.Name = "C1OutPage2"
        Me.C1OutPage2.Size = New System.Drawing.Size(114, 375)
        Me.C1OutPage2.TabIndex = 0
        Me.C1OutPage2.Text = "Nutrients"
        '
        'C1ToolBar2
        '
        Me.C1ToolBar2.AutoSize = False
        Me.C1ToolBar2.ButtonLookVert = C1.Win.C1Command.ButtonLookFlags.Image Or C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1ToolBar2.CommandHolder = Me.CommandHolder01
        Me.C1ToolBar2.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink173, Me.C1CommandLink165, Me.C1CommandLink144, Me.C1CommandLink143, Me.C1CommandLink142, Me.C1CommandLink141, Me.C1CommandLink140})
        Me.C1ToolBar2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1ToolBar2.Horizontal = False
        Me.C1ToolBar2.Location = New System.Drawing.Point(0, 0)
        Me.C1ToolBar2.Movable = False
        Me.C1ToolBar2.Name = "C1ToolBar2"
        Me.C1ToolBar2.Size = New System.Drawing.Size(114, 375)
        Me.C1ToolBar2.Text = "Page2"
        '
        'C1OutPage19
        '
        Me.C1OutPage19.Controls.Add(Me.C1ToolBar12)
        Me.C1OutPage19.ImageIndex = -1
        Me.C1OutPage19.Location = New System.Drawing.Point(0, 36)
        Me.C1OutPage19.Name = "C1OutPage19"
        Me.C1OutPage19.Size = New System.Drawing.Size(114, 375)
        Me.C1OutPage19.TabIndex = 1
        Me.C1OutPage19.Text = "Groceries"
        '
        'C1ToolBar12
        '
        Me.C1ToolBar12.AutoSize = False
        Me.C1ToolBar12.ButtonLookVert = C1.Win.C1Command.ButtonLookFlags.Image Or C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1ToolBar12.CommandHolder = Me.CommandHolder01
        Me.C1ToolBar12.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink147, Me.C1CommandLink146, Me.C1CommandLink166, Me.C1CommandLink145})
        Me.C1ToolBar12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1ToolBar12.Horizontal = False
        Me.C1ToolBar12.Location = New System.Drawing.Point(0, 0)
        Me.C1ToolBar12.Movable = False
        Me.C1ToolBar12.Name = "C1ToolBar12"
        Me.C1ToolBar12.Size = New System.Drawing.Size(114, 375)
        Me.C1ToolBar12.Text = "Page19"
        '
        'C1OutPage20
        '
        Me.C1OutPage20.Controls.Add(Me.C1ToolBar19)
        Me.C1OutPage20.ImageIndex = -1
        Me.C1OutPage20.Location = New System.Drawing.Point(0, 54)
        Me.C1OutPage20.Name = "C1OutPage20"
        Me.C1OutPage20.Size = New System.Drawing.Size(114, 375)
        Me.C1OutPage20.TabIndex = 2
        Me.C1OutPage20.Text = "Diets"
        '
        'C1ToolBar19
        '
        Me.C1ToolBar19.AutoSize = False
        Me.C1ToolBar19.ButtonLookVert = C1.Win.C1Command.ButtonLookFlags.Image Or C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1ToolBar19.CommandHolder = Me.CommandHolder01
        Me.C1ToolBar19.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink151, Me.C1CommandLink136})
        Me.C1ToolBar19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1ToolBar19.Horizontal = False
        Me.C1ToolBar19.Location = New System.Drawing.Point(0, 0)
        Me.C1ToolBar19.Movable = False
        Me.C1ToolBar19.Name = "C1ToolBar19"
        Me.C1ToolBar19.Size = New System.Drawing.Size(114, 375)
        Me.C1ToolBar19.Text = "Page20"
        '
        'C1OutPage21
        '
        Me.C1OutPage21.Controls.Add(Me.C1ToolBar20)
        Me.C1OutPage21.ImageIndex = -1
        Me.C1OutPage21.Location = New System.Drawing.Point(0, 72)
        Me.C1OutPage21.Name = "C1OutPage21"
        Me.C1OutPage21.Size = New System.Drawing.Size(114, 375)
        Me.C1OutPage21.TabIndex = 3
        Me.C1OutPage21.Text = "Recipes"
        '
        'C1ToolBar20
        '
        Me.C1ToolBar20.AutoSize = False
        Me.C1ToolBar20.ButtonLookVert = C1.Win.C1Command.ButtonLookFlags.Image Or C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1ToolBar20.CommandHolder = Me.CommandHolder01
        Me.C1ToolBar20.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink150, Me.C1CommandLink149, Me.C1CommandLink167, Me.C1CommandLink148})
        Me.C1ToolBar20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1ToolBar20.Horizontal = False
        Me.C1ToolBar20.Location = New System.Drawing.Point(0, 0)
        Me.C1ToolBar20.Movable = False
        Me.C1ToolBar20.Name = "C1ToolBar20"
        Me.C1ToolBar20.Size = New System.Drawing.Size(114, 375)
        Me.C1ToolBar20.Text = "Page21"
        '
        'C1OutPage22
        '
        Me.C1OutPage22.Controls.Add(Me.C1ToolBar21)
        Me.C1OutPage22.ImageIndex = -1
        Me.C1OutPage22.Location = New System.Drawing.Point(0, 90)
        Me.C1OutPage22.Name = "C1OutPage22"
        Me.C1OutPage22.Size = New System.Drawing.Size(114, 357)
        Me.C1OutPage22.TabIndex = 4
        Me.C1OutPage22.Text = "Meals"
        '
        'C1ToolBar21
        '
        Me.C1ToolBar21.AutoSize = False
        Me.C1ToolBar21.ButtonLookVert = C1.Win.C1Command.ButtonLookFlags.Image Or C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1ToolBar21.CommandHolder = Me.CommandHolder01
        Me.C1ToolBar21.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink139, Me.C1CommandLink125, Me.C1CommandLink137})
        Me.C1ToolBar21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1ToolBar21.Horizontal = False
        Me.C1ToolBar21.Location = New System.Drawing.Point(0, 0)
        Me.C1ToolBar21.Movable = False
        Me.C1ToolBar21.Name = "C1ToolBar21"
        Me.C1ToolBar21.Size = New System.Drawing.Size(114, 357)
        Me.C1ToolBar21.Text = "Page22"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.C1PictureBox3)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(3, 16)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(114, 138)
        Me.Panel6.TabIndex = 0
        '
        'C1PictureBox3
        '
        Me.C1PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C1PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PictureBox3.Image = CType(resources.GetObject("C1PictureBox3.Image"), System.Drawing.Image)
        Me.C1PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox3.Name = "C1PictureBox3"
        Me.C1PictureBox3.Size = New System.Drawing.Size(114, 138)
        Me.C1PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C1PictureBox3.TabIndex = 2
        '
        'C1DockingTabPage3
        '
        Me.C1DockingTabPage3.Controls.Add(Me.GroupBox4)
        Me.C1DockingTabPage3.ImageIndex = -1
        Me.C1DockingTabPage3.Location = New System.Drawing.Point(0, 24)
        Me.C1DockingTabPage3.Name = "C1DockingTabPage3"
        Me.C1DockingTabPage3.Size = New System.Drawing.Size(1016, 642)
        Me.C1DockingTabPage3.TabIndex = 4
        Me.C1DockingTabPage3.Text = "4-Activities"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.C1OutBar3)
        Me.GroupBox4.Controls.Add(Me.Panel7)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox4.Location = New System.Drawing.Point(0, 20)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(120, 622)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Activities"
        '
        'C1OutBar3
        '
        Me.C1OutBar3.Controls.Add(Me.C1OutPage3)
        Me.C1OutBar3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1OutBar3.Location = New System.Drawing.Point(3, 154)
        Me.C1OutBar3.Name = "C1OutBar3"
        Me.C1OutBar3.SelectedIndex = 0
        Me.C1OutBar3.Size = New System.Drawing.Size(114, 465)
        Me.C1OutBar3.Text = "C1OutBar3"
        '
        'C1OutPage3
        '
        Me.C1OutPage3.Controls.Add(Me.C1ToolBar3)
        Me.C1OutPage3.ImageIndex = -1
        Me.C1OutPage3.Location = New System.Drawing.Point(0, 18)
        Me.C1OutPage3.Name = "C1OutPage3"
        Me.C1OutPage3.Size = New System.Drawing.Size(114, 429)
        Me.C1OutPage3.TabIndex = 0
        Me.C1OutPage3.Text = "Activities"
        '
        'C1ToolBar3
        '
        Me.C1ToolBar3.AutoSize = False
        Me.C1ToolBar3.ButtonLookVert = C1.Win.C1Command.ButtonLookFlags.Image Or C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1ToolBar3.CommandHolder = Me.CommandHolder01
        Me.C1ToolBar3.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink131, Me.C1CommandLink133, Me.C1CommandLink135, Me.C1CommandLink117})
        Me.C1ToolBar3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1ToolBar3.Horizontal = False
        Me.C1ToolBar3.Location = New System.Drawing.Point(0, 0)
        Me.C1ToolBar3.Movable = False
        Me.C1ToolBar3.Name = "C1ToolBar3"
        Me.C1ToolBar3.Size = New System.Drawing.Size(114, 429)
        Me.C1ToolBar3.Text = "Page3"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.C1PictureBox4)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(3, 16)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(114, 138)
        Me.Panel7.TabIndex = 0
        '
        'C1PictureBox4
        '
        Me.C1PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C1PictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PictureBox4.Image = CType(resources.GetObject("C1PictureBox4.Image"), System.Drawing.Image)
        Me.C1PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox4.Name = "C1PictureBox4"
        Me.C1PictureBox4.Size = New System.Drawing.Size(114, 138)
        Me.C1PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C1PictureBox4.TabIndex = 3
        '
        'C1DockingTabPage4
        '
        Me.C1DockingTabPage4.Controls.Add(Me.GroupBox5)
        Me.C1DockingTabPage4.ImageIndex = -1
        Me.C1DockingTabPage4.Location = New System.Drawing.Point(0, 24)
        Me.C1DockingTabPage4.Name = "C1DockingTabPage4"
        Me.C1DockingTabPage4.Size = New System.Drawing.Size(1016, 642)
        Me.C1DockingTabPage4.TabIndex = 5
        Me.C1DockingTabPage4.Text = "5-Health"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.C1OutBar4)
        Me.GroupBox5.Controls.Add(Me.Panel8)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox5.Location = New System.Drawing.Point(0, 20)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(120, 622)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Health"
        '
        'C1OutBar4
        '
        Me.C1OutBar4.Controls.Add(Me.C1OutPage4)
        Me.C1OutBar4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1OutBar4.Location = New System.Drawing.Point(3, 154)
        Me.C1OutBar4.Name = "C1OutBar4"
        Me.C1OutBar4.SelectedIndex = 0
        Me.C1OutBar4.Size = New System.Drawing.Size(114, 465)
        Me.C1OutBar4.Text = "C1OutBar4"
        '
        'C1OutPage4
        '
        Me.C1OutPage4.Controls.Add(Me.C1ToolBar4)
        Me.C1OutPage4.ImageIndex = -1
        Me.C1OutPage4.Location = New System.Drawing.Point(0, 18)
        Me.C1OutPage4.Name = "C1OutPage4"
        Me.C1OutPage4.Size = New System.Drawing.Size(114, 429)
        Me.C1OutPage4.TabIndex = 0
        Me.C1OutPage4.Text = "Supplements"
        '
        'C1ToolBar4
        '
        Me.C1ToolBar4.AutoSize = False
        Me.C1ToolBar4.ButtonLookVert = C1.Win.C1Command.ButtonLookFlags.Image Or C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1ToolBar4.CommandHolder = Me.CommandHolder01
        Me.C1ToolBar4.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink114, Me.C1CommandLink113, Me.C1CommandLink111, Me.C1CommandLink112, Me.C1CommandLink110, Me.C1CommandLink108, Me.C1CommandLink109, Me.C1CommandLink105})
        Me.C1ToolBar4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1ToolBar4.Horizontal = False
        Me.C1ToolBar4.Location = New System.Drawing.Point(0, 0)
        Me.C1ToolBar4.Movable = False
        Me.C1ToolBar4.Name = "C1ToolBar4"
        Me.C1ToolBar4.Size = New System.Drawing.Size(114, 429)
        Me.C1ToolBar4.Text = "Page4"
        '
        'C1CommandLink114
        '
        Me.C1CommandLink114.Command = Me.cmd_fact
        Me.C1CommandLink114.Text = "1-Facts"
        '
        'C1CommandLink113
        '
        Me.C1CommandLink113.Command = Me.cmd_claims
        Me.C1CommandLink113.Text = "2-Claims"
        '
        'C1CommandLink111
        '
        Me.C1CommandLink111.Command = Me.cmd_drugclasses
        Me.C1CommandLink111.Text = "3-Disorders"
        '
        'C1CommandLink112
        '
        Me.C1CommandLink112.Command = Me.cmd_drugs
        Me.C1CommandLink112.Text = "4-Drugs"
        '
        'C1CommandLink110
        '
        Me.C1CommandLink110.Command = Me.cmd_supplements
        Me.C1CommandLink110.Text = "5-Supplements"
        '
        'C1CommandLink108
        '
        Me.C1CommandLink108.Command = Me.cmd_Supplement_Plans
        Me.C1CommandLink108.Text = "6-Supplement Planning"
        '
        'C1CommandLink109
        '
        Me.C1CommandLink109.Command = Me.cmd_ws_supl
        Me.C1CommandLink109.Text = "7-Suppl. Worksheet"
        '
        'C1CommandLink105
        '
        Me.C1CommandLink105.Command = Me.cmd_intk_supplements
        Me.C1CommandLink105.Text = "8-Log Supplem Intake"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.C1PictureBox2)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(3, 16)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(114, 138)
        Me.Panel8.TabIndex = 0
        '
        'C1PictureBox2
        '
        Me.C1PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C1PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PictureBox2.Image = CType(resources.GetObject("C1PictureBox2.Image"), System.Drawing.Image)
        Me.C1PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox2.Name = "C1PictureBox2"
        Me.C1PictureBox2.Size = New System.Drawing.Size(114, 138)
        Me.C1PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C1PictureBox2.TabIndex = 6
        '
        'C1DockingTabPage10
        '
        Me.C1DockingTabPage10.Controls.Add(Me.GroupBox6)
        Me.C1DockingTabPage10.ImageIndex = -1
        Me.C1DockingTabPage10.Location = New System.Drawing.Point(0, 24)
        Me.C1DockingTabPage10.Name = "C1DockingTabPage10"
        Me.C1DockingTabPage10.Size = New System.Drawing.Size(1016, 642)
        Me.C1DockingTabPage10.TabIndex = 6
        Me.C1DockingTabPage10.Text = "6-Sports"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.C1OutBar12)
        Me.GroupBox6.Controls.Add(Me.Panel9)
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox6.Location = New System.Drawing.Point(0, 20)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(120, 622)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Sport and Fitness"
        '
        'C1OutBar12
        '
        Me.C1OutBar12.Controls.Add(Me.C1OutPage13)
        Me.C1OutBar12.Controls.Add(Me.C1OutPage12)
        Me.C1OutBar12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1OutBar12.Location = New System.Drawing.Point(3, 156)
        Me.C1OutBar12.Name = "C1OutBar12"
        Me.C1OutBar12.SelectedIndex = 1
        Me.C1OutBar12.Size = New System.Drawing.Size(114, 463)
        Me.C1OutBar12.Text = "C1OutBar12"
        '
        'C1OutPage12
        '
        Me.C1OutPage12.Controls.Add(Me.C1ToolBar13)
        Me.C1OutPage12.ImageIndex = -1
        Me.C1OutPage12.Location = New System.Drawing.Point(0, 36)
        Me.C1OutPage12.Name = "C1OutPage12"
        Me.C1OutPage12.Size = New System.Drawing.Size(114, 409)
        Me.C1OutPage12.TabIndex = 0
        Me.C1OutPage12.Text = "Sports"
        '
        'C1ToolBar13
        '
        Me.C1ToolBar13.AutoSize = False
        Me.C1ToolBar13.ButtonLookVert = C1.Win.C1Command.ButtonLookFlags.Image Or C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1ToolBar13.CommandHolder = Me.CommandHolder01
        Me.C1ToolBar13.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink172, Me.C1CommandLink102, Me.C1CommandLink101, Me.C1CommandLink99, Me.C1CommandLink97})
        Me.C1ToolBar13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1ToolBar13.Horizontal = False
        Me.C1ToolBar13.Location = New System.Drawing.Point(0, 0)
        Me.C1ToolBar13.Movable = False
        Me.C1ToolBar13.Name = "C1ToolBar13"
        Me.C1ToolBar13.Size = New System.Drawing.Size(114, 409)
        Me.C1ToolBar13.Text = "Page12"
        '
        'C1CommandLink172
        '
        Me.C1CommandLink172.Command = Me.cmd_nav_circumstances
        Me.C1CommandLink172.Text = "1-Circumstances"
        '
        'C1CommandLink102
        '
        Me.C1CommandLink102.Command = Me.cmd_configsports
        Me.C1CommandLink102.Text = "2-Sports"
        '
        'C1CommandLink101
        '
        Me.C1CommandLink101.Command = Me.cmd_sportplans
        Me.C1CommandLink101.Text = "3-Sport Planning"
        '
        'C1CommandLink99
        '
        Me.C1CommandLink99.Command = Me.cmd_ws_training
        Me.C1CommandLink99.Text = "4-Training Worksheet"
        '
        'C1CommandLink97
        '
        Me.C1CommandLink97.Command = Me.cmd_sportevents
        Me.C1CommandLink97.Text = "5-Log Sport Events"
        '
        'C1OutPage13
        '
        Me.C1OutPage13.Controls.Add(Me.C1ToolBar15)
        Me.C1OutPage13.ImageIndex = -1
        Me.C1OutPage13.Location = New System.Drawing.Point(0, 18)
        Me.C1OutPage13.Name = "C1OutPage13"
        Me.C1OutPage13.Size = New System.Drawing.Size(114, 427)
        Me.C1OutPage13.TabIndex = 1
        Me.C1OutPage13.Text = "Fitness Tests"
        '
        'C1ToolBar15
        '
        Me.C1ToolBar15.AutoSize = False
        Me.C1ToolBar15.ButtonLookVert = C1.Win.C1Command.ButtonLookFlags.Image Or C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1ToolBar15.CommandHolder = Me.CommandHolder01
        Me.C1ToolBar15.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink152, Me.C1CommandLink121, Me.C1CommandLink106, Me.C1CommandLink120, Me.C1CommandLink122})
        Me.C1ToolBar15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1ToolBar15.Horizontal = False
        Me.C1ToolBar15.Location = New System.Drawing.Point(0, 0)
        Me.C1ToolBar15.Movable = False
        Me.C1ToolBar15.Name = "C1ToolBar15"
        Me.C1ToolBar15.Size = New System.Drawing.Size(114, 427)
        Me.C1ToolBar15.Text = "Page13"
        '
        'C1CommandLink152
        '
        Me.C1CommandLink152.Command = Me.cmd_resources
        Me.C1CommandLink152.Text = "1-Resources"
        '
        'C1CommandLink121
        '
        Me.C1CommandLink121.Command = Me.cmd_fitness
        Me.C1CommandLink121.Text = "2-Fitness Tests"
        '
        'C1CommandLink106
        '
        Me.C1CommandLink106.Command = Me.cmd_fitnesstest_plan
        Me.C1CommandLink106.Text = "3-Fitness Test Plans"
        '
        'C1CommandLink120
        '
        Me.C1CommandLink120.Command = Me.cmd_ws_fitness
        Me.C1CommandLink120.Text = "4-Fitness Worksheet"
        '
        'C1CommandLink122
        '
        Me.C1CommandLink122.Command = Me.cmd_record_fitnesstest
        Me.C1CommandLink122.Text = "5-Log Fitness Tests"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.C1PictureBox7)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(3, 16)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(114, 140)
        Me.Panel9.TabIndex = 0
        '
        'C1PictureBox7
        '
        Me.C1PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C1PictureBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PictureBox7.Image = CType(resources.GetObject("C1PictureBox7.Image"), System.Drawing.Image)
        Me.C1PictureBox7.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox7.Name = "C1PictureBox7"
        Me.C1PictureBox7.Size = New System.Drawing.Size(114, 140)
        Me.C1PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C1PictureBox7.TabIndex = 5
        '
        'C1DockingTabPage7
        '
        Me.C1DockingTabPage7.Controls.Add(Me.GroupBox7)
        Me.C1DockingTabPage7.ImageIndex = -1
        Me.C1DockingTabPage7.Location = New System.Drawing.Point(0, 24)
        Me.C1DockingTabPage7.Name = "C1DockingTabPage7"
        Me.C1DockingTabPage7.Size = New System.Drawing.Size(1016, 642)
        Me.C1DockingTabPage7.TabIndex = 7
        Me.C1DockingTabPage7.Text = "7-Bodybuilding"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.C1OutBar7)
        Me.GroupBox7.Controls.Add(Me.Panel10)
        Me.GroupBox7.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox7.Location = New System.Drawing.Point(0, 20)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(120, 622)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Bodybuilding"
        '
        'C1OutBar7
        '
        Me.C1OutBar7.Controls.Add(Me.C1OutPage10)
        Me.C1OutBar7.Controls.Add(Me.C1OutPage7)
        Me.C1OutBar7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1OutBar7.Location = New System.Drawing.Point(3, 156)
        Me.C1OutBar7.Name = "C1OutBar7"
        Me.C1OutBar7.SelectedIndex = 1
        Me.C1OutBar7.Size = New System.Drawing.Size(114, 463)
        Me.C1OutBar7.Text = "Workouts"
        '
        'C1OutPage7
        '
        Me.C1OutPage7.Controls.Add(Me.C1ToolBar7)
        Me.C1OutPage7.ImageIndex = -1
        Me.C1OutPage7.Location = New System.Drawing.Point(0, 36)
        Me.C1OutPage7.Name = "C1OutPage7"
        Me.C1OutPage7.Size = New System.Drawing.Size(114, 409)
        Me.C1OutPage7.TabIndex = 0
        Me.C1OutPage7.Text = "Workouts"
        '
        'C1ToolBar7
        '
        Me.C1ToolBar7.AutoSize = False
        Me.C1ToolBar7.ButtonLookVert = C1.Win.C1Command.ButtonLookFlags.Image Or C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1ToolBar7.CommandHolder = Me.CommandHolder01
        Me.C1ToolBar7.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink128, Me.C1CommandLink129, Me.C1CommandLink107, Me.C1CommandLink126, Me.C1CommandLink124, Me.C1CommandLink123, Me.C1CommandLink132, Me.C1CommandLink130})
        Me.C1ToolBar7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1ToolBar7.Horizontal = False
        Me.C1ToolBar7.Location = New System.Drawing.Point(0, 0)
        Me.C1ToolBar7.Movable = False
        Me.C1ToolBar7.Name = "C1ToolBar7"
        Me.C1ToolBar7.Size = New System.Drawing.Size(114, 409)
        Me.C1ToolBar7.Text = "Page7"
        '
        'C1CommandLink128
        '
        Me.C1CommandLink128.Command = Me.cmd_exercises
        Me.C1CommandLink128.Text = "1-Exercises"
        '
        'C1CommandLink129
        '
        Me.C1CommandLink129.Command = Me.cmd_equipment
        Me.C1CommandLink129.Text = "2-Equipment"
        '
        'C1CommandLink107
        '
        Me.C1CommandLink107.Command = Me.cmd_workdistance
        Me.C1CommandLink107.Text = "3-Work distance"
        '
        'C1CommandLink126
        '
        Me.C1CommandLink126.Command = Me.cmd_woplans
        Me.C1CommandLink126.Text = "4-Workout Plans"
        '
        'C1CommandLink124
        '
        Me.C1CommandLink124.Command = Me.cmd_ws_maxload
        Me.C1CommandLink124.Text = "5-Max Load Worksheet"
        '
        'C1CommandLink123
        '
        Me.C1CommandLink123.Command = Me.cmd_maxload
        Me.C1CommandLink123.Text = "6-Exercise Max Load"
        '
        'C1CommandLink132
        '
        Me.C1CommandLink132.Command = Me.cmd_ws_workout
        Me.C1CommandLink132.Text = "7-Workout Worksheet"
        '
        'C1CommandLink130
        '
        Me.C1CommandLink130.Command = Me.cmd_workouts
        Me.C1CommandLink130.Text = "8-Log Workouts"
        '
        'C1OutPage10
        '
        Me.C1OutPage10.Controls.Add(Me.C1ToolBar11)
        Me.C1OutPage10.ImageIndex = -1
        Me.C1OutPage10.Location = New System.Drawing.Point(0, 18)
        Me.C1OutPage10.Name = "C1OutPage10"
        Me.C1OutPage10.Size = New System.Drawing.Size(114, 427)
        Me.C1OutPage10.TabIndex = 1
        Me.C1OutPage10.Text = "Recuperation"
        '
        'C1ToolBar11
        '
        Me.C1ToolBar11.AutoSize = False
        Me.C1ToolBar11.ButtonLookVert = C1.Win.C1Command.ButtonLookFlags.Image Or C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1ToolBar11.CommandHolder = Me.CommandHolder01
        Me.C1ToolBar11.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink116, Me.C1CommandLink115})
        Me.C1ToolBar11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1ToolBar11.Horizontal = False
        Me.C1ToolBar11.Location = New System.Drawing.Point(0, 0)
        Me.C1ToolBar11.Movable = False
        Me.C1ToolBar11.Name = "C1ToolBar11"
        Me.C1ToolBar11.Size = New System.Drawing.Size(114, 427)
        Me.C1ToolBar11.Text = "Page10"
        '
        'C1CommandLink116
        '
        Me.C1CommandLink116.Command = Me.cmd_recuptypes
        '
        'C1CommandLink115
        '
        Me.C1CommandLink115.Command = Me.cmd_recupevents
        Me.C1CommandLink115.Text = "2-Log Recuperation"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.C1PictureBox6)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(3, 16)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(114, 140)
        Me.Panel10.TabIndex = 0
        '
        'C1PictureBox6
        '
        Me.C1PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C1PictureBox6.Dock = System.Windows.Forms.DockStyle.Top
        Me.C1PictureBox6.Image = CType(resources.GetObject("C1PictureBox6.Image"), System.Drawing.Image)
        Me.C1PictureBox6.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox6.Name = "C1PictureBox6"
        Me.C1PictureBox6.Size = New System.Drawing.Size(114, 140)
        Me.C1PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C1PictureBox6.TabIndex = 4
        '
        'C1ToolBar8
        '
        Me.C1ToolBar8.AutoSize = False
        Me.C1ToolBar8.ButtonLookVert = C1.Win.C1Command.ButtonLookFlags.Image Or C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1ToolBar8.CommandHolder = Me.CommandHolder01
        Me.C1ToolBar8.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink86, Me.C1CommandLink98, Me.C1CommandLink87, Me.C1CommandLink88, Me.C1CommandLink89, Me.C1CommandLink90, Me.C1CommandLink91, Me.C1CommandLink92, Me.C1CommandLink93, Me.C1CommandLink94})
        Me.C1ToolBar8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1ToolBar8.Horizontal = False
        Me.C1ToolBar8.Location = New System.Drawing.Point(0, 0)
        Me.C1ToolBar8.Movable = False
        Me.C1ToolBar8.Name = "C1ToolBar8"
        Me.C1ToolBar8.Size = New System.Drawing.Size(117, 550)
        '
        'C1CommandLink86
        '
        Me.C1CommandLink86.Command = Me.cmd_intk_supplements
        '
        'C1CommandLink98
        '
        Me.C1CommandLink98.Command = Me.cmd_testgroups
        '
        'C1CommandLink87
        '
        Me.C1CommandLink87.Command = Me.cmd_athlete
        '
        'C1CommandLink88
        '
        Me.C1CommandLink88.Command = Me.cmd_Supplement_Plans
        '
        'C1CommandLink89
        '
        Me.C1CommandLink89.Command = Me.cmd_supplements
        '
        'C1CommandLink90
        '
        Me.C1CommandLink90.Command = Me.cmd_drugs
        '
        'C1CommandLink91
        '
        Me.C1CommandLink91.Command = Me.cmd_drugclasses
        '
        'C1CommandLink92
        '
        Me.C1CommandLink92.Command = Me.cmd_manuf
        '
        'C1CommandLink93
        '
        Me.C1CommandLink93.Command = Me.cmd_claims
        '
        'C1CommandLink94
        '
        Me.C1CommandLink94.Command = Me.cmd_fact
        '
        'C1OutPage8
        '
        Me.C1OutPage8.ImageIndex = -1
        Me.C1OutPage8.Location = New System.Drawing.Point(0, 18)
        Me.C1OutPage8.Name = "C1OutPage8"
        Me.C1OutPage8.Size = New System.Drawing.Size(117, 550)
        Me.C1OutPage8.TabIndex = 0
        '
        'C1ToolBar9
        '
        Me.C1ToolBar9.AutoSize = False
        Me.C1ToolBar9.ButtonLookVert = C1.Win.C1Command.ButtonLookFlags.Image Or C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1ToolBar9.CommandHolder = Me.CommandHolder01
        Me.C1ToolBar9.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.C1CommandLink95, Me.C1CommandLink96})
        Me.C1ToolBar9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1ToolBar9.Horizontal = False
        Me.C1ToolBar9.Location = New System.Drawing.Point(0, 0)
        Me.C1ToolBar9.Movable = False
        Me.C1ToolBar9.Name = "C1ToolBar9"
        Me.C1ToolBar9.Size = New System.Drawing.Size(117, 532)
        '
        'C1CommandLink95
        '
        Me.C1CommandLink95.Command = Me.cmd_recupevents
        '
        'C1CommandLink96
        '
        Me.C1CommandLink96.Command = Me.cmd_recuptypes
        '
        'C1OutPage9
        '
        Me.C1OutPage9.ImageIndex = -1
        Me.C1OutPage9.Location = New System.Drawing.Point(0, 36)
        Me.C1OutPage9.Name = "C1OutPage9"
        Me.C1OutPage9.Size = New System.Drawing.Size(117, 532)
        Me.C1OutPage9.TabIndex = 1
        Me.C1OutPage9.Visible = False
        '
        'C1OutBar8
        '
        Me.C1OutBar8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1OutBar8.Location = New System.Drawing.Point(0, 0)
        Me.C1OutBar8.Name = "C1OutBar8"
        Me.C1OutBar8.Size = New System.Drawing.Size(117, 586)
        '
        'Panel3
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 160)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(117, 586)
        Me.Panel3.TabIndex = 7
        '
        'C1PictureBox8
        '
        Me.C1PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C1PictureBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PictureBox8.Image = CType(resources.GetObject("C1PictureBox8.Image"), System.Drawing.Image)
        Me.C1PictureBox8.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox8.Name = "C1PictureBox8"
        Me.C1PictureBox8.Size = New System.Drawing.Size(128, 136)
        Me.C1PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C1PictureBox8.TabIndex = 6
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(128, 136)
        Me.Panel2.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 20)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(117, 140)
        Me.Panel1.TabIndex = 6
        '
        'hp_Overviews
        '
        Me.hp_Overviews.HelpNamespace = "C:\Program Files\Common Files\Quavodex\Help\FitnessStudy_Help.chm"
        '
        'C1CommandLink176
        '
        Me.C1CommandLink176.Command = Me.cmd_elements
        Me.C1CommandLink176.Text = "1-Food Elements"
        '
        'C1CommandLink177
        '
        Me.C1CommandLink177.Command = Me.cmd_athlete_config
        Me.C1CommandLink177.Text = "2-Athletes"
        '
        'C1CommandLink178
        '
        Me.C1CommandLink178.Command = Me.cmd_questions
        Me.C1CommandLink178.Text = "3-Questions"
        '
        'C1CommandLink179
        '
        Me.C1CommandLink179.Command = Me.cmd_study_general
        Me.C1CommandLink179.Text = "4-Studies"
        '
        'C1CommandLink180
        '
        Me.C1CommandLink180.Command = Me.cmd_testgroups
        Me.C1CommandLink180.Text = "5-Testgroups"
        '
        'C1CommandLink181
        '
        Me.C1CommandLink181.Command = Me.cmd_elements
        Me.C1CommandLink181.Text = "1-Food Elements"
        '
        'C1CommandLink182
        '
        Me.C1CommandLink182.Command = Me.cmd_athlete_config
        Me.C1CommandLink182.Text = "2-Athletes"
        '
        'C1CommandLink183
        '
        Me.C1CommandLink183.Command = Me.cmd_questions
        Me.C1CommandLink183.Text = "3-Questions"
        '
        'C1CommandLink184
        '
        Me.C1CommandLink184.Command = Me.cmd_study_general
        Me.C1CommandLink184.Text = "4-Studies"
        '
        'C1CommandLink185
        '
        Me.C1CommandLink185.Command = Me.cmd_testgroups
        Me.C1CommandLink185.Text = "5-Testgroups"
        '
        'C1CommandLink186
        '
        Me.C1CommandLink186.Command = Me.cmd_elements
        Me.C1CommandLink186.Text = "1-Food Elements"
        '
        'C1CommandLink187
        '
        Me.C1CommandLink187.Command = Me.cmd_athlete_config
        Me.C1CommandLink187.Text = "2-Athletes"
        '
        'C1CommandLink188
        '
        Me.C1CommandLink188.Command = Me.cmd_questions
        Me.C1CommandLink188.Text = "3-Questions"
        '
        'C1CommandLink189
        '
        Me.C1CommandLink189.Command = Me.cmd_study_general
        Me.C1CommandLink189.Text = "4-Studies"
        '
        'C1CommandLink190
        '
        Me.C1CommandLink190.Command = Me.cmd_testgroups
        Me.C1CommandLink190.Text = "5-Testgroups"
        '
        'C1OutPage5
        '
        Me.C1OutPage5.ImageIndex = -1
        Me.C1OutPage5.Location = New System.Drawing.Point(0, 18)
        Me.C1OutPage5.Name = "C1OutPage5"
        Me.C1OutPage5.Size = New System.Drawing.Size(389, 586)
        Me.C1OutPage5.TabIndex = 0
        Me.C1OutPage5.Text = "Express Config"
        '
        'main_FitnessStudy
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 685)
        Me.Controls.Add(Me.C1CommandDock5)
        Me.Controls.Add(Me.C1MainMenu1)
        Me.hp_Overviews.SetHelpKeyword(Me, "Hythial Overview")
        Me.hp_Overviews.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.KeywordIndex)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "main_FitnessStudy"
        Me.hp_Overviews.SetShowHelp(Me, True)
        Me.Text = "Hythial Pro - Personal Health, Diet and Fitness Application"
        CType(Me.CommandHolder01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1CommandDock5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1CommandDock5.ResumeLayout(False)
        CType(Me.C1DockingTab5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab5.ResumeLayout(False)
        Me.C1DockingTabPage5.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.C1OutBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1OutBar1.ResumeLayout(False)
        Me.C1OutPage1.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        CType(Me.C1OutBar5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage9.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.C1OutBar10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1OutBar10.ResumeLayout(False)
        Me.C1OutPage18.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.C1DockingTabPage8.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.C1OutBar13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1OutBar13.ResumeLayout(False)
        Me.C1OutPage11.ResumeLayout(False)
        CType(Me.C1OutBar11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1OutBar9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.C1DockingTabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.C1OutBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1OutBar2.ResumeLayout(False)
        Me.C1OutPage2.ResumeLayout(False)
        Me.C1OutPage19.ResumeLayout(False)
        Me.C1OutPage20.ResumeLayout(False)
        Me.C1OutPage21.ResumeLayout(False)
        Me.C1OutPage22.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.C1DockingTabPage3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.C1OutBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1OutBar3.ResumeLayout(False)
        Me.C1OutPage3.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.C1DockingTabPage4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.C1OutBar4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1OutBar4.ResumeLayout(False)
        Me.C1OutPage4.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.C1DockingTabPage10.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.C1OutBar12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1OutBar12.ResumeLayout(False)
        Me.C1OutPage12.ResumeLayout(False)
        Me.C1OutPage13.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.C1DockingTabPage7.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.C1OutBar7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1OutBar7.ResumeLayout(False)
        Me.C1OutPage7.ResumeLayout(False)
        Me.C1OutPage10.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        CType(Me.C1OutBar8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
