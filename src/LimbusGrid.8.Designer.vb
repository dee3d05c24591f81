Partial Class LimbusGrid
    Inherits System.Windows.Forms.UserControl

End Class
