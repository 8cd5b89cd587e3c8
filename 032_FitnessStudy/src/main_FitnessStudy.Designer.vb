Partial Class main_FitnessStudy
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        _license = System.ComponentModel.LicenseManager.Validate(GetType(main_FitnessStudy), Me)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
        If (_license IsNot Nothing) Then
            _license.Dispose()
            _license = Nothing
        End If
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents C1MainMenu1 As C1.Win.C1Command.C1MainMenu
    Friend WithEvents CommandHolder01 As C1.Win.C1Command.C1CommandHolder
    Friend WithEvents C1CommandLink1 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink2 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandMenu1 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink3 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1Command2 As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandMenu2 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink4 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink5 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandMenu3 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink7 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandMenu4 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink9 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandMenu5 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink10 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink11 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink13 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandMenu7 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink14 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink17 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandMenu8 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents cmd_nutrients As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_facts As C1.Win.C1Command.C1Command
    Friend WithEvents cmdlink_questions As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_questions As C1.Win.C1Command.C1Command
    Friend WithEvents cmdlink_readingtypes As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_readingtypes As C1.Win.C1Command.C1Command
    Friend WithEvents cmdlink_nutrients As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmdlink_supplements As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_supplements As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink15 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_diets As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink16 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_recipe_classes As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_supplementgroups As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_athletes As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_lookup As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink21 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_exercises As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink22 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_equipment As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_study_general As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_woplans As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink26 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_activities As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_readings As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink28 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink29 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_workouts As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_mealIntake As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink30 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_intk_supplements As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink31 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_rec_activities As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_athlete As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink19 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_maxload As C1.Win.C1Command.C1Command
    Friend WithEvents cmd_studysupplements As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink35 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents cmd_claims As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink20 As C1.Win.C1Command.C1CommandLink

#End Region
#Region " Licensing Code "
    Dim _license As Xheo.Licensing.License = Nothing
#End Region
End Class
