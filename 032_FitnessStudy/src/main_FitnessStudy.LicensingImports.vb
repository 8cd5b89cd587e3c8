Imports Microsoft.Win32
Imports Xheo.Licensing
Imports System.ComponentModel
Imports C1.Win.C1Command
Imports C1.Win.C1TrueDBGrid
Partial Public Class main_FitnessStudy
   Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region
End Class 'main_FitnessStudy
