Imports App.Resources

Partial Public Class OptionsForm
    Inherits Form

    <DebuggerStepThrough()>
    Private Sub InitializeComponent()
        SetTableLayoutPanel01(New TableLayoutPanel())
        SetUdTableLayoutPanel(New TableLayoutPanel())
        SetOkButton(New Button())
        SetCancelButton(New Button())
        SetTabControl02(New TabControl())
        SetTabPage03(New TabPage())
        SetPanel2(New Panel())
        SetUxGroupBox(New GroupBox())
        SetRejectChangesRadio(New RadioButton())
        SetAcceptChangesRadio(New RadioButton())
        SetTabPage04(New TabPage())
        SetPanel3(New Panel())
        SetChkRmvObjInside(New CheckBox())
        SetGroupBox17(New GroupBox())
        SetChkRmvFooterDrObj(New CheckBox())
        SetChkRmvHeaderDrObj(New CheckBox())
        SetCheckBox3(New CheckBox())
        SetGroupBox30(New GroupBox())
        SetCheckBox29(New CheckBox())
        SetCheckBox28(New CheckBox())
        SetCheckBox05(New CheckBox())
        SetGroupBox16(New GroupBox())
        SetChkRmvFooterTxt(New CheckBox())
        SetChkRmvHeaderTxt(New CheckBox())
        SetCheckBox2(New CheckBox())
        SetGroupBox15(New GroupBox())
        SetChkRmvFooterImg(New CheckBox())
        SetChkRmvHeaderImg(New CheckBox())
        SetCheckBox1(New CheckBox())
        SetTabPage06(New TabPage())
        SetTabControl07(New TabControl())
        SetTabPage08(New TabPage())
        SetGroupBox31(New GroupBox())
        SetGutterNumeric(New NumericUpDown())
        SetLeftNumeric(New NumericUpDown())
        SetRightNumeric(New NumericUpDown())
        SetBottomNumeric(New NumericUpDown())
        SetTopNumeric(New NumericUpDown())
        SetComboBox45(New ComboBox())
        SetLabel44(New Label())
        SetLabel40(New Label())
        SetLabel41(New Label())
        SetLabel42(New Label())
        SetLabel43(New Label())
        SetLabel46(New Label())
        SetGroupBox32(New GroupBox())
        SetRadioButton38(New RadioButton())
        SetRadioButton39(New RadioButton())
        SetGroupBox33(New GroupBox())
        SetComboBox37(New ComboBox())
        SetLabel36(New Label())
        SetComboBox35(New ComboBox())
        SetLabel34(New Label())
        SetTabPage09(New TabPage())
        SetGroupBox19(New GroupBox())
        SetLabel20(New Label())
        SetComboBox21(New ComboBox())
        SetLabel22(New Label())
        SetComboBox23(New ComboBox())
        SetGroupBox18(New GroupBox())
        SetHeightNumeric(New NumericUpDown())
        SetWidthNumeric(New NumericUpDown())
        SetLabel27(New Label())
        SetLabel26(New Label())
        SetPaperSizeComboBox(New ComboBox())
        SetLabel24(New Label())
        SetTabPage10(New TabPage())
        SetGroupBox47(New GroupBox())
        SetSuppressCheck(New CheckBox())
        SetLabel48(New Label())
        SetComboBox49(New ComboBox())
        SetGroupBox50(New GroupBox())
        SetFooterNumeric(New NumericUpDown())
        SetHeaderNumeric(New NumericUpDown())
        SetTsPanel(New Panel())
        SetLabel52(New Label())
        SetSzLabel(New Label())
        SetLabel51(New Label())
        SetFirstFlagCheck(New CheckBox())
        SetSecondFlagCheck(New CheckBox())
        SetTcGroupBox(New GroupBox())
        SetTdLabel(New Label())
        SetVerticalComboBox(New ComboBox())
        SetTabPage11(New TabPage())
        SetPanel5(New Panel())
        SetLabel262(New Label())
        SetTxtSuffix(New TextBox())
        SetGroupBox23(New GroupBox())
        SetRbSapByPage(New RadioButton())
        SetRbSepBySection(New RadioButton())
        SetHeaderFooterTabPage(New TabPage())
        SetPanel6(New Panel())
        SetGroupBox25(New GroupBox())
        SetRbRmvFooter(New CheckBox())
        SetRbRmvHeader(New CheckBox())
        SetTabPage13(New TabPage())
        SetPanel7(New Panel())
        SetChkMergeWithBreak(New CheckBox())
        SetGroupBox28(New GroupBox())
        SetLabel272(New Label())
        SetTxtMerge(New TextBox())
        SetOutputFolderTabPage(New TabPage())
        SetUhPanel(New Panel())
        SetUiPanel(New Panel())
        SetUjPanel(New Panel())
        SetUkPanel(New Panel())
        SetUlPanel(New Panel())
        SetUmPanel(New Panel())
        SetUnPanel(New Panel())
        SetUoLabel(New Label())
        SetUpPanel(New Panel())
        SetOverwriteCheck(New CheckBox())
        SetSameFolderCheck(New CheckBox())
        SetTargetFolderButton(New Button())
        SetTargetFolderTextBox(New TextBox())
        SetTargetFolderCheck(New CheckBox())
        SetPnlChk(New Panel())
        SetChkStartConversion(New CheckBox())
        SetGroupBox14(New GroupBox())
        SetTableLayoutPanel15(New TableLayoutPanel())
        SetLabel16(New Label())
        SetComboBox17(New ComboBox())
        SetTfGroupBox(New GroupBox())
        SetTgTableLayoutPanel(New TableLayoutPanel())
        SetThLabel(New Label())
        SetTiGroupBox(New GroupBox())
        SetTjTableLayoutPanel(New TableLayoutPanel())
        SetTkTableLayoutPanel(New TableLayoutPanel())
        SetTlLabel(New Label())
        SetTmLabel(New Label())
        SetTnLabel(New Label())
        SetToTableLayoutPanel(New TableLayoutPanel())
        SetTpGroupBox(New GroupBox())
        SetTqTableLayoutPanel(New TableLayoutPanel())
        SetTrLabel(New Label())
        SetFolderBrowser(New FolderBrowserDialog())
        GetTableLayoutPanel01().SuspendLayout()
        GetUdTableLayoutPanel().SuspendLayout()
        GetTabControl02().SuspendLayout()
        GetTabPage03().SuspendLayout()
        GetPanel2().SuspendLayout()
        GetUxGroupBox().SuspendLayout()
        GetTabPage04().SuspendLayout()
        GetPanel3().SuspendLayout()
        GetGroupBox17().SuspendLayout()
        GetGroupBox30().SuspendLayout()
        GetGroupBox16().SuspendLayout()
        GetGroupBox15().SuspendLayout()
        GetTabPage06().SuspendLayout()
        GetTabControl07().SuspendLayout()
        GetTabPage08().SuspendLayout()
        GetGroupBox31().SuspendLayout()
        CType(GetGutterNumeric(), System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GetLeftNumeric(), System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GetRightNumeric(), System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GetBottomNumeric(), System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GetTopNumeric(), System.ComponentModel.ISupportInitialize).BeginInit()
        GetGroupBox32().SuspendLayout()
        GetGroupBox33().SuspendLayout()
        GetTabPage09().SuspendLayout()
        GetGroupBox19().SuspendLayout()
        GetGroupBox18().SuspendLayout()
        CType(GetHeightNumeric(), System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GetWidthNumeric(), System.ComponentModel.ISupportInitialize).BeginInit()
        GetTabPage10().SuspendLayout()
        GetGroupBox47().SuspendLayout()
        GetGroupBox50().SuspendLayout()
        CType(GetFooterNumeric(), System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GetHeaderNumeric(), System.ComponentModel.ISupportInitialize).BeginInit()
        GetTcGroupBox().SuspendLayout()
        GetTabPage11().SuspendLayout()
        GetPanel5().SuspendLayout()
        GetGroupBox23().SuspendLayout()
        GetHeaderFooterTabPage().SuspendLayout()
        GetPanel6().SuspendLayout()
        GetGroupBox25().SuspendLayout()
        GetTabPage13().SuspendLayout()
        GetPanel7().SuspendLayout()
        GetGroupBox28().SuspendLayout()
        GetOutputFolderTabPage().SuspendLayout()
        GetUhPanel().SuspendLayout()
        GetPnlChk().SuspendLayout()
        GetTableLayoutPanel15().SuspendLayout()
        GetTfGroupBox().SuspendLayout()
        GetTgTableLayoutPanel().SuspendLayout()
        GetTiGroupBox().SuspendLayout()
        GetTjTableLayoutPanel().SuspendLayout()
        GetTkTableLayoutPanel().SuspendLayout()
        GetTqTableLayoutPanel().SuspendLayout()
        Me.SuspendLayout()

        With GetTableLayoutPanel01()
            .BackColor = Color.White
            .CellBorderStyle = TableLayoutPanelCellBorderStyle.Single
            .ColumnCount = 1
            .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
            .Controls.Add(GetUdTableLayoutPanel(), 0, 2)
            .Controls.Add(GetTabControl02(), 0, 0)
            .Controls.Add(GetPnlChk(), 0, 1)
            .Dock = DockStyle.Fill
            .Location = New Point(0, 0)
            .Name = StringTable.GetText14()
            .RowCount = 3
            .RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
            .RowStyles.Add(New RowStyle())
            .RowStyles.Add(New RowStyle(SizeType.Absolute, 38.0!))
            .Size = New Size(625, 475)
            .TabIndex = 2
        End With

        With GetUdTableLayoutPanel()
            .CellBorderStyle = TableLayoutPanelCellBorderStyle.Single
            .ColumnCount = 2
            .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
            .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
            .Controls.Add(GetOkButton(), 0, 0)
            .Controls.Add(GetCancelButton(), 1, 0)
            .Dock = DockStyle.Fill
            .Location = New Point(2, 437)
            .Margin = New Padding(1)
            .Name = StringTable.GetText371()
            .RowCount = 1
            .RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
            .Size = New Size(621, 36)
            .TabIndex = 2
        End With

        With GetOkButton()
            .BackColor = Color.Transparent
            .Dock = DockStyle.Fill
            .Font = New Font(StringTable.GetText372(), 11.0!)
            .ForeColor = Color.MidnightBlue
            .Image = ButtonImages.GetLeftButtonImage()
            .Location = New Point(4, 4)
            .Name = StringTable.GetText373()
            .Size = New Size(303, 28)
            .TabIndex = 0
            .Text = StringTable.GetText297()
            .TextImageRelation = TextImageRelation.ImageBeforeText
            .UseVisualStyleBackColor = False
        End With

        With GetCancelButton()
            .BackColor = Color.Transparent
            .Dock = DockStyle.Fill
            .Font = New Font(StringTable.GetText372(), 11.0!)
            .ForeColor = Color.MidnightBlue
            .Image = ButtonImages.GetRightButtonImage()
            .Location = New Point(314, 4)
            .Name = StringTable.GetText374()
            .Size = New Size(303, 28)
            .TabIndex = 1
            .Text = StringTable.GetText205()
            .TextImageRelation = TextImageRelation.ImageBeforeText
            .UseVisualStyleBackColor = False
        End With

        With GetTabControl02()
            .Alignment = TabAlignment.Right
            .Controls.Add(GetTabPage03())
            .Controls.Add(GetTabPage04())
            .Controls.Add(GetTabPage06())
            .Controls.Add(GetTabPage11())
            .Controls.Add(GetHeaderFooterTabPage())
            .Controls.Add(GetTabPage13())
            .Controls.Add(GetOutputFolderTabPage())
            .Dock = DockStyle.Fill
            .Font = New Font(StringTable.GetText162(), 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            .Location = New Point(4, 4)
            .Multiline = True
            .Name = StringTable.GetText375()
            .SelectedIndex = 0
            .Size = New Size(617, 402)
            .TabIndex = 1
        End With

        With GetTabPage03()
            .BackColor = Color.WhiteSmoke
            .Controls.Add(GetPanel2())
            .Location = New Point(4, 4)
            .Name = StringTable.GetText118()
            .Padding = New Padding(3)
            .Size = New Size(561, 394)
            .TabIndex = 0
            .Text = StringTable.GetText376()
            .UseVisualStyleBackColor = True
        End With

        With GetPanel2()
            .BackColor = Color.White
            .Controls.Add(GetUxGroupBox())
            .Dock = DockStyle.Fill
            .Location = New Point(3, 3)
            .Margin = New Padding(0)
            .Name = StringTable.GetText377()
            .Size = New Size(555, 388)
            .TabIndex = 0
        End With

        With GetUxGroupBox()
            .Controls.Add(GetRejectChangesRadio())
            .Controls.Add(GetAcceptChangesRadio())
            .ForeColor = Color.SteelBlue
            .Location = New Point(10, 10)
            .Name = StringTable.GetText378()
            .Size = New Size(298, 56)
            .TabIndex = 0
            .TabStop = False
        End With

        With GetRejectChangesRadio()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(160, 22)
            .Name = StringTable.GetText379()
            .Size = New Size(115, 21)
            .TabIndex = 2
            .Text = StringTable.GetText380()
            .UseVisualStyleBackColor = True
        End With

        With GetAcceptChangesRadio()
            .Checked = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(11, 13)
            .Name = StringTable.GetText381()
            .Size = New Size(161, 35)
            .TabIndex = 1
            .TabStop = True
            .Text = StringTable.GetText382()
            .UseVisualStyleBackColor = True
        End With

        With GetTabPage04()
            .BackColor = Color.WhiteSmoke
            .Controls.Add(GetPanel3())
            .Location = New Point(4, 4)
            .Name = StringTable.GetText119()
            .Padding = New Padding(3)
            .Size = New Size(561, 394)
            .TabIndex = 1
            .Text = StringTable.GetText383()
            .UseVisualStyleBackColor = True
        End With

        With GetPanel3()
            .BackColor = Color.White
            .Controls.Add(GetChkRmvObjInside())
            .Controls.Add(GetGroupBox17())
            .Controls.Add(GetGroupBox30())
            .Controls.Add(GetGroupBox16())
            .Controls.Add(GetGroupBox15())
            .Dock = DockStyle.Fill
            .Location = New Point(3, 3)
            .Margin = New Padding(0)
            .Name = StringTable.GetText28()
            .Size = New Size(555, 387)
            .TabIndex = 2
        End With

        With GetChkRmvObjInside()
            .AutoSize = True
            .Location = New Point(9, 281)
            .Name = StringTable.GetText384()
            .Size = New Size(245, 21)
            .TabIndex = 5
            .Text = StringTable.GetText385()
            .UseVisualStyleBackColor = True
        End With

        With GetGroupBox17()
            .Controls.Add(GetChkRmvFooterDrObj())
            .Controls.Add(GetChkRmvHeaderDrObj())
            .Controls.Add(GetCheckBox3())
            .Font = New Font(StringTable.GetText29(), 10.0!)
            .ForeColor = Color.SteelBlue
            .Location = New Point(9, 138)
            .Name = StringTable.GetText386()
            .Size = New Size(315, 66)
            .TabIndex = 4
            .TabStop = False
        End With

        With GetChkRmvFooterDrObj()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(186, 43)
            .Name = StringTable.GetText387()
            .Size = New Size(99, 21)
            .TabIndex = 1
            .Text = StringTable.GetText388()
            .UseVisualStyleBackColor = True
        End With

        With GetChkRmvHeaderDrObj()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(186, 11)
            .Name = StringTable.GetText389()
            .Size = New Size(104, 21)
            .TabIndex = 0
            .Text = StringTable.GetText390()
            .UseVisualStyleBackColor = True
        End With

        With GetCheckBox3()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(15, 24)
            .Name = StringTable.GetText391()
            .Size = New Size(123, 21)
            .TabIndex = 2
            .Text = StringTable.GetText392()
            .UseVisualStyleBackColor = True
        End With

        With GetGroupBox30()
            .Controls.Add(GetCheckBox29())
            .Controls.Add(GetCheckBox28())
            .Controls.Add(GetCheckBox05())
            .ForeColor = Color.SteelBlue
            .Location = New Point(9, 204)
            .Name = StringTable.GetText393()
            .Size = New Size(315, 66)
            .TabIndex = 1
            .TabStop = False
        End With

        With GetCheckBox29()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(186, 42)
            .Name = StringTable.GetText394()
            .Size = New Size(99, 21)
            .TabIndex = 1
            .Text = StringTable.GetText388()
            .UseVisualStyleBackColor = True
        End With

        With GetCheckBox28()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(186, 13)
            .Name = StringTable.GetText395()
            .Size = New Size(104, 21)
            .TabIndex = 0
            .Text = StringTable.GetText390()
            .UseVisualStyleBackColor = True
        End With

        With GetCheckBox05()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(15, 24)
            .Name = StringTable.GetText396()
            .Size = New Size(87, 21)
            .TabIndex = 3
            .Text = StringTable.GetText397()
            .UseVisualStyleBackColor = True
        End With

        With GetGroupBox16()
            .Controls.Add(GetChkRmvFooterTxt())
            .Controls.Add(GetChkRmvHeaderTxt())
            .Controls.Add(GetCheckBox2())
            .Font = New Font(StringTable.GetText29(), 10.0!)
            .ForeColor = Color.SteelBlue
            .Location = New Point(9, 72)
            .Name = StringTable.GetText398()
            .Size = New Size(315, 66)
            .TabIndex = 3
            .TabStop = False
        End With

        With GetChkRmvFooterTxt()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(186, 40)
            .Name = StringTable.GetText399()
            .Size = New Size(99, 21)
            .TabIndex = 1
            .Text = StringTable.GetText388()
            .UseVisualStyleBackColor = True
        End With

        With GetChkRmvHeaderTxt()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(186, 11)
            .Name = StringTable.GetText400()
            .Size = New Size(104, 21)
            .TabIndex = 0
            .Text = StringTable.GetText390()
            .UseVisualStyleBackColor = True
        End With

        With GetCheckBox2()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(15, 24)
            .Name = StringTable.GetText401()
            .Size = New Size(97, 21)
            .TabIndex = 1
            .Text = StringTable.GetText402()
            .UseVisualStyleBackColor = True
        End With

        With GetGroupBox15()
            .Controls.Add(GetChkRmvFooterImg())
            .Controls.Add(GetChkRmvHeaderImg())
            .Controls.Add(GetCheckBox1())
            .Font = New Font(StringTable.GetText29(), 10.0!)
            .ForeColor = Color.SteelBlue
            .Location = New Point(9, 6)
            .Name = StringTable.GetText403()
            .Size = New Size(315, 66)
            .TabIndex = 2
            .TabStop = False
        End With

        With GetChkRmvFooterImg()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(186, 41)
            .Name = StringTable.GetText404()
            .Size = New Size(99, 21)
            .TabIndex = 1
            .Text = StringTable.GetText388()
            .UseVisualStyleBackColor = True
        End With

        With GetChkRmvHeaderImg()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(186, 12)
            .Name = StringTable.GetText405()
            .Size = New Size(104, 21)
            .TabIndex = 0
            .Text = StringTable.GetText390()
            .UseVisualStyleBackColor = True
        End With

        With GetCheckBox1()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(15, 24)
            .Name = StringTable.GetText406()
            .Size = New Size(69, 21)
            .TabIndex = 0
            .Text = StringTable.GetText407()
            .UseVisualStyleBackColor = True
        End With

        With GetTabPage06()
            .Controls.Add(GetTabControl07())
            .Location = New Point(4, 4)
            .Name = StringTable.GetText120()
            .Padding = New Padding(3)
            .Size = New Size(561, 394)
            .TabIndex = 2
            .Text = StringTable.GetText408()
            .UseVisualStyleBackColor = True
        End With

        With GetTabControl07()
            .Controls.Add(GetTabPage08())
            .Controls.Add(GetTabPage09())
            .Controls.Add(GetTabPage10())
            .Dock = DockStyle.Fill
            .Font = New Font(StringTable.GetText162(), 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            .Location = New Point(3, 3)
            .Margin = New Padding(0)
            .Name = StringTable.GetText409()
            .SelectedIndex = 0
            .Size = New Size(555, 388)
            .TabIndex = 0
        End With

        With GetTabPage08()
            .BackColor = Color.White
            .Controls.Add(GetGroupBox31())
            .Controls.Add(GetGroupBox32())
            .Controls.Add(GetGroupBox33())
            .Location = New Point(4, 26)
            .Name = StringTable.GetText410()
            .Padding = New Padding(3)
            .Size = New Size(547, 358)
            .TabIndex = 0
            .Text = StringTable.GetText411()
        End With

        With GetGroupBox31()
            .Controls.Add(GetGutterNumeric())
            .Controls.Add(GetLeftNumeric())
            .Controls.Add(GetRightNumeric())
            .Controls.Add(GetBottomNumeric())
            .Controls.Add(GetTopNumeric())
            .Controls.Add(GetComboBox45())
            .Controls.Add(GetLabel44())
            .Controls.Add(GetLabel40())
            .Controls.Add(GetLabel41())
            .Controls.Add(GetLabel42())
            .Controls.Add(GetLabel43())
            .Controls.Add(GetLabel46())
            .Font = New Font(StringTable.GetText162(), 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            .ForeColor = SystemColors.ControlText
            .Location = New Point(8, 3)
            .Name = StringTable.GetText412()
            .Size = New Size(560, 127)
            .TabIndex = 3
            .TabStop = False
            .Text = StringTable.GetText413()
        End With

        With GetGutterNumeric()
            .BackColor = Color.White
            .DecimalPlaces = 1
            .Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            .Location = New Point(471, 37)
            .Margin = New Padding(3, 3, 3, 4)
            .Maximum = New Decimal(New Integer() {22, 0, 0, 0})
            .Name = StringTable.GetText414()
            .ReadOnly = True
            .Size = New Size(71, 25)
            .TabIndex = 8
            .Value = New Decimal(New Integer() {1, 0, 0, 0})
        End With

        With GetLeftNumeric()
            .BackColor = Color.White
            .DecimalPlaces = 1
            .Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            .Location = New Point(72, 78)
            .Margin = New Padding(3, 3, 3, 4)
            .Maximum = New Decimal(New Integer() {22, 0, 0, 0})
            .Name = StringTable.GetText415()
            .ReadOnly = True
            .Size = New Size(71, 25)
            .TabIndex = 8
            .Value = New Decimal(New Integer() {1, 0, 0, 0})
        End With

        With GetRightNumeric()
            .BackColor = Color.White
            .DecimalPlaces = 1
            .Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            .Location = New Point(250, 78)
            .Margin = New Padding(3, 3, 3, 4)
            .Maximum = New Decimal(New Integer() {22, 0, 0, 0})
            .Name = StringTable.GetText416()
            .ReadOnly = True
            .Size = New Size(71, 25)
            .TabIndex = 8
            .Value = New Decimal(New Integer() {1, 0, 0, 0})
        End With

        With GetBottomNumeric()
            .BackColor = Color.White
            .DecimalPlaces = 1
            .Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            .Location = New Point(250, 35)
            .Margin = New Padding(3, 3, 3, 4)
            .Maximum = New Decimal(New Integer() {22, 0, 0, 0})
            .Name = StringTable.GetText417()
            .ReadOnly = True
            .Size = New Size(71, 25)
            .TabIndex = 8
            .Value = New Decimal(New Integer() {1, 0, 0, 0})
        End With

        With GetTopNumeric()
            .BackColor = Color.White
            .DecimalPlaces = 1
            .Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            .Location = New Point(72, 37)
            .Margin = New Padding(3, 3, 3, 4)
            .Maximum = New Decimal(New Integer() {22, 0, 0, 0})
            .Name = StringTable.GetText418()
            .ReadOnly = True
            .Size = New Size(71, 25)
            .TabIndex = 8
            .Value = New Decimal(New Integer() {1, 0, 0, 0})
        End With

        With GetComboBox45()
            .DropDownStyle = ComboBoxStyle.DropDownList
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .FormattingEnabled = True
            .Items.AddRange(New Object() {StringTable.GetText419(), StringTable.GetText420()})
            .Location = New Point(471, 78)
            .Name = StringTable.GetText421()
            .Size = New Size(71, 25)
            .TabIndex = 10
        End With

        With GetLabel44()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(351, 78)
            .Name = StringTable.GetText24()
            .Size = New Size(94, 17)
            .TabIndex = 8
            .Text = StringTable.GetText422()
        End With

        With GetLabel40()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(351, 37)
            .Name = StringTable.GetText423()
            .Size = New Size(44, 17)
            .TabIndex = 7
            .Text = StringTable.GetText424()
        End With

        With GetLabel41()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(185, 78)
            .Name = StringTable.GetText425()
            .Size = New Size(38, 17)
            .TabIndex = 6
            .Text = StringTable.GetText426()
        End With

        With GetLabel42()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(22, 78)
            .Name = StringTable.GetText427()
            .Size = New Size(29, 17)
            .TabIndex = 5
            .Text = StringTable.GetText419()
        End With

        With GetLabel43()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(22, 37)
            .Name = StringTable.GetText30()
            .Size = New Size(31, 17)
            .TabIndex = 0
            .Text = StringTable.GetText420()
        End With

        With GetLabel46()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(185, 37)
            .Name = StringTable.GetText219()
            .Size = New Size(50, 17)
            .TabIndex = 4
            .Text = StringTable.GetText428()
        End With

        With GetGroupBox32()
            .Controls.Add(GetRadioButton38())
            .Controls.Add(GetRadioButton39())
            .Font = New Font(StringTable.GetText162(), 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            .ForeColor = SystemColors.ControlText
            .Location = New Point(8, 149)
            .Name = StringTable.GetText429()
            .Size = New Size(560, 85)
            .TabIndex = 4
            .TabStop = False
            .Text = StringTable.GetText430()
        End With

        With GetRadioButton38()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(15, 32)
            .Name = StringTable.GetText431()
            .Size = New Size(69, 21)
            .TabIndex = 2
            .Text = StringTable.GetText432()
            .UseVisualStyleBackColor = True
        End With

        With GetRadioButton39()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(185, 32)
            .Name = StringTable.GetText433()
            .Size = New Size(88, 21)
            .TabIndex = 3
            .Text = StringTable.GetText434()
            .UseVisualStyleBackColor = True
        End With

        With GetGroupBox33()
            .Controls.Add(GetComboBox37())
            .Controls.Add(GetLabel36())
            .Controls.Add(GetComboBox35())
            .Controls.Add(GetLabel34())
            .Font = New Font(StringTable.GetText162(), 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            .ForeColor = SystemColors.ControlText
            .Location = New Point(8, 242)
            .Name = StringTable.GetText435()
            .Size = New Size(560, 78)
            .TabIndex = 5
            .TabStop = False
            .Text = StringTable.GetText436()
        End With

        With GetComboBox37()
            .DropDownStyle = ComboBoxStyle.DropDownList
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .FormattingEnabled = True
            .Items.AddRange(New Object() {StringTable.GetText437(), StringTable.GetText438(), StringTable.GetText439(), StringTable.GetText440(), StringTable.GetText441(), StringTable.GetText442(), StringTable.GetText443(), StringTable.GetText444(), StringTable.GetText445(), StringTable.GetText446(), StringTable.GetText447()})
            .Location = New Point(455, 29)
            .Name = StringTable.GetText448()
            .Size = New Size(90, 25)
            .TabIndex = 1
        End With

        With GetLabel36()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(302, 34)
            .Name = StringTable.GetText208()
            .Size = New Size(116, 17)
            .TabIndex = 0
            .Text = StringTable.GetText449()
        End With

        With GetComboBox35()
            .DropDownStyle = ComboBoxStyle.DropDownList
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .FormattingEnabled = True
            .Items.AddRange(New Object() {StringTable.GetText450(), StringTable.GetText451(), StringTable.GetText452(), StringTable.GetText453(), StringTable.GetText454()})
            .Location = New Point(132, 31)
            .Name = StringTable.GetText455()
            .Size = New Size(130, 25)
            .TabIndex = 1
        End With

        With GetLabel34()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(18, 31)
            .Name = StringTable.GetText274()
            .Size = New Size(94, 17)
            .TabIndex = 0
            .Text = StringTable.GetText456()
        End With

        With GetTabPage09()
            .BackColor = Color.White
            .Controls.Add(GetGroupBox19())
            .Controls.Add(GetGroupBox18())
            .Location = New Point(4, 26)
            .Name = StringTable.GetText457()
            .Padding = New Padding(3)
            .Size = New Size(547, 358)
            .TabIndex = 1
            .Text = StringTable.GetText458()
        End With

        With GetGroupBox19()
            .Controls.Add(GetLabel20())
            .Controls.Add(GetComboBox21())
            .Controls.Add(GetLabel22())
            .Controls.Add(GetComboBox23())
            .Font = New Font(StringTable.GetText162(), 9.75!)
            .Location = New Point(7, 137)
            .Name = StringTable.GetText459()
            .Size = New Size(561, 83)
            .TabIndex = 1
            .TabStop = False
            .Text = StringTable.GetText460()
        End With

        With GetLabel20()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(12, 33)
            .Name = StringTable.GetText461()
            .Size = New Size(65, 17)
            .TabIndex = 0
            .Text = StringTable.GetText462()
        End With

        With GetComboBox21()
            .DropDownStyle = ComboBoxStyle.DropDownList
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .FormattingEnabled = True
            .Items.AddRange(New Object() {StringTable.GetText463(), StringTable.GetText464(), StringTable.GetText465()})
            .Location = New Point(97, 33)
            .Name = StringTable.GetText466()
            .Size = New Size(151, 25)
            .TabIndex = 4
        End With

        With GetLabel22()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(284, 33)
            .Name = StringTable.GetText467()
            .Size = New Size(80, 17)
            .TabIndex = 2
            .Text = StringTable.GetText468()
        End With

        With GetComboBox23()
            .DropDownStyle = ComboBoxStyle.DropDownList
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .FormattingEnabled = True
            .Items.AddRange(New Object() {StringTable.GetText463(), StringTable.GetText464(), StringTable.GetText465()})
            .Location = New Point(386, 33)
            .Name = StringTable.GetText469()
            .Size = New Size(151, 25)
            .TabIndex = 6
        End With

        With GetGroupBox18()
            .Controls.Add(GetHeightNumeric())
            .Controls.Add(GetWidthNumeric())
            .Controls.Add(GetLabel272())
            .Controls.Add(GetLabel262())
            .Controls.Add(GetPaperSizeComboBox())
            .Controls.Add(GetLabel24())
            .Font = New Font(StringTable.GetText162(), 9.75!)
            .Location = New Point(7, 14)
            .Name = StringTable.GetText470()
            .Size = New Size(561, 83)
            .TabIndex = 0
            .TabStop = False
            .Text = StringTable.GetText471()
        End With

        With GetHeightNumeric()
            .BackColor = Color.White
            .DecimalPlaces = 1
            .Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            .Location = New Point(472, 33)
            .Margin = New Padding(3, 3, 3, 4)
            .Maximum = New Decimal(New Integer() {22, 0, 0, 0})
            .Name = StringTable.GetText472()
            .ReadOnly = True
            .Size = New Size(71, 25)
            .TabIndex = 3
            .Value = New Decimal(New Integer() {1, 0, 0, 0})
        End With

        With GetWidthNumeric()
            .BackColor = Color.White
            .DecimalPlaces = 1
            .Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            .Location = New Point(314, 33)
            .Margin = New Padding(3, 3, 3, 4)
            .Maximum = New Decimal(New Integer() {22, 0, 0, 0})
            .Name = StringTable.GetText473()
            .ReadOnly = True
            .Size = New Size(71, 25)
            .TabIndex = 2
            .Value = New Decimal(New Integer() {1, 0, 0, 0})
        End With

        With GetLabel272()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(411, 33)
            .Name = StringTable.GetText474()
            .Size = New Size(46, 17)
            .TabIndex = 3
            .Text = StringTable.GetText475()
        End With

        With GetLabel262()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(256, 33)
            .Name = StringTable.GetText476()
            .Size = New Size(42, 17)
            .TabIndex = 2
            .Text = StringTable.GetText477()
        End With

        With GetPaperSizeComboBox()
            .DropDownStyle = ComboBoxStyle.DropDownList
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .FormattingEnabled = True
            .Items.AddRange(New Object() {StringTable.GetText478(), StringTable.GetText479(), StringTable.GetText480(), StringTable.GetText481(), StringTable.GetText482(), StringTable.GetText483(), StringTable.GetText484(), StringTable.GetText485(), StringTable.GetText486(), StringTable.GetText487(), StringTable.GetText488(), StringTable.GetText489(), StringTable.GetText490(), StringTable.GetText491(), StringTable.GetText492(), StringTable.GetText493(), StringTable.GetText494(), StringTable.GetText495()})
            .Location = New Point(106, 33)
            .Name = StringTable.GetText496()
            .Size = New Size(100, 25)
            .TabIndex = 1
        End With

        With GetLabel24()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(12, 33)
            .Name = StringTable.GetText497()
            .Size = New Size(69, 17)
            .TabIndex = 0
            .Text = StringTable.GetText498()
        End With

        With GetTabPage10()
            .BackColor = Color.White
            .Controls.Add(GetGroupBox47())
            .Controls.Add(GetGroupBox50())
            .Controls.Add(GetTcGroupBox())
            .Location = New Point(4, 26)
            .Margin = New Padding(0)
            .Name = StringTable.GetText499()
            .Size = New Size(547, 358)
            .TabIndex = 2
            .Text = StringTable.GetText500()
        End With

        With GetGroupBox47()
            .Controls.Add(GetSuppressCheck())
            .Controls.Add(GetLabel48())
            .Controls.Add(GetComboBox49())
            .Font = New Font(StringTable.GetText162(), 9.75!)
            .Location = New Point(7, 3)
            .Name = StringTable.GetText501()
            .Size = New Size(561, 100)
            .TabIndex = 3
            .TabStop = False
            .Text = StringTable.GetText502()
        End With

        With GetSuppressCheck()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(23, 70)
            .Name = StringTable.GetText503()
            .Size = New Size(139, 21)
            .TabIndex = 2
            .Text = StringTable.GetText504()
            .UseVisualStyleBackColor = True
        End With

        With GetLabel48()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(20, 33)
            .Name = StringTable.GetText505()
            .Size = New Size(102, 17)
            .TabIndex = 0
            .Text = StringTable.GetText506()
        End With

        With GetComboBox49()
            .DropDownStyle = ComboBoxStyle.DropDownList
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .FormattingEnabled = True
            .Items.AddRange(New Object() {StringTable.GetText507(), StringTable.GetText508(), StringTable.GetText509(), StringTable.GetText510(), StringTable.GetText511()})
            .Location = New Point(154, 33)
            .Name = StringTable.GetText512()
            .Size = New Size(388, 25)
            .TabIndex = 1
        End With

        With GetGroupBox50()
            .Controls.Add(GetFooterNumeric())
            .Controls.Add(GetHeaderNumeric())
            .Controls.Add(GetTsPanel())
            .Controls.Add(GetLabel52())
            .Controls.Add(GetSzLabel())
            .Controls.Add(GetLabel51())
            .Controls.Add(GetFirstFlagCheck())
            .Controls.Add(GetSecondFlagCheck())
            .Font = New Font(StringTable.GetText162(), 9.75!)
            .Location = New Point(7, 111)
            .Name = StringTable.GetText513()
            .Size = New Size(561, 125)
            .TabIndex = 4
            .TabStop = False
            .Text = StringTable.GetText514()
        End With

        With GetFooterNumeric()
            .BackColor = Color.White
            .DecimalPlaces = 1
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            .Location = New Point(440, 83)
            .Margin = New Padding(3, 3, 3, 4)
            .Maximum = New Decimal(New Integer() {22, 0, 0, 0})
            .Name = StringTable.GetText515()
            .ReadOnly = True
            .Size = New Size(71, 24)
            .TabIndex = 6
            .Value = New Decimal(New Integer() {5, 0, 0, 65536})
        End With

        With GetHeaderNumeric()
            .BackColor = Color.White
            .DecimalPlaces = 1
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            .Location = New Point(244, 83)
            .Margin = New Padding(3, 3, 3, 4)
            .Maximum = New Decimal(New Integer() {22, 0, 0, 0})
            .Name = StringTable.GetText516()
            .ReadOnly = True
            .Size = New Size(71, 24)
            .TabIndex = 5
            .Value = New Decimal(New Integer() {5, 0, 0, 65536})
        End With

        With GetTsPanel()
            .BackColor = Color.SteelBlue
            .BorderStyle = BorderStyle.FixedSingle
            .ForeColor = Color.SteelBlue
            .Location = New Point(20, 66)
            .Name = StringTable.GetText316()
            .Size = New Size(522, 1)
            .TabIndex = 5
        End With

        With GetLabel52()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(171, 83)
            .Name = StringTable.GetText517()
            .Size = New Size(51, 17)
            .TabIndex = 1
            .Text = StringTable.GetText518()
        End With

        With GetSzLabel()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(370, 83)
            .Name = StringTable.GetText519()
            .Size = New Size(46, 17)
            .TabIndex = 2
            .Text = StringTable.GetText520()
        End With

        With GetLabel51()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(15, 83)
            .Name = StringTable.GetText521()
            .Size = New Size(84, 17)
            .TabIndex = 0
            .Text = StringTable.GetText522()
        End With

        With GetFirstFlagCheck()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(15, 29)
            .Name = StringTable.GetText523()
            .Size = New Size(165, 21)
            .TabIndex = 3
            .Text = StringTable.GetText524()
            .UseVisualStyleBackColor = True
        End With

        With GetSecondFlagCheck()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(236, 29)
            .Name = StringTable.GetText525()
            .Size = New Size(138, 21)
            .TabIndex = 4
            .Text = StringTable.GetText526()
            .UseVisualStyleBackColor = True
        End With

        With GetTcGroupBox()
            .Controls.Add(GetTdLabel())
            .Controls.Add(GetVerticalComboBox())
            .Font = New Font(StringTable.GetText162(), 9.75!)
            .Location = New Point(7, 244)
            .Name = StringTable.GetText527()
            .Size = New Size(561, 83)
            .TabIndex = 5
            .TabStop = False
            .Text = StringTable.GetText528()
        End With

        With GetTdLabel()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(20, 33)
            .Name = StringTable.GetText529()
            .Size = New Size(120, 17)
            .TabIndex = 0
            .Text = StringTable.GetText530()
        End With

        With GetVerticalComboBox()
            .DropDownStyle = ComboBoxStyle.DropDownList
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .FormattingEnabled = True
            .Items.AddRange(New Object() {StringTable.GetText420(), StringTable.GetText531(), StringTable.GetText532(), StringTable.GetText428()})
            .Location = New Point(176, 33)
            .Name = StringTable.GetText533()
            .Size = New Size(366, 25)
            .TabIndex = 7
        End With

        With GetTabPage11()
            .BackColor = Color.White
            .Controls.Add(GetPanel5())
            .Location = New Point(4, 4)
            .Name = StringTable.GetText121()
            .Padding = New Padding(3)
            .Size = New Size(561, 394)
            .TabIndex = 3
            .Text = StringTable.GetText534()
        End With

        With GetPanel5()
            .BackColor = Color.Transparent
            .Controls.Add(GetLabel26())
            .Controls.Add(GetTxtSuffix())
            .Controls.Add(GetGroupBox23())
            .Dock = DockStyle.Fill
            .Location = New Point(3, 3)
            .Margin = New Padding(0)
            .Name = StringTable.GetText535()
            .Size = New Size(555, 387)
            .TabIndex = 0
        End With

        With GetLabel26()
            .AutoSize = True
            .Location = New Point(18, 95)
            .Name = StringTable.GetText536()
            .Size = New Size(142, 17)
            .TabIndex = 7
            .Text = StringTable.GetText537()
        End With

        With GetTxtSuffix()
            .BackColor = SystemColors.Info
            .Location = New Point(168, 94)
            .Name = StringTable.GetText538()
            .Size = New Size(142, 25)
            .TabIndex = 2
        End With

        With GetGroupBox23()
            .Controls.Add(GetRbSapByPage())
            .Controls.Add(GetRbSepBySection())
            .ForeColor = Color.SteelBlue
            .Location = New Point(12, 7)
            .Name = StringTable.GetText539()
            .Size = New Size(298, 80)
            .TabIndex = 5
            .TabStop = False
        End With

        With GetRbSapByPage()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(14, 19)
            .Name = StringTable.GetText540()
            .Size = New Size(170, 21)
            .TabIndex = 0
            .TabStop = True
            .Text = StringTable.GetText541()
            .UseVisualStyleBackColor = True
        End With

        With GetRbSepBySection()
            .AutoSize = True
            .Font = New Font(StringTable.GetText162(), 9.5!)
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(14, 48)
            .Name = StringTable.GetText542()
            .Size = New Size(177, 21)
            .TabIndex = 1
            .TabStop = True
            .Text = StringTable.GetText543()
            .UseVisualStyleBackColor = True
        End With

        With GetHeaderFooterTabPage()
            .BackColor = Color.WhiteSmoke
            .Controls.Add(GetPanel6())
            .Location = New Point(4, 4)
            .Name = StringTable.GetText122()
            .Padding = New Padding(3)
            .Size = New Size(561, 394)
            .TabIndex = 4
            .Text = StringTable.GetText544()
            .UseVisualStyleBackColor = True
        End With

        With GetPanel6()
            .BackColor = Color.White
            .Controls.Add(GetGroupBox25())
            .Dock = DockStyle.Fill
            .Location = New Point(3, 3)
            .Margin = New Padding(0)
            .Name = StringTable.GetText545()
            .Size = New Size(555, 387)
            .TabIndex = 7
        End With

        With GetGroupBox25()
            .Controls.Add(GetRbRmvFooter())
            .Controls.Add(GetRbRmvHeader())
            .ForeColor = Color.SteelBlue
            .Location = New Point(6, 11)
            .Name = StringTable.GetText546()
            .Size = New Size(298, 56)
            .TabIndex = 7
            .TabStop = False
        End With

        With GetRbRmvFooter()
            .AutoSize = True
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(160, 21)
            .Name = StringTable.GetText547()
            .Size = New Size(116, 21)
            .TabIndex = 1
            .Text = StringTable.GetText548()
            .UseVisualStyleBackColor = True
        End With

        With GetRbRmvHeader()
            .AutoSize = True
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(16, 21)
            .Name = StringTable.GetText549()
            .Size = New Size(121, 21)
            .TabIndex = 0
            .Text = StringTable.GetText550()
            .UseVisualStyleBackColor = True
        End With

        With GetTabPage13()
            .BackColor = Color.WhiteSmoke
            .Controls.Add(GetPanel7())
            .Location = New Point(4, 4)
            .Name = StringTable.GetText123()
            .Padding = New Padding(3)
            .Size = New Size(561, 394)
            .TabIndex = 5
            .Text = StringTable.GetText551()
            .UseVisualStyleBackColor = True
        End With

        With GetPanel7()
            .BackColor = Color.White
            .Controls.Add(GetChkMergeWithBreak())
            .Controls.Add(GetGroupBox28())
            .Dock = DockStyle.Fill
            .Location = New Point(3, 3)
            .Margin = New Padding(0)
            .Name = StringTable.GetText552()
            .Size = New Size(555, 388)
            .TabIndex = 0
        End With

        With GetChkMergeWithBreak()
            .AutoSize = True
            .Checked = True
            .CheckState = CheckState.Checked
            .Location = New Point(12, 71)
            .Name = StringTable.GetText553()
            .Size = New Size(185, 21)
            .TabIndex = 7
            .Text = StringTable.GetText554()
            .UseVisualStyleBackColor = True
        End With

        With GetGroupBox28()
            .Controls.Add(GetLabel27())
            .Controls.Add(GetTxtMerge())
            .ForeColor = Color.SteelBlue
            .Location = New Point(6, 8)
            .Name = StringTable.GetText555()
            .Size = New Size(298, 56)
            .TabIndex = 6
            .TabStop = False
        End With

        With GetLabel27()
            .AutoSize = True
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(3, 17)
            .Name = StringTable.GetText556()
            .Size = New Size(125, 17)
            .TabIndex = 9
            .Text = StringTable.GetText557()
        End With

        With GetTxtMerge()
            .BackColor = SystemColors.Info
            .Location = New Point(146, 16)
            .Name = StringTable.GetText558()
            .Size = New Size(142, 25)
            .TabIndex = 8
        End With

        With GetOutputFolderTabPage()
            .Controls.Add(GetUhPanel())
            .Location = New Point(4, 4)
            .Name = StringTable.GetText559()
            .Size = New Size(561, 394)
            .TabIndex = 6
            .Text = StringTable.GetText560()
            .UseVisualStyleBackColor = True
        End With

        With GetUhPanel()
            .BackColor = Color.White
            .BorderStyle = BorderStyle.FixedSingle
            .Controls.Add(GetUiPanel())
            .Controls.Add(GetUjPanel())
            .Controls.Add(GetUkPanel())
            .Controls.Add(GetUlPanel())
            .Controls.Add(GetUmPanel())
            .Controls.Add(GetUnPanel())
            .Controls.Add(GetUoLabel())
            .Controls.Add(GetUpPanel())
            .Controls.Add(GetOverwriteCheck())
            .Controls.Add(GetSameFolderCheck())
            .Controls.Add(GetTargetFolderButton())
            .Controls.Add(GetTargetFolderTextBox())
            .Controls.Add(GetTargetFolderCheck())
            .Dock = DockStyle.Fill
            .Location = New Point(0, 0)
            .Margin = New Padding(0)
            .Name = StringTable.GetText561()
            .Size = New Size(561, 394)
            .TabIndex = 119
        End With

        With GetUiPanel()
            .BackColor = Color.LightSteelBlue
            .Location = New Point(-7, 141)
            .Name = StringTable.GetText249()
            .Size = New Size(390, 1)
            .TabIndex = 72
        End With

        With GetUjPanel()
            .BackColor = Color.LightSteelBlue
            .Dock = DockStyle.Top
            .Location = New Point(3, 0)
            .Name = StringTable.GetText562()
            .Size = New Size(553, 2)
            .TabIndex = 71
        End With

        With GetUkPanel()
            .BackColor = Color.LightSteelBlue
            .Dock = DockStyle.Bottom
            .Location = New Point(3, 389)
            .Name = StringTable.GetText563()
            .Size = New Size(553, 3)
            .TabIndex = 70
        End With

        With GetUlPanel()
            .BackColor = Color.LightSteelBlue
            .Dock = DockStyle.Right
            .Location = New Point(556, 0)
            .Name = StringTable.GetText564()
            .Size = New Size(3, 392)
            .TabIndex = 66
        End With

        With GetUmPanel()
            .BackColor = Color.LightSteelBlue
            .Dock = DockStyle.Left
            .Location = New Point(0, 0)
            .Name = StringTable.GetText565()
            .Size = New Size(3, 392)
            .TabIndex = 65
        End With

        With GetUnPanel()
            .BackColor = Color.LightSteelBlue
            .Location = New Point(-8, 109)
            .Name = StringTable.GetText566()
            .Size = New Size(390, 1)
            .TabIndex = 24
        End With

        With GetUoLabel()
            .AutoSize = True
            .BackColor = Color.Transparent
            .Font = New Font(StringTable.GetText372(), 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(110, 3)
            .Name = StringTable.GetText567()
            .Size = New Size(172, 24)
            .TabIndex = 23
            .Text = StringTable.GetText568()
        End With

        With GetUpPanel()
            .BackColor = Color.LightSteelBlue
            .Location = New Point(-8, 30)
            .Name = StringTable.GetText569()
            .Size = New Size(390, 2)
            .TabIndex = 22
        End With

        With GetOverwriteCheck()
            .AutoSize = True
            .Checked = True
            .CheckState = CheckState.Checked
            .Font = New Font(StringTable.GetText29(), 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(47, 86)
            .Name = StringTable.GetText570()
            .Size = New Size(321, 17)
            .TabIndex = 3
            .Text = StringTable.GetText571()
            .UseVisualStyleBackColor = True
        End With

        With GetSameFolderCheck()
            .AutoSize = True
            .Font = New Font(StringTable.GetText29(), 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(28, 118)
            .Name = StringTable.GetText572()
            .Size = New Size(225, 18)
            .TabIndex = 4
            .Text = StringTable.GetText573()
            .UseVisualStyleBackColor = True
        End With

        With GetTargetFolderButton()
            .BackColor = Color.SteelBlue
            .FlatStyle = FlatStyle.Popup
            .Font = New Font(StringTable.GetText29(), 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            .ForeColor = Color.GhostWhite
            .Location = New Point(304, 57)
            .Name = StringTable.GetText574()
            .Size = New Size(58, 23)
            .TabIndex = 2
            .Text = StringTable.GetText575()
            .UseVisualStyleBackColor = False
        End With

        With GetTargetFolderTextBox()
            .Font = New Font(StringTable.GetText29(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            .Location = New Point(47, 60)
            .Name = StringTable.GetText576()
            .ReadOnly = True
            .Size = New Size(255, 18)
            .TabIndex = 1
        End With

        With GetTargetFolderCheck()
            .AutoSize = True
            .Checked = True
            .CheckState = CheckState.Checked
            .Font = New Font(StringTable.GetText29(), 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            .ForeColor = SystemColors.HotTrack
            .Location = New Point(28, 37)
            .Name = StringTable.GetText577()
            .Size = New Size(257, 18)
            .TabIndex = 0
            .Text = StringTable.GetText578()
            .UseVisualStyleBackColor = True
        End With

        With GetPnlChk()
            .Controls.Add(GetChkStartConversion())
            .Dock = DockStyle.Fill
            .Location = New Point(1, 410)
            .Margin = New Padding(0)
            .Name = StringTable.GetText579()
            .Size = New Size(623, 25)
            .TabIndex = 3
        End With

        With GetChkStartConversion()
            .AutoSize = True
            .Checked = True
            .CheckState = CheckState.Checked
            .Dock = DockStyle.Left
            .Font = New Font(StringTable.GetText162(), 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            .Location = New Point(0, 0)
            .Margin = New Padding(10, 3, 3, 3)
            .Name = StringTable.GetText580()
            .Size = New Size(164, 25)
            .TabIndex = 10
            .Text = StringTable.GetText581()
            .UseVisualStyleBackColor = True
        End With

        With GetGroupBox14()
            .Location = New Point(0, 0)
            .Name = StringTable.GetText582()
            .Size = New Size(200, 100)
            .TabIndex = 0
            .TabStop = False
        End With

        With GetTableLayoutPanel15()
            .ColumnCount = 2
            .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
            .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
            .Controls.Add(GetLabel16(), 0, 0)
            .Dock = DockStyle.Fill
            .Location = New Point(0, 0)
            .Name = StringTable.GetText583()
            .RowCount = 1
            .RowStyles.Add(New RowStyle(SizeType.Absolute, 20.0!))
            .Size = New Size(200, 100)
            .TabIndex = 0
        End With

        With GetLabel16()
            .AutoSize = True
            .Dock = DockStyle.Fill
            .Font = New Font(StringTable.GetText372(), 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            .Location = New Point(3, 0)
            .Name = StringTable.GetText278()
            .Size = New Size(94, 100)
            .TabIndex = 0
            .Text = StringTable.GetText456()
        End With

        With GetComboBox17()
            .Dock = DockStyle.Fill
            .FormattingEnabled = True
            .Items.AddRange(New Object() {StringTable.GetText450(), StringTable.GetText451(), StringTable.GetText584(), StringTable.GetText453()})
            .Location = New Point(103, 3)
            .Name = StringTable.GetText585()
            .Size = New Size(94, 21)
            .TabIndex = 1
        End With

        With GetTfGroupBox()
            .Controls.Add(GetTgTableLayoutPanel())
            .Dock = DockStyle.Fill
            .Font = New Font(StringTable.GetText372(), 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            .Location = New Point(0, 0)
            .Name = StringTable.GetText586()
            .Size = New Size(574, 345)
            .TabIndex = 3
            .TabStop = False
            .Text = StringTable.GetText502()
        End With

        With GetTgTableLayoutPanel()
            .ColumnCount = 2
            .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 30.0!))
            .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 70.0!))
            .Controls.Add(GetThLabel(), 0, 0)
            .Dock = DockStyle.Fill
            .Location = New Point(3, 19)
            .Name = StringTable.GetText587()
            .RowCount = 1
            .RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
            .Size = New Size(568, 323)
            .TabIndex = 0
        End With

        With GetThLabel()
            .AutoSize = True
            .Dock = DockStyle.Fill
            .Font = New Font(StringTable.GetText372(), 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            .Location = New Point(3, 0)
            .Name = StringTable.GetText588()
            .Size = New Size(164, 323)
            .TabIndex = 0
            .Text = StringTable.GetText506()
        End With

        With GetTiGroupBox()
            .Controls.Add(GetTjTableLayoutPanel())
            .Dock = DockStyle.Fill
            .Font = New Font(StringTable.GetText372(), 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            .Location = New Point(0, 0)
            .Name = StringTable.GetText589()
            .Size = New Size(574, 345)
            .TabIndex = 4
            .TabStop = False
            .Text = StringTable.GetText514()
        End With

        With GetTjTableLayoutPanel()
            .ColumnCount = 1
            .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
            .Controls.Add(GetTkTableLayoutPanel(), 0, 1)
            .Controls.Add(GetToTableLayoutPanel(), 0, 0)
            .Dock = DockStyle.Fill
            .Location = New Point(3, 19)
            .Name = StringTable.GetText590()
            .RowCount = 2
            .RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))
            .RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))
            .Size = New Size(568, 323)
            .TabIndex = 0
        End With

        With GetTkTableLayoutPanel()
            .ColumnCount = 5
            .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 40.0!))
            .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 15.0!))
            .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 15.0!))
            .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 15.0!))
            .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 15.0!))
            .Controls.Add(GetTlLabel(), 0, 0)
            .Controls.Add(GetTmLabel(), 1, 0)
            .Controls.Add(GetTnLabel(), 3, 0)
            .Dock = DockStyle.Fill
            .Location = New Point(3, 164)
            .Name = StringTable.GetText591()
            .RowCount = 1
            .RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
            .Size = New Size(562, 156)
            .TabIndex = 3
        End With

        With GetTlLabel()
            .AutoSize = True
            .Dock = DockStyle.Fill
            .Location = New Point(3, 0)
            .Name = StringTable.GetText592()
            .Size = New Size(218, 156)
            .TabIndex = 0
            .Text = StringTable.GetText593()
        End With

        With GetTmLabel()
            .AutoSize = True
            .Dock = DockStyle.Fill
            .Location = New Point(227, 0)
            .Name = StringTable.GetText33()
            .Size = New Size(78, 156)
            .TabIndex = 1
            .Text = StringTable.GetText518()
        End With

        With GetTnLabel()
            .AutoSize = True
            .Dock = DockStyle.Fill
            .Location = New Point(395, 0)
            .Name = StringTable.GetText594()
            .Size = New Size(78, 156)
            .TabIndex = 2
            .Text = StringTable.GetText520()
        End With

        With GetToTableLayoutPanel()
            .ColumnCount = 2
            .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
            .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
            .Dock = DockStyle.Fill
            .Location = New Point(3, 3)
            .Name = StringTable.GetText595()
            .RowCount = 1
            .RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))
            .Size = New Size(562, 155)
            .TabIndex = 1
        End With

        With GetTpGroupBox()
            .Location = New Point(3, 247)
            .Name = StringTable.GetText596()
            .Size = New Size(200, 100)
            .TabIndex = 0
            .TabStop = False
        End With

        With GetTqTableLayoutPanel()
            .ColumnCount = 2
            .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 45.0!))
            .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 55.0!))
            .Controls.Add(GetTrLabel(), 0, 0)
            .Dock = DockStyle.Fill
            .Location = New Point(0, 0)
            .Name = StringTable.GetText597()
            .RowCount = 1
            .RowStyles.Add(New RowStyle(SizeType.Absolute, 20.0!))
            .Size = New Size(200, 100)
            .TabIndex = 0
        End With

        With GetTrLabel()
            .AutoSize = True
            .Dock = DockStyle.Fill
            .Location = New Point(3, 0)
            .Name = StringTable.GetText26()
            .Size = New Size(84, 100)
            .TabIndex = 0
            .Text = StringTable.GetText530()
        End With

        Me.AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(625, 475)
        Me.Controls.Add(GetTableLayoutPanel01())
        Me.FormBorderStyle = FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = StringTable.GetText598()
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = StringTable.GetText560()
        GetTableLayoutPanel01().ResumeLayout(False)
        GetUdTableLayoutPanel().ResumeLayout(False)
        GetTabControl02().ResumeLayout(False)
        GetTabPage03().ResumeLayout(False)
        GetPanel2().ResumeLayout(False)
        GetUxGroupBox().ResumeLayout(False)
        GetUxGroupBox().PerformLayout()
        GetTabPage04().ResumeLayout(False)
        GetPanel3().ResumeLayout(False)
        GetPanel3().PerformLayout()
        GetGroupBox17().ResumeLayout(False)
        GetGroupBox17().PerformLayout()
        GetGroupBox30().ResumeLayout(False)
        GetGroupBox30().PerformLayout()
        GetGroupBox16().ResumeLayout(False)
        GetGroupBox16().PerformLayout()
        GetGroupBox15().ResumeLayout(False)
        GetGroupBox15().PerformLayout()
        GetTabPage06().ResumeLayout(False)
        GetTabControl07().ResumeLayout(False)
        GetTabPage08().ResumeLayout(False)
        GetGroupBox31().ResumeLayout(False)
        GetGroupBox31().PerformLayout()
        CType(GetGutterNumeric(), System.ComponentModel.ISupportInitialize).EndInit()
        CType(GetLeftNumeric(), System.ComponentModel.ISupportInitialize).EndInit()
        CType(GetRightNumeric(), System.ComponentModel.ISupportInitialize).EndInit()
        CType(GetBottomNumeric(), System.ComponentModel.ISupportInitialize).EndInit()
        CType(GetTopNumeric(), System.ComponentModel.ISupportInitialize).EndInit()
        GetGroupBox32().ResumeLayout(False)
        GetGroupBox32().PerformLayout()
        GetGroupBox33().ResumeLayout(False)
        GetGroupBox33().PerformLayout()
        GetTabPage09().ResumeLayout(False)
        GetGroupBox19().ResumeLayout(False)
        GetGroupBox19().PerformLayout()
        GetGroupBox18().ResumeLayout(False)
        GetGroupBox18().PerformLayout()
        CType(GetHeightNumeric(), System.ComponentModel.ISupportInitialize).EndInit()
        CType(GetWidthNumeric(), System.ComponentModel.ISupportInitialize).EndInit()
        GetTabPage10().ResumeLayout(False)
        GetGroupBox47().ResumeLayout(False)
        GetGroupBox47().PerformLayout()
        GetGroupBox50().ResumeLayout(False)
        GetGroupBox50().PerformLayout()
        CType(GetFooterNumeric(), System.ComponentModel.ISupportInitialize).EndInit()
        CType(GetHeaderNumeric(), System.ComponentModel.ISupportInitialize).EndInit()
        GetTcGroupBox().ResumeLayout(False)
        GetTcGroupBox().PerformLayout()
        GetTabPage11().ResumeLayout(False)
        GetPanel5().ResumeLayout(False)
        GetPanel5().PerformLayout()
        GetGroupBox23().ResumeLayout(False)
        GetGroupBox23().PerformLayout()
        GetHeaderFooterTabPage().ResumeLayout(False)
        GetPanel6().ResumeLayout(False)
        GetGroupBox25().ResumeLayout(False)
        GetGroupBox25().PerformLayout()
        GetTabPage13().ResumeLayout(False)
        GetPanel7().ResumeLayout(False)
        GetPanel7().PerformLayout()
        GetGroupBox28().ResumeLayout(False)
        GetGroupBox28().PerformLayout()
        GetOutputFolderTabPage().ResumeLayout(False)
        GetUhPanel().ResumeLayout(False)
        GetUhPanel().PerformLayout()
        GetPnlChk().ResumeLayout(False)
        GetPnlChk().PerformLayout()
        GetTableLayoutPanel15().ResumeLayout(False)
        GetTableLayoutPanel15().PerformLayout()
        GetTfGroupBox().ResumeLayout(False)
        GetTgTableLayoutPanel().ResumeLayout(False)
        GetTgTableLayoutPanel().PerformLayout()
        GetTiGroupBox().ResumeLayout(False)
        GetTjTableLayoutPanel().ResumeLayout(False)
        GetTkTableLayoutPanel().ResumeLayout(False)
        GetTkTableLayoutPanel().PerformLayout()
        GetTqTableLayoutPanel().ResumeLayout(False)
        GetTqTableLayoutPanel().PerformLayout()
        Me.ResumeLayout(False)
    End Sub
End Class
