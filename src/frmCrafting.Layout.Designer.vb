Partial Class frmCrafting
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.timerVanaTime = New System.Windows.Forms.Timer(Me.components)
        Me.chkCraftingMultithreading = New System.Windows.Forms.CheckBox()
        Me.lblCraftingProcessorThreads = New System.Windows.Forms.Label()
        Me.numCraftingProcessorThreads = New System.Windows.Forms.NumericUpDown()
        Me.tabCCrafting = New System.Windows.Forms.TabControl()
        Me.tabCraftingSearch = New System.Windows.Forms.TabPage()
        Me.GroupBox525 = New System.Windows.Forms.GroupBox()
        Me.butCraftingDisplayAll = New System.Windows.Forms.Button()
        Me.GroupBox445 = New System.Windows.Forms.GroupBox()
        Me.chkCraftingRelated = New System.Windows.Forms.CheckBox()
        Me.chkCraftingUnknown = New System.Windows.Forms.CheckBox()
        Me.chkCraftingLiveSearch = New System.Windows.Forms.CheckBox()
        Me.chkCraftingMats = New System.Windows.Forms.CheckBox()
        Me.GroupBox444 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.numCraftingLevelMax = New System.Windows.Forms.NumericUpDown()
        Me.numCraftingLevelMin = New System.Windows.Forms.NumericUpDown()
        Me.cmbCraftingSearch = New System.Windows.Forms.ComboBox()
        Me.txtSearchString = New System.Windows.Forms.TextBox()
        Me.grpCraftingSearchResults = New System.Windows.Forms.GroupBox()
        Me.txtDisplaySearchResults = New System.Windows.Forms.RichTextBox()
        Me.tabCraftingGuildStatus = New System.Windows.Forms.TabPage()
        Me.GroupBox446 = New System.Windows.Forms.GroupBox()
        Me.lblGuildStatusFishingRe = New System.Windows.Forms.Label()
        Me.lblGuildStatusFishing = New System.Windows.Forms.Label()
        Me.Label1098 = New System.Windows.Forms.Label()
        Me.lblGuildStatusWoodworkingRe = New System.Windows.Forms.Label()
        Me.lblGuildStatusSmithingRe = New System.Windows.Forms.Label()
        Me.lblGuildStatusLeathercraftRe = New System.Windows.Forms.Label()
        Me.lblGuildStatusGoldsmithingRe = New System.Windows.Forms.Label()
        Me.lblGuildStatusCookingRe = New System.Windows.Forms.Label()
        Me.lblGuildStatusClothcraftRe = New System.Windows.Forms.Label()
        Me.lblGuildStatusBonecraftRe = New System.Windows.Forms.Label()
        Me.lblGuildStatusAlchemyRe = New System.Windows.Forms.Label()
        Me.lblGuildStatusWoodworking = New System.Windows.Forms.Label()
        Me.lblGuildStatusSmithing = New System.Windows.Forms.Label()
        Me.lblGuildStatusLeathercraft = New System.Windows.Forms.Label()
        Me.lblGuildStatusGoldsmithing = New System.Windows.Forms.Label()
        Me.lblGuildStatusCooking = New System.Windows.Forms.Label()
        Me.lblGuildStatusClothcraft = New System.Windows.Forms.Label()
        Me.lblGuildStatusBonecraft = New System.Windows.Forms.Label()
        Me.lblGuildStatusAlchemy = New System.Windows.Forms.Label()
        Me.Label1094 = New System.Windows.Forms.Label()
        Me.Label1095 = New System.Windows.Forms.Label()
        Me.Label1092 = New System.Windows.Forms.Label()
        Me.Label1093 = New System.Windows.Forms.Label()
        Me.Label1085 = New System.Windows.Forms.Label()
        Me.Label1086 = New System.Windows.Forms.Label()
        Me.Label1084 = New System.Windows.Forms.Label()
        Me.Label1082 = New System.Windows.Forms.Label()
        Me.tabCraftingGuildInformation = New System.Windows.Forms.TabPage()
        Me.tabCCraftingGuildInformation = New System.Windows.Forms.TabControl()
        Me.tabGuildInformationAlchemy = New System.Windows.Forms.TabPage()
        Me.GroupBox450 = New System.Windows.Forms.GroupBox()
        Me.lblAlchemyTest8 = New System.Windows.Forms.Label()
        Me.lblAlchemyTest7 = New System.Windows.Forms.Label()
        Me.lblAlchemyTest9 = New System.Windows.Forms.Label()
        Me.lblAlchemyTest6 = New System.Windows.Forms.Label()
        Me.lblAlchemyTest5 = New System.Windows.Forms.Label()
        Me.lblAlchemyTest4 = New System.Windows.Forms.Label()
        Me.lblAlchemyTest3 = New System.Windows.Forms.Label()
        Me.lblAlchemyTest2 = New System.Windows.Forms.Label()
        Me.lblAlchemyTest1 = New System.Windows.Forms.Label()
        Me.Label1105 = New System.Windows.Forms.Label()
        Me.Label1106 = New System.Windows.Forms.Label()
        Me.Label1107 = New System.Windows.Forms.Label()
        Me.GroupBox449 = New System.Windows.Forms.GroupBox()
        Me.Label1104 = New System.Windows.Forms.Label()
        Me.Label1103 = New System.Windows.Forms.Label()
        Me.Label1102 = New System.Windows.Forms.Label()
        Me.GroupBox448 = New System.Windows.Forms.GroupBox()
        Me.Label1109 = New System.Windows.Forms.Label()
        Me.Label1108 = New System.Windows.Forms.Label()
        Me.tabGuildInformationBonecraft = New System.Windows.Forms.TabPage()
        Me.GroupBox451 = New System.Windows.Forms.GroupBox()
        Me.lblBonecraftTest8 = New System.Windows.Forms.Label()
        Me.lblBonecraftTest7 = New System.Windows.Forms.Label()
        Me.lblBonecraftTest9 = New System.Windows.Forms.Label()
        Me.lblBonecraftTest6 = New System.Windows.Forms.Label()
        Me.lblBonecraftTest5 = New System.Windows.Forms.Label()
        Me.lblBonecraftTest4 = New System.Windows.Forms.Label()
        Me.lblBonecraftTest3 = New System.Windows.Forms.Label()
        Me.lblBonecraftTest2 = New System.Windows.Forms.Label()
        Me.lblBonecraftTest1 = New System.Windows.Forms.Label()
        Me.Label1110 = New System.Windows.Forms.Label()
        Me.Label1111 = New System.Windows.Forms.Label()
        Me.Label1112 = New System.Windows.Forms.Label()
        Me.GroupBox452 = New System.Windows.Forms.GroupBox()
        Me.Label1113 = New System.Windows.Forms.Label()
        Me.Label1114 = New System.Windows.Forms.Label()
        Me.Label1115 = New System.Windows.Forms.Label()
        Me.GroupBox453 = New System.Windows.Forms.GroupBox()
        Me.Label1116 = New System.Windows.Forms.Label()
        Me.Label1117 = New System.Windows.Forms.Label()
        Me.tabGuildInformationClothcraft = New System.Windows.Forms.TabPage()
        Me.GroupBox454 = New System.Windows.Forms.GroupBox()
        Me.lblClothcraftTest8 = New System.Windows.Forms.Label()
        Me.lblClothcraftTest7 = New System.Windows.Forms.Label()
        Me.lblClothcraftTest9 = New System.Windows.Forms.Label()
        Me.lblClothcraftTest6 = New System.Windows.Forms.Label()
        Me.lblClothcraftTest5 = New System.Windows.Forms.Label()
        Me.lblClothcraftTest4 = New System.Windows.Forms.Label()
        Me.lblClothcraftTest3 = New System.Windows.Forms.Label()
        Me.lblClothcraftTest2 = New System.Windows.Forms.Label()
        Me.lblClothcraftTest1 = New System.Windows.Forms.Label()
        Me.Label1118 = New System.Windows.Forms.Label()
        Me.Label1119 = New System.Windows.Forms.Label()
        Me.Label1120 = New System.Windows.Forms.Label()
        Me.GroupBox455 = New System.Windows.Forms.GroupBox()
        Me.Label1121 = New System.Windows.Forms.Label()
        Me.Label1122 = New System.Windows.Forms.Label()
        Me.Label1123 = New System.Windows.Forms.Label()
        Me.GroupBox456 = New System.Windows.Forms.GroupBox()
        Me.Label1174 = New System.Windows.Forms.Label()
        Me.Label1124 = New System.Windows.Forms.Label()
        Me.Label1125 = New System.Windows.Forms.Label()
        Me.tabGuildInformationCooking = New System.Windows.Forms.TabPage()
        Me.GroupBox457 = New System.Windows.Forms.GroupBox()
        Me.lblCookingTest8 = New System.Windows.Forms.Label()
        Me.lblCookingTest7 = New System.Windows.Forms.Label()
        Me.lblCookingTest9 = New System.Windows.Forms.Label()
        Me.lblCookingTest6 = New System.Windows.Forms.Label()
        Me.lblCookingTest5 = New System.Windows.Forms.Label()
        Me.lblCookingTest4 = New System.Windows.Forms.Label()
        Me.lblCookingTest3 = New System.Windows.Forms.Label()
        Me.lblCookingTest2 = New System.Windows.Forms.Label()
        Me.lblCookingTest1 = New System.Windows.Forms.Label()
        Me.Label1126 = New System.Windows.Forms.Label()
        Me.Label1127 = New System.Windows.Forms.Label()
        Me.Label1128 = New System.Windows.Forms.Label()
        Me.GroupBox458 = New System.Windows.Forms.GroupBox()
        Me.Label1129 = New System.Windows.Forms.Label()
        Me.Label1130 = New System.Windows.Forms.Label()
        Me.Label1131 = New System.Windows.Forms.Label()
        Me.GroupBox459 = New System.Windows.Forms.GroupBox()
        Me.Label1132 = New System.Windows.Forms.Label()
        Me.Label1133 = New System.Windows.Forms.Label()
        Me.tabGuildInformationFishing = New System.Windows.Forms.TabPage()
        Me.GroupBox460 = New System.Windows.Forms.GroupBox()
        Me.Label1134 = New System.Windows.Forms.Label()
        Me.Label1135 = New System.Windows.Forms.Label()
        Me.Label1136 = New System.Windows.Forms.Label()
        Me.GroupBox461 = New System.Windows.Forms.GroupBox()
        Me.Label1137 = New System.Windows.Forms.Label()
        Me.Label1138 = New System.Windows.Forms.Label()
        Me.Label1139 = New System.Windows.Forms.Label()
        Me.GroupBox462 = New System.Windows.Forms.GroupBox()
        Me.Label1176 = New System.Windows.Forms.Label()
        Me.Label1175 = New System.Windows.Forms.Label()
        Me.Label1140 = New System.Windows.Forms.Label()
        Me.Label1141 = New System.Windows.Forms.Label()
        Me.tabGuildInformationGoldsmithing = New System.Windows.Forms.TabPage()
        Me.GroupBox463 = New System.Windows.Forms.GroupBox()
        Me.lblGoldsmithingTest8 = New System.Windows.Forms.Label()
        Me.lblGoldsmithingTest7 = New System.Windows.Forms.Label()
        Me.lblGoldsmithingTest9 = New System.Windows.Forms.Label()
        Me.lblGoldsmithingTest6 = New System.Windows.Forms.Label()
        Me.lblGoldsmithingTest5 = New System.Windows.Forms.Label()
        Me.lblGoldsmithingTest4 = New System.Windows.Forms.Label()
        Me.lblGoldsmithingTest3 = New System.Windows.Forms.Label()
        Me.lblGoldsmithingTest2 = New System.Windows.Forms.Label()
        Me.lblGoldsmithingTest1 = New System.Windows.Forms.Label()
        Me.Label1142 = New System.Windows.Forms.Label()
        Me.Label1143 = New System.Windows.Forms.Label()
        Me.Label1144 = New System.Windows.Forms.Label()
        Me.GroupBox464 = New System.Windows.Forms.GroupBox()
        Me.Label1145 = New System.Windows.Forms.Label()
        Me.Label1146 = New System.Windows.Forms.Label()
        Me.Label1147 = New System.Windows.Forms.Label()
        Me.GroupBox465 = New System.Windows.Forms.GroupBox()
        Me.Label1177 = New System.Windows.Forms.Label()
        Me.Label1148 = New System.Windows.Forms.Label()
        Me.Label1149 = New System.Windows.Forms.Label()
        Me.tabGuildInformationLeathercraft = New System.Windows.Forms.TabPage()
        Me.GroupBox466 = New System.Windows.Forms.GroupBox()
        Me.lblLeathercraftTest8 = New System.Windows.Forms.Label()
        Me.lblLeathercraftTest7 = New System.Windows.Forms.Label()
        Me.lblLeathercraftTest9 = New System.Windows.Forms.Label()
        Me.lblLeathercraftTest6 = New System.Windows.Forms.Label()
        Me.lblLeathercraftTest5 = New System.Windows.Forms.Label()
        Me.lblLeathercraftTest4 = New System.Windows.Forms.Label()
        Me.lblLeathercraftTest3 = New System.Windows.Forms.Label()
        Me.lblLeathercraftTest2 = New System.Windows.Forms.Label()
        Me.lblLeathercraftTest1 = New System.Windows.Forms.Label()
        Me.Label1150 = New System.Windows.Forms.Label()
        Me.Label1151 = New System.Windows.Forms.Label()
        Me.Label1152 = New System.Windows.Forms.Label()
        Me.GroupBox467 = New System.Windows.Forms.GroupBox()
        Me.Label1153 = New System.Windows.Forms.Label()
        Me.Label1154 = New System.Windows.Forms.Label()
        Me.Label1155 = New System.Windows.Forms.Label()
        Me.GroupBox468 = New System.Windows.Forms.GroupBox()
        Me.Label1156 = New System.Windows.Forms.Label()
        Me.Label1157 = New System.Windows.Forms.Label()
        Me.tabGuildInformationSmithing = New System.Windows.Forms.TabPage()
        Me.GroupBox469 = New System.Windows.Forms.GroupBox()
        Me.lblSmithingTest8 = New System.Windows.Forms.Label()
        Me.lblSmithingTest7 = New System.Windows.Forms.Label()
        Me.lblSmithingTest9 = New System.Windows.Forms.Label()
        Me.lblSmithingTest6 = New System.Windows.Forms.Label()
        Me.lblSmithingTest5 = New System.Windows.Forms.Label()
        Me.lblSmithingTest4 = New System.Windows.Forms.Label()
        Me.lblSmithingTest3 = New System.Windows.Forms.Label()
        Me.lblSmithingTest2 = New System.Windows.Forms.Label()
        Me.lblSmithingTest1 = New System.Windows.Forms.Label()
        Me.Label1158 = New System.Windows.Forms.Label()
        Me.Label1159 = New System.Windows.Forms.Label()
        Me.Label1160 = New System.Windows.Forms.Label()
        Me.GroupBox470 = New System.Windows.Forms.GroupBox()
        Me.Label1161 = New System.Windows.Forms.Label()
        Me.Label1162 = New System.Windows.Forms.Label()
        Me.Label1163 = New System.Windows.Forms.Label()
        Me.GroupBox471 = New System.Windows.Forms.GroupBox()
        Me.Label1179 = New System.Windows.Forms.Label()
        Me.Label1178 = New System.Windows.Forms.Label()
        Me.Label1164 = New System.Windows.Forms.Label()
        Me.Label1165 = New System.Windows.Forms.Label()
        Me.tabGuildInformationWoodworking = New System.Windows.Forms.TabPage()
        Me.GroupBox472 = New System.Windows.Forms.GroupBox()
        Me.lblWoodworkingTest8 = New System.Windows.Forms.Label()
        Me.lblWoodworkingTest7 = New System.Windows.Forms.Label()
        Me.lblWoodworkingTest9 = New System.Windows.Forms.Label()
        Me.lblWoodworkingTest6 = New System.Windows.Forms.Label()
        Me.lblWoodworkingTest5 = New System.Windows.Forms.Label()
        Me.lblWoodworkingTest4 = New System.Windows.Forms.Label()
        Me.lblWoodworkingTest3 = New System.Windows.Forms.Label()
        Me.lblWoodworkingTest2 = New System.Windows.Forms.Label()
        Me.lblWoodworkingTest1 = New System.Windows.Forms.Label()
        Me.Label1166 = New System.Windows.Forms.Label()
        Me.Label1167 = New System.Windows.Forms.Label()
        Me.Label1168 = New System.Windows.Forms.Label()
        Me.GroupBox473 = New System.Windows.Forms.GroupBox()
        Me.Label1169 = New System.Windows.Forms.Label()
        Me.Label1170 = New System.Windows.Forms.Label()
        Me.Label1171 = New System.Windows.Forms.Label()
        Me.GroupBox474 = New System.Windows.Forms.GroupBox()
        Me.Label1172 = New System.Windows.Forms.Label()
        Me.Label1180 = New System.Windows.Forms.Label()
        Me.Label1173 = New System.Windows.Forms.Label()
        Me.tabCCrafting.SuspendLayout()
        Me.tabCraftingSearch.SuspendLayout()
        Me.GroupBox525.SuspendLayout()
        Me.GroupBox445.SuspendLayout()
        Me.GroupBox444.SuspendLayout()
        Me.grpCraftingSearchResults.SuspendLayout()
        Me.tabCraftingGuildStatus.SuspendLayout()
        Me.GroupBox446.SuspendLayout()
        Me.tabCraftingGuildInformation.SuspendLayout()
        Me.tabCCraftingGuildInformation.SuspendLayout()
        Me.tabGuildInformationAlchemy.SuspendLayout()
        Me.GroupBox450.SuspendLayout()
        Me.GroupBox449.SuspendLayout()
        Me.GroupBox448.SuspendLayout()
        Me.tabGuildInformationBonecraft.SuspendLayout()
        Me.GroupBox451.SuspendLayout()
        Me.GroupBox452.SuspendLayout()
        Me.GroupBox453.SuspendLayout()
        Me.tabGuildInformationClothcraft.SuspendLayout()
        Me.GroupBox454.SuspendLayout()
        Me.GroupBox455.SuspendLayout()
        Me.GroupBox456.SuspendLayout()
        Me.tabGuildInformationCooking.SuspendLayout()
        Me.GroupBox457.SuspendLayout()
        Me.GroupBox458.SuspendLayout()
        Me.GroupBox459.SuspendLayout()
        Me.tabGuildInformationFishing.SuspendLayout()
        Me.GroupBox460.SuspendLayout()
        Me.GroupBox461.SuspendLayout()
        Me.GroupBox462.SuspendLayout()
        Me.tabGuildInformationGoldsmithing.SuspendLayout()
        Me.GroupBox463.SuspendLayout()
        Me.GroupBox464.SuspendLayout()
        Me.GroupBox465.SuspendLayout()
        Me.tabGuildInformationLeathercraft.SuspendLayout()
        Me.GroupBox466.SuspendLayout()
        Me.GroupBox467.SuspendLayout()
        Me.GroupBox468.SuspendLayout()
        Me.tabGuildInformationSmithing.SuspendLayout()
        Me.GroupBox469.SuspendLayout()
        Me.GroupBox470.SuspendLayout()
        Me.GroupBox471.SuspendLayout()
        Me.tabGuildInformationWoodworking.SuspendLayout()
        Me.GroupBox472.SuspendLayout()
        Me.GroupBox473.SuspendLayout()
        Me.GroupBox474.SuspendLayout()
        CType(Me.numCraftingProcessorThreads, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCraftingLevelMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCraftingLevelMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'timerVanaTime
        '
        Me.timerVanaTime.Interval = 1000
        '
        'chkCraftingMultithreading
        '
        Me.chkCraftingMultithreading.Location = New System.Drawing.Point(10, 116)
        Me.chkCraftingMultithreading.AutoSize = True
        Me.chkCraftingMultithreading.Text = "Multithreading"
        Me.chkCraftingMultithreading.Name = "chkCraftingMultithreading"
        '
        'lblCraftingProcessorThreads
        '
        Me.lblCraftingProcessorThreads.Location = New System.Drawing.Point(76, 142)
        Me.lblCraftingProcessorThreads.AutoSize = True
        Me.lblCraftingProcessorThreads.Name = "lblCraftingProcessorThreads"
        '
        'numCraftingProcessorThreads
        '
        Me.numCraftingProcessorThreads.Location = New System.Drawing.Point(10, 140)
        Me.numCraftingProcessorThreads.Size = New System.Drawing.Size(60, 21)
        Me.numCraftingProcessorThreads.Name = "numCraftingProcessorThreads"
        '
        'tabCCrafting
        '
        Me.tabCCrafting.Controls.Add(Me.tabCraftingSearch)
        Me.tabCCrafting.Controls.Add(Me.tabCraftingGuildStatus)
        Me.tabCCrafting.Controls.Add(Me.tabCraftingGuildInformation)
        Me.tabCCrafting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabCCrafting.Name = "tabCCrafting"
        '
        'tabCraftingSearch
        '
        Me.tabCraftingSearch.Controls.Add(Me.GroupBox525)
        Me.tabCraftingSearch.Controls.Add(Me.GroupBox445)
        Me.tabCraftingSearch.Controls.Add(Me.GroupBox444)
        Me.tabCraftingSearch.Controls.Add(Me.grpCraftingSearchResults)
        Me.tabCraftingSearch.Text = "Search"
        Me.tabCraftingSearch.Name = "tabCraftingSearch"
        '
        'GroupBox525
        '
        Me.GroupBox525.Controls.Add(Me.butCraftingDisplayAll)
        Me.GroupBox525.Location = New System.Drawing.Point(6, 332)
        Me.GroupBox525.Size = New System.Drawing.Size(300, 52)
        Me.GroupBox525.Name = "GroupBox525"
        '
        'butCraftingDisplayAll
        '
        Me.butCraftingDisplayAll.Location = New System.Drawing.Point(10, 18)
        Me.butCraftingDisplayAll.Size = New System.Drawing.Size(100, 23)
        Me.butCraftingDisplayAll.Text = "Display All"
        Me.butCraftingDisplayAll.UseVisualStyleBackColor = True
        Me.butCraftingDisplayAll.Name = "butCraftingDisplayAll"
        '
        'GroupBox445
        '
        Me.GroupBox445.Controls.Add(Me.chkCraftingMultithreading)
        Me.GroupBox445.Controls.Add(Me.lblCraftingProcessorThreads)
        Me.GroupBox445.Controls.Add(Me.numCraftingProcessorThreads)
        Me.GroupBox445.Controls.Add(Me.chkCraftingRelated)
        Me.GroupBox445.Controls.Add(Me.chkCraftingUnknown)
        Me.GroupBox445.Controls.Add(Me.chkCraftingLiveSearch)
        Me.GroupBox445.Controls.Add(Me.chkCraftingMats)
        Me.GroupBox445.Location = New System.Drawing.Point(6, 148)
        Me.GroupBox445.Size = New System.Drawing.Size(300, 178)
        Me.GroupBox445.Text = "Options"
        Me.GroupBox445.Name = "GroupBox445"
        '
        'chkCraftingRelated
        '
        Me.chkCraftingRelated.Location = New System.Drawing.Point(10, 68)
        Me.chkCraftingRelated.AutoSize = True
        Me.chkCraftingRelated.Text = "Related recipes"
        Me.chkCraftingRelated.Name = "chkCraftingRelated"
        '
        'chkCraftingUnknown
        '
        Me.chkCraftingUnknown.Location = New System.Drawing.Point(10, 44)
        Me.chkCraftingUnknown.AutoSize = True
        Me.chkCraftingUnknown.Text = "Unknown levels"
        Me.chkCraftingUnknown.Name = "chkCraftingUnknown"
        '
        'chkCraftingLiveSearch
        '
        Me.chkCraftingLiveSearch.Location = New System.Drawing.Point(10, 92)
        Me.chkCraftingLiveSearch.AutoSize = True
        Me.chkCraftingLiveSearch.Text = "Live search"
        Me.chkCraftingLiveSearch.Checked = True
        Me.chkCraftingLiveSearch.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCraftingLiveSearch.Name = "chkCraftingLiveSearch"
        '
        'chkCraftingMats
        '
        Me.chkCraftingMats.Location = New System.Drawing.Point(10, 20)
        Me.chkCraftingMats.AutoSize = True
        Me.chkCraftingMats.Text = "Search ingredients"
        Me.chkCraftingMats.Name = "chkCraftingMats"
        '
        'GroupBox444
        '
        Me.GroupBox444.Controls.Add(Me.ComboBox1)
        Me.GroupBox444.Controls.Add(Me.Label163)
        Me.GroupBox444.Controls.Add(Me.numCraftingLevelMax)
        Me.GroupBox444.Controls.Add(Me.numCraftingLevelMin)
        Me.GroupBox444.Controls.Add(Me.cmbCraftingSearch)
        Me.GroupBox444.Controls.Add(Me.txtSearchString)
        Me.GroupBox444.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox444.Size = New System.Drawing.Size(300, 136)
        Me.GroupBox444.Text = "Search"
        Me.GroupBox444.Name = "GroupBox444"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(10, 104)
        Me.ComboBox1.Size = New System.Drawing.Size(280, 21)
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label163
        '
        Me.Label163.Location = New System.Drawing.Point(76, 78)
        Me.Label163.AutoSize = True
        Me.Label163.Name = "Label163"
        '
        'numCraftingLevelMax
        '
        Me.numCraftingLevelMax.Location = New System.Drawing.Point(100, 76)
        Me.numCraftingLevelMax.Size = New System.Drawing.Size(60, 21)
        Me.numCraftingLevelMax.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numCraftingLevelMax.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.numCraftingLevelMax.Value = New Decimal(New Integer() {110, 0, 0, 0})
        Me.numCraftingLevelMax.Name = "numCraftingLevelMax"
        '
        'numCraftingLevelMin
        '
        Me.numCraftingLevelMin.Location = New System.Drawing.Point(10, 76)
        Me.numCraftingLevelMin.Size = New System.Drawing.Size(60, 21)
        Me.numCraftingLevelMin.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numCraftingLevelMin.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.numCraftingLevelMin.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numCraftingLevelMin.Name = "numCraftingLevelMin"
        '
        'cmbCraftingSearch
        '
        Me.cmbCraftingSearch.Location = New System.Drawing.Point(10, 48)
        Me.cmbCraftingSearch.Size = New System.Drawing.Size(280, 21)
        Me.cmbCraftingSearch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCraftingSearch.Items.AddRange(New Object() {"All", "Alchemy", "Bonecraft", "Clothcraft", "Cooking", "Goldsmithing", "Leathercraft", "Smithing", "Woodworking"})
        Me.cmbCraftingSearch.Name = "cmbCraftingSearch"
        '
        'txtSearchString
        '
        Me.txtSearchString.Location = New System.Drawing.Point(10, 20)
        Me.txtSearchString.Size = New System.Drawing.Size(280, 21)
        Me.txtSearchString.Name = "txtSearchString"
        '
        'grpCraftingSearchResults
        '
        Me.grpCraftingSearchResults.Controls.Add(Me.txtDisplaySearchResults)
        Me.grpCraftingSearchResults.Location = New System.Drawing.Point(312, 6)
        Me.grpCraftingSearchResults.Size = New System.Drawing.Size(598, 517)
        Me.grpCraftingSearchResults.Text = "Search Results"
        Me.grpCraftingSearchResults.Name = "grpCraftingSearchResults"
        '
        'txtDisplaySearchResults
        '
        Me.txtDisplaySearchResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDisplaySearchResults.ReadOnly = True
        Me.txtDisplaySearchResults.Name = "txtDisplaySearchResults"
        '
        'tabCraftingGuildStatus
        '
        Me.tabCraftingGuildStatus.Controls.Add(Me.GroupBox446)
        Me.tabCraftingGuildStatus.Text = "Guild Status"
        Me.tabCraftingGuildStatus.Name = "tabCraftingGuildStatus"
        '
        'GroupBox446
        '
        Me.GroupBox446.Controls.Add(Me.lblGuildStatusFishingRe)
        Me.GroupBox446.Controls.Add(Me.lblGuildStatusFishing)
        Me.GroupBox446.Controls.Add(Me.Label1098)
        Me.GroupBox446.Controls.Add(Me.lblGuildStatusWoodworkingRe)
        Me.GroupBox446.Controls.Add(Me.lblGuildStatusSmithingRe)
        Me.GroupBox446.Controls.Add(Me.lblGuildStatusLeathercraftRe)
        Me.GroupBox446.Controls.Add(Me.lblGuildStatusGoldsmithingRe)
        Me.GroupBox446.Controls.Add(Me.lblGuildStatusCookingRe)
        Me.GroupBox446.Controls.Add(Me.lblGuildStatusClothcraftRe)
        Me.GroupBox446.Controls.Add(Me.lblGuildStatusBonecraftRe)
        Me.GroupBox446.Controls.Add(Me.lblGuildStatusAlchemyRe)
        Me.GroupBox446.Controls.Add(Me.lblGuildStatusWoodworking)
        Me.GroupBox446.Controls.Add(Me.lblGuildStatusSmithing)
        Me.GroupBox446.Controls.Add(Me.lblGuildStatusLeathercraft)
        Me.GroupBox446.Controls.Add(Me.lblGuildStatusGoldsmithing)
        Me.GroupBox446.Controls.Add(Me.lblGuildStatusCooking)
        Me.GroupBox446.Controls.Add(Me.lblGuildStatusClothcraft)
        Me.GroupBox446.Controls.Add(Me.lblGuildStatusBonecraft)
        Me.GroupBox446.Controls.Add(Me.lblGuildStatusAlchemy)
        Me.GroupBox446.Controls.Add(Me.Label1094)
        Me.GroupBox446.Controls.Add(Me.Label1095)
        Me.GroupBox446.Controls.Add(Me.Label1092)
        Me.GroupBox446.Controls.Add(Me.Label1093)
        Me.GroupBox446.Controls.Add(Me.Label1085)
        Me.GroupBox446.Controls.Add(Me.Label1086)
        Me.GroupBox446.Controls.Add(Me.Label1084)
        Me.GroupBox446.Controls.Add(Me.Label1082)
        Me.GroupBox446.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox446.Size = New System.Drawing.Size(420, 244)
        Me.GroupBox446.Name = "GroupBox446"
        '
        'lblGuildStatusFishingRe
        '
        Me.lblGuildStatusFishingRe.Location = New System.Drawing.Point(230, 116)
        Me.lblGuildStatusFishingRe.AutoSize = True
        Me.lblGuildStatusFishingRe.Name = "lblGuildStatusFishingRe"
        '
        'lblGuildStatusFishing
        '
        Me.lblGuildStatusFishing.Location = New System.Drawing.Point(130, 116)
        Me.lblGuildStatusFishing.AutoSize = True
        Me.lblGuildStatusFishing.Name = "lblGuildStatusFishing"
        '
        'Label1098
        '
        Me.Label1098.Location = New System.Drawing.Point(10, 116)
        Me.Label1098.AutoSize = True
        Me.Label1098.Text = "Fishing"
        Me.Label1098.Name = "Label1098"
        '
        'lblGuildStatusWoodworkingRe
        '
        Me.lblGuildStatusWoodworkingRe.Location = New System.Drawing.Point(230, 212)
        Me.lblGuildStatusWoodworkingRe.AutoSize = True
        Me.lblGuildStatusWoodworkingRe.Name = "lblGuildStatusWoodworkingRe"
        '
        'lblGuildStatusSmithingRe
        '
        Me.lblGuildStatusSmithingRe.Location = New System.Drawing.Point(230, 188)
        Me.lblGuildStatusSmithingRe.AutoSize = True
        Me.lblGuildStatusSmithingRe.Name = "lblGuildStatusSmithingRe"
        '
        'lblGuildStatusLeathercraftRe
        '
        Me.lblGuildStatusLeathercraftRe.Location = New System.Drawing.Point(230, 164)
        Me.lblGuildStatusLeathercraftRe.AutoSize = True
        Me.lblGuildStatusLeathercraftRe.Name = "lblGuildStatusLeathercraftRe"
        '
        'lblGuildStatusGoldsmithingRe
        '
        Me.lblGuildStatusGoldsmithingRe.Location = New System.Drawing.Point(230, 140)
        Me.lblGuildStatusGoldsmithingRe.AutoSize = True
        Me.lblGuildStatusGoldsmithingRe.Name = "lblGuildStatusGoldsmithingRe"
        '
        'lblGuildStatusCookingRe
        '
        Me.lblGuildStatusCookingRe.Location = New System.Drawing.Point(230, 92)
        Me.lblGuildStatusCookingRe.AutoSize = True
        Me.lblGuildStatusCookingRe.Name = "lblGuildStatusCookingRe"
        '
        'lblGuildStatusClothcraftRe
        '
        Me.lblGuildStatusClothcraftRe.Location = New System.Drawing.Point(230, 68)
        Me.lblGuildStatusClothcraftRe.AutoSize = True
        Me.lblGuildStatusClothcraftRe.Name = "lblGuildStatusClothcraftRe"
        '
        'lblGuildStatusBonecraftRe
        '
        Me.lblGuildStatusBonecraftRe.Location = New System.Drawing.Point(230, 44)
        Me.lblGuildStatusBonecraftRe.AutoSize = True
        Me.lblGuildStatusBonecraftRe.Name = "lblGuildStatusBonecraftRe"
        '
        'lblGuildStatusAlchemyRe
        '
        Me.lblGuildStatusAlchemyRe.Location = New System.Drawing.Point(230, 20)
        Me.lblGuildStatusAlchemyRe.AutoSize = True
        Me.lblGuildStatusAlchemyRe.Name = "lblGuildStatusAlchemyRe"
        '
        'lblGuildStatusWoodworking
        '
        Me.lblGuildStatusWoodworking.Location = New System.Drawing.Point(130, 212)
        Me.lblGuildStatusWoodworking.AutoSize = True
        Me.lblGuildStatusWoodworking.Name = "lblGuildStatusWoodworking"
        '
        'lblGuildStatusSmithing
        '
        Me.lblGuildStatusSmithing.Location = New System.Drawing.Point(130, 188)
        Me.lblGuildStatusSmithing.AutoSize = True
        Me.lblGuildStatusSmithing.Name = "lblGuildStatusSmithing"
        '
        'lblGuildStatusLeathercraft
        '
        Me.lblGuildStatusLeathercraft.Location = New System.Drawing.Point(130, 164)
        Me.lblGuildStatusLeathercraft.AutoSize = True
        Me.lblGuildStatusLeathercraft.Name = "lblGuildStatusLeathercraft"
        '
        'lblGuildStatusGoldsmithing
        '
        Me.lblGuildStatusGoldsmithing.Location = New System.Drawing.Point(130, 140)
        Me.lblGuildStatusGoldsmithing.AutoSize = True
        Me.lblGuildStatusGoldsmithing.Name = "lblGuildStatusGoldsmithing"
        '
        'lblGuildStatusCooking
        '
        Me.lblGuildStatusCooking.Location = New System.Drawing.Point(130, 92)
        Me.lblGuildStatusCooking.AutoSize = True
        Me.lblGuildStatusCooking.Name = "lblGuildStatusCooking"
        '
        'lblGuildStatusClothcraft
        '
        Me.lblGuildStatusClothcraft.Location = New System.Drawing.Point(130, 68)
        Me.lblGuildStatusClothcraft.AutoSize = True
        Me.lblGuildStatusClothcraft.Name = "lblGuildStatusClothcraft"
        '
        'lblGuildStatusBonecraft
        '
        Me.lblGuildStatusBonecraft.Location = New System.Drawing.Point(130, 44)
        Me.lblGuildStatusBonecraft.AutoSize = True
        Me.lblGuildStatusBonecraft.Name = "lblGuildStatusBonecraft"
        '
        'lblGuildStatusAlchemy
        '
        Me.lblGuildStatusAlchemy.Location = New System.Drawing.Point(130, 20)
        Me.lblGuildStatusAlchemy.AutoSize = True
        Me.lblGuildStatusAlchemy.Name = "lblGuildStatusAlchemy"
        '
        'Label1094
        '
        Me.Label1094.Location = New System.Drawing.Point(10, 188)
        Me.Label1094.AutoSize = True
        Me.Label1094.Text = "Smithing"
        Me.Label1094.Name = "Label1094"
        '
        'Label1095
        '
        Me.Label1095.Location = New System.Drawing.Point(10, 212)
        Me.Label1095.AutoSize = True
        Me.Label1095.Text = "Woodworking"
        Me.Label1095.Name = "Label1095"
        '
        'Label1092
        '
        Me.Label1092.Location = New System.Drawing.Point(10, 140)
        Me.Label1092.AutoSize = True
        Me.Label1092.Text = "Goldsmithing"
        Me.Label1092.Name = "Label1092"
        '
        'Label1093
        '
        Me.Label1093.Location = New System.Drawing.Point(10, 164)
        Me.Label1093.AutoSize = True
        Me.Label1093.Text = "Leathercraft"
        Me.Label1093.Name = "Label1093"
        '
        'Label1085
        '
        Me.Label1085.Location = New System.Drawing.Point(10, 68)
        Me.Label1085.AutoSize = True
        Me.Label1085.Text = "Clothcraft"
        Me.Label1085.Name = "Label1085"
        '
        'Label1086
        '
        Me.Label1086.Location = New System.Drawing.Point(10, 92)
        Me.Label1086.AutoSize = True
        Me.Label1086.Text = "Cooking"
        Me.Label1086.Name = "Label1086"
        '
        'Label1084
        '
        Me.Label1084.Location = New System.Drawing.Point(10, 44)
        Me.Label1084.AutoSize = True
        Me.Label1084.Text = "Bonecraft"
        Me.Label1084.Name = "Label1084"
        '
        'Label1082
        '
        Me.Label1082.Location = New System.Drawing.Point(10, 20)
        Me.Label1082.AutoSize = True
        Me.Label1082.Text = "Alchemy"
        Me.Label1082.Name = "Label1082"
        '
        'tabCraftingGuildInformation
        '
        Me.tabCraftingGuildInformation.Controls.Add(Me.tabCCraftingGuildInformation)
        Me.tabCraftingGuildInformation.Text = "Guild Information"
        Me.tabCraftingGuildInformation.Name = "tabCraftingGuildInformation"
        '
        'tabCCraftingGuildInformation
        '
        Me.tabCCraftingGuildInformation.Controls.Add(Me.tabGuildInformationAlchemy)
        Me.tabCCraftingGuildInformation.Controls.Add(Me.tabGuildInformationBonecraft)
        Me.tabCCraftingGuildInformation.Controls.Add(Me.tabGuildInformationClothcraft)
        Me.tabCCraftingGuildInformation.Controls.Add(Me.tabGuildInformationCooking)
        Me.tabCCraftingGuildInformation.Controls.Add(Me.tabGuildInformationFishing)
        Me.tabCCraftingGuildInformation.Controls.Add(Me.tabGuildInformationGoldsmithing)
        Me.tabCCraftingGuildInformation.Controls.Add(Me.tabGuildInformationLeathercraft)
        Me.tabCCraftingGuildInformation.Controls.Add(Me.tabGuildInformationSmithing)
        Me.tabCCraftingGuildInformation.Controls.Add(Me.tabGuildInformationWoodworking)
        Me.tabCCraftingGuildInformation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabCCraftingGuildInformation.Name = "tabCCraftingGuildInformation"
        '
        'tabGuildInformationAlchemy
        '
        Me.tabGuildInformationAlchemy.Controls.Add(Me.GroupBox450)
        Me.tabGuildInformationAlchemy.Controls.Add(Me.GroupBox449)
        Me.tabGuildInformationAlchemy.Controls.Add(Me.GroupBox448)
        Me.tabGuildInformationAlchemy.Text = "Alchemy"
        Me.tabGuildInformationAlchemy.Name = "tabGuildInformationAlchemy"
        '
        'GroupBox450
        '
        Me.GroupBox450.Controls.Add(Me.lblAlchemyTest8)
        Me.GroupBox450.Controls.Add(Me.lblAlchemyTest7)
        Me.GroupBox450.Controls.Add(Me.lblAlchemyTest9)
        Me.GroupBox450.Controls.Add(Me.lblAlchemyTest6)
        Me.GroupBox450.Controls.Add(Me.lblAlchemyTest5)
        Me.GroupBox450.Controls.Add(Me.lblAlchemyTest4)
        Me.GroupBox450.Controls.Add(Me.lblAlchemyTest3)
        Me.GroupBox450.Controls.Add(Me.lblAlchemyTest2)
        Me.GroupBox450.Controls.Add(Me.lblAlchemyTest1)
        Me.GroupBox450.Controls.Add(Me.Label1105)
        Me.GroupBox450.Controls.Add(Me.Label1106)
        Me.GroupBox450.Controls.Add(Me.Label1107)
        Me.GroupBox450.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox450.Size = New System.Drawing.Size(280, 316)
        Me.GroupBox450.Name = "GroupBox450"
        '
        'lblAlchemyTest8
        '
        Me.lblAlchemyTest8.Location = New System.Drawing.Point(10, 188)
        Me.lblAlchemyTest8.AutoSize = True
        Me.lblAlchemyTest8.Text = "X-Potion"
        Me.lblAlchemyTest8.Name = "lblAlchemyTest8"
        '
        'lblAlchemyTest7
        '
        Me.lblAlchemyTest7.Location = New System.Drawing.Point(10, 164)
        Me.lblAlchemyTest7.AutoSize = True
        Me.lblAlchemyTest7.Text = "Acid Kukri"
        Me.lblAlchemyTest7.Name = "lblAlchemyTest7"
        '
        'lblAlchemyTest9
        '
        Me.lblAlchemyTest9.Location = New System.Drawing.Point(10, 212)
        Me.lblAlchemyTest9.AutoSize = True
        Me.lblAlchemyTest9.Text = "Bloody Sword"
        Me.lblAlchemyTest9.Name = "lblAlchemyTest9"
        '
        'lblAlchemyTest6
        '
        Me.lblAlchemyTest6.Location = New System.Drawing.Point(10, 140)
        Me.lblAlchemyTest6.AutoSize = True
        Me.lblAlchemyTest6.Text = "Hi-Potion"
        Me.lblAlchemyTest6.Name = "lblAlchemyTest6"
        '
        'lblAlchemyTest5
        '
        Me.lblAlchemyTest5.Location = New System.Drawing.Point(10, 116)
        Me.lblAlchemyTest5.AutoSize = True
        Me.lblAlchemyTest5.Text = "Fire Sword"
        Me.lblAlchemyTest5.Name = "lblAlchemyTest5"
        '
        'lblAlchemyTest4
        '
        Me.lblAlchemyTest4.Location = New System.Drawing.Point(10, 92)
        Me.lblAlchemyTest4.AutoSize = True
        Me.lblAlchemyTest4.Text = "Firesand"
        Me.lblAlchemyTest4.Name = "lblAlchemyTest4"
        '
        'lblAlchemyTest3
        '
        Me.lblAlchemyTest3.Location = New System.Drawing.Point(10, 68)
        Me.lblAlchemyTest3.AutoSize = True
        Me.lblAlchemyTest3.Text = "Blinding Potion"
        Me.lblAlchemyTest3.Name = "lblAlchemyTest3"
        '
        'lblAlchemyTest2
        '
        Me.lblAlchemyTest2.Location = New System.Drawing.Point(10, 44)
        Me.lblAlchemyTest2.AutoSize = True
        Me.lblAlchemyTest2.Text = "Poison Potion"
        Me.lblAlchemyTest2.Name = "lblAlchemyTest2"
        '
        'lblAlchemyTest1
        '
        Me.lblAlchemyTest1.Location = New System.Drawing.Point(10, 20)
        Me.lblAlchemyTest1.AutoSize = True
        Me.lblAlchemyTest1.Text = "Animal Glue"
        Me.lblAlchemyTest1.Name = "lblAlchemyTest1"
        '
        'Label1105
        '
        Me.Label1105.Location = New System.Drawing.Point(10, 236)
        Me.Label1105.AutoSize = True
        Me.Label1105.Name = "Label1105"
        '
        'Label1106
        '
        Me.Label1106.Location = New System.Drawing.Point(10, 260)
        Me.Label1106.AutoSize = True
        Me.Label1106.Name = "Label1106"
        '
        'Label1107
        '
        Me.Label1107.Location = New System.Drawing.Point(10, 284)
        Me.Label1107.AutoSize = True
        Me.Label1107.Name = "Label1107"
        '
        'GroupBox449
        '
        Me.GroupBox449.Controls.Add(Me.Label1104)
        Me.GroupBox449.Controls.Add(Me.Label1103)
        Me.GroupBox449.Controls.Add(Me.Label1102)
        Me.GroupBox449.Location = New System.Drawing.Point(292, 6)
        Me.GroupBox449.Size = New System.Drawing.Size(280, 100)
        Me.GroupBox449.Name = "GroupBox449"
        '
        'Label1104
        '
        Me.Label1104.Location = New System.Drawing.Point(10, 20)
        Me.Label1104.AutoSize = True
        Me.Label1104.Name = "Label1104"
        '
        'Label1103
        '
        Me.Label1103.Location = New System.Drawing.Point(10, 44)
        Me.Label1103.AutoSize = True
        Me.Label1103.Name = "Label1103"
        '
        'Label1102
        '
        Me.Label1102.Location = New System.Drawing.Point(10, 68)
        Me.Label1102.AutoSize = True
        Me.Label1102.Name = "Label1102"
        '
        'GroupBox448
        '
        Me.GroupBox448.Controls.Add(Me.Label1109)
        Me.GroupBox448.Controls.Add(Me.Label1108)
        Me.GroupBox448.Location = New System.Drawing.Point(578, 6)
        Me.GroupBox448.Size = New System.Drawing.Size(280, 76)
        Me.GroupBox448.Name = "GroupBox448"
        '
        'Label1109
        '
        Me.Label1109.Location = New System.Drawing.Point(10, 20)
        Me.Label1109.AutoSize = True
        Me.Label1109.Name = "Label1109"
        '
        'Label1108
        '
        Me.Label1108.Location = New System.Drawing.Point(10, 44)
        Me.Label1108.AutoSize = True
        Me.Label1108.Name = "Label1108"
        '
        'tabGuildInformationBonecraft
        '
        Me.tabGuildInformationBonecraft.Controls.Add(Me.GroupBox451)
        Me.tabGuildInformationBonecraft.Controls.Add(Me.GroupBox452)
        Me.tabGuildInformationBonecraft.Controls.Add(Me.GroupBox453)
        Me.tabGuildInformationBonecraft.Text = "Bonecraft"
        Me.tabGuildInformationBonecraft.Name = "tabGuildInformationBonecraft"
        '
        'GroupBox451
        '
        Me.GroupBox451.Controls.Add(Me.lblBonecraftTest8)
        Me.GroupBox451.Controls.Add(Me.lblBonecraftTest7)
        Me.GroupBox451.Controls.Add(Me.lblBonecraftTest9)
        Me.GroupBox451.Controls.Add(Me.lblBonecraftTest6)
        Me.GroupBox451.Controls.Add(Me.lblBonecraftTest5)
        Me.GroupBox451.Controls.Add(Me.lblBonecraftTest4)
        Me.GroupBox451.Controls.Add(Me.lblBonecraftTest3)
        Me.GroupBox451.Controls.Add(Me.lblBonecraftTest2)
        Me.GroupBox451.Controls.Add(Me.lblBonecraftTest1)
        Me.GroupBox451.Controls.Add(Me.Label1110)
        Me.GroupBox451.Controls.Add(Me.Label1111)
        Me.GroupBox451.Controls.Add(Me.Label1112)
        Me.GroupBox451.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox451.Size = New System.Drawing.Size(280, 316)
        Me.GroupBox451.Name = "GroupBox451"
        '
        'lblBonecraftTest8
        '
        Me.lblBonecraftTest8.Location = New System.Drawing.Point(10, 188)
        Me.lblBonecraftTest8.AutoSize = True
        Me.lblBonecraftTest8.Text = "Coral Hairpin"
        Me.lblBonecraftTest8.Name = "lblBonecraftTest8"
        '
        'lblBonecraftTest7
        '
        Me.lblBonecraftTest7.Location = New System.Drawing.Point(10, 164)
        Me.lblBonecraftTest7.AutoSize = True
        Me.lblBonecraftTest7.Text = "Bone Patas"
        Me.lblBonecraftTest7.Name = "lblBonecraftTest7"
        '
        'lblBonecraftTest9
        '
        Me.lblBonecraftTest9.Location = New System.Drawing.Point(10, 212)
        Me.lblBonecraftTest9.AutoSize = True
        Me.lblBonecraftTest9.Text = "Coral Bangles"
        Me.lblBonecraftTest9.Name = "lblBonecraftTest9"
        '
        'lblBonecraftTest6
        '
        Me.lblBonecraftTest6.Location = New System.Drawing.Point(10, 140)
        Me.lblBonecraftTest6.AutoSize = True
        Me.lblBonecraftTest6.Text = "Astragalos"
        Me.lblBonecraftTest6.Name = "lblBonecraftTest6"
        '
        'lblBonecraftTest5
        '
        Me.lblBonecraftTest5.Location = New System.Drawing.Point(10, 116)
        Me.lblBonecraftTest5.AutoSize = True
        Me.lblBonecraftTest5.Text = "Carapace Gorget"
        Me.lblBonecraftTest5.Name = "lblBonecraftTest5"
        '
        'lblBonecraftTest4
        '
        Me.lblBonecraftTest4.Location = New System.Drawing.Point(10, 92)
        Me.lblBonecraftTest4.AutoSize = True
        Me.lblBonecraftTest4.Text = "Horn Ring"
        Me.lblBonecraftTest4.Name = "lblBonecraftTest4"
        '
        'lblBonecraftTest3
        '
        Me.lblBonecraftTest3.Location = New System.Drawing.Point(10, 68)
        Me.lblBonecraftTest3.AutoSize = True
        Me.lblBonecraftTest3.Text = "Beetle Earring"
        Me.lblBonecraftTest3.Name = "lblBonecraftTest3"
        '
        'lblBonecraftTest2
        '
        Me.lblBonecraftTest2.Location = New System.Drawing.Point(10, 44)
        Me.lblBonecraftTest2.AutoSize = True
        Me.lblBonecraftTest2.Text = "Bone Ring"
        Me.lblBonecraftTest2.Name = "lblBonecraftTest2"
        '
        'lblBonecraftTest1
        '
        Me.lblBonecraftTest1.Location = New System.Drawing.Point(10, 20)
        Me.lblBonecraftTest1.AutoSize = True
        Me.lblBonecraftTest1.Text = "Shell Ring"
        Me.lblBonecraftTest1.Name = "lblBonecraftTest1"
        '
        'Label1110
        '
        Me.Label1110.Location = New System.Drawing.Point(10, 236)
        Me.Label1110.AutoSize = True
        Me.Label1110.Name = "Label1110"
        '
        'Label1111
        '
        Me.Label1111.Location = New System.Drawing.Point(10, 260)
        Me.Label1111.AutoSize = True
        Me.Label1111.Name = "Label1111"
        '
        'Label1112
        '
        Me.Label1112.Location = New System.Drawing.Point(10, 284)
        Me.Label1112.AutoSize = True
        Me.Label1112.Name = "Label1112"
        '
        'GroupBox452
        '
        Me.GroupBox452.Controls.Add(Me.Label1113)
        Me.GroupBox452.Controls.Add(Me.Label1114)
        Me.GroupBox452.Controls.Add(Me.Label1115)
        Me.GroupBox452.Location = New System.Drawing.Point(292, 6)
        Me.GroupBox452.Size = New System.Drawing.Size(280, 100)
        Me.GroupBox452.Name = "GroupBox452"
        '
        'Label1113
        '
        Me.Label1113.Location = New System.Drawing.Point(10, 20)
        Me.Label1113.AutoSize = True
        Me.Label1113.Name = "Label1113"
        '
        'Label1114
        '
        Me.Label1114.Location = New System.Drawing.Point(10, 44)
        Me.Label1114.AutoSize = True
        Me.Label1114.Name = "Label1114"
        '
        'Label1115
        '
        Me.Label1115.Location = New System.Drawing.Point(10, 68)
        Me.Label1115.AutoSize = True
        Me.Label1115.Name = "Label1115"
        '
        'GroupBox453
        '
        Me.GroupBox453.Controls.Add(Me.Label1116)
        Me.GroupBox453.Controls.Add(Me.Label1117)
        Me.GroupBox453.Location = New System.Drawing.Point(578, 6)
        Me.GroupBox453.Size = New System.Drawing.Size(280, 76)
        Me.GroupBox453.Name = "GroupBox453"
        '
        'Label1116
        '
        Me.Label1116.Location = New System.Drawing.Point(10, 20)
        Me.Label1116.AutoSize = True
        Me.Label1116.Name = "Label1116"
        '
        'Label1117
        '
        Me.Label1117.Location = New System.Drawing.Point(10, 44)
        Me.Label1117.AutoSize = True
        Me.Label1117.Name = "Label1117"
        '
        'tabGuildInformationClothcraft
        '
        Me.tabGuildInformationClothcraft.Controls.Add(Me.GroupBox454)
        Me.tabGuildInformationClothcraft.Controls.Add(Me.GroupBox455)
        Me.tabGuildInformationClothcraft.Controls.Add(Me.GroupBox456)
        Me.tabGuildInformationClothcraft.Text = "Clothcraft"
        Me.tabGuildInformationClothcraft.Name = "tabGuildInformationClothcraft"
        '
        'GroupBox454
        '
        Me.GroupBox454.Controls.Add(Me.lblClothcraftTest8)
        Me.GroupBox454.Controls.Add(Me.lblClothcraftTest7)
        Me.GroupBox454.Controls.Add(Me.lblClothcraftTest9)
        Me.GroupBox454.Controls.Add(Me.lblClothcraftTest6)
        Me.GroupBox454.Controls.Add(Me.lblClothcraftTest5)
        Me.GroupBox454.Controls.Add(Me.lblClothcraftTest4)
        Me.GroupBox454.Controls.Add(Me.lblClothcraftTest3)
        Me.GroupBox454.Controls.Add(Me.lblClothcraftTest2)
        Me.GroupBox454.Controls.Add(Me.lblClothcraftTest1)
        Me.GroupBox454.Controls.Add(Me.Label1118)
        Me.GroupBox454.Controls.Add(Me.Label1119)
        Me.GroupBox454.Controls.Add(Me.Label1120)
        Me.GroupBox454.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox454.Size = New System.Drawing.Size(280, 316)
        Me.GroupBox454.Name = "GroupBox454"
        '
        'lblClothcraftTest8
        '
        Me.lblClothcraftTest8.Location = New System.Drawing.Point(10, 188)
        Me.lblClothcraftTest8.AutoSize = True
        Me.lblClothcraftTest8.Text = "Silk Cloak"
        Me.lblClothcraftTest8.Name = "lblClothcraftTest8"
        '
        'lblClothcraftTest7
        '
        Me.lblClothcraftTest7.Location = New System.Drawing.Point(10, 164)
        Me.lblClothcraftTest7.AutoSize = True
        Me.lblClothcraftTest7.Text = "Wool Doublet"
        Me.lblClothcraftTest7.Name = "lblClothcraftTest7"
        '
        'lblClothcraftTest9
        '
        Me.lblClothcraftTest9.Location = New System.Drawing.Point(10, 212)
        Me.lblClothcraftTest9.AutoSize = True
        Me.lblClothcraftTest9.Text = "Arhat's Hakama"
        Me.lblClothcraftTest9.Name = "lblClothcraftTest9"
        '
        'lblClothcraftTest6
        '
        Me.lblClothcraftTest6.Location = New System.Drawing.Point(10, 140)
        Me.lblClothcraftTest6.AutoSize = True
        Me.lblClothcraftTest6.Text = "Red Cape"
        Me.lblClothcraftTest6.Name = "lblClothcraftTest6"
        '
        'lblClothcraftTest5
        '
        Me.lblClothcraftTest5.Location = New System.Drawing.Point(10, 116)
        Me.lblClothcraftTest5.AutoSize = True
        Me.lblClothcraftTest5.Text = "Wool Bracers"
        Me.lblClothcraftTest5.Name = "lblClothcraftTest5"
        '
        'lblClothcraftTest4
        '
        Me.lblClothcraftTest4.Location = New System.Drawing.Point(10, 92)
        Me.lblClothcraftTest4.AutoSize = True
        Me.lblClothcraftTest4.Text = "Feather Collar"
        Me.lblClothcraftTest4.Name = "lblClothcraftTest4"
        '
        'lblClothcraftTest3
        '
        Me.lblClothcraftTest3.Location = New System.Drawing.Point(10, 68)
        Me.lblClothcraftTest3.AutoSize = True
        Me.lblClothcraftTest3.Text = "Heko Obi"
        Me.lblClothcraftTest3.Name = "lblClothcraftTest3"
        '
        'lblClothcraftTest2
        '
        Me.lblClothcraftTest2.Location = New System.Drawing.Point(10, 44)
        Me.lblClothcraftTest2.AutoSize = True
        Me.lblClothcraftTest2.Text = "Cotton Cape"
        Me.lblClothcraftTest2.Name = "lblClothcraftTest2"
        '
        'lblClothcraftTest1
        '
        Me.lblClothcraftTest1.Location = New System.Drawing.Point(10, 20)
        Me.lblClothcraftTest1.AutoSize = True
        Me.lblClothcraftTest1.Text = "Cape"
        Me.lblClothcraftTest1.Name = "lblClothcraftTest1"
        '
        'Label1118
        '
        Me.Label1118.Location = New System.Drawing.Point(10, 236)
        Me.Label1118.AutoSize = True
        Me.Label1118.Name = "Label1118"
        '
        'Label1119
        '
        Me.Label1119.Location = New System.Drawing.Point(10, 260)
        Me.Label1119.AutoSize = True
        Me.Label1119.Name = "Label1119"
        '
        'Label1120
        '
        Me.Label1120.Location = New System.Drawing.Point(10, 284)
        Me.Label1120.AutoSize = True
        Me.Label1120.Name = "Label1120"
        '
        'GroupBox455
        '
        Me.GroupBox455.Controls.Add(Me.Label1121)
        Me.GroupBox455.Controls.Add(Me.Label1122)
        Me.GroupBox455.Controls.Add(Me.Label1123)
        Me.GroupBox455.Location = New System.Drawing.Point(292, 6)
        Me.GroupBox455.Size = New System.Drawing.Size(280, 100)
        Me.GroupBox455.Name = "GroupBox455"
        '
        'Label1121
        '
        Me.Label1121.Location = New System.Drawing.Point(10, 20)
        Me.Label1121.AutoSize = True
        Me.Label1121.Name = "Label1121"
        '
        'Label1122
        '
        Me.Label1122.Location = New System.Drawing.Point(10, 44)
        Me.Label1122.AutoSize = True
        Me.Label1122.Name = "Label1122"
        '
        'Label1123
        '
        Me.Label1123.Location = New System.Drawing.Point(10, 68)
        Me.Label1123.AutoSize = True
        Me.Label1123.Name = "Label1123"
        '
        'GroupBox456
        '
        Me.GroupBox456.Controls.Add(Me.Label1174)
        Me.GroupBox456.Controls.Add(Me.Label1124)
        Me.GroupBox456.Controls.Add(Me.Label1125)
        Me.GroupBox456.Location = New System.Drawing.Point(578, 6)
        Me.GroupBox456.Size = New System.Drawing.Size(280, 100)
        Me.GroupBox456.Name = "GroupBox456"
        '
        'Label1174
        '
        Me.Label1174.Location = New System.Drawing.Point(10, 20)
        Me.Label1174.AutoSize = True
        Me.Label1174.Name = "Label1174"
        '
        'Label1124
        '
        Me.Label1124.Location = New System.Drawing.Point(10, 44)
        Me.Label1124.AutoSize = True
        Me.Label1124.Name = "Label1124"
        '
        'Label1125
        '
        Me.Label1125.Location = New System.Drawing.Point(10, 68)
        Me.Label1125.AutoSize = True
        Me.Label1125.Name = "Label1125"
        '
        'tabGuildInformationCooking
        '
        Me.tabGuildInformationCooking.Controls.Add(Me.GroupBox457)
        Me.tabGuildInformationCooking.Controls.Add(Me.GroupBox458)
        Me.tabGuildInformationCooking.Controls.Add(Me.GroupBox459)
        Me.tabGuildInformationCooking.Text = "Cooking"
        Me.tabGuildInformationCooking.Name = "tabGuildInformationCooking"
        '
        'GroupBox457
        '
        Me.GroupBox457.Controls.Add(Me.lblCookingTest8)
        Me.GroupBox457.Controls.Add(Me.lblCookingTest7)
        Me.GroupBox457.Controls.Add(Me.lblCookingTest9)
        Me.GroupBox457.Controls.Add(Me.lblCookingTest6)
        Me.GroupBox457.Controls.Add(Me.lblCookingTest5)
        Me.GroupBox457.Controls.Add(Me.lblCookingTest4)
        Me.GroupBox457.Controls.Add(Me.lblCookingTest3)
        Me.GroupBox457.Controls.Add(Me.lblCookingTest2)
        Me.GroupBox457.Controls.Add(Me.lblCookingTest1)
        Me.GroupBox457.Controls.Add(Me.Label1126)
        Me.GroupBox457.Controls.Add(Me.Label1127)
        Me.GroupBox457.Controls.Add(Me.Label1128)
        Me.GroupBox457.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox457.Size = New System.Drawing.Size(280, 316)
        Me.GroupBox457.Name = "GroupBox457"
        '
        'lblCookingTest8
        '
        Me.lblCookingTest8.Location = New System.Drawing.Point(10, 188)
        Me.lblCookingTest8.AutoSize = True
        Me.lblCookingTest8.Text = "Whitefish Stew"
        Me.lblCookingTest8.Name = "lblCookingTest8"
        '
        'lblCookingTest7
        '
        Me.lblCookingTest7.Location = New System.Drawing.Point(10, 164)
        Me.lblCookingTest7.AutoSize = True
        Me.lblCookingTest7.Text = "Raisin Bread"
        Me.lblCookingTest7.Name = "lblCookingTest7"
        '
        'lblCookingTest9
        '
        Me.lblCookingTest9.Location = New System.Drawing.Point(10, 212)
        Me.lblCookingTest9.AutoSize = True
        Me.lblCookingTest9.Text = "Seafood Stew"
        Me.lblCookingTest9.Name = "lblCookingTest9"
        '
        'lblCookingTest6
        '
        Me.lblCookingTest6.Location = New System.Drawing.Point(10, 140)
        Me.lblCookingTest6.AutoSize = True
        Me.lblCookingTest6.Text = "Yagudo Drink"
        Me.lblCookingTest6.Name = "lblCookingTest6"
        '
        'lblCookingTest5
        '
        Me.lblCookingTest5.Location = New System.Drawing.Point(10, 116)
        Me.lblCookingTest5.AutoSize = True
        Me.lblCookingTest5.Text = "Apple Pie"
        Me.lblCookingTest5.Name = "lblCookingTest5"
        '
        'lblCookingTest4
        '
        Me.lblCookingTest4.Location = New System.Drawing.Point(10, 92)
        Me.lblCookingTest4.AutoSize = True
        Me.lblCookingTest4.Text = "Meat Mithkabob"
        Me.lblCookingTest4.Name = "lblCookingTest4"
        '
        'lblCookingTest3
        '
        Me.lblCookingTest3.Location = New System.Drawing.Point(10, 68)
        Me.lblCookingTest3.AutoSize = True
        Me.lblCookingTest3.Text = "Vegetable Gruel"
        Me.lblCookingTest3.Name = "lblCookingTest3"
        '
        'lblCookingTest2
        '
        Me.lblCookingTest2.Location = New System.Drawing.Point(10, 44)
        Me.lblCookingTest2.AutoSize = True
        Me.lblCookingTest2.Text = "Pea Soup"
        Me.lblCookingTest2.Name = "lblCookingTest2"
        '
        'lblCookingTest1
        '
        Me.lblCookingTest1.Location = New System.Drawing.Point(10, 20)
        Me.lblCookingTest1.AutoSize = True
        Me.lblCookingTest1.Text = "Salmon Sub Sandwich"
        Me.lblCookingTest1.Name = "lblCookingTest1"
        '
        'Label1126
        '
        Me.Label1126.Location = New System.Drawing.Point(10, 236)
        Me.Label1126.AutoSize = True
        Me.Label1126.Name = "Label1126"
        '
        'Label1127
        '
        Me.Label1127.Location = New System.Drawing.Point(10, 260)
        Me.Label1127.AutoSize = True
        Me.Label1127.Name = "Label1127"
        '
        'Label1128
        '
        Me.Label1128.Location = New System.Drawing.Point(10, 284)
        Me.Label1128.AutoSize = True
        Me.Label1128.Name = "Label1128"
        '
        'GroupBox458
        '
        Me.GroupBox458.Controls.Add(Me.Label1129)
        Me.GroupBox458.Controls.Add(Me.Label1130)
        Me.GroupBox458.Controls.Add(Me.Label1131)
        Me.GroupBox458.Location = New System.Drawing.Point(292, 6)
        Me.GroupBox458.Size = New System.Drawing.Size(280, 100)
        Me.GroupBox458.Name = "GroupBox458"
        '
        'Label1129
        '
        Me.Label1129.Location = New System.Drawing.Point(10, 20)
        Me.Label1129.AutoSize = True
        Me.Label1129.Name = "Label1129"
        '
        'Label1130
        '
        Me.Label1130.Location = New System.Drawing.Point(10, 44)
        Me.Label1130.AutoSize = True
        Me.Label1130.Name = "Label1130"
        '
        'Label1131
        '
        Me.Label1131.Location = New System.Drawing.Point(10, 68)
        Me.Label1131.AutoSize = True
        Me.Label1131.Name = "Label1131"
        '
        'GroupBox459
        '
        Me.GroupBox459.Controls.Add(Me.Label1132)
        Me.GroupBox459.Controls.Add(Me.Label1133)
        Me.GroupBox459.Location = New System.Drawing.Point(578, 6)
        Me.GroupBox459.Size = New System.Drawing.Size(280, 76)
        Me.GroupBox459.Name = "GroupBox459"
        '
        'Label1132
        '
        Me.Label1132.Location = New System.Drawing.Point(10, 20)
        Me.Label1132.AutoSize = True
        Me.Label1132.Name = "Label1132"
        '
        'Label1133
        '
        Me.Label1133.Location = New System.Drawing.Point(10, 44)
        Me.Label1133.AutoSize = True
        Me.Label1133.Name = "Label1133"
        '
        'tabGuildInformationFishing
        '
        Me.tabGuildInformationFishing.Controls.Add(Me.GroupBox460)
        Me.tabGuildInformationFishing.Controls.Add(Me.GroupBox461)
        Me.tabGuildInformationFishing.Controls.Add(Me.GroupBox462)
        Me.tabGuildInformationFishing.Text = "Fishing"
        Me.tabGuildInformationFishing.Name = "tabGuildInformationFishing"
        '
        'GroupBox460
        '
        Me.GroupBox460.Controls.Add(Me.Label1134)
        Me.GroupBox460.Controls.Add(Me.Label1135)
        Me.GroupBox460.Controls.Add(Me.Label1136)
        Me.GroupBox460.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox460.Size = New System.Drawing.Size(280, 100)
        Me.GroupBox460.Name = "GroupBox460"
        '
        'Label1134
        '
        Me.Label1134.Location = New System.Drawing.Point(10, 20)
        Me.Label1134.AutoSize = True
        Me.Label1134.Name = "Label1134"
        '
        'Label1135
        '
        Me.Label1135.Location = New System.Drawing.Point(10, 44)
        Me.Label1135.AutoSize = True
        Me.Label1135.Name = "Label1135"
        '
        'Label1136
        '
        Me.Label1136.Location = New System.Drawing.Point(10, 68)
        Me.Label1136.AutoSize = True
        Me.Label1136.Name = "Label1136"
        '
        'GroupBox461
        '
        Me.GroupBox461.Controls.Add(Me.Label1137)
        Me.GroupBox461.Controls.Add(Me.Label1138)
        Me.GroupBox461.Controls.Add(Me.Label1139)
        Me.GroupBox461.Location = New System.Drawing.Point(292, 6)
        Me.GroupBox461.Size = New System.Drawing.Size(280, 100)
        Me.GroupBox461.Name = "GroupBox461"
        '
        'Label1137
        '
        Me.Label1137.Location = New System.Drawing.Point(10, 20)
        Me.Label1137.AutoSize = True
        Me.Label1137.Name = "Label1137"
        '
        'Label1138
        '
        Me.Label1138.Location = New System.Drawing.Point(10, 44)
        Me.Label1138.AutoSize = True
        Me.Label1138.Name = "Label1138"
        '
        'Label1139
        '
        Me.Label1139.Location = New System.Drawing.Point(10, 68)
        Me.Label1139.AutoSize = True
        Me.Label1139.Name = "Label1139"
        '
        'GroupBox462
        '
        Me.GroupBox462.Controls.Add(Me.Label1176)
        Me.GroupBox462.Controls.Add(Me.Label1175)
        Me.GroupBox462.Controls.Add(Me.Label1140)
        Me.GroupBox462.Controls.Add(Me.Label1141)
        Me.GroupBox462.Location = New System.Drawing.Point(578, 6)
        Me.GroupBox462.Size = New System.Drawing.Size(280, 124)
        Me.GroupBox462.Name = "GroupBox462"
        '
        'Label1176
        '
        Me.Label1176.Location = New System.Drawing.Point(10, 20)
        Me.Label1176.AutoSize = True
        Me.Label1176.Name = "Label1176"
        '
        'Label1175
        '
        Me.Label1175.Location = New System.Drawing.Point(10, 44)
        Me.Label1175.AutoSize = True
        Me.Label1175.Name = "Label1175"
        '
        'Label1140
        '
        Me.Label1140.Location = New System.Drawing.Point(10, 68)
        Me.Label1140.AutoSize = True
        Me.Label1140.Name = "Label1140"
        '
        'Label1141
        '
        Me.Label1141.Location = New System.Drawing.Point(10, 92)
        Me.Label1141.AutoSize = True
        Me.Label1141.Name = "Label1141"
        '
        'tabGuildInformationGoldsmithing
        '
        Me.tabGuildInformationGoldsmithing.Controls.Add(Me.GroupBox463)
        Me.tabGuildInformationGoldsmithing.Controls.Add(Me.GroupBox464)
        Me.tabGuildInformationGoldsmithing.Controls.Add(Me.GroupBox465)
        Me.tabGuildInformationGoldsmithing.Text = "Goldsmithing"
        Me.tabGuildInformationGoldsmithing.Name = "tabGuildInformationGoldsmithing"
        '
        'GroupBox463
        '
        Me.GroupBox463.Controls.Add(Me.lblGoldsmithingTest8)
        Me.GroupBox463.Controls.Add(Me.lblGoldsmithingTest7)
        Me.GroupBox463.Controls.Add(Me.lblGoldsmithingTest9)
        Me.GroupBox463.Controls.Add(Me.lblGoldsmithingTest6)
        Me.GroupBox463.Controls.Add(Me.lblGoldsmithingTest5)
        Me.GroupBox463.Controls.Add(Me.lblGoldsmithingTest4)
        Me.GroupBox463.Controls.Add(Me.lblGoldsmithingTest3)
        Me.GroupBox463.Controls.Add(Me.lblGoldsmithingTest2)
        Me.GroupBox463.Controls.Add(Me.lblGoldsmithingTest1)
        Me.GroupBox463.Controls.Add(Me.Label1142)
        Me.GroupBox463.Controls.Add(Me.Label1143)
        Me.GroupBox463.Controls.Add(Me.Label1144)
        Me.GroupBox463.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox463.Size = New System.Drawing.Size(280, 316)
        Me.GroupBox463.Name = "GroupBox463"
        '
        'lblGoldsmithingTest8
        '
        Me.lblGoldsmithingTest8.Location = New System.Drawing.Point(10, 188)
        Me.lblGoldsmithingTest8.AutoSize = True
        Me.lblGoldsmithingTest8.Text = "Torque"
        Me.lblGoldsmithingTest8.Name = "lblGoldsmithingTest8"
        '
        'lblGoldsmithingTest7
        '
        Me.lblGoldsmithingTest7.Location = New System.Drawing.Point(10, 164)
        Me.lblGoldsmithingTest7.AutoSize = True
        Me.lblGoldsmithingTest7.Text = "Mythril Breastplate"
        Me.lblGoldsmithingTest7.Name = "lblGoldsmithingTest7"
        '
        'lblGoldsmithingTest9
        '
        Me.lblGoldsmithingTest9.Location = New System.Drawing.Point(10, 212)
        Me.lblGoldsmithingTest9.AutoSize = True
        Me.lblGoldsmithingTest9.Text = "Colichemarde"
        Me.lblGoldsmithingTest9.Name = "lblGoldsmithingTest9"
        '
        'lblGoldsmithingTest6
        '
        Me.lblGoldsmithingTest6.Location = New System.Drawing.Point(10, 140)
        Me.lblGoldsmithingTest6.AutoSize = True
        Me.lblGoldsmithingTest6.Text = "Mythril Gorget"
        Me.lblGoldsmithingTest6.Name = "lblGoldsmithingTest6"
        '
        'lblGoldsmithingTest5
        '
        Me.lblGoldsmithingTest5.Location = New System.Drawing.Point(10, 116)
        Me.lblGoldsmithingTest5.AutoSize = True
        Me.lblGoldsmithingTest5.Text = "Mythril Ring"
        Me.lblGoldsmithingTest5.Name = "lblGoldsmithingTest5"
        '
        'lblGoldsmithingTest4
        '
        Me.lblGoldsmithingTest4.Location = New System.Drawing.Point(10, 92)
        Me.lblGoldsmithingTest4.AutoSize = True
        Me.lblGoldsmithingTest4.Text = "Chain Gorget"
        Me.lblGoldsmithingTest4.Name = "lblGoldsmithingTest4"
        '
        'lblGoldsmithingTest3
        '
        Me.lblGoldsmithingTest3.Location = New System.Drawing.Point(10, 68)
        Me.lblGoldsmithingTest3.AutoSize = True
        Me.lblGoldsmithingTest3.Text = "Silver Hairpin"
        Me.lblGoldsmithingTest3.Name = "lblGoldsmithingTest3"
        '
        'lblGoldsmithingTest2
        '
        Me.lblGoldsmithingTest2.Location = New System.Drawing.Point(10, 44)
        Me.lblGoldsmithingTest2.AutoSize = True
        Me.lblGoldsmithingTest2.Text = "Brass Hairpin"
        Me.lblGoldsmithingTest2.Name = "lblGoldsmithingTest2"
        '
        'lblGoldsmithingTest1
        '
        Me.lblGoldsmithingTest1.Location = New System.Drawing.Point(10, 20)
        Me.lblGoldsmithingTest1.AutoSize = True
        Me.lblGoldsmithingTest1.Text = "Copper Hairpin"
        Me.lblGoldsmithingTest1.Name = "lblGoldsmithingTest1"
        '
        'Label1142
        '
        Me.Label1142.Location = New System.Drawing.Point(10, 236)
        Me.Label1142.AutoSize = True
        Me.Label1142.Name = "Label1142"
        '
        'Label1143
        '
        Me.Label1143.Location = New System.Drawing.Point(10, 260)
        Me.Label1143.AutoSize = True
        Me.Label1143.Name = "Label1143"
        '
        'Label1144
        '
        Me.Label1144.Location = New System.Drawing.Point(10, 284)
        Me.Label1144.AutoSize = True
        Me.Label1144.Name = "Label1144"
        '
        'GroupBox464
        '
        Me.GroupBox464.Controls.Add(Me.Label1145)
        Me.GroupBox464.Controls.Add(Me.Label1146)
        Me.GroupBox464.Controls.Add(Me.Label1147)
        Me.GroupBox464.Location = New System.Drawing.Point(292, 6)
        Me.GroupBox464.Size = New System.Drawing.Size(280, 100)
        Me.GroupBox464.Name = "GroupBox464"
        '
        'Label1145
        '
        Me.Label1145.Location = New System.Drawing.Point(10, 20)
        Me.Label1145.AutoSize = True
        Me.Label1145.Name = "Label1145"
        '
        'Label1146
        '
        Me.Label1146.Location = New System.Drawing.Point(10, 44)
        Me.Label1146.AutoSize = True
        Me.Label1146.Name = "Label1146"
        '
        'Label1147
        '
        Me.Label1147.Location = New System.Drawing.Point(10, 68)
        Me.Label1147.AutoSize = True
        Me.Label1147.Name = "Label1147"
        '
        'GroupBox465
        '
        Me.GroupBox465.Controls.Add(Me.Label1177)
        Me.GroupBox465.Controls.Add(Me.Label1148)
        Me.GroupBox465.Controls.Add(Me.Label1149)
        Me.GroupBox465.Location = New System.Drawing.Point(578, 6)
        Me.GroupBox465.Size = New System.Drawing.Size(280, 100)
        Me.GroupBox465.Name = "GroupBox465"
        '
        'Label1177
        '
        Me.Label1177.Location = New System.Drawing.Point(10, 20)
        Me.Label1177.AutoSize = True
        Me.Label1177.Name = "Label1177"
        '
        'Label1148
        '
        Me.Label1148.Location = New System.Drawing.Point(10, 44)
        Me.Label1148.AutoSize = True
        Me.Label1148.Name = "Label1148"
        '
        'Label1149
        '
        Me.Label1149.Location = New System.Drawing.Point(10, 68)
        Me.Label1149.AutoSize = True
        Me.Label1149.Name = "Label1149"
        '
        'tabGuildInformationLeathercraft
        '
        Me.tabGuildInformationLeathercraft.Controls.Add(Me.GroupBox466)
        Me.tabGuildInformationLeathercraft.Controls.Add(Me.GroupBox467)
        Me.tabGuildInformationLeathercraft.Controls.Add(Me.GroupBox468)
        Me.tabGuildInformationLeathercraft.Text = "Leathercraft"
        Me.tabGuildInformationLeathercraft.Name = "tabGuildInformationLeathercraft"
        '
        'GroupBox466
        '
        Me.GroupBox466.Controls.Add(Me.lblLeathercraftTest8)
        Me.GroupBox466.Controls.Add(Me.lblLeathercraftTest7)
        Me.GroupBox466.Controls.Add(Me.lblLeathercraftTest9)
        Me.GroupBox466.Controls.Add(Me.lblLeathercraftTest6)
        Me.GroupBox466.Controls.Add(Me.lblLeathercraftTest5)
        Me.GroupBox466.Controls.Add(Me.lblLeathercraftTest4)
        Me.GroupBox466.Controls.Add(Me.lblLeathercraftTest3)
        Me.GroupBox466.Controls.Add(Me.lblLeathercraftTest2)
        Me.GroupBox466.Controls.Add(Me.lblLeathercraftTest1)
        Me.GroupBox466.Controls.Add(Me.Label1150)
        Me.GroupBox466.Controls.Add(Me.Label1151)
        Me.GroupBox466.Controls.Add(Me.Label1152)
        Me.GroupBox466.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox466.Size = New System.Drawing.Size(280, 316)
        Me.GroupBox466.Name = "GroupBox466"
        '
        'lblLeathercraftTest8
        '
        Me.lblLeathercraftTest8.Location = New System.Drawing.Point(10, 188)
        Me.lblLeathercraftTest8.AutoSize = True
        Me.lblLeathercraftTest8.Text = "Tiger Gloves"
        Me.lblLeathercraftTest8.Name = "lblLeathercraftTest8"
        '
        'lblLeathercraftTest7
        '
        Me.lblLeathercraftTest7.Location = New System.Drawing.Point(10, 164)
        Me.lblLeathercraftTest7.AutoSize = True
        Me.lblLeathercraftTest7.Text = "Battle Boots"
        Me.lblLeathercraftTest7.Name = "lblLeathercraftTest7"
        '
        'lblLeathercraftTest9
        '
        Me.lblLeathercraftTest9.Location = New System.Drawing.Point(10, 212)
        Me.lblLeathercraftTest9.AutoSize = True
        Me.lblLeathercraftTest9.Text = "Coeurl Mask"
        Me.lblLeathercraftTest9.Name = "lblLeathercraftTest9"
        '
        'lblLeathercraftTest6
        '
        Me.lblLeathercraftTest6.Location = New System.Drawing.Point(10, 140)
        Me.lblLeathercraftTest6.AutoSize = True
        Me.lblLeathercraftTest6.Text = "Raptor Jerkin"
        Me.lblLeathercraftTest6.Name = "lblLeathercraftTest6"
        '
        'lblLeathercraftTest5
        '
        Me.lblLeathercraftTest5.Location = New System.Drawing.Point(10, 116)
        Me.lblLeathercraftTest5.AutoSize = True
        Me.lblLeathercraftTest5.Text = "Cuir Bouilli"
        Me.lblLeathercraftTest5.Name = "lblLeathercraftTest5"
        '
        'lblLeathercraftTest4
        '
        Me.lblLeathercraftTest4.Location = New System.Drawing.Point(10, 92)
        Me.lblLeathercraftTest4.AutoSize = True
        Me.lblLeathercraftTest4.Text = "Magic Belt"
        Me.lblLeathercraftTest4.Name = "lblLeathercraftTest4"
        '
        'lblLeathercraftTest3
        '
        Me.lblLeathercraftTest3.Location = New System.Drawing.Point(10, 68)
        Me.lblLeathercraftTest3.AutoSize = True
        Me.lblLeathercraftTest3.Text = "Dhalmel Mantle"
        Me.lblLeathercraftTest3.Name = "lblLeathercraftTest3"
        '
        'lblLeathercraftTest2
        '
        Me.lblLeathercraftTest2.Location = New System.Drawing.Point(10, 44)
        Me.lblLeathercraftTest2.AutoSize = True
        Me.lblLeathercraftTest2.Text = "Lizard Cesti"
        Me.lblLeathercraftTest2.Name = "lblLeathercraftTest2"
        '
        'lblLeathercraftTest1
        '
        Me.lblLeathercraftTest1.Location = New System.Drawing.Point(10, 20)
        Me.lblLeathercraftTest1.AutoSize = True
        Me.lblLeathercraftTest1.Text = "Rabbit Mantle"
        Me.lblLeathercraftTest1.Name = "lblLeathercraftTest1"
        '
        'Label1150
        '
        Me.Label1150.Location = New System.Drawing.Point(10, 236)
        Me.Label1150.AutoSize = True
        Me.Label1150.Name = "Label1150"
        '
        'Label1151
        '
        Me.Label1151.Location = New System.Drawing.Point(10, 260)
        Me.Label1151.AutoSize = True
        Me.Label1151.Name = "Label1151"
        '
        'Label1152
        '
        Me.Label1152.Location = New System.Drawing.Point(10, 284)
        Me.Label1152.AutoSize = True
        Me.Label1152.Name = "Label1152"
        '
        'GroupBox467
        '
        Me.GroupBox467.Controls.Add(Me.Label1153)
        Me.GroupBox467.Controls.Add(Me.Label1154)
        Me.GroupBox467.Controls.Add(Me.Label1155)
        Me.GroupBox467.Location = New System.Drawing.Point(292, 6)
        Me.GroupBox467.Size = New System.Drawing.Size(280, 100)
        Me.GroupBox467.Name = "GroupBox467"
        '
        'Label1153
        '
        Me.Label1153.Location = New System.Drawing.Point(10, 20)
        Me.Label1153.AutoSize = True
        Me.Label1153.Name = "Label1153"
        '
        'Label1154
        '
        Me.Label1154.Location = New System.Drawing.Point(10, 44)
        Me.Label1154.AutoSize = True
        Me.Label1154.Name = "Label1154"
        '
        'Label1155
        '
        Me.Label1155.Location = New System.Drawing.Point(10, 68)
        Me.Label1155.AutoSize = True
        Me.Label1155.Name = "Label1155"
        '
        'GroupBox468
        '
        Me.GroupBox468.Controls.Add(Me.Label1156)
        Me.GroupBox468.Controls.Add(Me.Label1157)
        Me.GroupBox468.Location = New System.Drawing.Point(578, 6)
        Me.GroupBox468.Size = New System.Drawing.Size(280, 76)
        Me.GroupBox468.Name = "GroupBox468"
        '
        'Label1156
        '
        Me.Label1156.Location = New System.Drawing.Point(10, 20)
        Me.Label1156.AutoSize = True
        Me.Label1156.Name = "Label1156"
        '
        'Label1157
        '
        Me.Label1157.Location = New System.Drawing.Point(10, 44)
        Me.Label1157.AutoSize = True
        Me.Label1157.Name = "Label1157"
        '
        'tabGuildInformationSmithing
        '
        Me.tabGuildInformationSmithing.Controls.Add(Me.GroupBox469)
        Me.tabGuildInformationSmithing.Controls.Add(Me.GroupBox470)
        Me.tabGuildInformationSmithing.Controls.Add(Me.GroupBox471)
        Me.tabGuildInformationSmithing.Text = "Smithing"
        Me.tabGuildInformationSmithing.Name = "tabGuildInformationSmithing"
        '
        'GroupBox469
        '
        Me.GroupBox469.Controls.Add(Me.lblSmithingTest8)
        Me.GroupBox469.Controls.Add(Me.lblSmithingTest7)
        Me.GroupBox469.Controls.Add(Me.lblSmithingTest9)
        Me.GroupBox469.Controls.Add(Me.lblSmithingTest6)
        Me.GroupBox469.Controls.Add(Me.lblSmithingTest5)
        Me.GroupBox469.Controls.Add(Me.lblSmithingTest4)
        Me.GroupBox469.Controls.Add(Me.lblSmithingTest3)
        Me.GroupBox469.Controls.Add(Me.lblSmithingTest2)
        Me.GroupBox469.Controls.Add(Me.lblSmithingTest1)
        Me.GroupBox469.Controls.Add(Me.Label1158)
        Me.GroupBox469.Controls.Add(Me.Label1159)
        Me.GroupBox469.Controls.Add(Me.Label1160)
        Me.GroupBox469.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox469.Size = New System.Drawing.Size(280, 316)
        Me.GroupBox469.Name = "GroupBox469"
        '
        'lblSmithingTest8
        '
        Me.lblSmithingTest8.Location = New System.Drawing.Point(10, 188)
        Me.lblSmithingTest8.AutoSize = True
        Me.lblSmithingTest8.Text = "Bastard Sword"
        Me.lblSmithingTest8.Name = "lblSmithingTest8"
        '
        'lblSmithingTest7
        '
        Me.lblSmithingTest7.Location = New System.Drawing.Point(10, 164)
        Me.lblSmithingTest7.AutoSize = True
        Me.lblSmithingTest7.Text = "Bascinet"
        Me.lblSmithingTest7.Name = "lblSmithingTest7"
        '
        'lblSmithingTest9
        '
        Me.lblSmithingTest9.Location = New System.Drawing.Point(10, 212)
        Me.lblSmithingTest9.AutoSize = True
        Me.lblSmithingTest9.Text = "Celata"
        Me.lblSmithingTest9.Name = "lblSmithingTest9"
        '
        'lblSmithingTest6
        '
        Me.lblSmithingTest6.Location = New System.Drawing.Point(10, 140)
        Me.lblSmithingTest6.AutoSize = True
        Me.lblSmithingTest6.Text = "Darksteel Falchion"
        Me.lblSmithingTest6.Name = "lblSmithingTest6"
        '
        'lblSmithingTest5
        '
        Me.lblSmithingTest5.Location = New System.Drawing.Point(10, 116)
        Me.lblSmithingTest5.AutoSize = True
        Me.lblSmithingTest5.Text = "Mythril Pick"
        Me.lblSmithingTest5.Name = "lblSmithingTest5"
        '
        'lblSmithingTest4
        '
        Me.lblSmithingTest4.Location = New System.Drawing.Point(10, 92)
        Me.lblSmithingTest4.AutoSize = True
        Me.lblSmithingTest4.Text = "War Pick"
        Me.lblSmithingTest4.Name = "lblSmithingTest4"
        '
        'lblSmithingTest3
        '
        Me.lblSmithingTest3.Location = New System.Drawing.Point(10, 68)
        Me.lblSmithingTest3.AutoSize = True
        Me.lblSmithingTest3.Text = "Bilbo"
        Me.lblSmithingTest3.Name = "lblSmithingTest3"
        '
        'lblSmithingTest2
        '
        Me.lblSmithingTest2.Location = New System.Drawing.Point(10, 44)
        Me.lblSmithingTest2.AutoSize = True
        Me.lblSmithingTest2.Text = "Aspis"
        Me.lblSmithingTest2.Name = "lblSmithingTest2"
        '
        'lblSmithingTest1
        '
        Me.lblSmithingTest1.Location = New System.Drawing.Point(10, 20)
        Me.lblSmithingTest1.AutoSize = True
        Me.lblSmithingTest1.Text = "Xiphos"
        Me.lblSmithingTest1.Name = "lblSmithingTest1"
        '
        'Label1158
        '
        Me.Label1158.Location = New System.Drawing.Point(10, 236)
        Me.Label1158.AutoSize = True
        Me.Label1158.Name = "Label1158"
        '
        'Label1159
        '
        Me.Label1159.Location = New System.Drawing.Point(10, 260)
        Me.Label1159.AutoSize = True
        Me.Label1159.Name = "Label1159"
        '
        'Label1160
        '
        Me.Label1160.Location = New System.Drawing.Point(10, 284)
        Me.Label1160.AutoSize = True
        Me.Label1160.Name = "Label1160"
        '
        'GroupBox470
        '
        Me.GroupBox470.Controls.Add(Me.Label1161)
        Me.GroupBox470.Controls.Add(Me.Label1162)
        Me.GroupBox470.Controls.Add(Me.Label1163)
        Me.GroupBox470.Location = New System.Drawing.Point(292, 6)
        Me.GroupBox470.Size = New System.Drawing.Size(280, 100)
        Me.GroupBox470.Name = "GroupBox470"
        '
        'Label1161
        '
        Me.Label1161.Location = New System.Drawing.Point(10, 20)
        Me.Label1161.AutoSize = True
        Me.Label1161.Name = "Label1161"
        '
        'Label1162
        '
        Me.Label1162.Location = New System.Drawing.Point(10, 44)
        Me.Label1162.AutoSize = True
        Me.Label1162.Name = "Label1162"
        '
        'Label1163
        '
        Me.Label1163.Location = New System.Drawing.Point(10, 68)
        Me.Label1163.AutoSize = True
        Me.Label1163.Name = "Label1163"
        '
        'GroupBox471
        '
        Me.GroupBox471.Controls.Add(Me.Label1179)
        Me.GroupBox471.Controls.Add(Me.Label1178)
        Me.GroupBox471.Controls.Add(Me.Label1164)
        Me.GroupBox471.Controls.Add(Me.Label1165)
        Me.GroupBox471.Location = New System.Drawing.Point(578, 6)
        Me.GroupBox471.Size = New System.Drawing.Size(280, 124)
        Me.GroupBox471.Name = "GroupBox471"
        '
        'Label1179
        '
        Me.Label1179.Location = New System.Drawing.Point(10, 20)
        Me.Label1179.AutoSize = True
        Me.Label1179.Name = "Label1179"
        '
        'Label1178
        '
        Me.Label1178.Location = New System.Drawing.Point(10, 44)
        Me.Label1178.AutoSize = True
        Me.Label1178.Name = "Label1178"
        '
        'Label1164
        '
        Me.Label1164.Location = New System.Drawing.Point(10, 68)
        Me.Label1164.AutoSize = True
        Me.Label1164.Name = "Label1164"
        '
        'Label1165
        '
        Me.Label1165.Location = New System.Drawing.Point(10, 92)
        Me.Label1165.AutoSize = True
        Me.Label1165.Name = "Label1165"
        '
        'tabGuildInformationWoodworking
        '
        Me.tabGuildInformationWoodworking.Controls.Add(Me.GroupBox472)
        Me.tabGuildInformationWoodworking.Controls.Add(Me.GroupBox473)
        Me.tabGuildInformationWoodworking.Controls.Add(Me.GroupBox474)
        Me.tabGuildInformationWoodworking.Text = "Woodworking"
        Me.tabGuildInformationWoodworking.Name = "tabGuildInformationWoodworking"
        '
        'GroupBox472
        '
        Me.GroupBox472.Controls.Add(Me.lblWoodworkingTest8)
        Me.GroupBox472.Controls.Add(Me.lblWoodworkingTest7)
        Me.GroupBox472.Controls.Add(Me.lblWoodworkingTest9)
        Me.GroupBox472.Controls.Add(Me.lblWoodworkingTest6)
        Me.GroupBox472.Controls.Add(Me.lblWoodworkingTest5)
        Me.GroupBox472.Controls.Add(Me.lblWoodworkingTest4)
        Me.GroupBox472.Controls.Add(Me.lblWoodworkingTest3)
        Me.GroupBox472.Controls.Add(Me.lblWoodworkingTest2)
        Me.GroupBox472.Controls.Add(Me.lblWoodworkingTest1)
        Me.GroupBox472.Controls.Add(Me.Label1166)
        Me.GroupBox472.Controls.Add(Me.Label1167)
        Me.GroupBox472.Controls.Add(Me.Label1168)
        Me.GroupBox472.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox472.Size = New System.Drawing.Size(280, 316)
        Me.GroupBox472.Name = "GroupBox472"
        '
        'lblWoodworkingTest8
        '
        Me.lblWoodworkingTest8.Location = New System.Drawing.Point(10, 188)
        Me.lblWoodworkingTest8.AutoSize = True
        Me.lblWoodworkingTest8.Text = "Commode"
        Me.lblWoodworkingTest8.Name = "lblWoodworkingTest8"
        '
        'lblWoodworkingTest7
        '
        Me.lblWoodworkingTest7.Location = New System.Drawing.Point(10, 164)
        Me.lblWoodworkingTest7.AutoSize = True
        Me.lblWoodworkingTest7.Text = "Ebony Wand"
        Me.lblWoodworkingTest7.Name = "lblWoodworkingTest7"
        '
        'lblWoodworkingTest9
        '
        Me.lblWoodworkingTest9.Location = New System.Drawing.Point(10, 212)
        Me.lblWoodworkingTest9.AutoSize = True
        Me.lblWoodworkingTest9.Text = "Mythic Pole"
        Me.lblWoodworkingTest9.Name = "lblWoodworkingTest9"
        '
        'lblWoodworkingTest6
        '
        Me.lblWoodworkingTest6.Location = New System.Drawing.Point(10, 140)
        Me.lblWoodworkingTest6.AutoSize = True
        Me.lblWoodworkingTest6.Text = "Kaman"
        Me.lblWoodworkingTest6.Name = "lblWoodworkingTest6"
        '
        'lblWoodworkingTest5
        '
        Me.lblWoodworkingTest5.Location = New System.Drawing.Point(10, 116)
        Me.lblWoodworkingTest5.AutoSize = True
        Me.lblWoodworkingTest5.Text = "Rose Wand"
        Me.lblWoodworkingTest5.Name = "lblWoodworkingTest5"
        '
        'lblWoodworkingTest4
        '
        Me.lblWoodworkingTest4.Location = New System.Drawing.Point(10, 92)
        Me.lblWoodworkingTest4.AutoSize = True
        Me.lblWoodworkingTest4.Text = "Traversiere"
        Me.lblWoodworkingTest4.Name = "lblWoodworkingTest4"
        '
        'lblWoodworkingTest3
        '
        Me.lblWoodworkingTest3.Location = New System.Drawing.Point(10, 68)
        Me.lblWoodworkingTest3.AutoSize = True
        Me.lblWoodworkingTest3.Text = "Harp"
        Me.lblWoodworkingTest3.Name = "lblWoodworkingTest3"
        '
        'lblWoodworkingTest2
        '
        Me.lblWoodworkingTest2.Location = New System.Drawing.Point(10, 44)
        Me.lblWoodworkingTest2.AutoSize = True
        Me.lblWoodworkingTest2.Text = "Maple Table"
        Me.lblWoodworkingTest2.Name = "lblWoodworkingTest2"
        '
        'lblWoodworkingTest1
        '
        Me.lblWoodworkingTest1.Location = New System.Drawing.Point(10, 20)
        Me.lblWoodworkingTest1.AutoSize = True
        Me.lblWoodworkingTest1.Text = "Workbench"
        Me.lblWoodworkingTest1.Name = "lblWoodworkingTest1"
        '
        'Label1166
        '
        Me.Label1166.Location = New System.Drawing.Point(10, 236)
        Me.Label1166.AutoSize = True
        Me.Label1166.Name = "Label1166"
        '
        'Label1167
        '
        Me.Label1167.Location = New System.Drawing.Point(10, 260)
        Me.Label1167.AutoSize = True
        Me.Label1167.Name = "Label1167"
        '
        'Label1168
        '
        Me.Label1168.Location = New System.Drawing.Point(10, 284)
        Me.Label1168.AutoSize = True
        Me.Label1168.Name = "Label1168"
        '
        'GroupBox473
        '
        Me.GroupBox473.Controls.Add(Me.Label1169)
        Me.GroupBox473.Controls.Add(Me.Label1170)
        Me.GroupBox473.Controls.Add(Me.Label1171)
        Me.GroupBox473.Location = New System.Drawing.Point(292, 6)
        Me.GroupBox473.Size = New System.Drawing.Size(280, 100)
        Me.GroupBox473.Name = "GroupBox473"
        '
        'Label1169
        '
        Me.Label1169.Location = New System.Drawing.Point(10, 20)
        Me.Label1169.AutoSize = True
        Me.Label1169.Name = "Label1169"
        '
        'Label1170
        '
        Me.Label1170.Location = New System.Drawing.Point(10, 44)
        Me.Label1170.AutoSize = True
        Me.Label1170.Name = "Label1170"
        '
        'Label1171
        '
        Me.Label1171.Location = New System.Drawing.Point(10, 68)
        Me.Label1171.AutoSize = True
        Me.Label1171.Name = "Label1171"
        '
        'GroupBox474
        '
        Me.GroupBox474.Controls.Add(Me.Label1172)
        Me.GroupBox474.Controls.Add(Me.Label1180)
        Me.GroupBox474.Controls.Add(Me.Label1173)
        Me.GroupBox474.Location = New System.Drawing.Point(578, 6)
        Me.GroupBox474.Size = New System.Drawing.Size(280, 100)
        Me.GroupBox474.Name = "GroupBox474"
        '
        'Label1172
        '
        Me.Label1172.Location = New System.Drawing.Point(10, 20)
        Me.Label1172.AutoSize = True
        Me.Label1172.Name = "Label1172"
        '
        'Label1180
        '
        Me.Label1180.Location = New System.Drawing.Point(10, 44)
        Me.Label1180.AutoSize = True
        Me.Label1180.Name = "Label1180"
        '
        'Label1173
        '
        Me.Label1173.Location = New System.Drawing.Point(10, 68)
        Me.Label1173.AutoSize = True
        Me.Label1173.Name = "Label1173"
        '
        'frmCrafting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(924, 561)
        Me.ControlBox = False
        Me.Controls.Add(Me.tabCCrafting)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCrafting"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "frmCrafting"
        CType(Me.numCraftingProcessorThreads, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCraftingLevelMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCraftingLevelMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox474.ResumeLayout(False)
        Me.GroupBox474.PerformLayout()
        Me.GroupBox473.ResumeLayout(False)
        Me.GroupBox473.PerformLayout()
        Me.GroupBox472.ResumeLayout(False)
        Me.GroupBox472.PerformLayout()
        Me.tabGuildInformationWoodworking.ResumeLayout(False)
        Me.tabGuildInformationWoodworking.PerformLayout()
        Me.GroupBox471.ResumeLayout(False)
        Me.GroupBox471.PerformLayout()
        Me.GroupBox470.ResumeLayout(False)
        Me.GroupBox470.PerformLayout()
        Me.GroupBox469.ResumeLayout(False)
        Me.GroupBox469.PerformLayout()
        Me.tabGuildInformationSmithing.ResumeLayout(False)
        Me.tabGuildInformationSmithing.PerformLayout()
        Me.GroupBox468.ResumeLayout(False)
        Me.GroupBox468.PerformLayout()
        Me.GroupBox467.ResumeLayout(False)
        Me.GroupBox467.PerformLayout()
        Me.GroupBox466.ResumeLayout(False)
        Me.GroupBox466.PerformLayout()
        Me.tabGuildInformationLeathercraft.ResumeLayout(False)
        Me.tabGuildInformationLeathercraft.PerformLayout()
        Me.GroupBox465.ResumeLayout(False)
        Me.GroupBox465.PerformLayout()
        Me.GroupBox464.ResumeLayout(False)
        Me.GroupBox464.PerformLayout()
        Me.GroupBox463.ResumeLayout(False)
        Me.GroupBox463.PerformLayout()
        Me.tabGuildInformationGoldsmithing.ResumeLayout(False)
        Me.tabGuildInformationGoldsmithing.PerformLayout()
        Me.GroupBox462.ResumeLayout(False)
        Me.GroupBox462.PerformLayout()
        Me.GroupBox461.ResumeLayout(False)
        Me.GroupBox461.PerformLayout()
        Me.GroupBox460.ResumeLayout(False)
        Me.GroupBox460.PerformLayout()
        Me.tabGuildInformationFishing.ResumeLayout(False)
        Me.tabGuildInformationFishing.PerformLayout()
        Me.GroupBox459.ResumeLayout(False)
        Me.GroupBox459.PerformLayout()
        Me.GroupBox458.ResumeLayout(False)
        Me.GroupBox458.PerformLayout()
        Me.GroupBox457.ResumeLayout(False)
        Me.GroupBox457.PerformLayout()
        Me.tabGuildInformationCooking.ResumeLayout(False)
        Me.tabGuildInformationCooking.PerformLayout()
        Me.GroupBox456.ResumeLayout(False)
        Me.GroupBox456.PerformLayout()
        Me.GroupBox455.ResumeLayout(False)
        Me.GroupBox455.PerformLayout()
        Me.GroupBox454.ResumeLayout(False)
        Me.GroupBox454.PerformLayout()
        Me.tabGuildInformationClothcraft.ResumeLayout(False)
        Me.tabGuildInformationClothcraft.PerformLayout()
        Me.GroupBox453.ResumeLayout(False)
        Me.GroupBox453.PerformLayout()
        Me.GroupBox452.ResumeLayout(False)
        Me.GroupBox452.PerformLayout()
        Me.GroupBox451.ResumeLayout(False)
        Me.GroupBox451.PerformLayout()
        Me.tabGuildInformationBonecraft.ResumeLayout(False)
        Me.tabGuildInformationBonecraft.PerformLayout()
        Me.GroupBox448.ResumeLayout(False)
        Me.GroupBox448.PerformLayout()
        Me.GroupBox449.ResumeLayout(False)
        Me.GroupBox449.PerformLayout()
        Me.GroupBox450.ResumeLayout(False)
        Me.GroupBox450.PerformLayout()
        Me.tabGuildInformationAlchemy.ResumeLayout(False)
        Me.tabGuildInformationAlchemy.PerformLayout()
        Me.tabCCraftingGuildInformation.ResumeLayout(False)
        Me.tabCraftingGuildInformation.ResumeLayout(False)
        Me.tabCraftingGuildInformation.PerformLayout()
        Me.GroupBox446.ResumeLayout(False)
        Me.GroupBox446.PerformLayout()
        Me.tabCraftingGuildStatus.ResumeLayout(False)
        Me.tabCraftingGuildStatus.PerformLayout()
        Me.grpCraftingSearchResults.ResumeLayout(False)
        Me.grpCraftingSearchResults.PerformLayout()
        Me.GroupBox444.ResumeLayout(False)
        Me.GroupBox444.PerformLayout()
        Me.GroupBox445.ResumeLayout(False)
        Me.GroupBox445.PerformLayout()
        Me.GroupBox525.ResumeLayout(False)
        Me.GroupBox525.PerformLayout()
        Me.tabCraftingSearch.ResumeLayout(False)
        Me.tabCraftingSearch.PerformLayout()
        Me.tabCCrafting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
