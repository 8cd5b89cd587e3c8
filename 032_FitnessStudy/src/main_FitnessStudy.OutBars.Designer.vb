Partial Class main_FitnessStudy
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	Friend WithEvents C1CommandLink191 As C1.Win.C1Command.C1CommandLink
	Friend WithEvents C1CommandLink169 As C1.Win.C1Command.C1CommandLink
	Friend WithEvents C1CommandLink168 As C1.Win.C1Command.C1CommandLink
	Friend WithEvents C1CommandLink162 As C1.Win.C1Command.C1CommandLink
	Friend WithEvents C1CommandLink159 As C1.Win.C1Command.C1CommandLink
	Friend WithEvents C1CommandLink155 As C1.Win.C1Command.C1CommandLink
	Friend WithEvents C1CommandLink138 As C1.Win.C1Command.C1CommandLink
	Friend WithEvents C1CommandLink134 As C1.Win.C1Command.C1CommandLink
	Friend WithEvents C1CommandLink127 As C1.Win.C1Command.C1CommandLink
	Friend WithEvents C1ToolBar5 As C1.Win.C1Command.C1ToolBar
	Friend WithEvents C1OutPage11 As C1.Win.C1Command.C1OutPage
	Friend WithEvents C1OutBar13 As C1.Win.C1Command.C1OutBar
	Friend WithEvents C1ToolBar1 As C1.Win.C1Command.C1ToolBar
	Friend WithEvents C1OutPage1 As C1.Win.C1Command.C1OutPage
	Friend WithEvents C1OutBar1 As C1.Win.C1Command.C1OutBar
	Friend WithEvents C1PictureBox5 As C1.Win.C1Input.C1PictureBox
	Friend WithEvents Panel11 As System.Windows.Forms.Panel
#End Region
End Class
