Option Strict Off
Option Explicit On

Partial Public Class main_FitnessStudy
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region 
End Class
