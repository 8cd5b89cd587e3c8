Partial Public Class main_FitnessStudy
    Inherits System.Windows.Forms.Form

End Class
