Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents chi_edu_college_school_val3 As System.Windows.Forms.TextBox
End Class
