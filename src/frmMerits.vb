<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMerits
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents rbtMeritsJobSpecificMinus27 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificMinus28 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificMinus11 As RepeatButton
    ''' <summary>
    ''' The order of field declarations has no effect on layout or tab order, which depend only on
    ''' how the controls are created and added. That is why Plus11 can sit among the Minus buttons,
    ''' and why these lines can be regrouped without changing the form.
    ''' </summary>
    Friend WithEvents rbtMeritsJobSpecificPlus11 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificMinus12 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificMinus13 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificMinus14 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificMinus15 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificMinus16 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificMinus17 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificPlus21 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificPlus22 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificPlus23 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificPlus24 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificPlus25 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificPlus26 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificPlus27 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificPlus28 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificPlus12 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificPlus13 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificPlus14 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificPlus15 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificPlus16 As RepeatButton
    Friend WithEvents rbtMeritsJobSpecificPlus17 As RepeatButton

    ''' <summary>
    ''' PlayerMerits has no initializer and no WithEvents, so it is Nothing until something assigns
    ''' it. Any member access on it before then throws a NullReferenceException. Replacing the
    ''' instance does not rewire any handler.
    ''' </summary>
    Friend PlayerMerits As Merits
End Class
