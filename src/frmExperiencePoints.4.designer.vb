Partial Class frmExperiencePoints
    Inherits System.Windows.Forms.Form

End Class
