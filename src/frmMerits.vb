<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMerits
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The base Dispose sits in Finally, so the form's window and child controls are released
        ' even if disposing the component container throws.
        Try
            ' disposing is False when the call comes from the finalizer, and managed objects must
            ' not be touched then; components is Nothing when no component was ever added to the
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Creates every control of the screen and places it: the general merits on the left (category
    ''' headers, then one row a merit), the job merits on the right (job headers, then the rows of
    ''' group 1 and group 2), and below them the merit points total with its buttons.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.butMeritsSetDesired = New System.Windows.Forms.Button()
        Me.butMeritsSetCurrent = New System.Windows.Forms.Button()
        Me.butCopyMerits = New System.Windows.Forms.Button()
        Me.GroupBox48 = New System.Windows.Forms.GroupBox()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.lblMeritsTotalEXP = New System.Windows.Forms.Label()
        Me.lblMeritsCurrent = New System.Windows.Forms.Label()
        Me.GroupBox49 = New System.Windows.Forms.GroupBox()
        Me.tlpMeritsJobSpecificMerits = New System.Windows.Forms.TableLayoutPanel()
        Me.lblMeritsJobSpecificMeritsWAR = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificMeritsMNK = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificMeritsWHM = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificMeritsBLM = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificMeritsRDM = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificMeritsTHF = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificMeritsPLD = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificMeritsDRK = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificMeritsBST = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificMeritsBRD = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificMeritsSCH = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificMeritsRNG = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificMeritsDNC = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificMeritsSAM = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificMeritsNIN = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificMeritsDRG = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificMeritsSMN = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificMeritsBLU = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificMeritsCOR = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificMeritsPUP = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblMeritsGeneralMeritsHPMP = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralMeritsAttributes = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralMeritsCombatSkills = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralMeritsMagicSkills = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralMeritsOthers = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralMeritsWeaponSkills = New System.Windows.Forms.Label()
        Me.lblMeritsGeneral2 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneral3 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneral4 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneral5 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneral6 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneral7 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneral8 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneral9 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneral10 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneral11 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneral12 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneral13 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneral14 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneral15 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneral16 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneral17 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneral18 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralValue2 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralValue3 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralValue4 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralValue5 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralValue6 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralValue7 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralValue8 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralValue9 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralValue10 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralValue11 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralValue12 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralValue13 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralValue14 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralValue15 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralValue16 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralValue17 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralValue18 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralValue19 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneral19 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneralValue1 = New System.Windows.Forms.Label()
        Me.lblMeritsGeneral1 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecific11 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecific21 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecific12 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecific22 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecific13 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecific23 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecific14 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecific24 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecific15 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecific25 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecific16 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecific26 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecific17 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecific27 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecific28 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificValue11 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificValue21 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificValue12 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificValue22 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificValue13 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificValue23 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificValue14 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificValue24 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificValue15 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificValue25 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificValue16 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificValue26 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificValue17 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificValue27 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificValue28 = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificMeritsGEO = New System.Windows.Forms.Label()
        Me.lblMeritsJobSpecificMeritsRUN = New System.Windows.Forms.Label()
        Me.tlpMeritsGeneralMerits = New FFXICalculator.DBTableLayoutPanel()
        Me.DbTableLayoutPanel1 = New FFXICalculator.DBTableLayoutPanel()
        Me.lblMeritsCategoryStatus = New System.Windows.Forms.Label()
        Me.tlpMeritsJobSpecificGroup2Merits = New FFXICalculator.DBTableLayoutPanel()
        Me.tlpMeritsJobSpecificGroup1Merits = New FFXICalculator.DBTableLayoutPanel()
        Me.DbTableLayoutPanel3 = New FFXICalculator.DBTableLayoutPanel()
        Me.lblMeritsJobSpecificGroup2Status = New System.Windows.Forms.Label()
        Me.DbTableLayoutPanel2 = New FFXICalculator.DBTableLayoutPanel()
        Me.lblMeritsJobSpecificGroup1Status = New System.Windows.Forms.Label()
        Me.rbtMeritsGeneralPlus1 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralMinus1 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralMinus2 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralMinus3 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralMinus4 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralMinus5 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralMinus6 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralMinus7 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralMinus8 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralMinus9 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralMinus10 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralMinus11 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralMinus12 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralMinus13 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralMinus14 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralMinus15 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralMinus16 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralMinus17 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralMinus18 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralMinus19 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralPlus2 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralPlus3 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralPlus4 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralPlus5 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralPlus6 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralPlus7 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralPlus8 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralPlus9 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralPlus10 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralPlus11 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralPlus12 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralPlus13 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralPlus14 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralPlus15 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralPlus16 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralPlus17 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralPlus18 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsGeneralPlus19 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificMinus21 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificMinus22 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificMinus23 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificMinus24 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificMinus25 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificMinus26 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificMinus27 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificMinus28 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificMinus11 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificPlus11 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificMinus12 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificMinus13 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificMinus14 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificMinus15 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificMinus16 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificMinus17 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificPlus21 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificPlus22 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificPlus23 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificPlus24 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificPlus25 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificPlus26 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificPlus27 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificPlus28 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificPlus12 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificPlus13 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificPlus14 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificPlus15 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificPlus16 = New FFXICalculator.RepeatButton()
        Me.rbtMeritsJobSpecificPlus17 = New FFXICalculator.RepeatButton()
        Me.SuspendLayout()
        '
        'GroupBox2: general merits
        '
        Me.GroupBox2.Text = "General Merits"
        Me.GroupBox2.SetBounds(3, 3, 450, 555)
        Me.GroupBox2.Controls.AddRange(New Control() {Me.TableLayoutPanel1, Me.DbTableLayoutPanel1, Me.tlpMeritsGeneralMerits})
        Me.TableLayoutPanel1.SetBounds(6, 18, 438, 44)
        LayOutHeaders(Me.TableLayoutPanel1, 3, New Label() {Me.lblMeritsGeneralMeritsHPMP, Me.lblMeritsGeneralMeritsAttributes, _
                      Me.lblMeritsGeneralMeritsCombatSkills, Me.lblMeritsGeneralMeritsMagicSkills, Me.lblMeritsGeneralMeritsOthers, _
                      Me.lblMeritsGeneralMeritsWeaponSkills}, _
                      {"HP/MP", "Attributes", "Combat Skills", "Magic Skills", "Others", "Weapon Skills"})
        Me.DbTableLayoutPanel1.SetBounds(6, 64, 438, 20)
        Me.DbTableLayoutPanel1.Controls.Add(Me.lblMeritsCategoryStatus)
        Me.tlpMeritsGeneralMerits.SetBounds(6, 86, 438, 456)
        LayOutMeritsRows(Me.tlpMeritsGeneralMerits, GeneralMeritsRows())
        '
        'GroupBox49: job specific merits
        '
        Me.GroupBox49.Text = "Job Specific Merits"
        Me.GroupBox49.SetBounds(459, 3, 462, 478)
        Me.GroupBox49.Controls.AddRange(New Control() {Me.tlpMeritsJobSpecificMerits, Me.DbTableLayoutPanel2, Me.tlpMeritsJobSpecificGroup1Merits, _
                                                       Me.DbTableLayoutPanel3, Me.tlpMeritsJobSpecificGroup2Merits})
        Me.tlpMeritsJobSpecificMerits.SetBounds(6, 18, 450, 44)
        LayOutHeaders(Me.tlpMeritsJobSpecificMerits, 11, JobHeaders(), _
                      {"WAR", "MNK", "WHM", "BLM", "RDM", "THF", "PLD", "DRK", "BST", "BRD", "RNG", _
                       "SAM", "NIN", "DRG", "SMN", "BLU", "COR", "PUP", "DNC", "SCH", "GEO", "RUN"})
        Me.DbTableLayoutPanel2.SetBounds(6, 64, 450, 20)
        Me.DbTableLayoutPanel2.Controls.Add(Me.lblMeritsJobSpecificGroup1Status)
        Me.tlpMeritsJobSpecificGroup1Merits.SetBounds(6, 86, 450, 168)
        LayOutMeritsRows(Me.tlpMeritsJobSpecificGroup1Merits, JobMeritsRows(1))
        Me.DbTableLayoutPanel3.SetBounds(6, 256, 450, 20)
        Me.DbTableLayoutPanel3.Controls.Add(Me.lblMeritsJobSpecificGroup2Status)
        Me.tlpMeritsJobSpecificGroup2Merits.SetBounds(6, 278, 450, 192)
        LayOutMeritsRows(Me.tlpMeritsJobSpecificGroup2Merits, JobMeritsRows(2))
        '
        'GroupBox48: merit points
        '
        Me.GroupBox48.Text = "Merit Points"
        Me.GroupBox48.SetBounds(459, 484, 462, 75)
        Me.GroupBox48.Controls.AddRange(New Control() {Me.Label168, Me.lblMeritsCurrent, Me.Label172, Me.lblMeritsTotalEXP, _
                                                       Me.butMeritsSetCurrent, Me.butMeritsSetDesired, Me.butCopyMerits})
        Me.Label168.Text = "Total:"
        Me.Label168.SetBounds(10, 20, 80, 16)
        Me.lblMeritsCurrent.Text = "0"
        Me.lblMeritsCurrent.SetBounds(96, 20, 80, 16)
        Me.Label172.SetBounds(190, 20, 80, 16)
        Me.lblMeritsTotalEXP.SetBounds(276, 20, 80, 16)
        Me.butMeritsSetCurrent.Text = "Set Current"
        Me.butMeritsSetCurrent.SetBounds(10, 42, 120, 25)
        Me.butMeritsSetDesired.Text = "Set Desired"
        Me.butMeritsSetDesired.SetBounds(136, 42, 120, 25)
        Me.butCopyMerits.SetBounds(262, 42, 120, 25)
        '
        'frmMerits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(924, 561)
        Me.ControlBox = False
        Me.Controls.AddRange(New Control() {Me.GroupBox2, Me.GroupBox49, Me.GroupBox48})
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMerits"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "frmMerits"
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' Places headers in table, columnCount to a row, each with its text from texts.
    ''' </summary>
    Private Sub LayOutHeaders(ByVal table As TableLayoutPanel, ByVal columnCount As Integer, ByVal headers() As Label, ByVal texts() As String)
        table.ColumnCount = columnCount
        ' Rounds up so a partly filled last row still gets a row: 6 headers in 3 columns give
        ' (6+2)\3 = 2 rows, and 22 headers in 11 columns give (22+10)\11 = 2.
        table.RowCount = (headers.Length + columnCount - 1) \ columnCount
        For column As Integer = 1 To columnCount
            ' Every column gets an equal share of the width, so 3 columns take 33.33% each.
            table.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0! / columnCount))
        Next
        For row As Integer = 1 To table.RowCount
            table.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0! / table.RowCount))
        Next
        For i As Integer = 0 To headers.Length - 1
            ' texts is paired with headers by index and must have at least as many entries, or an
            ' IndexOutOfRangeException is thrown.
            headers(i).Text = texts(i)
            headers(i).BackColor = SystemColors.Control
            headers(i).Dock = DockStyle.Fill
            headers(i).TextAlign = ContentAlignment.MiddleCenter
            ' Fills the grid row by row: with 3 columns, header index 4 lands in column 4 Mod 3 =
            ' 1 and row 4 \ 3 = 1.
            table.Controls.Add(headers(i), i Mod columnCount, i \ columnCount)
        Next
    End Sub

    ''' <summary>
    ''' Places merit rows in table, one a table row: minus button, name, value, plus button.
    ''' </summary>
    Private Sub LayOutMeritsRows(ByVal table As TableLayoutPanel, ByVal rows As Control()())
        ' Each inner array of rows must hold four controls in this order: minus button, name
        ' label, value label, plus button.
        table.ColumnCount = 4
        table.RowCount = rows.Length
        ' The two button columns and the value column have fixed widths, and the name column takes
        ' what is left; in a 438-pixel table that is about 438-26-40-26 = 346 pixels.
        table.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 26))
        table.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        table.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 40))
        table.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 26))
        For row As Integer = 0 To rows.Length - 1
            ' Every row gets an equal share of the table height, so more merits make each row
            ' shorter.
            table.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0! / rows.Length))
            rows(row)(0).Text = "-"
            rows(row)(3).Text = "+"
            ' Positions 1 and 2 must be Labels, or DirectCast throws an InvalidCastException.
            DirectCast(rows(row)(1), Label).TextAlign = ContentAlignment.MiddleLeft
            DirectCast(rows(row)(2), Label).TextAlign = ContentAlignment.MiddleRight
            For column As Integer = 0 To 3
                rows(row)(column).Dock = DockStyle.Fill
                ' A 1-pixel margin keeps neighbouring buttons and labels from touching.
                rows(row)(column).Margin = New Padding(1)
                table.Controls.Add(rows(row)(column), column, row)
            Next
        Next
    End Sub

    ''' <summary>
    ''' WithEvents lets any handler that names one of these fields in a Handles clause attach as
    ''' soon as InitializeComponent assigns the control.
    ''' </summary>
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
    ''' The merits shown on this screen, created with the form. It has no WithEvents, so replacing
    ''' the instance does not rewire any handler.
    ''' </summary>
    Friend PlayerMerits As New Merits
End Class
