Imports vb = Microsoft.VisualBasic
Imports System
Imports System.Drawing
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports C1.Win.C1Command
Imports System.ComponentModel.Design
Imports C1.Win.C1TrueDBGrid
Imports C1.Win.C1Chart
Imports C1.Win.C1FlexGrid
Imports System.Runtime.Remoting.RemotingServices
Imports System.Web


Partial Public Class main_FitnessStudy
    Inherits System.Windows.Forms.Form


#Region "Controls"
#End Region

End Class
