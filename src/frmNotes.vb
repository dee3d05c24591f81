''' <summary>
''' Holds no code of its own; the borderless, control-box-free layout lives in the designer part.
''' </summary>
Public Class frmNotes

End Class
