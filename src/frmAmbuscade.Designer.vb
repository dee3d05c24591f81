<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAmbuscade
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAmbuscade))
        Me.Label204 = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label200 = New System.Windows.Forms.Label
        Me.Label198 = New System.Windows.Forms.Label
        Me.Label196 = New System.Windows.Forms.Label
        Me.Label195 = New System.Windows.Forms.Label
        Me.Label194 = New System.Windows.Forms.Label
        Me.Label193 = New System.Windows.Forms.Label
        Me.Label192 = New System.Windows.Forms.Label
        Me.Label191 = New System.Windows.Forms.Label
        Me.Label190 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.txtAmbuscadeOBronzepiece = New System.Windows.Forms.TextBox
        Me.txtAmbuscade100ByneBill = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.txtAmbuscade1ByneBillAH = New System.Windows.Forms.TextBox
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.DbTableLayoutPanel1 = New FFXICalculator.DBTableLayoutPanel
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Location = New System.Drawing.Point(204, 496)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(50, 13)
        Me.Label204.TabIndex = 109
        Me.Label204.Text = "Label160"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(204, 470)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(50, 13)
        Me.Label203.TabIndex = 95
        Me.Label203.Text = "Label160"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(202, 446)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(50, 13)
        Me.Label202.TabIndex = 96
        Me.Label202.Text = "Label160"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Location = New System.Drawing.Point(202, 416)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(50, 13)
        Me.Label200.TabIndex = 97
        Me.Label200.Text = "Label160"
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Location = New System.Drawing.Point(202, 366)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(50, 13)
        Me.Label198.TabIndex = 98
        Me.Label198.Text = "Label160"
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(202, 339)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(50, 13)
        Me.Label196.TabIndex = 99
        Me.Label196.Text = "Label160"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(203, 313)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(50, 13)
        Me.Label195.TabIndex = 94
        Me.Label195.Text = "Label160"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Location = New System.Drawing.Point(204, 291)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(50, 13)
        Me.Label194.TabIndex = 100
        Me.Label194.Text = "Label160"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(203, 254)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(50, 13)
        Me.Label193.TabIndex = 108
        Me.Label193.Text = "Label160"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Location = New System.Drawing.Point(200, 232)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(50, 13)
        Me.Label192.TabIndex = 102
        Me.Label192.Text = "Label160"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(200, 201)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(50, 13)
        Me.Label191.TabIndex = 103
        Me.Label191.Text = "Label160"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(200, 174)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(50, 13)
        Me.Label190.TabIndex = 104
        Me.Label190.Text = "Label160"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(200, 150)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(50, 13)
        Me.Label165.TabIndex = 105
        Me.Label165.Text = "Label160"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(200, 125)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(50, 13)
        Me.Label164.TabIndex = 106
        Me.Label164.Text = "Label160"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(198, 100)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(50, 13)
        Me.Label162.TabIndex = 107
        Me.Label162.Text = "Label160"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(200, 77)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(50, 13)
        Me.Label160.TabIndex = 101
        Me.Label160.Text = "Label160"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(131, 493)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(63, 21)
        Me.TextBox16.TabIndex = 74
        Me.TextBox16.Text = "6500000"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(131, 465)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(63, 21)
        Me.TextBox15.TabIndex = 73
        Me.TextBox15.Text = "6500000"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(131, 443)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(63, 21)
        Me.TextBox14.TabIndex = 72
        Me.TextBox14.Text = "6500000"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(131, 413)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(63, 21)
        Me.TextBox13.TabIndex = 71
        Me.TextBox13.Text = "6500000"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(131, 363)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(63, 21)
        Me.TextBox12.TabIndex = 70
        Me.TextBox12.Text = "6500000"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(131, 336)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(63, 21)
        Me.TextBox11.TabIndex = 69
        Me.TextBox11.Text = "6500000"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(131, 309)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(63, 21)
        Me.TextBox10.TabIndex = 75
        Me.TextBox10.Text = "6500000"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(131, 283)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(63, 21)
        Me.TextBox9.TabIndex = 68
        Me.TextBox9.Text = "6500000"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(131, 248)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(63, 21)
        Me.TextBox8.TabIndex = 77
        Me.TextBox8.Text = "6500000"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(131, 224)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(63, 21)
        Me.TextBox7.TabIndex = 65
        Me.TextBox7.Text = "6500000"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(131, 198)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(63, 21)
        Me.TextBox6.TabIndex = 64
        Me.TextBox6.Text = "6500000"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(131, 171)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(63, 21)
        Me.TextBox5.TabIndex = 63
        Me.TextBox5.Text = "6500000"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(131, 144)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(63, 21)
        Me.TextBox4.TabIndex = 62
        Me.TextBox4.Text = "6500000"
        '
        'txtAmbuscadeOBronzepiece
        '
        Me.txtAmbuscadeOBronzepiece.Location = New System.Drawing.Point(131, 119)
        Me.txtAmbuscadeOBronzepiece.Name = "txtAmbuscadeOBronzepiece"
        Me.txtAmbuscadeOBronzepiece.Size = New System.Drawing.Size(63, 21)
        Me.txtAmbuscadeOBronzepiece.TabIndex = 61
        Me.txtAmbuscadeOBronzepiece.Text = "6500000"
        '
        'txtAmbuscade100ByneBill
        '
        Me.txtAmbuscade100ByneBill.Location = New System.Drawing.Point(131, 97)
        Me.txtAmbuscade100ByneBill.Name = "txtAmbuscade100ByneBill"
        Me.txtAmbuscade100ByneBill.Size = New System.Drawing.Size(63, 21)
        Me.txtAmbuscade100ByneBill.TabIndex = 67
        Me.txtAmbuscade100ByneBill.Text = "6500000"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(345, 493)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(63, 21)
        Me.TextBox48.TabIndex = 76
        Me.TextBox48.Text = "6500000"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(276, 493)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(63, 21)
        Me.TextBox32.TabIndex = 79
        Me.TextBox32.Text = "6500000"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(345, 467)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(63, 21)
        Me.TextBox47.TabIndex = 78
        Me.TextBox47.Text = "6500000"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(276, 467)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(63, 21)
        Me.TextBox31.TabIndex = 92
        Me.TextBox31.Text = "6500000"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(345, 440)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(63, 21)
        Me.TextBox46.TabIndex = 91
        Me.TextBox46.Text = "6500000"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(276, 440)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(63, 21)
        Me.TextBox30.TabIndex = 90
        Me.TextBox30.Text = "6500000"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(345, 413)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(63, 21)
        Me.TextBox45.TabIndex = 89
        Me.TextBox45.Text = "6500000"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(276, 413)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(63, 21)
        Me.TextBox29.TabIndex = 88
        Me.TextBox29.Text = "6500000"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(349, 363)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(63, 21)
        Me.TextBox44.TabIndex = 87
        Me.TextBox44.Text = "6500000"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(280, 363)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(63, 21)
        Me.TextBox28.TabIndex = 93
        Me.TextBox28.Text = "6500000"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(345, 336)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(63, 21)
        Me.TextBox43.TabIndex = 85
        Me.TextBox43.Text = "6500000"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(276, 336)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(63, 21)
        Me.TextBox27.TabIndex = 84
        Me.TextBox27.Text = "6500000"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(345, 310)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(63, 21)
        Me.TextBox42.TabIndex = 83
        Me.TextBox42.Text = "6500000"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(276, 310)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(63, 21)
        Me.TextBox26.TabIndex = 86
        Me.TextBox26.Text = "6500000"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(344, 283)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(63, 21)
        Me.TextBox41.TabIndex = 82
        Me.TextBox41.Text = "6500000"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(275, 283)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(63, 21)
        Me.TextBox25.TabIndex = 81
        Me.TextBox25.Text = "6500000"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(345, 251)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(63, 21)
        Me.TextBox40.TabIndex = 80
        Me.TextBox40.Text = "6500000"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(276, 251)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(63, 21)
        Me.TextBox24.TabIndex = 60
        Me.TextBox24.Text = "6500000"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(345, 227)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(63, 21)
        Me.TextBox39.TabIndex = 66
        Me.TextBox39.Text = "6500000"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(276, 227)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(63, 21)
        Me.TextBox23.TabIndex = 59
        Me.TextBox23.Text = "6500000"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(345, 201)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(63, 21)
        Me.TextBox38.TabIndex = 58
        Me.TextBox38.Text = "6500000"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(276, 201)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(63, 21)
        Me.TextBox22.TabIndex = 46
        Me.TextBox22.Text = "6500000"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(345, 174)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(63, 21)
        Me.TextBox37.TabIndex = 47
        Me.TextBox37.Text = "6500000"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(276, 174)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(63, 21)
        Me.TextBox21.TabIndex = 48
        Me.TextBox21.Text = "6500000"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(345, 147)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(63, 21)
        Me.TextBox36.TabIndex = 49
        Me.TextBox36.Text = "6500000"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(276, 147)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(63, 21)
        Me.TextBox20.TabIndex = 50
        Me.TextBox20.Text = "6500000"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(345, 122)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(63, 21)
        Me.TextBox35.TabIndex = 57
        Me.TextBox35.Text = "6500000"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(276, 122)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(63, 21)
        Me.TextBox19.TabIndex = 52
        Me.TextBox19.Text = "6500000"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(345, 98)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(63, 21)
        Me.TextBox34.TabIndex = 53
        Me.TextBox34.Text = "6500000"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(276, 98)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(63, 21)
        Me.TextBox18.TabIndex = 54
        Me.TextBox18.Text = "6500000"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(345, 72)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(63, 21)
        Me.TextBox33.TabIndex = 51
        Me.TextBox33.Text = "6500000"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(276, 72)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(63, 21)
        Me.TextBox17.TabIndex = 55
        Me.TextBox17.Text = "6500000"
        '
        'txtAmbuscade1ByneBillAH
        '
        Me.txtAmbuscade1ByneBillAH.Location = New System.Drawing.Point(131, 72)
        Me.txtAmbuscade1ByneBillAH.Name = "txtAmbuscade1ByneBillAH"
        Me.txtAmbuscade1ByneBillAH.Size = New System.Drawing.Size(63, 21)
        Me.txtAmbuscade1ByneBillAH.TabIndex = 56
        Me.txtAmbuscade1ByneBillAH.Text = "6500000"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(27, 496)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(85, 13)
        Me.Label133.TabIndex = 20
        Me.Label133.Text = "Riftborn Boulder"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(37, 473)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(53, 13)
        Me.Label132.TabIndex = 21
        Me.Label132.Text = "Riftcinder"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(37, 446)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(50, 13)
        Me.Label130.TabIndex = 22
        Me.Label130.Text = "Riftdross"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(31, 368)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(46, 13)
        Me.Label110.TabIndex = 16
        Me.Label110.Text = "Beitetsu"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(24, 341)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(53, 13)
        Me.Label102.TabIndex = 17
        Me.Label102.Text = "H-P Bayld"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(31, 421)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(94, 13)
        Me.Label120.TabIndex = 23
        Me.Label120.Text = "Heavy Metal Plate"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(31, 317)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(85, 13)
        Me.Label88.TabIndex = 18
        Me.Label88.Text = "Mulcibar's Scoria"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(78, 251)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(37, 13)
        Me.Label82.TabIndex = 9
        Me.Label82.Text = "Pluton"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(31, 286)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(62, 13)
        Me.Label83.TabIndex = 19
        Me.Label83.Text = "Alexandrite"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(46, 227)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(79, 13)
        Me.Label81.TabIndex = 10
        Me.Label81.Text = "Umbral Marrow"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(62, 201)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(63, 13)
        Me.Label80.TabIndex = 11
        Me.Label80.Text = "L. Jadeshell"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(56, 174)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(69, 13)
        Me.Label79.TabIndex = 8
        Me.Label79.Text = "T. Whiteshell"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(52, 147)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(73, 13)
        Me.Label77.TabIndex = 12
        Me.Label77.Text = "M. Silverpiece"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(43, 122)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(80, 13)
        Me.Label75.TabIndex = 13
        Me.Label75.Text = "O. Bronzepiece"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(56, 100)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(67, 13)
        Me.Label73.TabIndex = 14
        Me.Label73.Text = "100 Byne Bill"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(68, 75)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "1 Byne Bill"
        '
        'DbTableLayoutPanel1
        '
        Me.DbTableLayoutPanel1.ColumnCount = 5
        Me.DbTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.DbTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.DbTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.DbTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.DbTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.DbTableLayoutPanel1.Location = New System.Drawing.Point(572, 443)
        Me.DbTableLayoutPanel1.Name = "DbTableLayoutPanel1"
        Me.DbTableLayoutPanel1.RowCount = 20
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.DbTableLayoutPanel1.Size = New System.Drawing.Size(383, 500)
        Me.DbTableLayoutPanel1.TabIndex = 45
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(685, 240)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(75, 13)
        Me.Label159.TabIndex = 43
        Me.Label159.Text = "Abdhaljs Fiber"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(685, 210)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(77, 13)
        Me.Label158.TabIndex = 44
        Me.Label158.Text = "Abdhaljs Metal"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(685, 187)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(84, 13)
        Me.Label156.TabIndex = 37
        Me.Label156.Text = "Abdhaljs Needle"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(685, 160)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(70, 13)
        Me.Label155.TabIndex = 42
        Me.Label155.Text = "Abdhaljs Dye"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(685, 136)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(69, 13)
        Me.Label154.TabIndex = 41
        Me.Label154.Text = "Abdhaljs Sap"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(685, 111)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(73, 13)
        Me.Label152.TabIndex = 40
        Me.Label152.Text = "Abdhaljs Dust"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(685, 90)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(85, 13)
        Me.Label151.TabIndex = 39
        Me.Label151.Text = "Abdhaljs Thread"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(685, 66)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(52, 13)
        Me.Label150.TabIndex = 38
        Me.Label150.Text = "JSE Cape"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(554, 367)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(50, 13)
        Me.Label148.TabIndex = 36
        Me.Label148.Text = "Label135"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(554, 336)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(50, 13)
        Me.Label146.TabIndex = 34
        Me.Label146.Text = "Label135"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(554, 187)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(50, 13)
        Me.Label140.TabIndex = 33
        Me.Label140.Text = "Label135"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(554, 307)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(50, 13)
        Me.Label145.TabIndex = 32
        Me.Label145.Text = "Label135"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(554, 158)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(50, 13)
        Me.Label139.TabIndex = 31
        Me.Label139.Text = "Label135"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(554, 280)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(50, 13)
        Me.Label144.TabIndex = 30
        Me.Label144.Text = "Label135"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(554, 131)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(50, 13)
        Me.Label138.TabIndex = 29
        Me.Label138.Text = "Label135"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(554, 249)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(50, 13)
        Me.Label143.TabIndex = 25
        Me.Label143.Text = "Label135"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(554, 100)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(50, 13)
        Me.Label137.TabIndex = 28
        Me.Label137.Text = "Label135"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(554, 229)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(50, 13)
        Me.Label142.TabIndex = 27
        Me.Label142.Text = "Label135"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(554, 80)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(50, 13)
        Me.Label136.TabIndex = 26
        Me.Label136.Text = "Label135"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(554, 210)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(50, 13)
        Me.Label141.TabIndex = 35
        Me.Label141.Text = "Label135"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(554, 61)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(50, 13)
        Me.Label135.TabIndex = 24
        Me.Label135.Text = "Label135"
        '
        'frmAmbuscade
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(924, 561)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label204)
        Me.Controls.Add(Me.Label203)
        Me.Controls.Add(Me.Label202)
        Me.Controls.Add(Me.Label200)
        Me.Controls.Add(Me.Label198)
        Me.Controls.Add(Me.Label196)
        Me.Controls.Add(Me.Label195)
        Me.Controls.Add(Me.Label194)
        Me.Controls.Add(Me.Label193)
        Me.Controls.Add(Me.Label192)
        Me.Controls.Add(Me.Label191)
        Me.Controls.Add(Me.Label190)
        Me.Controls.Add(Me.Label165)
        Me.Controls.Add(Me.Label164)
        Me.Controls.Add(Me.Label162)
        Me.Controls.Add(Me.Label160)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.txtAmbuscadeOBronzepiece)
        Me.Controls.Add(Me.txtAmbuscade100ByneBill)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.txtAmbuscade1ByneBillAH)
        Me.Controls.Add(Me.Label133)
        Me.Controls.Add(Me.Label132)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DbTableLayoutPanel1)
        Me.Controls.Add(Me.Label159)
        Me.Controls.Add(Me.Label158)
        Me.Controls.Add(Me.Label156)
        Me.Controls.Add(Me.Label155)
        Me.Controls.Add(Me.Label154)
        Me.Controls.Add(Me.Label152)
        Me.Controls.Add(Me.Label151)
        Me.Controls.Add(Me.Label150)
        Me.Controls.Add(Me.Label148)
        Me.Controls.Add(Me.Label146)
        Me.Controls.Add(Me.Label140)
        Me.Controls.Add(Me.Label145)
        Me.Controls.Add(Me.Label139)
        Me.Controls.Add(Me.Label144)
        Me.Controls.Add(Me.Label138)
        Me.Controls.Add(Me.Label143)
        Me.Controls.Add(Me.Label137)
        Me.Controls.Add(Me.Label142)
        Me.Controls.Add(Me.Label136)
        Me.Controls.Add(Me.Label141)
        Me.Controls.Add(Me.Label135)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAmbuscade"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "frmAmbuscade"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents txtAmbuscadeOBronzepiece As System.Windows.Forms.TextBox
    Friend WithEvents txtAmbuscade100ByneBill As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents txtAmbuscade1ByneBillAH As System.Windows.Forms.TextBox
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents DbTableLayoutPanel1 As FFXICalculator.DBTableLayoutPanel
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
End Class
