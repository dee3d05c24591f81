Partial Class frmMerits
    Inherits System.Windows.Forms.Form

    Friend WithEvents butMeritsSetDesired As System.Windows.Forms.Button
    Friend WithEvents butMeritsSetCurrent As System.Windows.Forms.Button
    Friend WithEvents butCopyMerits As System.Windows.Forms.Button
    Friend WithEvents GroupBox48 As System.Windows.Forms.GroupBox
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents lblMeritsTotalEXP As System.Windows.Forms.Label
    Friend WithEvents lblMeritsCurrent As System.Windows.Forms.Label
    Friend WithEvents GroupBox49 As System.Windows.Forms.GroupBox
    Friend WithEvents tlpMeritsJobSpecificMerits As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblMeritsJobSpecificMeritsWAR As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificMeritsMNK As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificMeritsWHM As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificMeritsBLM As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificMeritsRDM As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificMeritsTHF As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificMeritsPLD As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificMeritsDRK As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificMeritsBST As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificMeritsBRD As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificMeritsSCH As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificMeritsRNG As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificMeritsDNC As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificMeritsSAM As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificMeritsNIN As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificMeritsDRG As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificMeritsSMN As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificMeritsBLU As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificMeritsCOR As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificMeritsPUP As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
End Class
