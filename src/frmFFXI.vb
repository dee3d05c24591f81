Partial Class frmFFXI
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' WithEvents lets methods attach to these items with Handles clauses. Assigning a new object
    ''' to one of these fields moves those handlers to the new object, and setting it to Nothing
    ''' detaches them, so replace an item by reassigning the field.
    ''' </summary>
    Friend WithEvents tsbCrafting As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbMacros As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbFFXISettings As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbHelp As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsmiHelpCenter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiCheckForUpdates As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiAboutFFXICalculator As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClear As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsmiClearAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiClearMerits As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiClearExperiencePoints As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiClearAssault As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiClearAbyssea As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiClearMacros As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiClearFFXISettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiClearHealing As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbTools As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsmiToolsOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbEquipment As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiClearPorterMoogle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiClearDelay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiClearBlueMagicChecklist As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' A Sub that takes one String fits this delegate, so it can be passed to Control.Invoke to set
    ''' progress text on the UI thread when work runs on another thread.
    ''' </summary>
    Public Delegate Sub SetProgressCallback(ByVal text As String)
End Class
