Partial Public Class frmSkillchains
    Inherits System.Windows.Forms.Form

End Class
