Imports System.ComponentModel
Imports Xheo.Licensing

<LicenseProvider(GetType(ExtendedLicenseProvider))> Partial Public Class main_FitnessStudy
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because the field is declared WithEvents, any method in this class whose Handles clause
    ''' names cmd_rs_bloodread.Click is wired up automatically. Assigning another object to the
    ''' field at run time detaches such handlers from the old command and attaches them to the new
    ''' one. Assigning Nothing leaves them attached to no object.
    ''' </summary>
    Friend WithEvents cmd_rs_bloodread As C1.Win.C1Command.C1Command
    ''' <summary>
    ''' A link is the visible entry in a menu or toolbar, and it raises whatever command its Command
    ''' property points to. The number in the link's name says nothing about which command it
    ''' carries. Renumbering or moving links therefore leaves every command unchanged.
    ''' </summary>
    Friend WithEvents C1CommandLink74 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_rs_sportblood As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_sportplans As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink75 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' A C1CommandMenu is itself a kind of command. When it is placed through a link inside another
    ''' menu or a toolbar, it opens as a submenu. Its entries are its own links, shown in the order
    ''' of its link collection and not in the order the fields are declared here.
    ''' </summary>
    Friend WithEvents C1CommandMenu14 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink76 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' cmd_rs_fitread opens a group of fit commands (read, recup, suppl, food, drugs, blood) that
    ''' mirrors the sport group declared further down. Each one is a separate object, so disabling
    ''' or handling a fit command does nothing to its sport counterpart.
    ''' </summary>
    Friend WithEvents cmd_rs_fitread As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink52 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink77 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_rs_fitrecup As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink78 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_rs_fitsuppl As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink79 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_rs_fitfood As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink80 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink51 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_rs_fitdrugs As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink81 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_rs_fitblood As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink82 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_countries As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_sportevents As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink83 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_vendors As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink84 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_shoppingLists As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink85 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_shopevent As C1.Win.C1Command.C1Command
    ''' <summary>
    ''' Friend access lets any class in the same assembly reach these fields, so another form can
    ''' set a command's Enabled state directly. Several links can carry one command, so such a
    ''' change shows in every place the command appears, not only in one menu.
    ''' </summary>
    Friend WithEvents cmd_configsports As C1.Win.C1Command.C1Command
    ''' <summary>
    ''' The dock hosts C1DockingTab5, and the docking tab in turn hosts the C1DockingTabPage side
    ''' panels. A page shows only while it sits inside a tab that is docked.
    ''' </summary>
    Friend WithEvents C1CommandDock5 As C1.Win.C1Command.C1CommandDock
    ''' <summary>
    ''' The docking tab keeps its pages in its own collection, and the order of tabs on screen
    ''' follows that collection. A page taken out of the collection stops showing, even though a
    ''' field still refers to it.
    ''' </summary>
    Friend WithEvents C1DockingTab5 As C1.Win.C1Command.C1DockingTab
    ''' <summary>
    ''' Controls placed on this page become its children. They are hidden whenever another page of
    ''' the same docking tab is selected, and they show again only when this page is brought to the
    ''' front.
    ''' </summary>
    Friend WithEvents C1DockingTabPage5 As C1.Win.C1Command.C1DockingTabPage
    ''' <summary>
    ''' Each C1OutBar holds C1OutPage items, and each page normally carries one C1ToolBar whose
    ''' links show the commands. Moving a command between side panels therefore means moving its
    ''' link between toolbars, not changing the command.
    ''' </summary>
    Friend WithEvents C1OutBar5 As C1.Win.C1Command.C1OutBar
    Friend WithEvents C1CommandLink97 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink101 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' cmd_wo_read, cmd_wo_drugs and cmd_wosupplement share a prefix, but the library treats them
    ''' as unrelated objects. Only the menus or toolbars whose links point at them place them
    ''' together on screen.
    ''' </summary>
    Friend WithEvents cmd_wo_read As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink102 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink103 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandMenu15 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents cmd_rs_sportsuppl As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink39 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink50 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink104 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink38 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' Numbered menus such as C1CommandMenu9 can be nested: a menu shown through a link in another
    ''' menu becomes its submenu. Showing the same menu under two parents needs two separate links.
    ''' </summary>
    Friend WithEvents C1CommandMenu9 As C1.Win.C1Command.C1CommandMenu
    ''' <summary>
    ''' A command with no link attached is never shown, so it cannot be clicked from the interface
    ''' even though it exists in the holder.
    ''' </summary>
    Friend WithEvents C1Command1 As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink69 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' cmd_recipes and cmd_prnt_recipes are different commands. A Handles clause written for one
    ''' does not fire when the other is clicked, so opening and printing recipes each need their own
    ''' handler.
    ''' </summary>
    Friend WithEvents cmd_recipes As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_meals As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_wosupplement As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_UOM As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink37 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_manuf As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink6 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_recupevents As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink36 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_fact As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_fancymenu As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink55 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_rs_sportdrug As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink49 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_mealplans As C1.Win.C1Command.C1Command
    ''' <summary>
    ''' A C1ToolBar lists C1CommandLink objects. The same command can sit on a toolbar and in a menu
    ''' at once, provided each place has its own link.
    ''' </summary>
    Friend WithEvents C1ToolBar8 As C1.Win.C1Command.C1ToolBar
    Friend WithEvents C1CommandLink70 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandMenu10 As C1.Win.C1Command.C1CommandMenu
    ''' <summary>
    ''' cmd_recuptypes and cmd_recupevents are distinct commands, even though both deal with recup
    ''' entries. Changing the text or Enabled state of one leaves the other as it was.
    ''' </summary>
    Friend WithEvents cmd_recuptypes As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink68 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' cmd_research is typed as C1CommandMenu, not C1Command like the other cmd_ fields. Code that
    ''' treats every cmd_ field as a plain command must allow for this one being a menu that carries
    ''' its own links.
    ''' </summary>
    Friend WithEvents cmd_research As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink86 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink56 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_rs_sportfood As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink46 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandMenu13 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink98 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink41 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink57 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' cmd_drugs, cmd_drugclasses and cmd_nav_drugclasses are three distinct commands. A handler
    ''' written for cmd_drugclasses does not fire when a link carrying cmd_nav_drugclasses is
    ''' clicked, and the reverse holds as well.
    ''' </summary>
    Friend WithEvents cmd_drugs As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink71 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink67 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink87 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink27 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink58 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink42 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_rs_sportRecup As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_drugclasses As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink88 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_wo_drugs As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink72 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_dietfoodfacts As C1.Win.C1Command.C1Command
    ''' <summary>
    ''' Visual Basic names are not case-sensitive, so code may write cmd_supplement_plans in any
    ''' casing and still refer to this field. Declaring another field that differs from it only in
    ''' case would fail to compile.
    ''' </summary>
    Friend WithEvents cmd_Supplement_Plans As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink18 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink59 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink89 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_rs_sportread As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink43 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink66 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' cmd_question_results, cmd_supplement_results and cmd_study_results are separate commands.
    ''' Each result entry needs its own link on screen and its own reaction to a click.
    ''' </summary>
    Friend WithEvents cmd_question_results As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandMenu11 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink90 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' cmd_reading_plans, cmd_activity_plans and cmd_woplans are distinct commands. Each needs its
    ''' own handler or link setup to do anything.
    ''' </summary>
    Friend WithEvents cmd_reading_plans As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_calories_foodactivty As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_supplement_results As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink60 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink91 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink44 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink24 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' C1Command4 has no descriptive name, so its role can be learned only from the links that
    ''' carry it and any Handles clause that names it. Check both before renaming or removing it,
    ''' because removing the field breaks every Handles clause that refers to it.
    ''' </summary>
    Friend WithEvents C1Command4 As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink12 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink92 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_study_results As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_activity_plans As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink23 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink65 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink93 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink94 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' An out page shows its contents only while it is the selected page of its out bar. Selecting
    ''' another page of the same bar collapses this one, so controls on different pages are never
    ''' visible at the same time.
    ''' </summary>
    Friend WithEvents C1OutPage8 As C1.Win.C1Command.C1OutPage
    Friend WithEvents C1CommandLink48 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' A toolbar shows buttons only for the links in its own collection. Adding a link here does
    ''' not remove the command from other toolbars or menus, because each placement has its own
    ''' link.
    ''' </summary>
    Friend WithEvents C1ToolBar9 As C1.Win.C1Command.C1ToolBar
    Friend WithEvents C1CommandLink95 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink96 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1OutPage9 As C1.Win.C1Command.C1OutPage
    ''' <summary>
    ''' C1OutBar5 and C1OutBar8 are separate controls, each with its own page collection and its own
    ''' selected page. Changing the selection in one leaves the other untouched.
    ''' </summary>
    Friend WithEvents C1OutBar8 As C1.Win.C1Command.C1OutBar
    ''' <summary>
    ''' Panel1, Panel2 and Panel3 are plain containers. Controls inside a panel move, resize and
    ''' hide together with it, so hiding a panel hides everything placed in it.
    ''' </summary>
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' C1PictureBox8 is a control, so it shows only while its parent container is visible. Moving
    ''' it to another container takes it out of the one it sits in now.
    ''' </summary>
    Friend WithEvents C1PictureBox8 As C1.Win.C1Input.C1PictureBox
    Friend WithEvents cmd_rs_wo_mealfacts As C1.Win.C1Command.C1Command
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmd_testgroups As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink105 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink47 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink108 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink109 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink110 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink111 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink112 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink113 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink114 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink115 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink53 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink116 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' The cmd_ws_ commands (supl, training, fitness, maxload, workout, activity, meals, readings)
    ''' are declared in scattered places in this list. They are still independent objects, and only
    ''' the links that point at them decide where they appear side by side.
    ''' </summary>
    Friend WithEvents cmd_ws_supl As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink99 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandMenu6 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents cmd_ws_training As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink106 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink118 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink120 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_ws_fitness As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink121 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink122 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink123 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink124 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1Command3 As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_ws_maxload As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink126 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink40 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink128 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink129 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink73 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink130 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink131 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink132 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_ws_workout As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink117 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink133 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink54 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink135 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' cmd_record_fitnesstest and cmd_fitnesstest_plan are separate commands with their own links.
    ''' Enabling or disabling one leaves the other as it is.
    ''' </summary>
    Friend WithEvents cmd_record_fitnesstest As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_ws_activity As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_ws_meals As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink140 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink141 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink142 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink143 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink144 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink145 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink146 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink147 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink148 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_woblood_compl As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink34 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink149 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink150 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink151 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink152 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink153 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink154 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_ws_readings As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink156 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink157 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink158 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink164 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_containers As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_fitnesstest_plan As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink61 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink165 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink166 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' cmd_shoplist_prnt and cmd_shoppingLists are different commands. A click on a link carrying
    ''' one raises only that command's Click event.
    ''' </summary>
    Friend WithEvents cmd_shoplist_prnt As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink167 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_prnt_recipes As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink163 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink160 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink161 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink137 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink139 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink136 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink33 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink100 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' cmd_athlete_config and cmd_configsports are separate commands. Disabling one leaves every
    ''' link carrying the other clickable.
    ''' </summary>
    Friend WithEvents cmd_athlete_config As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink107 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_workdistance As C1.Win.C1Command.C1Command
    ''' <summary>
    ''' cmd_hlp_contents is a command like any other. It opens nothing unless an event handler
    ''' reacts to it.
    ''' </summary>
    Friend WithEvents cmd_hlp_contents As C1.Win.C1Command.C1Command
    ''' <summary>
    ''' A HelpProvider is a component, not a control. Help text or a help topic takes effect only
    ''' for controls that have been registered on this provider.
    ''' </summary>
    Friend WithEvents hp_Overviews As System.Windows.Forms.HelpProvider
    ''' <summary>
    ''' The cmd_nav_ prefix is shared by cmd_nav_rs_workout_readings, cmd_nav_mealworksheet,
    ''' cmd_nav_circumstances, cmd_nav_locations and cmd_nav_drugclasses. The prefix creates no
    ''' grouping for the library, which handles each command on its own.
    ''' </summary>
    Friend WithEvents cmd_nav_rs_workout_readings As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink125 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_nav_mealworksheet As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink119 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' C1CommandMenu16 holds only the links added to its own collection. A command reached through
    ''' this menu can also appear elsewhere through a different link.
    ''' </summary>
    Friend WithEvents C1CommandMenu16 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink170 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_resources As C1.Win.C1Command.C1Command
    ''' <summary>
    ''' cmd_read_supplement and cmd_read_drug are distinct from cmd_wosupplement and cmd_wo_drugs.
    ''' Handlers and Enabled states set on one group do not carry over to the other.
    ''' </summary>
    Friend WithEvents cmd_read_supplement As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink171 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink62 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_read_drug As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink172 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_nav_circumstances As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink173 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_nav_locations As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink174 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_nav_drugclasses As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink175 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_about As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink32 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' Docking tab pages are separate objects with their own numbers. Each page needs its own
    ''' content, because a control can have only one parent at a time.
    ''' </summary>
    Friend WithEvents C1DockingTabPage9 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1CommandLink176 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink177 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' cmd_athlete_diets, cmd_diet_readings and cmd_dietfoodfacts are independent commands. Each
    ''' one reacts to a click only through a handler that names it directly.
    ''' </summary>
    Friend WithEvents cmd_athlete_diets As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_fitness As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink63 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink25 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandMenu12 As C1.Win.C1Command.C1CommandMenu
    ''' <summary>
    ''' cmd_elements is a command like the others, and it appears only where a link in a menu or
    ''' toolbar carries it.
    ''' </summary>
    Friend WithEvents cmd_elements As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink64 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink8 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_diet_readings As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink45 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' cmd_prefab is the last field declared, but declaration order has no effect on layout or on
    ''' the order of menu entries.
    ''' </summary>
    Friend WithEvents cmd_prefab As C1.Win.C1Command.C1Command

#Region "Component Designer generated code"
    ' Required by the Windows Form Designer

#End Region
End Class
