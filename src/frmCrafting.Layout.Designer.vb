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
        Me.lblAlchemyItem8 = New System.Windows.Forms.Label()
        Me.lblAlchemyItem7 = New System.Windows.Forms.Label()
        Me.lblAlchemyItem9 = New System.Windows.Forms.Label()
        Me.lblAlchemyItem6 = New System.Windows.Forms.Label()
        Me.lblAlchemyItem5 = New System.Windows.Forms.Label()
        Me.lblAlchemyItem4 = New System.Windows.Forms.Label()
        Me.lblAlchemyItem3 = New System.Windows.Forms.Label()
        Me.lblAlchemyItem2 = New System.Windows.Forms.Label()
        Me.lblAlchemyItem1 = New System.Windows.Forms.Label()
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
        Me.lblBonecraftItem8 = New System.Windows.Forms.Label()
        Me.lblBonecraftItem7 = New System.Windows.Forms.Label()
        Me.lblBonecraftItem9 = New System.Windows.Forms.Label()
        Me.lblBonecraftItem6 = New System.Windows.Forms.Label()
        Me.lblBonecraftItem5 = New System.Windows.Forms.Label()
        Me.lblBonecraftItem4 = New System.Windows.Forms.Label()
        Me.lblBonecraftItem3 = New System.Windows.Forms.Label()
        Me.lblBonecraftItem2 = New System.Windows.Forms.Label()
        Me.lblBonecraftItem1 = New System.Windows.Forms.Label()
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
        Me.lblClothcraftItem8 = New System.Windows.Forms.Label()
        Me.lblClothcraftItem7 = New System.Windows.Forms.Label()
        Me.lblClothcraftItem9 = New System.Windows.Forms.Label()
        Me.lblClothcraftItem6 = New System.Windows.Forms.Label()
        Me.lblClothcraftItem5 = New System.Windows.Forms.Label()
        Me.lblClothcraftItem4 = New System.Windows.Forms.Label()
        Me.lblClothcraftItem3 = New System.Windows.Forms.Label()
        Me.lblClothcraftItem2 = New System.Windows.Forms.Label()
        Me.lblClothcraftItem1 = New System.Windows.Forms.Label()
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
        Me.lblCookingItem8 = New System.Windows.Forms.Label()
        Me.lblCookingItem7 = New System.Windows.Forms.Label()
        Me.lblCookingItem9 = New System.Windows.Forms.Label()
        Me.lblCookingItem6 = New System.Windows.Forms.Label()
        Me.lblCookingItem5 = New System.Windows.Forms.Label()
        Me.lblCookingItem4 = New System.Windows.Forms.Label()
        Me.lblCookingItem3 = New System.Windows.Forms.Label()
        Me.lblCookingItem2 = New System.Windows.Forms.Label()
        Me.lblCookingItem1 = New System.Windows.Forms.Label()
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
        Me.lblGoldsmithingItem8 = New System.Windows.Forms.Label()
        Me.lblGoldsmithingItem7 = New System.Windows.Forms.Label()
        Me.lblGoldsmithingItem9 = New System.Windows.Forms.Label()
        Me.lblGoldsmithingItem6 = New System.Windows.Forms.Label()
        Me.lblGoldsmithingItem5 = New System.Windows.Forms.Label()
        Me.lblGoldsmithingItem4 = New System.Windows.Forms.Label()
        Me.lblGoldsmithingItem3 = New System.Windows.Forms.Label()
        Me.lblGoldsmithingItem2 = New System.Windows.Forms.Label()
        Me.lblGoldsmithingItem1 = New System.Windows.Forms.Label()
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
        Me.lblLeathercraftItem8 = New System.Windows.Forms.Label()
        Me.lblLeathercraftItem7 = New System.Windows.Forms.Label()
        Me.lblLeathercraftItem9 = New System.Windows.Forms.Label()
        Me.lblLeathercraftItem6 = New System.Windows.Forms.Label()
        Me.lblLeathercraftItem5 = New System.Windows.Forms.Label()
        Me.lblLeathercraftItem4 = New System.Windows.Forms.Label()
        Me.lblLeathercraftItem3 = New System.Windows.Forms.Label()
        Me.lblLeathercraftItem2 = New System.Windows.Forms.Label()
        Me.lblLeathercraftItem1 = New System.Windows.Forms.Label()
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
        Me.lblSmithingItem8 = New System.Windows.Forms.Label()
        Me.lblSmithingItem7 = New System.Windows.Forms.Label()
        Me.lblSmithingItem9 = New System.Windows.Forms.Label()
        Me.lblSmithingItem6 = New System.Windows.Forms.Label()
        Me.lblSmithingItem5 = New System.Windows.Forms.Label()
        Me.lblSmithingItem4 = New System.Windows.Forms.Label()
        Me.lblSmithingItem3 = New System.Windows.Forms.Label()
        Me.lblSmithingItem2 = New System.Windows.Forms.Label()
        Me.lblSmithingItem1 = New System.Windows.Forms.Label()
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
        Me.lblWoodworkingItem8 = New System.Windows.Forms.Label()
        Me.lblWoodworkingItem7 = New System.Windows.Forms.Label()
        Me.lblWoodworkingItem9 = New System.Windows.Forms.Label()
        Me.lblWoodworkingItem6 = New System.Windows.Forms.Label()
        Me.lblWoodworkingItem5 = New System.Windows.Forms.Label()
        Me.lblWoodworkingItem4 = New System.Windows.Forms.Label()
        Me.lblWoodworkingItem3 = New System.Windows.Forms.Label()
        Me.lblWoodworkingItem2 = New System.Windows.Forms.Label()
        Me.lblWoodworkingItem1 = New System.Windows.Forms.Label()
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
        Me.GroupBox450.Controls.Add(Me.lblAlchemyItem8)
        Me.GroupBox450.Controls.Add(Me.lblAlchemyItem7)
        Me.GroupBox450.Controls.Add(Me.lblAlchemyItem9)
        Me.GroupBox450.Controls.Add(Me.lblAlchemyItem6)
        Me.GroupBox450.Controls.Add(Me.lblAlchemyItem5)
        Me.GroupBox450.Controls.Add(Me.lblAlchemyItem4)
        Me.GroupBox450.Controls.Add(Me.lblAlchemyItem3)
        Me.GroupBox450.Controls.Add(Me.lblAlchemyItem2)
        Me.GroupBox450.Controls.Add(Me.lblAlchemyItem1)
        Me.GroupBox450.Controls.Add(Me.Label1105)
        Me.GroupBox450.Controls.Add(Me.Label1106)
        Me.GroupBox450.Controls.Add(Me.Label1107)
        Me.GroupBox450.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox450.Size = New System.Drawing.Size(280, 316)
        Me.GroupBox450.Name = "GroupBox450"
        '
        'lblAlchemyItem8
        '
        Me.lblAlchemyItem8.Location = New System.Drawing.Point(10, 188)
        Me.lblAlchemyItem8.AutoSize = True
        Me.lblAlchemyItem8.Text = "X-Potion"
        Me.lblAlchemyItem8.Name = "lblAlchemyItem8"
        '
        'lblAlchemyItem7
        '
        Me.lblAlchemyItem7.Location = New System.Drawing.Point(10, 164)
        Me.lblAlchemyItem7.AutoSize = True
        Me.lblAlchemyItem7.Text = "Acid Kukri"
        Me.lblAlchemyItem7.Name = "lblAlchemyItem7"
        '
        'lblAlchemyItem9
        '
        Me.lblAlchemyItem9.Location = New System.Drawing.Point(10, 212)
        Me.lblAlchemyItem9.AutoSize = True
        Me.lblAlchemyItem9.Text = "Bloody Sword"
        Me.lblAlchemyItem9.Name = "lblAlchemyItem9"
        '
        'lblAlchemyItem6
        '
        Me.lblAlchemyItem6.Location = New System.Drawing.Point(10, 140)
        Me.lblAlchemyItem6.AutoSize = True
        Me.lblAlchemyItem6.Text = "Hi-Potion"
        Me.lblAlchemyItem6.Name = "lblAlchemyItem6"
        '
        'lblAlchemyItem5
        '
        Me.lblAlchemyItem5.Location = New System.Drawing.Point(10, 116)
        Me.lblAlchemyItem5.AutoSize = True
        Me.lblAlchemyItem5.Text = "Fire Sword"
        Me.lblAlchemyItem5.Name = "lblAlchemyItem5"
        '
        'lblAlchemyItem4
        '
        Me.lblAlchemyItem4.Location = New System.Drawing.Point(10, 92)
        Me.lblAlchemyItem4.AutoSize = True
        Me.lblAlchemyItem4.Text = "Firesand"
        Me.lblAlchemyItem4.Name = "lblAlchemyItem4"
        '
        'lblAlchemyItem3
        '
        Me.lblAlchemyItem3.Location = New System.Drawing.Point(10, 68)
        Me.lblAlchemyItem3.AutoSize = True
        Me.lblAlchemyItem3.Text = "Blinding Potion"
        Me.lblAlchemyItem3.Name = "lblAlchemyItem3"
        '
        'lblAlchemyItem2
        '
        Me.lblAlchemyItem2.Location = New System.Drawing.Point(10, 44)
        Me.lblAlchemyItem2.AutoSize = True
        Me.lblAlchemyItem2.Text = "Poison Potion"
        Me.lblAlchemyItem2.Name = "lblAlchemyItem2"
        '
        'lblAlchemyItem1
        '
        Me.lblAlchemyItem1.Location = New System.Drawing.Point(10, 20)
        Me.lblAlchemyItem1.AutoSize = True
        Me.lblAlchemyItem1.Text = "Animal Glue"
        Me.lblAlchemyItem1.Name = "lblAlchemyItem1"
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
        Me.GroupBox451.Controls.Add(Me.lblBonecraftItem8)
        Me.GroupBox451.Controls.Add(Me.lblBonecraftItem7)
        Me.GroupBox451.Controls.Add(Me.lblBonecraftItem9)
        Me.GroupBox451.Controls.Add(Me.lblBonecraftItem6)
        Me.GroupBox451.Controls.Add(Me.lblBonecraftItem5)
        Me.GroupBox451.Controls.Add(Me.lblBonecraftItem4)
        Me.GroupBox451.Controls.Add(Me.lblBonecraftItem3)
        Me.GroupBox451.Controls.Add(Me.lblBonecraftItem2)
        Me.GroupBox451.Controls.Add(Me.lblBonecraftItem1)
        Me.GroupBox451.Controls.Add(Me.Label1110)
        Me.GroupBox451.Controls.Add(Me.Label1111)
        Me.GroupBox451.Controls.Add(Me.Label1112)
        Me.GroupBox451.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox451.Size = New System.Drawing.Size(280, 316)
        Me.GroupBox451.Name = "GroupBox451"
        '
        'lblBonecraftItem8
        '
        Me.lblBonecraftItem8.Location = New System.Drawing.Point(10, 188)
        Me.lblBonecraftItem8.AutoSize = True
        Me.lblBonecraftItem8.Text = "Coral Hairpin"
        Me.lblBonecraftItem8.Name = "lblBonecraftItem8"
        '
        'lblBonecraftItem7
        '
        Me.lblBonecraftItem7.Location = New System.Drawing.Point(10, 164)
        Me.lblBonecraftItem7.AutoSize = True
        Me.lblBonecraftItem7.Text = "Bone Patas"
        Me.lblBonecraftItem7.Name = "lblBonecraftItem7"
        '
        'lblBonecraftItem9
        '
        Me.lblBonecraftItem9.Location = New System.Drawing.Point(10, 212)
        Me.lblBonecraftItem9.AutoSize = True
        Me.lblBonecraftItem9.Text = "Coral Bangles"
        Me.lblBonecraftItem9.Name = "lblBonecraftItem9"
        '
        'lblBonecraftItem6
        '
        Me.lblBonecraftItem6.Location = New System.Drawing.Point(10, 140)
        Me.lblBonecraftItem6.AutoSize = True
        Me.lblBonecraftItem6.Text = "Astragalos"
        Me.lblBonecraftItem6.Name = "lblBonecraftItem6"
        '
        'lblBonecraftItem5
        '
        Me.lblBonecraftItem5.Location = New System.Drawing.Point(10, 116)
        Me.lblBonecraftItem5.AutoSize = True
        Me.lblBonecraftItem5.Text = "Carapace Gorget"
        Me.lblBonecraftItem5.Name = "lblBonecraftItem5"
        '
        'lblBonecraftItem4
        '
        Me.lblBonecraftItem4.Location = New System.Drawing.Point(10, 92)
        Me.lblBonecraftItem4.AutoSize = True
        Me.lblBonecraftItem4.Text = "Horn Ring"
        Me.lblBonecraftItem4.Name = "lblBonecraftItem4"
        '
        'lblBonecraftItem3
        '
        Me.lblBonecraftItem3.Location = New System.Drawing.Point(10, 68)
        Me.lblBonecraftItem3.AutoSize = True
        Me.lblBonecraftItem3.Text = "Beetle Earring"
        Me.lblBonecraftItem3.Name = "lblBonecraftItem3"
        '
        'lblBonecraftItem2
        '
        Me.lblBonecraftItem2.Location = New System.Drawing.Point(10, 44)
        Me.lblBonecraftItem2.AutoSize = True
        Me.lblBonecraftItem2.Text = "Bone Ring"
        Me.lblBonecraftItem2.Name = "lblBonecraftItem2"
        '
        'lblBonecraftItem1
        '
        Me.lblBonecraftItem1.Location = New System.Drawing.Point(10, 20)
        Me.lblBonecraftItem1.AutoSize = True
        Me.lblBonecraftItem1.Text = "Shell Ring"
        Me.lblBonecraftItem1.Name = "lblBonecraftItem1"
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
        Me.GroupBox454.Controls.Add(Me.lblClothcraftItem8)
        Me.GroupBox454.Controls.Add(Me.lblClothcraftItem7)
        Me.GroupBox454.Controls.Add(Me.lblClothcraftItem9)
        Me.GroupBox454.Controls.Add(Me.lblClothcraftItem6)
        Me.GroupBox454.Controls.Add(Me.lblClothcraftItem5)
        Me.GroupBox454.Controls.Add(Me.lblClothcraftItem4)
        Me.GroupBox454.Controls.Add(Me.lblClothcraftItem3)
        Me.GroupBox454.Controls.Add(Me.lblClothcraftItem2)
        Me.GroupBox454.Controls.Add(Me.lblClothcraftItem1)
        Me.GroupBox454.Controls.Add(Me.Label1118)
        Me.GroupBox454.Controls.Add(Me.Label1119)
        Me.GroupBox454.Controls.Add(Me.Label1120)
        Me.GroupBox454.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox454.Size = New System.Drawing.Size(280, 316)
        Me.GroupBox454.Name = "GroupBox454"
        '
        'lblClothcraftItem8
        '
        Me.lblClothcraftItem8.Location = New System.Drawing.Point(10, 188)
        Me.lblClothcraftItem8.AutoSize = True
        Me.lblClothcraftItem8.Text = "Silk Cloak"
        Me.lblClothcraftItem8.Name = "lblClothcraftItem8"
        '
        'lblClothcraftItem7
        '
        Me.lblClothcraftItem7.Location = New System.Drawing.Point(10, 164)
        Me.lblClothcraftItem7.AutoSize = True
        Me.lblClothcraftItem7.Text = "Wool Doublet"
        Me.lblClothcraftItem7.Name = "lblClothcraftItem7"
        '
        'lblClothcraftItem9
        '
        Me.lblClothcraftItem9.Location = New System.Drawing.Point(10, 212)
        Me.lblClothcraftItem9.AutoSize = True
        Me.lblClothcraftItem9.Text = "Arhat's Hakama"
        Me.lblClothcraftItem9.Name = "lblClothcraftItem9"
        '
        'lblClothcraftItem6
        '
        Me.lblClothcraftItem6.Location = New System.Drawing.Point(10, 140)
        Me.lblClothcraftItem6.AutoSize = True
        Me.lblClothcraftItem6.Text = "Red Cape"
        Me.lblClothcraftItem6.Name = "lblClothcraftItem6"
        '
        'lblClothcraftItem5
        '
        Me.lblClothcraftItem5.Location = New System.Drawing.Point(10, 116)
        Me.lblClothcraftItem5.AutoSize = True
        Me.lblClothcraftItem5.Text = "Wool Bracers"
        Me.lblClothcraftItem5.Name = "lblClothcraftItem5"
        '
        'lblClothcraftItem4
        '
        Me.lblClothcraftItem4.Location = New System.Drawing.Point(10, 92)
        Me.lblClothcraftItem4.AutoSize = True
        Me.lblClothcraftItem4.Text = "Feather Collar"
        Me.lblClothcraftItem4.Name = "lblClothcraftItem4"
        '
        'lblClothcraftItem3
        '
        Me.lblClothcraftItem3.Location = New System.Drawing.Point(10, 68)
        Me.lblClothcraftItem3.AutoSize = True
        Me.lblClothcraftItem3.Text = "Heko Obi"
        Me.lblClothcraftItem3.Name = "lblClothcraftItem3"
        '
        'lblClothcraftItem2
        '
        Me.lblClothcraftItem2.Location = New System.Drawing.Point(10, 44)
        Me.lblClothcraftItem2.AutoSize = True
        Me.lblClothcraftItem2.Text = "Cotton Cape"
        Me.lblClothcraftItem2.Name = "lblClothcraftItem2"
        '
        'lblClothcraftItem1
        '
        Me.lblClothcraftItem1.Location = New System.Drawing.Point(10, 20)
        Me.lblClothcraftItem1.AutoSize = True
        Me.lblClothcraftItem1.Text = "Cape"
        Me.lblClothcraftItem1.Name = "lblClothcraftItem1"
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
        Me.GroupBox457.Controls.Add(Me.lblCookingItem8)
        Me.GroupBox457.Controls.Add(Me.lblCookingItem7)
        Me.GroupBox457.Controls.Add(Me.lblCookingItem9)
        Me.GroupBox457.Controls.Add(Me.lblCookingItem6)
        Me.GroupBox457.Controls.Add(Me.lblCookingItem5)
        Me.GroupBox457.Controls.Add(Me.lblCookingItem4)
        Me.GroupBox457.Controls.Add(Me.lblCookingItem3)
        Me.GroupBox457.Controls.Add(Me.lblCookingItem2)
        Me.GroupBox457.Controls.Add(Me.lblCookingItem1)
        Me.GroupBox457.Controls.Add(Me.Label1126)
        Me.GroupBox457.Controls.Add(Me.Label1127)
        Me.GroupBox457.Controls.Add(Me.Label1128)
        Me.GroupBox457.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox457.Size = New System.Drawing.Size(280, 316)
        Me.GroupBox457.Name = "GroupBox457"
        '
        'lblCookingItem8
        '
        Me.lblCookingItem8.Location = New System.Drawing.Point(10, 188)
        Me.lblCookingItem8.AutoSize = True
        Me.lblCookingItem8.Text = "Whitefish Stew"
        Me.lblCookingItem8.Name = "lblCookingItem8"
        '
        'lblCookingItem7
        '
        Me.lblCookingItem7.Location = New System.Drawing.Point(10, 164)
        Me.lblCookingItem7.AutoSize = True
        Me.lblCookingItem7.Text = "Raisin Bread"
        Me.lblCookingItem7.Name = "lblCookingItem7"
        '
        'lblCookingItem9
        '
        Me.lblCookingItem9.Location = New System.Drawing.Point(10, 212)
        Me.lblCookingItem9.AutoSize = True
        Me.lblCookingItem9.Text = "Seafood Stew"
        Me.lblCookingItem9.Name = "lblCookingItem9"
        '
        'lblCookingItem6
        '
        Me.lblCookingItem6.Location = New System.Drawing.Point(10, 140)
        Me.lblCookingItem6.AutoSize = True
        Me.lblCookingItem6.Text = "Yagudo Drink"
        Me.lblCookingItem6.Name = "lblCookingItem6"
        '
        'lblCookingItem5
        '
        Me.lblCookingItem5.Location = New System.Drawing.Point(10, 116)
        Me.lblCookingItem5.AutoSize = True
        Me.lblCookingItem5.Text = "Apple Pie"
        Me.lblCookingItem5.Name = "lblCookingItem5"
        '
        'lblCookingItem4
        '
        Me.lblCookingItem4.Location = New System.Drawing.Point(10, 92)
        Me.lblCookingItem4.AutoSize = True
        Me.lblCookingItem4.Text = "Meat Mithkabob"
        Me.lblCookingItem4.Name = "lblCookingItem4"
        '
        'lblCookingItem3
        '
        Me.lblCookingItem3.Location = New System.Drawing.Point(10, 68)
        Me.lblCookingItem3.AutoSize = True
        Me.lblCookingItem3.Text = "Vegetable Gruel"
        Me.lblCookingItem3.Name = "lblCookingItem3"
        '
        'lblCookingItem2
        '
        Me.lblCookingItem2.Location = New System.Drawing.Point(10, 44)
        Me.lblCookingItem2.AutoSize = True
        Me.lblCookingItem2.Text = "Pea Soup"
        Me.lblCookingItem2.Name = "lblCookingItem2"
        '
        'lblCookingItem1
        '
        Me.lblCookingItem1.Location = New System.Drawing.Point(10, 20)
        Me.lblCookingItem1.AutoSize = True
        Me.lblCookingItem1.Text = "Salmon Sub Sandwich"
        Me.lblCookingItem1.Name = "lblCookingItem1"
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
        Me.GroupBox463.Controls.Add(Me.lblGoldsmithingItem8)
        Me.GroupBox463.Controls.Add(Me.lblGoldsmithingItem7)
        Me.GroupBox463.Controls.Add(Me.lblGoldsmithingItem9)
        Me.GroupBox463.Controls.Add(Me.lblGoldsmithingItem6)
        Me.GroupBox463.Controls.Add(Me.lblGoldsmithingItem5)
        Me.GroupBox463.Controls.Add(Me.lblGoldsmithingItem4)
        Me.GroupBox463.Controls.Add(Me.lblGoldsmithingItem3)
        Me.GroupBox463.Controls.Add(Me.lblGoldsmithingItem2)
        Me.GroupBox463.Controls.Add(Me.lblGoldsmithingItem1)
        Me.GroupBox463.Controls.Add(Me.Label1142)
        Me.GroupBox463.Controls.Add(Me.Label1143)
        Me.GroupBox463.Controls.Add(Me.Label1144)
        Me.GroupBox463.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox463.Size = New System.Drawing.Size(280, 316)
        Me.GroupBox463.Name = "GroupBox463"
        '
        'lblGoldsmithingItem8
        '
        Me.lblGoldsmithingItem8.Location = New System.Drawing.Point(10, 188)
        Me.lblGoldsmithingItem8.AutoSize = True
        Me.lblGoldsmithingItem8.Text = "Torque"
        Me.lblGoldsmithingItem8.Name = "lblGoldsmithingItem8"
        '
        'lblGoldsmithingItem7
        '
        Me.lblGoldsmithingItem7.Location = New System.Drawing.Point(10, 164)
        Me.lblGoldsmithingItem7.AutoSize = True
        Me.lblGoldsmithingItem7.Text = "Mythril Breastplate"
        Me.lblGoldsmithingItem7.Name = "lblGoldsmithingItem7"
        '
        'lblGoldsmithingItem9
        '
        Me.lblGoldsmithingItem9.Location = New System.Drawing.Point(10, 212)
        Me.lblGoldsmithingItem9.AutoSize = True
        Me.lblGoldsmithingItem9.Text = "Colichemarde"
        Me.lblGoldsmithingItem9.Name = "lblGoldsmithingItem9"
        '
        'lblGoldsmithingItem6
        '
        Me.lblGoldsmithingItem6.Location = New System.Drawing.Point(10, 140)
        Me.lblGoldsmithingItem6.AutoSize = True
        Me.lblGoldsmithingItem6.Text = "Mythril Gorget"
        Me.lblGoldsmithingItem6.Name = "lblGoldsmithingItem6"
        '
        'lblGoldsmithingItem5
        '
        Me.lblGoldsmithingItem5.Location = New System.Drawing.Point(10, 116)
        Me.lblGoldsmithingItem5.AutoSize = True
        Me.lblGoldsmithingItem5.Text = "Mythril Ring"
        Me.lblGoldsmithingItem5.Name = "lblGoldsmithingItem5"
        '
        'lblGoldsmithingItem4
        '
        Me.lblGoldsmithingItem4.Location = New System.Drawing.Point(10, 92)
        Me.lblGoldsmithingItem4.AutoSize = True
        Me.lblGoldsmithingItem4.Text = "Chain Gorget"
        Me.lblGoldsmithingItem4.Name = "lblGoldsmithingItem4"
        '
        'lblGoldsmithingItem3
        '
        Me.lblGoldsmithingItem3.Location = New System.Drawing.Point(10, 68)
        Me.lblGoldsmithingItem3.AutoSize = True
        Me.lblGoldsmithingItem3.Text = "Silver Hairpin"
        Me.lblGoldsmithingItem3.Name = "lblGoldsmithingItem3"
        '
        'lblGoldsmithingItem2
        '
        Me.lblGoldsmithingItem2.Location = New System.Drawing.Point(10, 44)
        Me.lblGoldsmithingItem2.AutoSize = True
        Me.lblGoldsmithingItem2.Text = "Brass Hairpin"
        Me.lblGoldsmithingItem2.Name = "lblGoldsmithingItem2"
        '
        'lblGoldsmithingItem1
        '
        Me.lblGoldsmithingItem1.Location = New System.Drawing.Point(10, 20)
        Me.lblGoldsmithingItem1.AutoSize = True
        Me.lblGoldsmithingItem1.Text = "Copper Hairpin"
        Me.lblGoldsmithingItem1.Name = "lblGoldsmithingItem1"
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
        Me.GroupBox466.Controls.Add(Me.lblLeathercraftItem8)
        Me.GroupBox466.Controls.Add(Me.lblLeathercraftItem7)
        Me.GroupBox466.Controls.Add(Me.lblLeathercraftItem9)
        Me.GroupBox466.Controls.Add(Me.lblLeathercraftItem6)
        Me.GroupBox466.Controls.Add(Me.lblLeathercraftItem5)
        Me.GroupBox466.Controls.Add(Me.lblLeathercraftItem4)
        Me.GroupBox466.Controls.Add(Me.lblLeathercraftItem3)
        Me.GroupBox466.Controls.Add(Me.lblLeathercraftItem2)
        Me.GroupBox466.Controls.Add(Me.lblLeathercraftItem1)
        Me.GroupBox466.Controls.Add(Me.Label1150)
        Me.GroupBox466.Controls.Add(Me.Label1151)
        Me.GroupBox466.Controls.Add(Me.Label1152)
        Me.GroupBox466.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox466.Size = New System.Drawing.Size(280, 316)
        Me.GroupBox466.Name = "GroupBox466"
        '
        'lblLeathercraftItem8
        '
        Me.lblLeathercraftItem8.Location = New System.Drawing.Point(10, 188)
        Me.lblLeathercraftItem8.AutoSize = True
        Me.lblLeathercraftItem8.Text = "Tiger Gloves"
        Me.lblLeathercraftItem8.Name = "lblLeathercraftItem8"
        '
        'lblLeathercraftItem7
        '
        Me.lblLeathercraftItem7.Location = New System.Drawing.Point(10, 164)
        Me.lblLeathercraftItem7.AutoSize = True
        Me.lblLeathercraftItem7.Text = "Battle Boots"
        Me.lblLeathercraftItem7.Name = "lblLeathercraftItem7"
        '
        'lblLeathercraftItem9
        '
        Me.lblLeathercraftItem9.Location = New System.Drawing.Point(10, 212)
        Me.lblLeathercraftItem9.AutoSize = True
        Me.lblLeathercraftItem9.Text = "Coeurl Mask"
        Me.lblLeathercraftItem9.Name = "lblLeathercraftItem9"
        '
        'lblLeathercraftItem6
        '
        Me.lblLeathercraftItem6.Location = New System.Drawing.Point(10, 140)
        Me.lblLeathercraftItem6.AutoSize = True
        Me.lblLeathercraftItem6.Text = "Raptor Jerkin"
        Me.lblLeathercraftItem6.Name = "lblLeathercraftItem6"
        '
        'lblLeathercraftItem5
        '
        Me.lblLeathercraftItem5.Location = New System.Drawing.Point(10, 116)
        Me.lblLeathercraftItem5.AutoSize = True
        Me.lblLeathercraftItem5.Text = "Cuir Bouilli"
        Me.lblLeathercraftItem5.Name = "lblLeathercraftItem5"
        '
        'lblLeathercraftItem4
        '
        Me.lblLeathercraftItem4.Location = New System.Drawing.Point(10, 92)
        Me.lblLeathercraftItem4.AutoSize = True
        Me.lblLeathercraftItem4.Text = "Magic Belt"
        Me.lblLeathercraftItem4.Name = "lblLeathercraftItem4"
        '
        'lblLeathercraftItem3
        '
        Me.lblLeathercraftItem3.Location = New System.Drawing.Point(10, 68)
        Me.lblLeathercraftItem3.AutoSize = True
        Me.lblLeathercraftItem3.Text = "Dhalmel Mantle"
        Me.lblLeathercraftItem3.Name = "lblLeathercraftItem3"
        '
        'lblLeathercraftItem2
        '
        Me.lblLeathercraftItem2.Location = New System.Drawing.Point(10, 44)
        Me.lblLeathercraftItem2.AutoSize = True
        Me.lblLeathercraftItem2.Text = "Lizard Cesti"
        Me.lblLeathercraftItem2.Name = "lblLeathercraftItem2"
        '
        'lblLeathercraftItem1
        '
        Me.lblLeathercraftItem1.Location = New System.Drawing.Point(10, 20)
        Me.lblLeathercraftItem1.AutoSize = True
        Me.lblLeathercraftItem1.Text = "Rabbit Mantle"
        Me.lblLeathercraftItem1.Name = "lblLeathercraftItem1"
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
        Me.GroupBox469.Controls.Add(Me.lblSmithingItem8)
        Me.GroupBox469.Controls.Add(Me.lblSmithingItem7)
        Me.GroupBox469.Controls.Add(Me.lblSmithingItem9)
        Me.GroupBox469.Controls.Add(Me.lblSmithingItem6)
        Me.GroupBox469.Controls.Add(Me.lblSmithingItem5)
        Me.GroupBox469.Controls.Add(Me.lblSmithingItem4)
        Me.GroupBox469.Controls.Add(Me.lblSmithingItem3)
        Me.GroupBox469.Controls.Add(Me.lblSmithingItem2)
        Me.GroupBox469.Controls.Add(Me.lblSmithingItem1)
        Me.GroupBox469.Controls.Add(Me.Label1158)
        Me.GroupBox469.Controls.Add(Me.Label1159)
        Me.GroupBox469.Controls.Add(Me.Label1160)
        Me.GroupBox469.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox469.Size = New System.Drawing.Size(280, 316)
        Me.GroupBox469.Name = "GroupBox469"
        '
        'lblSmithingItem8
        '
        Me.lblSmithingItem8.Location = New System.Drawing.Point(10, 188)
        Me.lblSmithingItem8.AutoSize = True
        Me.lblSmithingItem8.Text = "Bastard Sword"
        Me.lblSmithingItem8.Name = "lblSmithingItem8"
        '
        'lblSmithingItem7
        '
        Me.lblSmithingItem7.Location = New System.Drawing.Point(10, 164)
        Me.lblSmithingItem7.AutoSize = True
        Me.lblSmithingItem7.Text = "Bascinet"
        Me.lblSmithingItem7.Name = "lblSmithingItem7"
        '
        'lblSmithingItem9
        '
        Me.lblSmithingItem9.Location = New System.Drawing.Point(10, 212)
        Me.lblSmithingItem9.AutoSize = True
        Me.lblSmithingItem9.Text = "Celata"
        Me.lblSmithingItem9.Name = "lblSmithingItem9"
        '
        'lblSmithingItem6
        '
        Me.lblSmithingItem6.Location = New System.Drawing.Point(10, 140)
        Me.lblSmithingItem6.AutoSize = True
        Me.lblSmithingItem6.Text = "Darksteel Falchion"
        Me.lblSmithingItem6.Name = "lblSmithingItem6"
        '
        'lblSmithingItem5
        '
        Me.lblSmithingItem5.Location = New System.Drawing.Point(10, 116)
        Me.lblSmithingItem5.AutoSize = True
        Me.lblSmithingItem5.Text = "Mythril Pick"
        Me.lblSmithingItem5.Name = "lblSmithingItem5"
        '
        'lblSmithingItem4
        '
        Me.lblSmithingItem4.Location = New System.Drawing.Point(10, 92)
        Me.lblSmithingItem4.AutoSize = True
        Me.lblSmithingItem4.Text = "War Pick"
        Me.lblSmithingItem4.Name = "lblSmithingItem4"
        '
        'lblSmithingItem3
        '
        Me.lblSmithingItem3.Location = New System.Drawing.Point(10, 68)
        Me.lblSmithingItem3.AutoSize = True
        Me.lblSmithingItem3.Text = "Bilbo"
        Me.lblSmithingItem3.Name = "lblSmithingItem3"
        '
        'lblSmithingItem2
        '
        Me.lblSmithingItem2.Location = New System.Drawing.Point(10, 44)
        Me.lblSmithingItem2.AutoSize = True
        Me.lblSmithingItem2.Text = "Aspis"
        Me.lblSmithingItem2.Name = "lblSmithingItem2"
        '
        'lblSmithingItem1
        '
        Me.lblSmithingItem1.Location = New System.Drawing.Point(10, 20)
        Me.lblSmithingItem1.AutoSize = True
        Me.lblSmithingItem1.Text = "Xiphos"
        Me.lblSmithingItem1.Name = "lblSmithingItem1"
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
        Me.GroupBox472.Controls.Add(Me.lblWoodworkingItem8)
        Me.GroupBox472.Controls.Add(Me.lblWoodworkingItem7)
        Me.GroupBox472.Controls.Add(Me.lblWoodworkingItem9)
        Me.GroupBox472.Controls.Add(Me.lblWoodworkingItem6)
        Me.GroupBox472.Controls.Add(Me.lblWoodworkingItem5)
        Me.GroupBox472.Controls.Add(Me.lblWoodworkingItem4)
        Me.GroupBox472.Controls.Add(Me.lblWoodworkingItem3)
        Me.GroupBox472.Controls.Add(Me.lblWoodworkingItem2)
        Me.GroupBox472.Controls.Add(Me.lblWoodworkingItem1)
        Me.GroupBox472.Controls.Add(Me.Label1166)
        Me.GroupBox472.Controls.Add(Me.Label1167)
        Me.GroupBox472.Controls.Add(Me.Label1168)
        Me.GroupBox472.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox472.Size = New System.Drawing.Size(280, 316)
        Me.GroupBox472.Name = "GroupBox472"
        '
        'lblWoodworkingItem8
        '
        Me.lblWoodworkingItem8.Location = New System.Drawing.Point(10, 188)
        Me.lblWoodworkingItem8.AutoSize = True
        Me.lblWoodworkingItem8.Text = "Commode"
        Me.lblWoodworkingItem8.Name = "lblWoodworkingItem8"
        '
        'lblWoodworkingItem7
        '
        Me.lblWoodworkingItem7.Location = New System.Drawing.Point(10, 164)
        Me.lblWoodworkingItem7.AutoSize = True
        Me.lblWoodworkingItem7.Text = "Ebony Wand"
        Me.lblWoodworkingItem7.Name = "lblWoodworkingItem7"
        '
        'lblWoodworkingItem9
        '
        Me.lblWoodworkingItem9.Location = New System.Drawing.Point(10, 212)
        Me.lblWoodworkingItem9.AutoSize = True
        Me.lblWoodworkingItem9.Text = "Mythic Pole"
        Me.lblWoodworkingItem9.Name = "lblWoodworkingItem9"
        '
        'lblWoodworkingItem6
        '
        Me.lblWoodworkingItem6.Location = New System.Drawing.Point(10, 140)
        Me.lblWoodworkingItem6.AutoSize = True
        Me.lblWoodworkingItem6.Text = "Kaman"
        Me.lblWoodworkingItem6.Name = "lblWoodworkingItem6"
        '
        'lblWoodworkingItem5
        '
        Me.lblWoodworkingItem5.Location = New System.Drawing.Point(10, 116)
        Me.lblWoodworkingItem5.AutoSize = True
        Me.lblWoodworkingItem5.Text = "Rose Wand"
        Me.lblWoodworkingItem5.Name = "lblWoodworkingItem5"
        '
        'lblWoodworkingItem4
        '
        Me.lblWoodworkingItem4.Location = New System.Drawing.Point(10, 92)
        Me.lblWoodworkingItem4.AutoSize = True
        Me.lblWoodworkingItem4.Text = "Traversiere"
        Me.lblWoodworkingItem4.Name = "lblWoodworkingItem4"
        '
        'lblWoodworkingItem3
        '
        Me.lblWoodworkingItem3.Location = New System.Drawing.Point(10, 68)
        Me.lblWoodworkingItem3.AutoSize = True
        Me.lblWoodworkingItem3.Text = "Harp"
        Me.lblWoodworkingItem3.Name = "lblWoodworkingItem3"
        '
        'lblWoodworkingItem2
        '
        Me.lblWoodworkingItem2.Location = New System.Drawing.Point(10, 44)
        Me.lblWoodworkingItem2.AutoSize = True
        Me.lblWoodworkingItem2.Text = "Maple Table"
        Me.lblWoodworkingItem2.Name = "lblWoodworkingItem2"
        '
        'lblWoodworkingItem1
        '
        Me.lblWoodworkingItem1.Location = New System.Drawing.Point(10, 20)
        Me.lblWoodworkingItem1.AutoSize = True
        Me.lblWoodworkingItem1.Text = "Workbench"
        Me.lblWoodworkingItem1.Name = "lblWoodworkingItem1"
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
