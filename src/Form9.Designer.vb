<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form9))
        Me.MainGroupBox = New System.Windows.Forms.GroupBox
        Me.TargetLabel = New System.Windows.Forms.Label
        Me.RegionLabel = New System.Windows.Forms.Label
        Me.SourceLabel = New System.Windows.Forms.Label
        Me.QuantityLabel = New System.Windows.Forms.Label
        Me.TimeLabel = New System.Windows.Forms.Label
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.AmountLabel = New System.Windows.Forms.Label
        Me.CodeLabel = New System.Windows.Forms.Label
        Me.NameLabel = New System.Windows.Forms.Label
        Me.LevelLabel = New System.Windows.Forms.Label
        Me.GoldLabel = New System.Windows.Forms.Label
        Me.RankLabel = New System.Windows.Forms.Label
        Me.DoubleClickLabel36 = New System.Windows.Forms.Label
        Me.DoubleClickLabel37 = New System.Windows.Forms.Label
        Me.DoubleClickLabel38 = New System.Windows.Forms.Label
        Me.DoubleClickLabel39 = New System.Windows.Forms.Label
        Me.DoubleClickLabel40 = New System.Windows.Forms.Label
        Me.DoubleClickLabel41 = New System.Windows.Forms.Label
        Me.DoubleClickLabel01 = New System.Windows.Forms.Label
        Me.DoubleClickLabel02 = New System.Windows.Forms.Label
        Me.DoubleClickLabel03 = New System.Windows.Forms.Label
        Me.DoubleClickLabel04 = New System.Windows.Forms.Label
        Me.DoubleClickLabel05 = New System.Windows.Forms.Label
        Me.DoubleClickLabel06 = New System.Windows.Forms.Label
        Me.DoubleClickLabel07 = New System.Windows.Forms.Label
        Me.DoubleClickLabel08 = New System.Windows.Forms.Label
        Me.DoubleClickLabel09 = New System.Windows.Forms.Label
        Me.DoubleClickLabel10 = New System.Windows.Forms.Label
        Me.DoubleClickLabel11 = New System.Windows.Forms.Label
        Me.DoubleClickLabel12 = New System.Windows.Forms.Label
        Me.DoubleClickLabel13 = New System.Windows.Forms.Label
        Me.DoubleClickLabel14 = New System.Windows.Forms.Label
        Me.DoubleClickLabel15 = New System.Windows.Forms.Label
        Me.DoubleClickLabel16 = New System.Windows.Forms.Label
        Me.DoubleClickLabel17 = New System.Windows.Forms.Label
        Me.DoubleClickLabel18 = New System.Windows.Forms.Label
        Me.DoubleClickLabel19 = New System.Windows.Forms.Label
        Me.DoubleClickLabel20 = New System.Windows.Forms.Label
        Me.DoubleClickLabel21 = New System.Windows.Forms.Label
        Me.DoubleClickLabel22 = New System.Windows.Forms.Label
        Me.DoubleClickLabel23 = New System.Windows.Forms.Label
        Me.DoubleClickLabel24 = New System.Windows.Forms.Label
        Me.DoubleClickLabel25 = New System.Windows.Forms.Label
        Me.DoubleClickLabel26 = New System.Windows.Forms.Label
        Me.DoubleClickLabel27 = New System.Windows.Forms.Label
        Me.DoubleClickLabel28 = New System.Windows.Forms.Label
        Me.DoubleClickLabel29 = New System.Windows.Forms.Label
        Me.DoubleClickLabel30 = New System.Windows.Forms.Label
        Me.DoubleClickLabel31 = New System.Windows.Forms.Label
        Me.DoubleClickLabel32 = New System.Windows.Forms.Label
        Me.DoubleClickLabel33 = New System.Windows.Forms.Label
        Me.DoubleClickLabel34 = New System.Windows.Forms.Label
        Me.DoubleClickLabel35 = New System.Windows.Forms.Label
        Me.GetOptionsGroup = New System.Windows.Forms.GroupBox
        Me.SellRadio = New System.Windows.Forms.RadioButton
        Me.StockBindings = New System.Windows.Forms.BindingSource(Me._components)
        Me.GetData = New GarvetecDatasDataSet
        Me.GetFirstOptionRadio = New System.Windows.Forms.RadioButton
        Me.GetSecondOptionRadio = New System.Windows.Forms.RadioButton
        Me.GetItemsBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.GetMainTabs = New System.Windows.Forms.TabControl
        Me.GetFirstTabPage = New System.Windows.Forms.TabPage
        Me.SellPanel = New System.Windows.Forms.Panel
        Me.SlotThreeRadio = New System.Windows.Forms.RadioButton
        Me.SlotOneRadio = New System.Windows.Forms.RadioButton
        Me.SlotTwoRadio = New System.Windows.Forms.RadioButton
        Me.TotalLabel = New System.Windows.Forms.Label
        Me.CountLabel = New System.Windows.Forms.Label
        Me.ShowAllCheckBox = New System.Windows.Forms.CheckBox
        Me.ActiveCheckBox = New System.Windows.Forms.CheckBox
        Me.NoticeLabel = New System.Windows.Forms.Label
        Me.GetSearchTextBox = New System.Windows.Forms.TextBox
        Me.GetFilterGroup = New System.Windows.Forms.GroupBox
        Me.GetCategoryCombo = New System.Windows.Forms.ComboBox
        Me.GetStatusBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.GetSortByRadio = New System.Windows.Forms.RadioButton
        Me.GetSortCombo = New System.Windows.Forms.ComboBox
        Me.GetRegionsBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.GetAscendingRadio = New System.Windows.Forms.RadioButton
        Me.GetRegionCombo = New System.Windows.Forms.ComboBox
        Me.GetCategoriesBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.SearchButton = New System.Windows.Forms.Button
        Me.GetBuyRadio = New System.Windows.Forms.RadioButton
        Me.GetClearButton = New System.Windows.Forms.Button
        Me.GetSellRadio = New System.Windows.Forms.RadioButton
        Me.GetResetButton = New System.Windows.Forms.Button
        Me.GetStatusCombo = New System.Windows.Forms.ComboBox
        Me.GetSecondTabPage = New System.Windows.Forms.TabPage
        Me.BuyPanel = New System.Windows.Forms.Panel
        Me.SlotFourRadio = New System.Windows.Forms.RadioButton
        Me.SlotFiveRadio = New System.Windows.Forms.RadioButton
        Me.SlotSixRadio = New System.Windows.Forms.RadioButton
        Me.HealthLabel = New System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.ByteCounter = New System.Windows.Forms.Label
        Me.GetNotesTextBox = New System.Windows.Forms.TextBox
        Me.GetDetailsGroup = New System.Windows.Forms.GroupBox
        Me.BuyRadio = New System.Windows.Forms.RadioButton
        Me.GetMonthRadio = New System.Windows.Forms.RadioButton
        Me.GetQuarterRadio = New System.Windows.Forms.RadioButton
        Me.GetReportGroup = New System.Windows.Forms.GroupBox
        Me.PriceLabel = New System.Windows.Forms.Label
        Me.GetApplyButton = New System.Windows.Forms.Button
        Me.CloseButton = New System.Windows.Forms.Button
        Me.HelpInfoButton = New System.Windows.Forms.Button
        Me.GetLanguageCombo = New System.Windows.Forms.ComboBox
        Me.ItemBindings = New System.Windows.Forms.BindingSource(Me._components)
        Me.GetStatusLabel = New System.Windows.Forms.Label
        Me.GetItemsAdapter = New FixedPhrase1TableAdapter
        Me.GetCategoriesAdapter = New TableAdapterManager
        Me.RegionsAdapter = New FixedPhrase2TableAdapter
        Me.StatusAdapter = New FixedPhrase3TableAdapter
        Me.GetSortAdapter = New FixedPhrase4TableAdapter
        Me.GetPageSizeCombo = New System.Windows.Forms.ComboBox
        Me.GetPrevButton = New System.Windows.Forms.Button
        Me.GetExportRadio = New System.Windows.Forms.RadioButton
        Me.GetNextButton = New System.Windows.Forms.Button
        Me.ListRadio = New System.Windows.Forms.RadioButton
        Me.GetPrintButton = New System.Windows.Forms.Button
        Me.GetExportCombo = New System.Windows.Forms.ComboBox
        Me.DetailRadio = New System.Windows.Forms.RadioButton
        Me.GetViewCombo = New System.Windows.Forms.ComboBox
        Me.GetSummaryRadio = New System.Windows.Forms.RadioButton
        Me.GetYearCombo = New System.Windows.Forms.ComboBox
        Me.RecordSource = New GarvetecDatasTableAdapter9
        Me.Catalog = New OptionTableAdapter
        Me.PendingLabel = New System.Windows.Forms.Label
        Me.MainGroupBox.SuspendLayout()
        Me.GetOptionsGroup.SuspendLayout()
        CType(Me.StockBindings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GetMainTabs.SuspendLayout()
        Me.GetFirstTabPage.SuspendLayout()
        Me.SellPanel.SuspendLayout()
        Me.GetFilterGroup.SuspendLayout()
        CType(Me.GetStatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetRegionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetCategoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GetSecondTabPage.SuspendLayout()
        Me.BuyPanel.SuspendLayout()
        Me.GetDetailsGroup.SuspendLayout()
        Me.GetReportGroup.SuspendLayout()
        CType(Me.ItemBindings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainGroupBox
        '
        Me.MainGroupBox.BackColor = System.Drawing.Color.Gainsboro
        Me.MainGroupBox.Controls.Add(Me.PendingLabel)
        Me.MainGroupBox.Controls.Add(Me.TargetLabel)
        Me.MainGroupBox.Controls.Add(Me.RegionLabel)
        Me.MainGroupBox.Controls.Add(Me.SourceLabel)
        Me.MainGroupBox.Controls.Add(Me.QuantityLabel)
        Me.MainGroupBox.Controls.Add(Me.TimeLabel)
        Me.MainGroupBox.Controls.Add(Me.StatusLabel)
        Me.MainGroupBox.Controls.Add(Me.AmountLabel)
        Me.MainGroupBox.Controls.Add(Me.CodeLabel)
        Me.MainGroupBox.Controls.Add(Me.NameLabel)
        Me.MainGroupBox.Controls.Add(Me.LevelLabel)
        Me.MainGroupBox.Controls.Add(Me.GoldLabel)
        Me.MainGroupBox.Controls.Add(Me.RankLabel)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel36)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel37)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel38)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel39)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel40)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel41)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel01)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel02)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel03)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel04)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel05)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel06)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel07)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel08)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel09)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel10)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel11)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel12)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel13)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel14)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel15)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel16)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel17)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel18)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel19)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel20)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel21)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel22)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel23)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel24)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel25)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel26)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel27)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel28)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel29)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel30)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel31)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel32)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel33)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel34)
        Me.MainGroupBox.Controls.Add(Me.DoubleClickLabel35)
        Me.MainGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.MainGroupBox.Name = "GroupBox11"
        Me.MainGroupBox.Size = New System.Drawing.Size(680, 142)
        Me.MainGroupBox.TabIndex = 56
        Me.MainGroupBox.TabStop = False
        Me.MainGroupBox.Text = "कुनै एक विकल्पको चयन गरी समूह बनाई डाटा भझिकाउने ।"
        '
        'TargetLabel
        '
        Me.TargetLabel.AutoSize = True
        Me.TargetLabel.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TargetLabel.Location = New System.Drawing.Point(506, 122)
        Me.TargetLabel.Name = "Label301"
        Me.TargetLabel.Size = New System.Drawing.Size(77, 12)
        Me.TargetLabel.TabIndex = 82
        Me.TargetLabel.Text = "पत्र पढिएका कर्मचारी"
        '
        'RegionLabel
        '
        Me.RegionLabel.AutoSize = True
        Me.RegionLabel.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RegionLabel.Location = New System.Drawing.Point(585, 122)
        Me.RegionLabel.Name = "Label297"
        Me.RegionLabel.Size = New System.Drawing.Size(89, 12)
        Me.RegionLabel.TabIndex = 81
        Me.RegionLabel.Text = "मर्मत खर्च लिएका"
        '
        'SourceLabel
        '
        Me.SourceLabel.AutoSize = True
        Me.SourceLabel.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SourceLabel.Location = New System.Drawing.Point(124, 59)
        Me.SourceLabel.Name = "Label309"
        Me.SourceLabel.Size = New System.Drawing.Size(65, 12)
        Me.SourceLabel.TabIndex = 80
        Me.SourceLabel.Text = "काम सोधभर्ना"
        '
        'QuantityLabel
        '
        Me.QuantityLabel.AutoSize = True
        Me.QuantityLabel.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.QuantityLabel.Location = New System.Drawing.Point(100, 122)
        Me.QuantityLabel.Name = "Label308"
        Me.QuantityLabel.Size = New System.Drawing.Size(65, 12)
        Me.QuantityLabel.TabIndex = 79
        Me.QuantityLabel.Text = "पेन्सन गराएका"
        '
        'TimeLabel
        '
        Me.TimeLabel.AutoSize = True
        Me.TimeLabel.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TimeLabel.Location = New System.Drawing.Point(53, 122)
        Me.TimeLabel.Name = "Label282"
        Me.TimeLabel.Size = New System.Drawing.Size(41, 12)
        Me.TimeLabel.TabIndex = 78
        Me.TimeLabel.Text = "बेस्नाको"
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(585, 37)
        Me.StatusLabel.Name = "Label283"
        Me.StatusLabel.Size = New System.Drawing.Size(77, 12)
        Me.StatusLabel.TabIndex = 77
        Me.StatusLabel.Text = "सजायको सा.क."
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AmountLabel.Location = New System.Drawing.Point(518, 37)
        Me.AmountLabel.Name = "Label284"
        Me.AmountLabel.Size = New System.Drawing.Size(65, 12)
        Me.AmountLabel.TabIndex = 76
        Me.AmountLabel.Text = "झिकिएको रकम"
        '
        'CodeLabel
        '
        Me.CodeLabel.AutoSize = True
        Me.CodeLabel.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CodeLabel.Location = New System.Drawing.Point(506, 103)
        Me.CodeLabel.Name = "Label285"
        Me.CodeLabel.Size = New System.Drawing.Size(77, 12)
        Me.CodeLabel.TabIndex = 75
        Me.CodeLabel.Text = "बाँकी सौधापर्ना"
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(530, 81)
        Me.NameLabel.Name = "Label286"
        Me.NameLabel.Size = New System.Drawing.Size(53, 12)
        Me.NameLabel.TabIndex = 74
        Me.NameLabel.Text = "योगदानको"
        '
        'LevelLabel
        '
        Me.LevelLabel.AutoSize = True
        Me.LevelLabel.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LevelLabel.Location = New System.Drawing.Point(585, 81)
        Me.LevelLabel.Name = "Label287"
        Me.LevelLabel.Size = New System.Drawing.Size(65, 12)
        Me.LevelLabel.TabIndex = 73
        Me.LevelLabel.Text = "मुलुकी सा.क."
        '
        'GoldLabel
        '
        Me.GoldLabel.AutoSize = True
        Me.GoldLabel.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GoldLabel.Location = New System.Drawing.Point(530, 59)
        Me.GoldLabel.Name = "Label288"
        Me.GoldLabel.Size = New System.Drawing.Size(53, 12)
        Me.GoldLabel.TabIndex = 72
        Me.GoldLabel.Text = "सोधभर्ना "
        '
        'RankLabel
        '
        Me.RankLabel.AutoSize = True
        Me.RankLabel.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RankLabel.Location = New System.Drawing.Point(585, 59)
        Me.RankLabel.Name = "Label289"
        Me.RankLabel.Size = New System.Drawing.Size(65, 12)
        Me.RankLabel.TabIndex = 71
        Me.RankLabel.Text = "सजायका पत्र"
        '
        'DoubleClickLabel36
        '
        Me.DoubleClickLabel36.AutoSize = True
        Me.DoubleClickLabel36.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel36.Location = New System.Drawing.Point(432, 37)
        Me.DoubleClickLabel36.Name = "Label290"
        Me.DoubleClickLabel36.Size = New System.Drawing.Size(41, 12)
        Me.DoubleClickLabel36.TabIndex = 70
        Me.DoubleClickLabel36.Text = "दर कायम"
        '
        'DoubleClickLabel37
        '
        Me.DoubleClickLabel37.AutoSize = True
        Me.DoubleClickLabel37.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel37.Location = New System.Drawing.Point(391, 81)
        Me.DoubleClickLabel37.Name = "Label291"
        Me.DoubleClickLabel37.Size = New System.Drawing.Size(71, 12)
        Me.DoubleClickLabel37.TabIndex = 69
        Me.DoubleClickLabel37.Text = "कुुल क.प्रित्त्त "
        '
        'DoubleClickLabel38
        '
        Me.DoubleClickLabel38.AutoSize = True
        Me.DoubleClickLabel38.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel38.Location = New System.Drawing.Point(314, 81)
        Me.DoubleClickLabel38.Name = "Label292"
        Me.DoubleClickLabel38.Size = New System.Drawing.Size(71, 12)
        Me.DoubleClickLabel38.TabIndex = 68
        Me.DoubleClickLabel38.Text = "कुुल क.कट्टी"
        '
        'DoubleClickLabel39
        '
        Me.DoubleClickLabel39.AutoSize = True
        Me.DoubleClickLabel39.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel39.Location = New System.Drawing.Point(237, 81)
        Me.DoubleClickLabel39.Name = "Label293"
        Me.DoubleClickLabel39.Size = New System.Drawing.Size(71, 12)
        Me.DoubleClickLabel39.TabIndex = 67
        Me.DoubleClickLabel39.Text = "कुुल क.प्रा.ज."
        '
        'DoubleClickLabel40
        '
        Me.DoubleClickLabel40.AutoSize = True
        Me.DoubleClickLabel40.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel40.Location = New System.Drawing.Point(160, 81)
        Me.DoubleClickLabel40.Name = "Label294"
        Me.DoubleClickLabel40.Size = New System.Drawing.Size(71, 12)
        Me.DoubleClickLabel40.TabIndex = 66
        Me.DoubleClickLabel40.Text = "कुुल क.असुली"
        '
        'DoubleClickLabel41
        '
        Me.DoubleClickLabel41.AutoSize = True
        Me.DoubleClickLabel41.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel41.Location = New System.Drawing.Point(83, 81)
        Me.DoubleClickLabel41.Name = "Label295"
        Me.DoubleClickLabel41.Size = New System.Drawing.Size(71, 12)
        Me.DoubleClickLabel41.TabIndex = 65
        Me.DoubleClickLabel41.Text = "कुुल क.फ्राड"
        '
        'DoubleClickLabel01
        '
        Me.DoubleClickLabel01.AutoSize = True
        Me.DoubleClickLabel01.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel01.Location = New System.Drawing.Point(6, 122)
        Me.DoubleClickLabel01.Name = "Label299"
        Me.DoubleClickLabel01.Size = New System.Drawing.Size(41, 12)
        Me.DoubleClickLabel01.TabIndex = 64
        Me.DoubleClickLabel01.Text = "मानिसकै"
        '
        'DoubleClickLabel02
        '
        Me.DoubleClickLabel02.AutoSize = True
        Me.DoubleClickLabel02.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel02.Location = New System.Drawing.Point(585, 103)
        Me.DoubleClickLabel02.Name = "Label84"
        Me.DoubleClickLabel02.Size = New System.Drawing.Size(89, 12)
        Me.DoubleClickLabel02.TabIndex = 63
        Me.DoubleClickLabel02.Text = "सेवाग्राही किस्ता"
        '
        'DoubleClickLabel03
        '
        Me.DoubleClickLabel03.AutoSize = True
        Me.DoubleClickLabel03.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel03.Location = New System.Drawing.Point(6, 37)
        Me.DoubleClickLabel03.Name = "Label83"
        Me.DoubleClickLabel03.Size = New System.Drawing.Size(65, 12)
        Me.DoubleClickLabel03.TabIndex = 62
        Me.DoubleClickLabel03.Text = "दर्ता बहाल"
        '
        'DoubleClickLabel04
        '
        Me.DoubleClickLabel04.AutoSize = True
        Me.DoubleClickLabel04.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel04.Location = New System.Drawing.Point(290, 37)
        Me.DoubleClickLabel04.Name = "Label271"
        Me.DoubleClickLabel04.Size = New System.Drawing.Size(65, 12)
        Me.DoubleClickLabel04.TabIndex = 61
        Me.DoubleClickLabel04.Text = "सा.सं खुलेको"
        '
        'DoubleClickLabel05
        '
        Me.DoubleClickLabel05.AutoSize = True
        Me.DoubleClickLabel05.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel05.Location = New System.Drawing.Point(6, 103)
        Me.DoubleClickLabel05.Name = "Label272"
        Me.DoubleClickLabel05.Size = New System.Drawing.Size(65, 12)
        Me.DoubleClickLabel05.TabIndex = 60
        Me.DoubleClickLabel05.Text = "निलम्वन सूची"
        '
        'DoubleClickLabel06
        '
        Me.DoubleClickLabel06.AutoSize = True
        Me.DoubleClickLabel06.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel06.Location = New System.Drawing.Point(384, 103)
        Me.DoubleClickLabel06.Name = "Label273"
        Me.DoubleClickLabel06.Size = New System.Drawing.Size(53, 12)
        Me.DoubleClickLabel06.TabIndex = 59
        Me.DoubleClickLabel06.Text = "नाम दर्ता "
        '
        'DoubleClickLabel07
        '
        Me.DoubleClickLabel07.AutoSize = True
        Me.DoubleClickLabel07.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel07.Location = New System.Drawing.Point(454, 15)
        Me.DoubleClickLabel07.Name = "Label274"
        Me.DoubleClickLabel07.Size = New System.Drawing.Size(53, 12)
        Me.DoubleClickLabel07.TabIndex = 58
        Me.DoubleClickLabel07.Text = "प्रक्रिया "
        '
        'DoubleClickLabel08
        '
        Me.DoubleClickLabel08.AutoSize = True
        Me.DoubleClickLabel08.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel08.Location = New System.Drawing.Point(409, 15)
        Me.DoubleClickLabel08.Name = "Label275"
        Me.DoubleClickLabel08.Size = New System.Drawing.Size(41, 12)
        Me.DoubleClickLabel08.TabIndex = 57
        Me.DoubleClickLabel08.Text = "सूची नं"
        '
        'DoubleClickLabel09
        '
        Me.DoubleClickLabel09.AutoSize = True
        Me.DoubleClickLabel09.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel09.Location = New System.Drawing.Point(282, 15)
        Me.DoubleClickLabel09.Name = "Label276"
        Me.DoubleClickLabel09.Size = New System.Drawing.Size(59, 12)
        Me.DoubleClickLabel09.TabIndex = 56
        Me.DoubleClickLabel09.Text = "ग्रुप कोड गर्न"
        '
        'DoubleClickLabel10
        '
        Me.DoubleClickLabel10.AutoSize = True
        Me.DoubleClickLabel10.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel10.Location = New System.Drawing.Point(6, 15)
        Me.DoubleClickLabel10.Name = "Label277"
        Me.DoubleClickLabel10.Size = New System.Drawing.Size(53, 12)
        Me.DoubleClickLabel10.TabIndex = 24
        Me.DoubleClickLabel10.Text = "छोड छुट्टी"
        '
        'DoubleClickLabel11
        '
        Me.DoubleClickLabel11.AutoSize = True
        Me.DoubleClickLabel11.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel11.Location = New System.Drawing.Point(118, 15)
        Me.DoubleClickLabel11.Name = "Label278"
        Me.DoubleClickLabel11.Size = New System.Drawing.Size(53, 12)
        Me.DoubleClickLabel11.TabIndex = 25
        Me.DoubleClickLabel11.Text = "राजीनामा"
        '
        'DoubleClickLabel12
        '
        Me.DoubleClickLabel12.AutoSize = True
        Me.DoubleClickLabel12.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel12.Location = New System.Drawing.Point(6, 59)
        Me.DoubleClickLabel12.Name = "Label279"
        Me.DoubleClickLabel12.Size = New System.Drawing.Size(65, 12)
        Me.DoubleClickLabel12.TabIndex = 26
        Me.DoubleClickLabel12.Text = "मुलुकी बाहिर"
        '
        'DoubleClickLabel13
        '
        Me.DoubleClickLabel13.AutoSize = True
        Me.DoubleClickLabel13.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel13.Location = New System.Drawing.Point(177, 15)
        Me.DoubleClickLabel13.Name = "Label287"
        Me.DoubleClickLabel13.Size = New System.Drawing.Size(41, 12)
        Me.DoubleClickLabel13.TabIndex = 27
        Me.DoubleClickLabel13.Text = "निलम्बन"
        '
        'DoubleClickLabel14
        '
        Me.DoubleClickLabel14.AutoSize = True
        Me.DoubleClickLabel14.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel14.Location = New System.Drawing.Point(443, 103)
        Me.DoubleClickLabel14.Name = "Label280"
        Me.DoubleClickLabel14.Size = New System.Drawing.Size(53, 12)
        Me.DoubleClickLabel14.TabIndex = 51
        Me.DoubleClickLabel14.Text = "बर्खास्त"
        '
        'DoubleClickLabel15
        '
        Me.DoubleClickLabel15.AutoSize = True
        Me.DoubleClickLabel15.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel15.Location = New System.Drawing.Point(61, 15)
        Me.DoubleClickLabel15.Name = "Label86"
        Me.DoubleClickLabel15.Size = New System.Drawing.Size(53, 12)
        Me.DoubleClickLabel15.TabIndex = 28
        Me.DoubleClickLabel15.Text = "मृतक/डिस"
        '
        'DoubleClickLabel16
        '
        Me.DoubleClickLabel16.AutoSize = True
        Me.DoubleClickLabel16.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel16.Location = New System.Drawing.Point(331, 103)
        Me.DoubleClickLabel16.Name = "Label268"
        Me.DoubleClickLabel16.Size = New System.Drawing.Size(47, 12)
        Me.DoubleClickLabel16.TabIndex = 50
        Me.DoubleClickLabel16.Text = "पुर्णपुंजी "
        '
        'DoubleClickLabel17
        '
        Me.DoubleClickLabel17.AutoSize = True
        Me.DoubleClickLabel17.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel17.Location = New System.Drawing.Point(219, 15)
        Me.DoubleClickLabel17.Name = "Label285"
        Me.DoubleClickLabel17.Size = New System.Drawing.Size(65, 12)
        Me.DoubleClickLabel17.TabIndex = 29
        Me.DoubleClickLabel17.Text = "बहाली रहेका"
        '
        'DoubleClickLabel18
        '
        Me.DoubleClickLabel18.AutoSize = True
        Me.DoubleClickLabel18.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel18.Location = New System.Drawing.Point(260, 103)
        Me.DoubleClickLabel18.Name = "Label281"
        Me.DoubleClickLabel18.Size = New System.Drawing.Size(65, 12)
        Me.DoubleClickLabel18.TabIndex = 49
        Me.DoubleClickLabel18.Text = "राजीनामा बाभ"
        '
        'DoubleClickLabel19
        '
        Me.DoubleClickLabel19.AutoSize = True
        Me.DoubleClickLabel19.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel19.Location = New System.Drawing.Point(345, 15)
        Me.DoubleClickLabel19.Name = "Label285"
        Me.DoubleClickLabel19.Size = New System.Drawing.Size(65, 12)
        Me.DoubleClickLabel19.TabIndex = 30
        Me.DoubleClickLabel19.Text = "चलन भुक्तान"
        '
        'DoubleClickLabel20
        '
        Me.DoubleClickLabel20.AutoSize = True
        Me.DoubleClickLabel20.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel20.Location = New System.Drawing.Point(207, 103)
        Me.DoubleClickLabel20.Name = "Label282"
        Me.DoubleClickLabel20.Size = New System.Drawing.Size(47, 12)
        Me.DoubleClickLabel20.TabIndex = 48
        Me.DoubleClickLabel20.Text = "खाता रद्द"
        '
        'DoubleClickLabel21
        '
        Me.DoubleClickLabel21.AutoSize = True
        Me.DoubleClickLabel21.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel21.Location = New System.Drawing.Point(585, 15)
        Me.DoubleClickLabel21.Name = "Label283"
        Me.DoubleClickLabel21.Size = New System.Drawing.Size(89, 12)
        Me.DoubleClickLabel21.TabIndex = 31
        Me.DoubleClickLabel21.Text = "मर्मत खर्च सहित"
        '
        'DoubleClickLabel22
        '
        Me.DoubleClickLabel22.AutoSize = True
        Me.DoubleClickLabel22.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel22.Location = New System.Drawing.Point(148, 103)
        Me.DoubleClickLabel22.Name = "Label284"
        Me.DoubleClickLabel22.Size = New System.Drawing.Size(53, 12)
        Me.DoubleClickLabel22.TabIndex = 47
        Me.DoubleClickLabel22.Text = "बाकी सौधा"
        '
        'DoubleClickLabel23
        '
        Me.DoubleClickLabel23.AutoSize = True
        Me.DoubleClickLabel23.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel23.Location = New System.Drawing.Point(77, 59)
        Me.DoubleClickLabel23.Name = "Label300"
        Me.DoubleClickLabel23.Size = New System.Drawing.Size(41, 12)
        Me.DoubleClickLabel23.TabIndex = 32
        Me.DoubleClickLabel23.Text = "योगदान"
        '
        'DoubleClickLabel24
        '
        Me.DoubleClickLabel24.AutoSize = True
        Me.DoubleClickLabel24.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel24.Location = New System.Drawing.Point(71, 103)
        Me.DoubleClickLabel24.Name = "Label301"
        Me.DoubleClickLabel24.Size = New System.Drawing.Size(71, 12)
        Me.DoubleClickLabel24.TabIndex = 46
        Me.DoubleClickLabel24.Text = "कारबाही बाकी"
        '
        'DoubleClickLabel25
        '
        Me.DoubleClickLabel25.AutoSize = True
        Me.DoubleClickLabel25.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel25.Location = New System.Drawing.Point(195, 59)
        Me.DoubleClickLabel25.Name = "Label302"
        Me.DoubleClickLabel25.Size = New System.Drawing.Size(65, 12)
        Me.DoubleClickLabel25.TabIndex = 33
        Me.DoubleClickLabel25.Text = "नामसारी सिफारिस"
        '
        'DoubleClickLabel26
        '
        Me.DoubleClickLabel26.AutoSize = True
        Me.DoubleClickLabel26.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel26.Location = New System.Drawing.Point(266, 59)
        Me.DoubleClickLabel26.Name = "Label303"
        Me.DoubleClickLabel26.Size = New System.Drawing.Size(41, 12)
        Me.DoubleClickLabel26.TabIndex = 34
        Me.DoubleClickLabel26.Text = "पेन्सन्"
        '
        'DoubleClickLabel27
        '
        Me.DoubleClickLabel27.AutoSize = True
        Me.DoubleClickLabel27.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel27.Location = New System.Drawing.Point(6, 81)
        Me.DoubleClickLabel27.Name = "Label304"
        Me.DoubleClickLabel27.Size = New System.Drawing.Size(71, 12)
        Me.DoubleClickLabel27.TabIndex = 44
        Me.DoubleClickLabel27.Text = "एजेन्सी कोड नं"
        '
        'DoubleClickLabel28
        '
        Me.DoubleClickLabel28.AutoSize = True
        Me.DoubleClickLabel28.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel28.Location = New System.Drawing.Point(313, 59)
        Me.DoubleClickLabel28.Name = "Label305"
        Me.DoubleClickLabel28.Size = New System.Drawing.Size(65, 12)
        Me.DoubleClickLabel28.TabIndex = 35
        Me.DoubleClickLabel28.Text = ">यु आई सी रिफन्ड"
        '
        'DoubleClickLabel29
        '
        Me.DoubleClickLabel29.AutoSize = True
        Me.DoubleClickLabel29.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel29.Location = New System.Drawing.Point(77, 37)
        Me.DoubleClickLabel29.Name = "Label306"
        Me.DoubleClickLabel29.Size = New System.Drawing.Size(65, 12)
        Me.DoubleClickLabel29.TabIndex = 43
        Me.DoubleClickLabel29.Text = "शा.कि.साखा "
        '
        'DoubleClickLabel30
        '
        Me.DoubleClickLabel30.AutoSize = True
        Me.DoubleClickLabel30.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel30.Location = New System.Drawing.Point(384, 59)
        Me.DoubleClickLabel30.Name = "Label307"
        Me.DoubleClickLabel30.Size = New System.Drawing.Size(53, 12)
        Me.DoubleClickLabel30.TabIndex = 36
        Me.DoubleClickLabel30.Text = "पत्र डेटा"
        '
        'DoubleClickLabel31
        '
        Me.DoubleClickLabel31.AutoSize = True
        Me.DoubleClickLabel31.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel31.Location = New System.Drawing.Point(361, 37)
        Me.DoubleClickLabel31.Name = "Label308"
        Me.DoubleClickLabel31.Size = New System.Drawing.Size(65, 12)
        Me.DoubleClickLabel31.TabIndex = 42
        Me.DoubleClickLabel31.Text = "छा.नं जारी "
        '
        'DoubleClickLabel32
        '
        Me.DoubleClickLabel32.AutoSize = True
        Me.DoubleClickLabel32.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel32.Location = New System.Drawing.Point(506, 15)
        Me.DoubleClickLabel32.Name = "Label309"
        Me.DoubleClickLabel32.Size = New System.Drawing.Size(77, 12)
        Me.DoubleClickLabel32.TabIndex = 37
        Me.DoubleClickLabel32.Text = "लग अऊट सहित"
        '
        'DoubleClickLabel33
        '
        Me.DoubleClickLabel33.AutoSize = True
        Me.DoubleClickLabel33.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel33.Location = New System.Drawing.Point(219, 37)
        Me.DoubleClickLabel33.Name = "Label310"
        Me.DoubleClickLabel33.Size = New System.Drawing.Size(65, 12)
        Me.DoubleClickLabel33.TabIndex = 41
        Me.DoubleClickLabel33.Text = "डेक्स आइडी"
        '
        'DoubleClickLabel34
        '
        Me.DoubleClickLabel34.AutoSize = True
        Me.DoubleClickLabel34.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel34.Location = New System.Drawing.Point(148, 37)
        Me.DoubleClickLabel34.Name = "Label311"
        Me.DoubleClickLabel34.Size = New System.Drawing.Size(65, 12)
        Me.DoubleClickLabel34.TabIndex = 40
        Me.DoubleClickLabel34.Text = "जाँच बुझाएका"
        '
        'DoubleClickLabel35
        '
        Me.DoubleClickLabel35.AutoSize = True
        Me.DoubleClickLabel35.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DoubleClickLabel35.Location = New System.Drawing.Point(443, 59)
        Me.DoubleClickLabel35.Name = "Label312"
        Me.DoubleClickLabel35.Size = New System.Drawing.Size(41, 12)
        Me.DoubleClickLabel35.TabIndex = 39
        Me.DoubleClickLabel35.Text = "राजीनामा"
        '
        'GetOptionsGroup
        '
        Me.GetOptionsGroup.BackColor = System.Drawing.Color.Gainsboro
        Me.GetOptionsGroup.Controls.Add(Me.SellRadio)
        Me.GetOptionsGroup.Controls.Add(Me.GetFirstOptionRadio)
        Me.GetOptionsGroup.Controls.Add(Me.GetSecondOptionRadio)
        Me.GetOptionsGroup.Location = New System.Drawing.Point(534, 8)
        Me.GetOptionsGroup.Name = "GroupBox3"
        Me.GetOptionsGroup.Size = New System.Drawing.Size(132, 76)
        Me.GetOptionsGroup.TabIndex = 57
        Me.GetOptionsGroup.TabStop = False
        Me.GetOptionsGroup.Text = "व्यक्ति दर्ता भएको"
        '
        'SellRadio
        '
        Me.SellRadio.AutoSize = True
        Me.SellRadio.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StockBindings, "is_manual", True))
        Me.SellRadio.Location = New System.Drawing.Point(12, 35)
        Me.SellRadio.Name = "RadioButton1"
        Me.SellRadio.Size = New System.Drawing.Size(88, 16)
        Me.SellRadio.TabIndex = 2
        Me.SellRadio.TabStop = True
        Me.SellRadio.Text = "फिल्ड मानिस"
        Me.SellRadio.UseVisualStyleBackColor = True
        '
        'StockBindings
        '
        Me.StockBindings.DataMember = StringTable.GetString(1992222454)
        Me.StockBindings.DataSource = Me.GetData
        '
        'GetData
        '
        Me.GetData.DataSetName = "GarvetecDatasDataSet"
        Me.GetData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GetFirstOptionRadio
        '
        Me.GetFirstOptionRadio.AutoSize = True
        Me.GetFirstOptionRadio.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StockBindings, "is_file_semi_auto", True))
        Me.GetFirstOptionRadio.Location = New System.Drawing.Point(12, 54)
        Me.GetFirstOptionRadio.Name = "RadioButton3"
        Me.GetFirstOptionRadio.Size = New System.Drawing.Size(112, 16)
        Me.GetFirstOptionRadio.TabIndex = 1
        Me.GetFirstOptionRadio.TabStop = True
        Me.GetFirstOptionRadio.Text = "फाइल सेमि अटो"
        Me.GetFirstOptionRadio.UseVisualStyleBackColor = True
        '
        'GetSecondOptionRadio
        '
        Me.GetSecondOptionRadio.AutoSize = True
        Me.GetSecondOptionRadio.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StockBindings, "is_file_auto", True))
        Me.GetSecondOptionRadio.Location = New System.Drawing.Point(12, 16)
        Me.GetSecondOptionRadio.Name = "RadioButton2"
        Me.GetSecondOptionRadio.Size = New System.Drawing.Size(90, 16)
        Me.GetSecondOptionRadio.TabIndex = 0
        Me.GetSecondOptionRadio.TabStop = True
        Me.GetSecondOptionRadio.Text = "फाइल अटो"
        Me.GetSecondOptionRadio.UseVisualStyleBackColor = True
        '
        'GetItemsBindingSource
        '
        Me.GetItemsBindingSource.DataMember = StringTable.GetString(1992186618)
        Me.GetItemsBindingSource.DataSource = Me.GetData
        '
        'GetMainTabs
        '
        Me.GetMainTabs.Controls.Add(Me.GetFirstTabPage)
        Me.GetMainTabs.Controls.Add(Me.GetSecondTabPage)
        Me.GetMainTabs.Location = New System.Drawing.Point(12, 149)
        Me.GetMainTabs.Name = "TabControl2"
        Me.GetMainTabs.SelectedIndex = 0
        Me.GetMainTabs.Size = New System.Drawing.Size(680, 551)
        Me.GetMainTabs.TabIndex = 58
        '
        'GetFirstTabPage
        '
        Me.GetFirstTabPage.BackColor = System.Drawing.Color.Gainsboro
        Me.GetFirstTabPage.Controls.Add(Me.SellPanel)
        Me.GetFirstTabPage.Controls.Add(Me.TotalLabel)
        Me.GetFirstTabPage.Controls.Add(Me.CountLabel)
        Me.GetFirstTabPage.Controls.Add(Me.ShowAllCheckBox)
        Me.GetFirstTabPage.Controls.Add(Me.ActiveCheckBox)
        Me.GetFirstTabPage.Controls.Add(Me.NoticeLabel)
        Me.GetFirstTabPage.Controls.Add(Me.GetSearchTextBox)
        Me.GetFirstTabPage.Controls.Add(Me.GetOptionsGroup)
        Me.GetFirstTabPage.Controls.Add(Me.GetFilterGroup)
        Me.GetFirstTabPage.Location = New System.Drawing.Point(4, 22)
        Me.GetFirstTabPage.Name = "TabPage3"
        Me.GetFirstTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.GetFirstTabPage.Size = New System.Drawing.Size(672, 525)
        Me.GetFirstTabPage.TabIndex = 0
        Me.GetFirstTabPage.Text = "प्रयोग गर्ने तरीका"
        '
        'SellPanel
        '
        Me.SellPanel.BackColor = System.Drawing.Color.BurlyWood
        Me.SellPanel.Controls.Add(Me.SlotThreeRadio)
        Me.SellPanel.Controls.Add(Me.SlotOneRadio)
        Me.SellPanel.Controls.Add(Me.SlotTwoRadio)
        Me.SellPanel.Location = New System.Drawing.Point(8, 462)
        Me.SellPanel.Name = "GroupBox21"
        Me.SellPanel.Size = New System.Drawing.Size(658, 19)
        Me.SellPanel.TabIndex = 78
        '
        'SlotThreeRadio
        '
        Me.SlotThreeRadio.AutoSize = True
        Me.SlotThreeRadio.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StockBindings, "t_select", True))
        Me.SlotThreeRadio.Location = New System.Drawing.Point(4, 1)
        Me.SlotThreeRadio.Name = "RadioButton151"
        Me.SlotThreeRadio.Size = New System.Drawing.Size(186, 16)
        Me.SlotThreeRadio.TabIndex = 74
        Me.SlotThreeRadio.Text = "डाटा खिच्नका लागि क्लिक गर्नुहोस"
        Me.SlotThreeRadio.UseVisualStyleBackColor = True
        '
        'SlotOneRadio
        '
        Me.SlotOneRadio.AutoSize = True
        Me.SlotOneRadio.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StockBindings, "t_insert", True))
        Me.SlotOneRadio.Location = New System.Drawing.Point(377, 1)
        Me.SlotOneRadio.Name = "RadioButton152"
        Me.SlotOneRadio.Size = New System.Drawing.Size(134, 16)
        Me.SlotOneRadio.TabIndex = 73
        Me.SlotOneRadio.Text = "नया डाटा हाल्न क्लिक गर्नुहोस"
        Me.SlotOneRadio.UseVisualStyleBackColor = True
        '
        'SlotTwoRadio
        '
        Me.SlotTwoRadio.AutoSize = True
        Me.SlotTwoRadio.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StockBindings, "t_update", True))
        Me.SlotTwoRadio.Location = New System.Drawing.Point(207, 1)
        Me.SlotTwoRadio.Name = "RadioButton153"
        Me.SlotTwoRadio.Size = New System.Drawing.Size(159, 16)
        Me.SlotTwoRadio.TabIndex = 72
        Me.SlotTwoRadio.Text = "डाटा संशोधन क्लिक गर्नुहोस"
        Me.SlotTwoRadio.UseVisualStyleBackColor = True
        '
        'TotalLabel
        '
        Me.TotalLabel.AutoSize = True
        Me.TotalLabel.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TotalLabel.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TotalLabel.Location = New System.Drawing.Point(457, 504)
        Me.TotalLabel.Name = "Label279451"
        Me.TotalLabel.Size = New System.Drawing.Size(29, 12)
        Me.TotalLabel.TabIndex = 77
        Me.TotalLabel.Text = StringTable.GetString(1992052830)
        '
        'CountLabel
        '
        Me.CountLabel.AutoSize = True
        Me.CountLabel.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CountLabel.ForeColor = System.Drawing.Color.RoyalBlue
        Me.CountLabel.Location = New System.Drawing.Point(450, 486)
        Me.CountLabel.Name = "Label279461"
        Me.CountLabel.Size = New System.Drawing.Size(41, 12)
        Me.CountLabel.TabIndex = 76
        Me.CountLabel.Text = StringTable.GetString(1992196333)
        '
        'ShowAllCheckBox
        '
        Me.ShowAllCheckBox.AutoSize = True
        Me.ShowAllCheckBox.DataBindings.Add(New System.Windows.Forms.Binding(StringTable.GetString(1992069156), Me.StockBindings, StringTable.GetString(1992226881), True))
        Me.ShowAllCheckBox.Location = New System.Drawing.Point(501, 503)
        Me.ShowAllCheckBox.Name = "CheckBox661"
        Me.ShowAllCheckBox.Size = New System.Drawing.Size(152, 16)
        Me.ShowAllCheckBox.TabIndex = 75
        Me.ShowAllCheckBox.Text = "पुरुष कर्मचारी हेर्न क्लिक गर्नुहोस"
        Me.ShowAllCheckBox.UseVisualStyleBackColor = True
        '
        'ActiveCheckBox
        '
        Me.ActiveCheckBox.AutoSize = True
        Me.ActiveCheckBox.DataBindings.Add(New System.Windows.Forms.Binding(StringTable.GetString(1992069156), Me.StockBindings, StringTable.GetString(1992222646), True))
        Me.ActiveCheckBox.Location = New System.Drawing.Point(501, 485)
        Me.ActiveCheckBox.Name = "CheckBox663"
        Me.ActiveCheckBox.Size = New System.Drawing.Size(165, 16)
        Me.ActiveCheckBox.TabIndex = 74
        Me.ActiveCheckBox.Text = "माहिला कर्मचारी हेर्न क्लिक गर्नुहोस "
        Me.ActiveCheckBox.UseVisualStyleBackColor = True
        '
        'NoticeLabel
        '
        Me.NoticeLabel.AutoSize = True
        Me.NoticeLabel.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NoticeLabel.ForeColor = System.Drawing.Color.Red
        Me.NoticeLabel.Location = New System.Drawing.Point(5, 487)
        Me.NoticeLabel.Name = "Label3541"
        Me.NoticeLabel.Size = New System.Drawing.Size(441, 26)
        Me.NoticeLabel.TabIndex = 73
        Me.NoticeLabel.Text = "मेनुबार प्रयोग गर्दा कर्मचारीहरुबाट भरिएका विवरण नपाउदा शा.कि.साखा छनौट गर्नुहो" & _
            "ला लुगओउट गर्दा मात्र भरिएका विवरण देखिन्छन।"
        '
        'GetSearchTextBox
        '
        Me.GetSearchTextBox.Font = New System.Drawing.Font("Mangal", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetSearchTextBox.Location = New System.Drawing.Point(6, 90)
        Me.GetSearchTextBox.Multiline = True
        Me.GetSearchTextBox.Name = "tot"
        Me.GetSearchTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GetSearchTextBox.Size = New System.Drawing.Size(660, 366)
        Me.GetSearchTextBox.TabIndex = 72
        '
        'GetFilterGroup
        '
        Me.GetFilterGroup.BackColor = System.Drawing.Color.Gainsboro
        Me.GetFilterGroup.Controls.Add(Me.GetCategoryCombo)
        Me.GetFilterGroup.Controls.Add(Me.GetSortByRadio)
        Me.GetFilterGroup.Controls.Add(Me.GetSortCombo)
        Me.GetFilterGroup.Controls.Add(Me.GetAscendingRadio)
        Me.GetFilterGroup.Controls.Add(Me.GetRegionCombo)
        Me.GetFilterGroup.Controls.Add(Me.SearchButton)
        Me.GetFilterGroup.Controls.Add(Me.GetBuyRadio)
        Me.GetFilterGroup.Controls.Add(Me.GetClearButton)
        Me.GetFilterGroup.Controls.Add(Me.GetSellRadio)
        Me.GetFilterGroup.Controls.Add(Me.GetResetButton)
        Me.GetFilterGroup.Controls.Add(Me.GetStatusCombo)
        Me.GetFilterGroup.Location = New System.Drawing.Point(6, 6)
        Me.GetFilterGroup.Name = "GroupBox2"
        Me.GetFilterGroup.Size = New System.Drawing.Size(522, 78)
        Me.GetFilterGroup.TabIndex = 71
        Me.GetFilterGroup.TabStop = False
        Me.GetFilterGroup.Text = "शाखा प्रमुख र कर्मचारीरूको नाम"
        '
        'GetCategoryCombo
        '
        Me.GetCategoryCombo.DataSource = Me.GetStatusBindingSource
        Me.GetCategoryCombo.DisplayMember = StringTable.GetString(1992219517)
        Me.GetCategoryCombo.Font = New System.Drawing.Font("Mangal", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetCategoryCombo.FormattingEnabled = True
        Me.GetCategoryCombo.Location = New System.Drawing.Point(13, 19)
        Me.GetCategoryCombo.Name = "BanksCombo"
        Me.GetCategoryCombo.Size = New System.Drawing.Size(304, 23)
        Me.GetCategoryCombo.TabIndex = 75
        Me.GetCategoryCombo.ValueMember = StringTable.GetString(1992206404)
        '
        'GetStatusBindingSource
        '
        Me.GetStatusBindingSource.DataMember = StringTable.GetString(1992187163)
        Me.GetStatusBindingSource.DataSource = Me.GetData
        '
        'GetSortByRadio
        '
        Me.GetSortByRadio.AutoSize = True
        Me.GetSortByRadio.Location = New System.Drawing.Point(396, 56)
        Me.GetSortByRadio.Name = "RadioButton41"
        Me.GetSortByRadio.Size = New System.Drawing.Size(54, 16)
        Me.GetSortByRadio.TabIndex = 72
        Me.GetSortByRadio.Text = "पुरूष"
        Me.GetSortByRadio.UseVisualStyleBackColor = True
        '
        'GetSortCombo
        '
        Me.GetSortCombo.DataSource = Me.GetRegionsBindingSource
        Me.GetSortCombo.DisplayMember = StringTable.GetString(1992219517)
        Me.GetSortCombo.Font = New System.Drawing.Font("Mangal", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetSortCombo.FormattingEnabled = True
        Me.GetSortCombo.Location = New System.Drawing.Point(13, 19)
        Me.GetSortCombo.Name = "ComboBox12"
        Me.GetSortCombo.Size = New System.Drawing.Size(304, 23)
        Me.GetSortCombo.TabIndex = 74
        Me.GetSortCombo.ValueMember = StringTable.GetString(1992206404)
        '
        'GetRegionsBindingSource
        '
        Me.GetRegionsBindingSource.DataMember = StringTable.GetString(1992186839)
        Me.GetRegionsBindingSource.DataSource = Me.GetData
        '
        'GetAscendingRadio
        '
        Me.GetAscendingRadio.AutoSize = True
        Me.GetAscendingRadio.Location = New System.Drawing.Point(270, 56)
        Me.GetAscendingRadio.Name = "RadioButton291"
        Me.GetAscendingRadio.Size = New System.Drawing.Size(116, 16)
        Me.GetAscendingRadio.TabIndex = 71
        Me.GetAscendingRadio.Text = "महिला कर्मचारी"
        Me.GetAscendingRadio.UseVisualStyleBackColor = True
        '
        'GetRegionCombo
        '
        Me.GetRegionCombo.DataSource = Me.GetCategoriesBindingSource
        Me.GetRegionCombo.DisplayMember = StringTable.GetString(1992219517)
        Me.GetRegionCombo.Font = New System.Drawing.Font("Mangal", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetRegionCombo.FormattingEnabled = True
        Me.GetRegionCombo.Location = New System.Drawing.Point(13, 19)
        Me.GetRegionCombo.Name = "ComboBox13"
        Me.GetRegionCombo.Size = New System.Drawing.Size(304, 23)
        Me.GetRegionCombo.TabIndex = 73
        Me.GetRegionCombo.ValueMember = StringTable.GetString(1992206404)
        '
        'GetCategoriesBindingSource
        '
        Me.GetCategoriesBindingSource.DataMember = StringTable.GetString(1992186941)
        Me.GetCategoriesBindingSource.DataSource = Me.GetData
        '
        'SearchButton
        '
        Me.SearchButton.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SearchButton.Location = New System.Drawing.Point(456, 19)
        Me.SearchButton.Name = "Button72"
        Me.SearchButton.Size = New System.Drawing.Size(58, 25)
        Me.SearchButton.TabIndex = 59
        Me.SearchButton.Text = "खोज्नु"
        Me.SearchButton.UseVisualStyleBackColor = True
        '
        'GetBuyRadio
        '
        Me.GetBuyRadio.AutoSize = True
        Me.GetBuyRadio.Location = New System.Drawing.Point(148, 56)
        Me.GetBuyRadio.Name = "RadioButton55555"
        Me.GetBuyRadio.Size = New System.Drawing.Size(116, 16)
        Me.GetBuyRadio.TabIndex = 70
        Me.GetBuyRadio.Text = "वरिष्ठ सहायक "
        Me.GetBuyRadio.UseVisualStyleBackColor = True
        '
        'GetClearButton
        '
        Me.GetClearButton.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetClearButton.Location = New System.Drawing.Point(392, 19)
        Me.GetClearButton.Name = "Button8"
        Me.GetClearButton.Size = New System.Drawing.Size(58, 25)
        Me.GetClearButton.TabIndex = 58
        Me.GetClearButton.Text = "खाली "
        Me.GetClearButton.UseVisualStyleBackColor = True
        '
        'GetSellRadio
        '
        Me.GetSellRadio.AutoSize = True
        Me.GetSellRadio.Checked = True
        Me.GetSellRadio.Location = New System.Drawing.Point(13, 55)
        Me.GetSellRadio.Name = "RadioButton5556"
        Me.GetSellRadio.Size = New System.Drawing.Size(129, 16)
        Me.GetSellRadio.TabIndex = 69
        Me.GetSellRadio.TabStop = True
        Me.GetSellRadio.Text = "शाखा प्रमुख छनौट"
        Me.GetSellRadio.UseVisualStyleBackColor = True
        '
        'GetResetButton
        '
        Me.GetResetButton.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetResetButton.Location = New System.Drawing.Point(323, 19)
        Me.GetResetButton.Name = "Button9"
        Me.GetResetButton.Size = New System.Drawing.Size(63, 25)
        Me.GetResetButton.TabIndex = 57
        Me.GetResetButton.Text = "भर्नु"
        Me.GetResetButton.UseVisualStyleBackColor = True
        '
        'GetStatusCombo
        '
        Me.GetStatusCombo.DataSource = Me.GetItemsBindingSource
        Me.GetStatusCombo.DisplayMember = StringTable.GetString(1992219517)
        Me.GetStatusCombo.Font = New System.Drawing.Font("Mangal", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetStatusCombo.FormattingEnabled = True
        Me.GetStatusCombo.Location = New System.Drawing.Point(13, 19)
        Me.GetStatusCombo.Name = "ComboBox7"
        Me.GetStatusCombo.Size = New System.Drawing.Size(304, 23)
        Me.GetStatusCombo.TabIndex = 22
        Me.GetStatusCombo.ValueMember = StringTable.GetString(1992206404)
        '
        'GetSecondTabPage
        '
        Me.GetSecondTabPage.BackColor = System.Drawing.Color.Gainsboro
        Me.GetSecondTabPage.Controls.Add(Me.BuyPanel)
        Me.GetSecondTabPage.Controls.Add(Me.HealthLabel)
        Me.GetSecondTabPage.Controls.Add(Me.TitleLabel)
        Me.GetSecondTabPage.Controls.Add(Me.ByteCounter)
        Me.GetSecondTabPage.Controls.Add(Me.GetNotesTextBox)
        Me.GetSecondTabPage.Controls.Add(Me.GetDetailsGroup)
        Me.GetSecondTabPage.Controls.Add(Me.GetReportGroup)
        Me.GetSecondTabPage.Controls.Add(Me.GetStatusLabel)
        Me.GetSecondTabPage.Location = New System.Drawing.Point(4, 22)
        Me.GetSecondTabPage.Name = "TabPage8"
        Me.GetSecondTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.GetSecondTabPage.Size = New System.Drawing.Size(672, 525)
        Me.GetSecondTabPage.TabIndex = 1
        Me.GetSecondTabPage.Text = "काम गर्ने प्याटर्न"
        '
        'BuyPanel
        '
        Me.BuyPanel.BackColor = System.Drawing.Color.BurlyWood
        Me.BuyPanel.Controls.Add(Me.SlotFourRadio)
        Me.BuyPanel.Controls.Add(Me.SlotFiveRadio)
        Me.BuyPanel.Controls.Add(Me.SlotSixRadio)
        Me.BuyPanel.Location = New System.Drawing.Point(8, 462)
        Me.BuyPanel.Name = "Panel5"
        Me.BuyPanel.Size = New System.Drawing.Size(658, 19)
        Me.BuyPanel.TabIndex = 79
        '
        'SlotFourRadio
        '
        Me.SlotFourRadio.AutoSize = True
        Me.SlotFourRadio.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StockBindings, "t_select_pattern", True))
        Me.SlotFourRadio.Location = New System.Drawing.Point(4, 1)
        Me.SlotFourRadio.Name = "RadioButton715"
        Me.SlotFourRadio.Size = New System.Drawing.Size(186, 16)
        Me.SlotFourRadio.TabIndex = 74
        Me.SlotFourRadio.Text = "डाटा खिच्नका लागि क्लिक गर्नुहोस"
        Me.SlotFourRadio.UseVisualStyleBackColor = True
        '
        'SlotFiveRadio
        '
        Me.SlotFiveRadio.AutoSize = True
        Me.SlotFiveRadio.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StockBindings, "t_insert_pattern", True))
        Me.SlotFiveRadio.Location = New System.Drawing.Point(377, 1)
        Me.SlotFiveRadio.Name = "RadioButton7"
        Me.SlotFiveRadio.Size = New System.Drawing.Size(134, 16)
        Me.SlotFiveRadio.TabIndex = 73
        Me.SlotFiveRadio.Text = "नया डाटा हाल्न क्लिक गर्नुहोस"
        Me.SlotFiveRadio.UseVisualStyleBackColor = True
        '
        'SlotSixRadio
        '
        Me.SlotSixRadio.AutoSize = True
        Me.SlotSixRadio.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StockBindings, "t_update_pattern", True))
        Me.SlotSixRadio.Location = New System.Drawing.Point(207, 1)
        Me.SlotSixRadio.Name = "RadioButton6"
        Me.SlotSixRadio.Size = New System.Drawing.Size(159, 16)
        Me.SlotSixRadio.TabIndex = 72
        Me.SlotSixRadio.Text = "डाटा संशोधन क्लिक गर्नुहोस"
        Me.SlotSixRadio.UseVisualStyleBackColor = True
        '
        'HealthLabel
        '
        Me.HealthLabel.AutoSize = True
        Me.HealthLabel.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HealthLabel.ForeColor = System.Drawing.Color.Firebrick
        Me.HealthLabel.Location = New System.Drawing.Point(479, 507)
        Me.HealthLabel.Name = "Label10"
        Me.HealthLabel.Size = New System.Drawing.Size(191, 13)
        Me.HealthLabel.TabIndex = 78
        Me.HealthLabel.Text = "नोटः यो स्क्रीन सेभ नगरी बन्द  नगर्नुहोला"
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(481, 490)
        Me.TitleLabel.Name = "Label13"
        Me.TitleLabel.Size = New System.Drawing.Size(74, 13)
        Me.TitleLabel.TabIndex = 77
        Me.TitleLabel.Text = "स्क्रीन यतै पायो"
        '
        'ByteCounter
        '
        Me.ByteCounter.AutoSize = True
        Me.ByteCounter.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ByteCounter.Location = New System.Drawing.Point(558, 490)
        Me.ByteCounter.Name = "Label15"
        Me.ByteCounter.Size = New System.Drawing.Size(35, 13)
        Me.ByteCounter.TabIndex = 76
        Me.ByteCounter.Text = "पुर्ण"
        '
        'GetNotesTextBox
        '
        Me.GetNotesTextBox.Font = New System.Drawing.Font("Mangal", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetNotesTextBox.Location = New System.Drawing.Point(6, 90)
        Me.GetNotesTextBox.Multiline = True
        Me.GetNotesTextBox.Name = "tt5"
        Me.GetNotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GetNotesTextBox.Size = New System.Drawing.Size(660, 366)
        Me.GetNotesTextBox.TabIndex = 75
        '
        'GetDetailsGroup
        '
        Me.GetDetailsGroup.BackColor = System.Drawing.Color.Gainsboro
        Me.GetDetailsGroup.Controls.Add(Me.BuyRadio)
        Me.GetDetailsGroup.Controls.Add(Me.GetMonthRadio)
        Me.GetDetailsGroup.Controls.Add(Me.GetQuarterRadio)
        Me.GetDetailsGroup.Location = New System.Drawing.Point(534, 8)
        Me.GetDetailsGroup.Name = "GroupBox27"
        Me.GetDetailsGroup.Size = New System.Drawing.Size(132, 76)
        Me.GetDetailsGroup.TabIndex = 73
        Me.GetDetailsGroup.TabStop = False
        Me.GetDetailsGroup.Text = "व्यक्ति दर्ता भएको"
        '
        'BuyRadio
        '
        Me.BuyRadio.AutoSize = True
        Me.BuyRadio.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StockBindings, "is_manual_pattern", True))
        Me.BuyRadio.Location = New System.Drawing.Point(12, 35)
        Me.BuyRadio.Name = "RadioButton511"
        Me.BuyRadio.Size = New System.Drawing.Size(88, 16)
        Me.BuyRadio.TabIndex = 2
        Me.BuyRadio.TabStop = True
        Me.BuyRadio.Text = "फिल्ड मानिस"
        Me.BuyRadio.UseVisualStyleBackColor = True
        '
        'GetMonthRadio
        '
        Me.GetMonthRadio.AutoSize = True
        Me.GetMonthRadio.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StockBindings, "is_file_semi_auto_pattern", True))
        Me.GetMonthRadio.Location = New System.Drawing.Point(12, 54)
        Me.GetMonthRadio.Name = "RadioButton5114"
        Me.GetMonthRadio.Size = New System.Drawing.Size(112, 16)
        Me.GetMonthRadio.TabIndex = 1
        Me.GetMonthRadio.TabStop = True
        Me.GetMonthRadio.Text = "फाइल सेमि अटो"
        Me.GetMonthRadio.UseVisualStyleBackColor = True
        '
        'GetQuarterRadio
        '
        Me.GetQuarterRadio.AutoSize = True
        Me.GetQuarterRadio.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StockBindings, "is_file_auto_pattern", True))
        Me.GetQuarterRadio.Location = New System.Drawing.Point(12, 16)
        Me.GetQuarterRadio.Name = "RadioButton5111"
        Me.GetQuarterRadio.Size = New System.Drawing.Size(90, 16)
        Me.GetQuarterRadio.TabIndex = 0
        Me.GetQuarterRadio.TabStop = True
        Me.GetQuarterRadio.Text = "फाइल अटो"
        Me.GetQuarterRadio.UseVisualStyleBackColor = True
        '
        'GetReportGroup
        '
        Me.GetReportGroup.BackColor = System.Drawing.Color.Gainsboro
        Me.GetReportGroup.Controls.Add(Me.PriceLabel)
        Me.GetReportGroup.Controls.Add(Me.GetApplyButton)
        Me.GetReportGroup.Controls.Add(Me.CloseButton)
        Me.GetReportGroup.Controls.Add(Me.HelpInfoButton)
        Me.GetReportGroup.Controls.Add(Me.GetLanguageCombo)
        Me.GetReportGroup.Location = New System.Drawing.Point(6, 6)
        Me.GetReportGroup.Name = StringTable.GetString(1992072763)
        Me.GetReportGroup.Size = New System.Drawing.Size(522, 78)
        Me.GetReportGroup.TabIndex = 74
        Me.GetReportGroup.TabStop = False
        Me.GetReportGroup.Text = StringTable.GetString(1992053204)
        '
        'PriceLabel
        '
        Me.PriceLabel.AutoSize = True
        Me.PriceLabel.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PriceLabel.ForeColor = System.Drawing.Color.RoyalBlue
        Me.PriceLabel.Location = New System.Drawing.Point(11, 56)
        Me.PriceLabel.Name = StringTable.GetString(1992073186)
        Me.PriceLabel.Size = New System.Drawing.Size(449, 12)
        Me.PriceLabel.TabIndex = 77
        Me.PriceLabel.Text = StringTable.GetString(1992053129)
        '
        'GetApplyButton
        '
        Me.GetApplyButton.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetApplyButton.Location = New System.Drawing.Point(456, 19)
        Me.GetApplyButton.Name = "Button4"
        Me.GetApplyButton.Size = New System.Drawing.Size(58, 25)
        Me.GetApplyButton.TabIndex = 59
        Me.GetApplyButton.Text = "खोज्नु"
        Me.GetApplyButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CloseButton.Location = New System.Drawing.Point(392, 19)
        Me.CloseButton.Name = StringTable.GetString(1992070141)
        Me.CloseButton.Size = New System.Drawing.Size(58, 25)
        Me.CloseButton.TabIndex = 58
        Me.CloseButton.Text = "खाली "
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'HelpInfoButton
        '
        Me.HelpInfoButton.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HelpInfoButton.Location = New System.Drawing.Point(323, 19)
        Me.HelpInfoButton.Name = StringTable.GetString(1992072886)
        Me.HelpInfoButton.Size = New System.Drawing.Size(63, 25)
        Me.HelpInfoButton.TabIndex = 57
        Me.HelpInfoButton.Text = "भर्नु"
        Me.HelpInfoButton.UseVisualStyleBackColor = True
        '
        'GetLanguageCombo
        '
        Me.GetLanguageCombo.DataSource = Me.ItemBindings
        Me.GetLanguageCombo.DisplayMember = StringTable.GetString(1992219517)
        Me.GetLanguageCombo.Font = New System.Drawing.Font("Mangal", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetLanguageCombo.FormattingEnabled = True
        Me.GetLanguageCombo.Location = New System.Drawing.Point(13, 19)
        Me.GetLanguageCombo.Name = StringTable.GetString(1992069903)
        Me.GetLanguageCombo.Size = New System.Drawing.Size(304, 23)
        Me.GetLanguageCombo.TabIndex = 22
        Me.GetLanguageCombo.ValueMember = StringTable.GetString(1992206404)
        '
        'ItemBindings
        '
        Me.ItemBindings.DataMember = StringTable.GetString(1992187489)
        Me.ItemBindings.DataSource = Me.GetData
        '
        'GetStatusLabel
        '
        Me.GetStatusLabel.AutoSize = True
        Me.GetStatusLabel.Font = New System.Drawing.Font("Mangal", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetStatusLabel.ForeColor = System.Drawing.Color.Red
        Me.GetStatusLabel.Location = New System.Drawing.Point(6, 488)
        Me.GetStatusLabel.Name = StringTable.GetString(1992053336)
        Me.GetStatusLabel.Size = New System.Drawing.Size(381, 30)
        Me.GetStatusLabel.TabIndex = 35
        Me.GetStatusLabel.Text = StringTable.GetString(1992053353)
        '
        'GetItemsAdapter
        '
        Me.GetItemsAdapter.SetClearBeforeFill(True)
        '
        'GetCategoriesAdapter
        '
        Me.GetCategoriesAdapter.BackupDataSetBeforeUpdate = False
        Me.GetCategoriesAdapter.DGV1TableAdapter = Nothing
        Me.GetCategoriesAdapter.DGV2TableAdapter = Nothing
        Me.GetCategoriesAdapter.DGVsortTableAdapter = Nothing
        Me.GetCategoriesAdapter.Form2CHKTableAdapter = Nothing
        Me.GetCategoriesAdapter.From8statesTableAdapter = Nothing
        Me.GetCategoriesAdapter.UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.GetCategoriesAdapter.UserInfoTableAdapter = Nothing
        Me.GetCategoriesAdapter.User項目SetC1TableAdapter = Nothing
        Me.GetCategoriesAdapter.User項目SetC2TableAdapter = Nothing
        Me.GetCategoriesAdapter.User項目SetC3TableAdapter = Nothing
        Me.GetCategoriesAdapter.User項目SetC4TableAdapter = Nothing
        Me.GetCategoriesAdapter.User項目SetTableAdapter = Nothing
        Me.GetCategoriesAdapter.webORGsetTableAdapter = Nothing
        Me.GetCategoriesAdapter.その他設定TableAdapter = Nothing
        Me.GetCategoriesAdapter.オプションTableAdapter = Nothing
        Me.GetCategoriesAdapter.出品中TableAdapter = Nothing
        Me.GetCategoriesAdapter.出品中データー出力TableAdapter = Nothing
        Me.GetCategoriesAdapter.印刷ラベルTableAdapter = Nothing
        Me.GetCategoriesAdapter.印刷リストTableAdapter = Nothing
        Me.GetCategoriesAdapter.取引ナビCTableAdapter = Nothing
        Me.GetCategoriesAdapter.取引ナビDTableAdapter = Nothing
        Me.GetCategoriesAdapter.取引ナビMTableAdapter = Nothing
        Me.GetCategoriesAdapter.取引中TableAdapter = Nothing
        Me.GetCategoriesAdapter.取引完了TableAdapter = Nothing
        Me.GetCategoriesAdapter.取得ツールCTableAdapter = Nothing
        Me.GetCategoriesAdapter.取得ツールFTableAdapter = Nothing
        Me.GetCategoriesAdapter.取得ツールRTableAdapter = Nothing
        Me.GetCategoriesAdapter.口座登録TableAdapter = Nothing
        Me.GetCategoriesAdapter.完了データー出力TableAdapter = Nothing
        Me.GetCategoriesAdapter.完了ナビCTableAdapter = Nothing
        Me.GetCategoriesAdapter.完了ナビDTableAdapter = Nothing
        Me.GetCategoriesAdapter.完了ナビMTableAdapter = Nothing
        Me.GetCategoriesAdapter.定型文1TableAdapter = Me.GetItemsAdapter
        Me.GetCategoriesAdapter.定型文2TableAdapter = Me.RegionsAdapter
        Me.GetCategoriesAdapter.定型文3TableAdapter = Me.StatusAdapter
        Me.GetCategoriesAdapter.定型文4TableAdapter = Me.GetSortAdapter
        Me.GetCategoriesAdapter.掲示板TableAdapter = Nothing
        Me.GetCategoriesAdapter.時間指定TableAdapter = Nothing
        Me.GetCategoriesAdapter.発送Option2TableAdapter = Nothing
        Me.GetCategoriesAdapter.発送OptionTableAdapter = Nothing
        Me.GetCategoriesAdapter.発送種類TableAdapter = Nothing
        Me.GetCategoriesAdapter.評価文TableAdapter = Nothing
        '
        'RegionsAdapter
        '
        Me.RegionsAdapter.SetClearBeforeFill(True)
        '
        'StatusAdapter
        '
        Me.StatusAdapter.SetClearBeforeFill(True)
        '
        'GetSortAdapter
        '
        Me.GetSortAdapter.SetClearBeforeFill(True)
        '
        'GetPageSizeCombo
        '
        Me.GetPageSizeCombo.Font = New System.Drawing.Font("Mangal", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetPageSizeCombo.FormattingEnabled = True
        Me.GetPageSizeCombo.Location = New System.Drawing.Point(13, 19)
        Me.GetPageSizeCombo.Name = "ComboBox5"
        Me.GetPageSizeCombo.Size = New System.Drawing.Size(304, 23)
        Me.GetPageSizeCombo.TabIndex = 22
        '
        'GetPrevButton
        '
        Me.GetPrevButton.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetPrevButton.Location = New System.Drawing.Point(323, 19)
        Me.GetPrevButton.Name = "Button56"
        Me.GetPrevButton.Size = New System.Drawing.Size(80, 25)
        Me.GetPrevButton.TabIndex = 57
        Me.GetPrevButton.Text = "भर्नु"
        Me.GetPrevButton.UseVisualStyleBackColor = True
        '
        'GetExportRadio
        '
        Me.GetExportRadio.AutoSize = True
        Me.GetExportRadio.Location = New System.Drawing.Point(13, 55)
        Me.GetExportRadio.Name = "RadioButton4513"
        Me.GetExportRadio.Size = New System.Drawing.Size(129, 16)
        Me.GetExportRadio.TabIndex = 69
        Me.GetExportRadio.TabStop = True
        Me.GetExportRadio.Text = "शाखा प्रमुख छनौट"
        Me.GetExportRadio.UseVisualStyleBackColor = True
        '
        'GetNextButton
        '
        Me.GetNextButton.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetNextButton.Location = New System.Drawing.Point(409, 19)
        Me.GetNextButton.Name = "Button5"
        Me.GetNextButton.Size = New System.Drawing.Size(80, 25)
        Me.GetNextButton.TabIndex = 58
        Me.GetNextButton.Text = "खाली"
        Me.GetNextButton.UseVisualStyleBackColor = True
        '
        'ListRadio
        '
        Me.ListRadio.AutoSize = True
        Me.ListRadio.Location = New System.Drawing.Point(165, 55)
        Me.ListRadio.Name = "RadioButton5"
        Me.ListRadio.Size = New System.Drawing.Size(116, 16)
        Me.ListRadio.TabIndex = 70
        Me.ListRadio.TabStop = True
        Me.ListRadio.Text = "वरिष्ठ सहायक "
        Me.ListRadio.UseVisualStyleBackColor = True
        '
        'GetPrintButton
        '
        Me.GetPrintButton.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetPrintButton.Location = New System.Drawing.Point(495, 19)
        Me.GetPrintButton.Name = "Button6"
        Me.GetPrintButton.Size = New System.Drawing.Size(80, 25)
        Me.GetPrintButton.TabIndex = 59
        Me.GetPrintButton.Text = "खोज्नु"
        Me.GetPrintButton.UseVisualStyleBackColor = True
        '
        'GetExportCombo
        '
        Me.GetExportCombo.Font = New System.Drawing.Font("Mangal", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetExportCombo.FormattingEnabled = True
        Me.GetExportCombo.Location = New System.Drawing.Point(13, 19)
        Me.GetExportCombo.Name = "ComboBox51"
        Me.GetExportCombo.Size = New System.Drawing.Size(304, 23)
        Me.GetExportCombo.TabIndex = 73
        '
        'DetailRadio
        '
        Me.DetailRadio.AutoSize = True
        Me.DetailRadio.Location = New System.Drawing.Point(301, 55)
        Me.DetailRadio.Name = "RadioButton5515"
        Me.DetailRadio.Size = New System.Drawing.Size(116, 16)
        Me.DetailRadio.TabIndex = 71
        Me.DetailRadio.TabStop = True
        Me.DetailRadio.Text = "महिला कर्मचारी"
        Me.DetailRadio.UseVisualStyleBackColor = True
        '
        'GetViewCombo
        '
        Me.GetViewCombo.Font = New System.Drawing.Font("Mangal", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetViewCombo.FormattingEnabled = True
        Me.GetViewCombo.Location = New System.Drawing.Point(13, 19)
        Me.GetViewCombo.Name = "ComboBox44"
        Me.GetViewCombo.Size = New System.Drawing.Size(304, 23)
        Me.GetViewCombo.TabIndex = 74
        '
        'GetSummaryRadio
        '
        Me.GetSummaryRadio.AutoSize = True
        Me.GetSummaryRadio.Location = New System.Drawing.Point(434, 55)
        Me.GetSummaryRadio.Name = StringTable.GetString(1992091091)
        Me.GetSummaryRadio.Size = New System.Drawing.Size(54, 16)
        Me.GetSummaryRadio.TabIndex = 72
        Me.GetSummaryRadio.TabStop = True
        Me.GetSummaryRadio.Text = "पुरूष"
        Me.GetSummaryRadio.UseVisualStyleBackColor = True
        '
        'GetYearCombo
        '
        Me.GetYearCombo.Font = New System.Drawing.Font("Mangal", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetYearCombo.FormattingEnabled = True
        Me.GetYearCombo.Location = New System.Drawing.Point(13, 19)
        Me.GetYearCombo.Name = "ComboBox3"
        Me.GetYearCombo.Size = New System.Drawing.Size(304, 23)
        Me.GetYearCombo.TabIndex = 75
        '
        'RecordSource
        '
        Me.RecordSource.SetClearBeforeFill(True)
        '
        'Catalog
        '
        Me.Catalog.SetClearBeforeFill(True)
        '
        'PendingLabel
        '
        Me.PendingLabel.AutoSize = True
        Me.PendingLabel.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PendingLabel.Location = New System.Drawing.Point(383, 122)
        Me.PendingLabel.Name = "Label92"
        Me.PendingLabel.Size = New System.Drawing.Size(113, 12)
        Me.PendingLabel.TabIndex = 83
        Me.PendingLabel.Text = "मर्मत ब्यहोर बाँकी भएका"
        '
        'Form9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(702, 712)
        Me.Controls.Add(Me.GetMainTabs)
        Me.Controls.Add(Me.MainGroupBox)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "form9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = My.MySettings.Default.form9
        Me.MaximumSize = New System.Drawing.Size(718, 750)
        Me.MinimumSize = New System.Drawing.Size(718, 750)
        Me.Name = "Form9"
        Me.Text = "आर्थिक वर्ष सुरु,तथा आर्थिक वर्ष समाप्का प्रक्रीया "
        Me.MainGroupBox.ResumeLayout(False)
        Me.MainGroupBox.PerformLayout()
        Me.GetOptionsGroup.ResumeLayout(False)
        Me.GetOptionsGroup.PerformLayout()
        CType(Me.StockBindings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GetMainTabs.ResumeLayout(False)
        Me.GetFirstTabPage.ResumeLayout(False)
        Me.GetFirstTabPage.PerformLayout()
        Me.SellPanel.ResumeLayout(False)
        Me.SellPanel.PerformLayout()
        Me.GetFilterGroup.ResumeLayout(False)
        Me.GetFilterGroup.PerformLayout()
        CType(Me.GetStatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetRegionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetCategoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GetSecondTabPage.ResumeLayout(False)
        Me.GetSecondTabPage.PerformLayout()
        Me.BuyPanel.ResumeLayout(False)
        Me.BuyPanel.PerformLayout()
        Me.GetDetailsGroup.ResumeLayout(False)
        Me.GetDetailsGroup.PerformLayout()
        Me.GetReportGroup.ResumeLayout(False)
        Me.GetReportGroup.PerformLayout()
        CType(Me.ItemBindings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Private _components As System.ComponentModel.IContainer
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents GetOptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents GetData As GarvetecDatasDataSet
    Friend WithEvents GetFirstOptionRadio As System.Windows.Forms.RadioButton
    Friend WithEvents GetSecondOptionRadio As System.Windows.Forms.RadioButton
    Friend WithEvents GetItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetMainTabs As System.Windows.Forms.TabControl
    Friend WithEvents GetFirstTabPage As System.Windows.Forms.TabPage
    Friend WithEvents NoticeLabel As System.Windows.Forms.Label
    Friend WithEvents GetSearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetFilterGroup As System.Windows.Forms.GroupBox
    Friend WithEvents GetCategoryCombo As System.Windows.Forms.ComboBox
    Friend WithEvents GetStatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetSortByRadio As System.Windows.Forms.RadioButton
    Friend WithEvents GetSortCombo As System.Windows.Forms.ComboBox
    Friend WithEvents GetRegionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetAscendingRadio As System.Windows.Forms.RadioButton
    Friend WithEvents GetRegionCombo As System.Windows.Forms.ComboBox
    Friend WithEvents GetCategoriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents GetBuyRadio As System.Windows.Forms.RadioButton
    Friend WithEvents GetClearButton As System.Windows.Forms.Button
    Friend WithEvents GetSellRadio As System.Windows.Forms.RadioButton
    Friend WithEvents GetResetButton As System.Windows.Forms.Button
    Friend WithEvents GetStatusCombo As System.Windows.Forms.ComboBox
    Friend WithEvents GetSecondTabPage As System.Windows.Forms.TabPage
    Friend WithEvents GetNotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetDetailsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents GetMonthRadio As System.Windows.Forms.RadioButton
    Friend WithEvents GetQuarterRadio As System.Windows.Forms.RadioButton
    Friend WithEvents GetReportGroup As System.Windows.Forms.GroupBox
    Friend WithEvents GetApplyButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents HelpInfoButton As System.Windows.Forms.Button
    Friend WithEvents GetLanguageCombo As System.Windows.Forms.ComboBox
    Friend WithEvents GetStatusLabel As System.Windows.Forms.Label
    Friend WithEvents GetItemsAdapter As FixedPhrase1TableAdapter
    Friend WithEvents GetCategoriesAdapter As TableAdapterManager
    Friend WithEvents RegionsAdapter As FixedPhrase2TableAdapter
    Friend WithEvents StatusAdapter As FixedPhrase3TableAdapter
    Friend WithEvents GetSortAdapter As FixedPhrase4TableAdapter
    Friend WithEvents GetPageSizeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents GetPrevButton As System.Windows.Forms.Button
    Friend WithEvents GetExportRadio As System.Windows.Forms.RadioButton
    Friend WithEvents GetNextButton As System.Windows.Forms.Button
    Friend WithEvents ListRadio As System.Windows.Forms.RadioButton
    Friend WithEvents GetPrintButton As System.Windows.Forms.Button
    Friend WithEvents GetExportCombo As System.Windows.Forms.ComboBox
    Friend WithEvents DetailRadio As System.Windows.Forms.RadioButton
    Friend WithEvents GetViewCombo As System.Windows.Forms.ComboBox
    Friend WithEvents GetSummaryRadio As System.Windows.Forms.RadioButton
    Friend WithEvents GetYearCombo As System.Windows.Forms.ComboBox
    Friend WithEvents PendingLabel As System.Windows.Forms.Label

    Friend WithEvents MainGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DoubleClickLabel01 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel02 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel03 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel04 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel05 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel06 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel07 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel08 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel09 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel10 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel11 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel12 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel13 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel14 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel15 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel16 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel17 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel18 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel19 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel20 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel21 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel22 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel23 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel24 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel25 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel26 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel27 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel28 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel29 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel30 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel31 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel32 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel33 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel34 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel35 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel36 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel37 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel38 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel39 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel40 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel41 As System.Windows.Forms.Label

    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents groupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents radioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents radioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents tabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents textBox57 As System.Windows.Forms.TextBox
    Friend WithEvents groupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents comboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents radioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents comboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents radioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents comboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents button8 As System.Windows.Forms.Button
    Friend WithEvents radioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents button7 As System.Windows.Forms.Button
    Friend WithEvents radioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents button6 As System.Windows.Forms.Button
    Friend WithEvents comboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents tabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents label124 As System.Windows.Forms.Label
    Friend WithEvents dataSet As GarvetecDatasDataSet
    Friend WithEvents fixedPhrase1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents fixedPhrase1Adapter As FixedPhrase1TableAdapter
    Friend WithEvents tableAdapterManager As TableAdapterManager
    Friend WithEvents fixedPhrase2Adapter As FixedPhrase2TableAdapter
    Friend WithEvents fixedPhrase2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents fixedPhrase3Adapter As FixedPhrase3TableAdapter
    Friend WithEvents fixedPhrase3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents fixedPhrase4Adapter As FixedPhrase4TableAdapter
    Friend WithEvents fixedPhrase4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents label7 As System.Windows.Forms.Label
    Friend WithEvents comboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents button3 As System.Windows.Forms.Button
    Friend WithEvents radioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents button2 As System.Windows.Forms.Button
    Friend WithEvents radioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents button1 As System.Windows.Forms.Button
    Friend WithEvents comboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents radioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents comboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents radioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents comboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents textBox1 As System.Windows.Forms.TextBox
    Friend WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents radioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents radioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents button4 As System.Windows.Forms.Button
    Friend WithEvents button5 As System.Windows.Forms.Button
    Friend WithEvents button9 As System.Windows.Forms.Button
    Friend WithEvents comboBox12 As System.Windows.Forms.ComboBox
End Class
