Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideImagesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReloadMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LogMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents RunButton2 As System.Windows.Forms.Button
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton3 As System.Windows.Forms.Button
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents SettingsTab As System.Windows.Forms.TabPage
    Friend WithEvents ResultsTab As System.Windows.Forms.TabPage
    Friend WithEvents LogTab As System.Windows.Forms.TabPage
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ServerCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ModeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents StatusLabel3 As System.Windows.Forms.Label
    Friend WithEvents AutoRefreshCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents TimerLabel As System.Windows.Forms.Label
    Friend WithEvents PriceBox As System.Windows.Forms.TextBox
    Friend WithEvents MinPriceBox As System.Windows.Forms.TextBox
    Friend WithEvents MinPriceLabel As System.Windows.Forms.Label
    Friend WithEvents MaxPriceLabel As System.Windows.Forms.Label
    Friend WithEvents MaxPriceBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemCountLabel As System.Windows.Forms.Label
    Friend WithEvents ItemIdBox As System.Windows.Forms.TextBox
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents ResultLabel As System.Windows.Forms.Label
    Friend WithEvents InfoBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents WebTab As System.Windows.Forms.TabPage
    Friend WithEvents RegionSelector As System.Windows.Forms.ComboBox
    Friend WithEvents ScheduleCheck As System.Windows.Forms.CheckBox
    Friend WithEvents InsuredBox As System.Windows.Forms.TextBox
    Friend WithEvents EntryField05 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField07 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField09 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField10 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField11 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField12 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField13 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField14 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField15 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField16 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField17 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField18 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField19 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField20 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField21 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField22 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField36 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField37 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField38 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField41 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField42 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField43 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField44 As System.Windows.Forms.TextBox
    Friend WithEvents EntryField45 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox01 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox02 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox03 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox04 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox05 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox06 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox07 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox08 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox09 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox10 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox11 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox12 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox13 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox14 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox185 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents ContactNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BirthTimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StopCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents s_NmTenpo As System.Windows.Forms.TextBox

    Friend WithEvents Label01 As System.Windows.Forms.Label
    Friend WithEvents Label02 As System.Windows.Forms.Label
    Friend WithEvents Label03 As System.Windows.Forms.Label
    Friend WithEvents Label04 As System.Windows.Forms.Label
    Friend WithEvents Label05 As System.Windows.Forms.Label
    Friend WithEvents Label06 As System.Windows.Forms.Label
    Friend WithEvents Label07 As System.Windows.Forms.Label
    Friend WithEvents Label08 As System.Windows.Forms.Label
    Friend WithEvents Label09 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox01 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox02 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox03 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox04 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button01 As System.Windows.Forms.Button
    Friend WithEvents Panel01 As System.Windows.Forms.Panel
    Friend WithEvents Button02 As System.Windows.Forms.Button
    Friend WithEvents Button03 As System.Windows.Forms.Button
    Friend WithEvents Button04 As System.Windows.Forms.Button
    Friend WithEvents TextBox05 As System.Windows.Forms.TextBox
    Friend WithEvents Button05 As System.Windows.Forms.Button
    Friend WithEvents Button06 As System.Windows.Forms.Button
    Friend WithEvents Button07 As System.Windows.Forms.Button
    Friend WithEvents Button08 As System.Windows.Forms.Button
    Friend WithEvents Button09 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents TextBox06 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Panel02 As System.Windows.Forms.Panel
    Friend WithEvents Panel03 As System.Windows.Forms.Panel
    Friend WithEvents Panel04 As System.Windows.Forms.Panel
    Friend WithEvents TextBox07 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox01 As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox01 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Button15 As System.Windows.Forms.Button

    Friend WithEvents PrimaryButton As System.Windows.Forms.Button
    Friend WithEvents ItemsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents GarvetecDatas As ZalvaZo.GarvetecDatasDataSet
    Friend WithEvents GridBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Lookup As ZalvaZo.OleDbTableAdapter3
    Friend WithEvents SearchFilter As ZalvaZo.TableAdapterManager
    Friend WithEvents DateMask As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Profile As ZalvaZo.Dgv1TableAdapter
    Friend WithEvents ResultsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HistoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Config As AppConfig
    Friend WithEvents RecordsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Options As ZalvaZo.UserInfoTableAdapter
    Friend WithEvents ListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cache As ZalvaZo.UserSetC3TableAdapter
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents SearchBox3 As System.Windows.Forms.TextBox
    Friend WithEvents NameBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesBox As System.Windows.Forms.TextBox
    Friend WithEvents ContactsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Reports As ZalvaZo.UserSetC1TableAdapter
    Friend WithEvents ReportsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserSetC2TableAdapter As ZalvaZo.UserSetC2TableAdapter
    Friend WithEvents RulesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Preferences As RecordTableAdapter2
    Friend WithEvents PreferencesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Statistics As ZalvaZo.UserItemSetTableAdapter
    Friend WithEvents RefreshButton2 As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents SummaryGrid As System.Windows.Forms.DataGridView
    Friend WithEvents FilterPanel As System.Windows.Forms.Panel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents PhoneMask As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ZipMask As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ActiveOption As System.Windows.Forms.RadioButton
    Friend WithEvents InactiveOption As System.Windows.Forms.RadioButton
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents QueryBox As System.Windows.Forms.TextBox
    Friend WithEvents CloseButton2 As System.Windows.Forms.Button
    Friend WithEvents ButtonPanel2 As System.Windows.Forms.Panel
    Friend WithEvents HelpButton As System.Windows.Forms.Button

    Friend WithEvents ClickButton01 As System.Windows.Forms.Button
    Friend WithEvents ClickButton02 As System.Windows.Forms.Button
    Friend WithEvents ClickButton03 As System.Windows.Forms.Button
    Friend WithEvents ClickButton04 As System.Windows.Forms.Button
    Friend WithEvents ClickButton05 As System.Windows.Forms.Button
    Friend WithEvents ClickButton06 As System.Windows.Forms.Button
    Friend WithEvents DataSource01 As System.Windows.Forms.BindingSource
    Friend WithEvents RecordSet01 As ZalvaZo.UserSetC4TableAdapter
    Friend WithEvents DataSource02 As System.Windows.Forms.BindingSource
    Friend WithEvents Grid2TableAdapter As RecordSet02
    Friend WithEvents MouseButton01 As System.Windows.Forms.Button
    Friend WithEvents MouseButton02 As System.Windows.Forms.Button
    Friend WithEvents ContextMenu01 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuItem01 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataSource03 As System.Windows.Forms.BindingSource
    Friend WithEvents CompletedNaviCTableAdapter As GarvetecDatasTableAdapter23
    Friend WithEvents DataSource04 As System.Windows.Forms.BindingSource
    Friend WithEvents CompletedNaviDTableAdapter As GarvetecDatasTableAdapter
    Friend WithEvents DataSource05 As System.Windows.Forms.BindingSource
    Friend WithEvents CompletedNaviMTableAdapter As GarvetecDatasTableAdapter4
    Friend WithEvents DataSource06 As System.Windows.Forms.BindingSource
    Friend WithEvents TradeNaviCTableAdapter As ZalvaZo.TradeNavCTableAdapter
    Friend WithEvents DataSource07 As System.Windows.Forms.BindingSource
    Friend WithEvents TradeNaviDTableAdapter As ZalvaZo.TradeNavDTableAdapter
    Friend WithEvents DataSource08 As System.Windows.Forms.BindingSource
    Friend WithEvents TradeNaviMTableAdapter As ZalvaZo.GarvetecDatasTableAdapter15
    Friend WithEvents ImagePanel As System.Windows.Forms.Panel
    Friend WithEvents PictureBox01 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem02 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenu02 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuItem03 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem04 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem05 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem06 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataSource09 As System.Windows.Forms.BindingSource
    Friend WithEvents BoardTableAdapter As ZalvaZo.GarvetecDatasTableAdapter9
    Friend WithEvents DataSource10 As System.Windows.Forms.BindingSource
    Friend WithEvents Template1TableAdapter As ZalvaZo.FixedPhrase1TableAdapter
    Friend WithEvents DataSource11 As System.Windows.Forms.BindingSource
    Friend WithEvents Template2TableAdapter As ZalvaZo.FixedPhrase2TableAdapter
    Friend WithEvents DataSource12 As System.Windows.Forms.BindingSource
    Friend WithEvents Template3TableAdapter As ZalvaZo.FixedPhrase3TableAdapter
    Friend WithEvents DataSource13 As System.Windows.Forms.BindingSource
    Friend WithEvents Template4TableAdapter As ZalvaZo.FixedPhrase4TableAdapter
    Friend WithEvents ComboBox01 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox02 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox03 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox04 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox05 As System.Windows.Forms.ComboBox
    Friend WithEvents DataSource14 As System.Windows.Forms.BindingSource
    Friend WithEvents ShippingOptionTableAdapter As ZalvaZo.ShippingOptionTableAdapter
    Friend WithEvents ContextMenu03 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DataSource15 As System.Windows.Forms.BindingSource
    Friend WithEvents OptionTableAdapter As ZalvaZo.OptionTableAdapter
    Friend WithEvents DatePicker01 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox06 As System.Windows.Forms.ComboBox

    Friend WithEvents SelectionCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SourceBinding As System.Windows.Forms.BindingSource
    Friend WithEvents PrimaryModel As ZalvaZo.TimeSpecTableAdapter
    Friend WithEvents EnableCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ConfirmCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ShowCheck As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SaveButton2 As System.Windows.Forms.Button
    Friend WithEvents AutoCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DragButton As System.Windows.Forms.Button
    Friend WithEvents ResultBinding As System.Windows.Forms.BindingSource
    Friend WithEvents SecondaryModel As ZalvaZo.ReviewTextTableAdapter
    Friend WithEvents RowMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FilterBinding As System.Windows.Forms.BindingSource
    Friend WithEvents ThirdModel As ZalvaZo.OtherSettingsTableAdapter
    Friend WithEvents ExportBinding As System.Windows.Forms.BindingSource
    Friend WithEvents FourthModel As ZalvaZo.GarvetecDatasTableAdapter3
    Friend WithEvents GridMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents LoadProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents ResultGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ToolPanel As System.Windows.Forms.Panel
    Friend WithEvents OpenButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents ApplyButton2 As System.Windows.Forms.Button
    Friend WithEvents ModeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend WithEvents AltModeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents StopButton2 As System.Windows.Forms.Button
    Friend WithEvents SearchBox2 As System.Windows.Forms.TextBox
    Friend WithEvents LookupBinding As System.Windows.Forms.BindingSource
    Friend WithEvents FifthModel As FifthRecord
    Friend WithEvents ListBinding As System.Windows.Forms.BindingSource
    Friend WithEvents SixthModel As ZalvaZo.GarvetecDatasTableAdapter12
    Private WithEvents ItemList As System.Windows.Forms.ListView
    Friend WithEvents NameColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents SizeColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents DateColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents IconList As System.Windows.Forms.ImageList
    Friend WithEvents RefreshButton As System.Windows.Forms.Button
    Friend WithEvents TrayMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ActionItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RenameItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HistoryBinding As System.Windows.Forms.BindingSource
    Friend WithEvents SeventhModel As ZalvaZo.AccountRegistrationTableAdapter
    Friend WithEvents StatusBinding As System.Windows.Forms.BindingSource
    Friend WithEvents LogBinding As System.Windows.Forms.BindingSource

    Friend WithEvents PrintLabelTableAdapter As PrintLabelTableAdapter
    Friend WithEvents SaveSettingsButton As System.Windows.Forms.Button
    Friend WithEvents MainMenuItem01 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainMenuItem02 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainMenuItem03 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainMenuItem04 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainMenuItem05 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Browser As System.Windows.Forms.WebBrowser
    Friend WithEvents OptionCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GridTextColumn01 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn02 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn03 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn05 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn06 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn07 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn08 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn09 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondaryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GridTextColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridImageColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents GridTextColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents TextColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TextColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents GetColumnSlot02 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot03 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot05 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot06 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot07 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot08 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot09 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetColumnSlot52 As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents ColumnSlot01 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot02 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot03 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot05 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot06 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot07 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot08 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot09 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot52 As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents EedColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EeeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EefColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EegColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EehColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EeiColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EejColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EekColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EelColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EemColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EenColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EeoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EepColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EeqColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents EerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EesColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EetColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EeuColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EevColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EewColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EeyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EezColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfbColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfcColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EffColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfgColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfhColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfiColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfjColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfkColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EflColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfmColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfnColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfpColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfqColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfrColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EftColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfuColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfvColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfwColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfzColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EgaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EgbColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EgcColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents GridColumn01 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn022 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn032 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn05 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn06 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn07 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn082 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn09 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn112 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn142 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn222 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn242 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn262 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn382 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn402 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn422 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn432 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn452 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn462 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn492 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn502 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn512 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents ExhibitedColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HtmlFileColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' These fields are WithEvents, so any Handles clause naming one attaches when a control is
    ''' assigned to the field and detaches when it is replaced or set to Nothing. Renaming a field
    ''' breaks every Handles clause that names it.
    ''' </summary>
    Friend WithEvents SetTextColumn01 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn02 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn03 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn05 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn06 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn07 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn08 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn09 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetTextColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Handlers tied to this item through Handles follow whatever instance the field holds, so
    ''' swapping the item at run time moves its handlers with it.
    ''' </summary>
    Friend WithEvents SetMenuItem43 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetCheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents SetTabPage45 As System.Windows.Forms.TabPage
    Friend WithEvents SetTextColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This column holds images rather than text, so code that reads every grid column's cell
    ''' values as strings must skip it.
    ''' </summary>
    Friend WithEvents SetImageColumn49 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents SetTextColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn012 As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "   Declaration"

    Friend WithEvents GridColumn02 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn03 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn062 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn072 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn08 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn092 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn162 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn202 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn212 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn252 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn282 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn292 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn302 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn312 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn332 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn342 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn362 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn372 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn412 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn442 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn522 As System.Windows.Forms.DataGridViewTextBoxColumn
#End Region

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.MainTabs = New System.Windows.Forms.TabControl()
        Me.ResultsTab = New System.Windows.Forms.TabPage()
        Me.ItemsGrid = New System.Windows.Forms.DataGridView()
        Me.NavigationPanel = New System.Windows.Forms.Panel()
        Me.ItemList = New System.Windows.Forms.ListView()
        Me.RefreshButton = New System.Windows.Forms.Button()
        Me.Browser = New System.Windows.Forms.WebBrowser()
        Me.Panel02 = New System.Windows.Forms.Panel()
        Me.OptionsGroup = New System.Windows.Forms.GroupBox()
        Me.SearchBox3 = New System.Windows.Forms.TextBox()
        Me.NameBox = New System.Windows.Forms.TextBox()
        Me.EmailBox = New System.Windows.Forms.TextBox()
        Me.PhoneBox = New System.Windows.Forms.TextBox()
        Me.AddressBox = New System.Windows.Forms.TextBox()
        Me.NotesBox = New System.Windows.Forms.TextBox()
        Me.TextBox02 = New System.Windows.Forms.TextBox()
        Me.TextBox03 = New System.Windows.Forms.TextBox()
        Me.TextBox04 = New System.Windows.Forms.TextBox()
        Me.TextBox06 = New System.Windows.Forms.TextBox()
        Me.TextBox07 = New System.Windows.Forms.TextBox()
        Me.DateMask = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox01 = New System.Windows.Forms.MaskedTextBox()
        Me.Label01 = New System.Windows.Forms.Label()
        Me.Label02 = New System.Windows.Forms.Label()
        Me.MaxPriceBox = New System.Windows.Forms.TextBox()
        Me.ItemIdBox = New System.Windows.Forms.TextBox()
        Me.MinPriceBox = New System.Windows.Forms.TextBox()
        Me.ModeCombo = New System.Windows.Forms.ComboBox()
        Me.ServerCombo = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox01 = New System.Windows.Forms.ComboBox()
        Me.ComboBox02 = New System.Windows.Forms.ComboBox()
        Me.ComboBox03 = New System.Windows.Forms.ComboBox()
        Me.ComboBox04 = New System.Windows.Forms.ComboBox()
        Me.ComboBox05 = New System.Windows.Forms.ComboBox()
        Me.ComboBox06 = New System.Windows.Forms.ComboBox()
        Me.DatePicker01 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox185 = New System.Windows.Forms.TextBox()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.InsuredBox = New System.Windows.Forms.TextBox()
        Me.EntryField05 = New System.Windows.Forms.TextBox()
        Me.EntryField07 = New System.Windows.Forms.TextBox()
        Me.EntryField09 = New System.Windows.Forms.TextBox()
        Me.EntryField10 = New System.Windows.Forms.TextBox()
        Me.EntryField11 = New System.Windows.Forms.TextBox()
        Me.EntryField12 = New System.Windows.Forms.TextBox()
        Me.EntryField13 = New System.Windows.Forms.TextBox()
        Me.EntryField14 = New System.Windows.Forms.TextBox()
        Me.EntryField15 = New System.Windows.Forms.TextBox()
        Me.EntryField16 = New System.Windows.Forms.TextBox()
        Me.EntryField17 = New System.Windows.Forms.TextBox()
        Me.EntryField18 = New System.Windows.Forms.TextBox()
        Me.EntryField19 = New System.Windows.Forms.TextBox()
        Me.EntryField20 = New System.Windows.Forms.TextBox()
        Me.EntryField21 = New System.Windows.Forms.TextBox()
        Me.EntryField22 = New System.Windows.Forms.TextBox()
        Me.EntryField36 = New System.Windows.Forms.TextBox()
        Me.EntryField37 = New System.Windows.Forms.TextBox()
        Me.EntryField38 = New System.Windows.Forms.TextBox()
        Me.EntryField41 = New System.Windows.Forms.TextBox()
        Me.EntryField42 = New System.Windows.Forms.TextBox()
        Me.EntryField43 = New System.Windows.Forms.TextBox()
        Me.EntryField44 = New System.Windows.Forms.TextBox()
        Me.EntryField45 = New System.Windows.Forms.TextBox()
        Me.FieldBox01 = New System.Windows.Forms.TextBox()
        Me.FieldBox02 = New System.Windows.Forms.TextBox()
        Me.FieldBox03 = New System.Windows.Forms.TextBox()
        Me.FieldBox04 = New System.Windows.Forms.TextBox()
        Me.FieldBox05 = New System.Windows.Forms.TextBox()
        Me.FieldBox06 = New System.Windows.Forms.TextBox()
        Me.FieldBox07 = New System.Windows.Forms.TextBox()
        Me.FieldBox08 = New System.Windows.Forms.TextBox()
        Me.FieldBox09 = New System.Windows.Forms.TextBox()
        Me.FieldBox10 = New System.Windows.Forms.TextBox()
        Me.FieldBox11 = New System.Windows.Forms.TextBox()
        Me.FieldBox12 = New System.Windows.Forms.TextBox()
        Me.FieldBox13 = New System.Windows.Forms.TextBox()
        Me.FieldBox14 = New System.Windows.Forms.TextBox()
        Me.FieldBox15 = New System.Windows.Forms.TextBox()
        Me.ContactNameTextBox = New System.Windows.Forms.TextBox()
        Me.BirthTimeTextBox = New System.Windows.Forms.TextBox()
        Me.StopCheckBox = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.s_NmTenpo = New System.Windows.Forms.TextBox()
        Me.RegionSelector = New System.Windows.Forms.ComboBox()
        Me.StatusLabel3 = New System.Windows.Forms.Label()
        Me.SearchButton = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.RefreshButton2 = New System.Windows.Forms.Button()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.ShowCheck = New System.Windows.Forms.CheckBox()
        Me.ConfirmCheck = New System.Windows.Forms.CheckBox()
        Me.AutoCheck = New System.Windows.Forms.CheckBox()
        Me.ScheduleCheck = New System.Windows.Forms.CheckBox()
        Me.AutoRefreshCheck = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SearchTextBox = New System.Windows.Forms.TextBox()
        Me.SecondaryTextBox = New System.Windows.Forms.TextBox()
        Me.Panel01 = New System.Windows.Forms.Panel()
        Me.Button01 = New System.Windows.Forms.Button()
        Me.Button02 = New System.Windows.Forms.Button()
        Me.Button03 = New System.Windows.Forms.Button()
        Me.Button04 = New System.Windows.Forms.Button()
        Me.Button05 = New System.Windows.Forms.Button()
        Me.Button06 = New System.Windows.Forms.Button()
        Me.Button07 = New System.Windows.Forms.Button()
        Me.Button08 = New System.Windows.Forms.Button()
        Me.Button09 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.MouseButton01 = New System.Windows.Forms.Button()
        Me.MouseButton02 = New System.Windows.Forms.Button()
        Me.SaveButton2 = New System.Windows.Forms.Button()
        Me.SaveSettingsButton = New System.Windows.Forms.Button()
        Me.TextBox05 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.FilterPanel = New System.Windows.Forms.Panel()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.PhoneMask = New System.Windows.Forms.MaskedTextBox()
        Me.ZipMask = New System.Windows.Forms.MaskedTextBox()
        Me.ActiveOption = New System.Windows.Forms.RadioButton()
        Me.InactiveOption = New System.Windows.Forms.RadioButton()
        Me.ExportButton = New System.Windows.Forms.Button()
        Me.QueryBox = New System.Windows.Forms.TextBox()
        Me.CloseButton2 = New System.Windows.Forms.Button()
        Me.ClickButton01 = New System.Windows.Forms.Button()
        Me.GetClickButton02 = New System.Windows.Forms.Button()
        Me.ClickButton03 = New System.Windows.Forms.Button()
        Me.ClickButton04 = New System.Windows.Forms.Button()
        Me.ClickButton05 = New System.Windows.Forms.Button()
        Me.OptionCheckBox = New System.Windows.Forms.CheckBox()
        Me.WebTab = New System.Windows.Forms.TabPage()
        Me.ResultGrid = New System.Windows.Forms.DataGridView()
        Me.ToolPanel = New System.Windows.Forms.Panel()
        Me.LoadProgress = New System.Windows.Forms.ProgressBar()
        Me.OpenButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.ResetButton = New System.Windows.Forms.Button()
        Me.ApplyButton2 = New System.Windows.Forms.Button()
        Me.ModeRadio = New System.Windows.Forms.RadioButton()
        Me.RunButton = New System.Windows.Forms.Button()
        Me.AltModeRadio = New System.Windows.Forms.RadioButton()
        Me.StopButton2 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.SearchBox2 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.SettingsTab = New System.Windows.Forms.TabPage()
        Me.ResultViewer = New System.Windows.Forms.WebBrowser()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.PageViewer = New System.Windows.Forms.WebBrowser()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.MainMenu = New System.Windows.Forms.MenuStrip()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.日付DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.時間DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.商品名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.落札者IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.氏名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USER1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USER2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USER3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USER4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USER5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USER6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USER7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USER8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USER9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.商品IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入札件数DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.開始価格DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.終了価格DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.個数DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.商品の状態DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.返品の可否DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.アクセス数DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ウォッチ数DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.重さDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.辺の合計DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.配送方法DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ふりがなDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.郵便番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.住所DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.電話番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.備考DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.メモDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入金金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.消費税DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.送料DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.宅配業者DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.荷札番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.日付指定DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.時間指定DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.支払方法DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.自社請求DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MyData1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MyData2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MyData3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MyData4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MyData5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MyData6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.はこBOONDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.評価URLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.評価しないDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.評価済DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手数料DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WebURLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxChkDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.aIDandyID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入札URL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateTimeCHK = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.こわれものDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.着払いDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.代引きDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保冷DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.冷凍DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.日付DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.時間DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.商品名DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.落札者IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.氏名DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USER1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USER2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USER3DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USER4DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USER5DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USER6DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USER7DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USER8DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USER9DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.商品IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入札件数DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.開始価格DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.終了価格DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.個数DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.商品の状態DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.返品の可否DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.アクセス数DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ウォッチ数DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.重さDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.辺の合計DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.配送方法DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ふりがなDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.郵便番号DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.住所DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.電話番号DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmailDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.備考DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.メモDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入金金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.消費税DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.送料DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.宅配業者DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.荷札番号DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.日付指定DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.時間指定DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.支払方法DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.自社請求DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MyData1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MyData2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MyData3DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MyData4DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MyData5DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MyData6DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.はこBOONDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.評価URLDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.評価しないDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.評価済DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手数料DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WebURLDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxChkDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AIDandyIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入札URLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.こわれものDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.着払いDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.代引きDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保冷DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.冷凍DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.ContextMenu02 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.ContextMenu03 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.RowMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.GridMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.TrayMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.ツールToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.リストで画像表示ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヤフーログイン = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヤフーログアウトToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.銀行ログインToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.デバックToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.基本設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.送料自動入力表作成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ウィンドウサイズ初期化ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlainViewMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.取引中ナビデーター全消去ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.取引完了ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.取引中リスト全消去ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.取引完了リスト全消去ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.指定中DATAナビ初期化するToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem01 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem02 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem03 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem04 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem05 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem06 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActionItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RenameItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GarvetecDatas = New ZalvaZo.GarvetecDatasDataSet()
        Me.GridBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.RulesBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.LookupBinding = New System.Windows.Forms.BindingSource(Me._components)
        Me.DetailBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.HistoryBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.GetDataSource01 = New System.Windows.Forms.BindingSource(Me._components)
        Me.GetDataSource02 = New System.Windows.Forms.BindingSource(Me._components)
        Me.GetDataSource03 = New System.Windows.Forms.BindingSource(Me._components)
        Me.GetDataSource04 = New System.Windows.Forms.BindingSource(Me._components)
        Me.GetDataSource05 = New System.Windows.Forms.BindingSource(Me._components)
        Me.GetDataSource06 = New System.Windows.Forms.BindingSource(Me._components)
        Me.GetDataSource07 = New System.Windows.Forms.BindingSource(Me._components)
        Me.GetDataSource08 = New System.Windows.Forms.BindingSource(Me._components)
        Me.DataSource10 = New System.Windows.Forms.BindingSource(Me._components)
        Me.DataSource11 = New System.Windows.Forms.BindingSource(Me._components)
        Me.DataSource12 = New System.Windows.Forms.BindingSource(Me._components)
        Me.DataSource13 = New System.Windows.Forms.BindingSource(Me._components)
        Me.DataSource14 = New System.Windows.Forms.BindingSource(Me._components)
        Me.Lookup = New ZalvaZo.OleDbTableAdapter3()
        Me.Preferences = New RecordTableAdapter2()
        Me.FifthModel = New FifthRecord()
        Me.Profile = New ZalvaZo.Dgv1TableAdapter()
        Me.Config = New AppConfig()
        Me.Options = New ZalvaZo.UserInfoTableAdapter()
        Me.Cache = New ZalvaZo.UserSetC3TableAdapter()
        Me.Reports = New ZalvaZo.UserSetC1TableAdapter()
        Me.UserSetC2TableAdapter = New ZalvaZo.UserSetC2TableAdapter()
        Me.Statistics = New ZalvaZo.UserItemSetTableAdapter()
        Me.GetRecordSet01 = New ZalvaZo.UserSetC4TableAdapter()
        Me.GetRecordSet02 = New RecordSet02()
        Me.GetRecordSet03 = New GarvetecDatasTableAdapter23()
        Me.GetRecordSet04 = New GarvetecDatasTableAdapter()
        Me.GetRecordSet05 = New GarvetecDatasTableAdapter4()
        Me.GetRecordSet06 = New ZalvaZo.TradeNavCTableAdapter()
        Me.GetRecordSet07 = New ZalvaZo.TradeNavDTableAdapter()
        Me.GetRecordSet08 = New GarvetecDatasTableAdapter15()
        Me.BoardTableAdapter = New ZalvaZo.GarvetecDatasTableAdapter9()
        Me.Template1TableAdapter = New ZalvaZo.FixedPhrase1TableAdapter()
        Me.Template2TableAdapter = New ZalvaZo.FixedPhrase2TableAdapter()
        Me.Template3TableAdapter = New ZalvaZo.FixedPhrase3TableAdapter()
        Me.Template4TableAdapter = New ZalvaZo.FixedPhrase4TableAdapter()
        Me.ShippingOptionTableAdapter = New ZalvaZo.ShippingOptionTableAdapter()
        Me.OptionTableAdapter = New ZalvaZo.OptionTableAdapter()
        Me.PrimaryModel = New ZalvaZo.TimeSpecTableAdapter()
        Me.SecondaryModel = New ZalvaZo.ReviewTextTableAdapter()
        Me.ThirdModel = New ZalvaZo.OtherSettingsTableAdapter()
        Me.FourthModel = New ZalvaZo.GarvetecDatasTableAdapter3()
        Me.SixthModel = New ZalvaZo.GarvetecDatasTableAdapter12()
        Me.SeventhModel = New ZalvaZo.AccountRegistrationTableAdapter()
        Me.PrintLabelTableAdapter = New PrintLabelTableAdapter()
        Me.MainMenu.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenu02.SuspendLayout()
        Me.ContextMenu03.SuspendLayout()
        Me.RowMenu.SuspendLayout()
        Me.GridMenu.SuspendLayout()
        Me.TrayMenu.SuspendLayout()
        Me.MainTabs.SuspendLayout()
        Me.ResultsTab.SuspendLayout()
        Me.Panel01.SuspendLayout()
        Me.NavigationPanel.SuspendLayout()
        Me.Panel02.SuspendLayout()
        Me.OptionsGroup.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.FilterPanel.SuspendLayout()
        Me.WebTab.SuspendLayout()
        Me.ToolPanel.SuspendLayout()
        Me.SettingsTab.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.GarvetecDatas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RulesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookupBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetDataSource01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetDataSource02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetDataSource03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetDataSource04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetDataSource05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetDataSource06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetDataSource07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetDataSource08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSource10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSource11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSource12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSource13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSource14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu
        '
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ツールToolStripMenuItem, Me.リストで画像表示ToolStripMenuItem, Me.ヤフーログイン, Me.ヤフーログアウトToolStripMenuItem, Me.銀行ログインToolStripMenuItem, Me.デバックToolStripMenuItem, Me.ExitMenuItem})
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Size = New System.Drawing.Size(1150, 24)
        '
        'ツールToolStripMenuItem
        '
        Me.ツールToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.基本設定ToolStripMenuItem, Me.送料自動入力表作成ToolStripMenuItem, Me.ウィンドウサイズ初期化ToolStripMenuItem})
        Me.ツールToolStripMenuItem.Name = "ツールToolStripMenuItem"
        Me.ツールToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.ツールToolStripMenuItem.Text = "ツール"
        '
        'リストで画像表示ToolStripMenuItem
        '
        Me.リストで画像表示ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpMenuItem, Me.PlainViewMenuItem})
        Me.リストで画像表示ToolStripMenuItem.Name = "リストで画像表示ToolStripMenuItem"
        Me.リストで画像表示ToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.リストで画像表示ToolStripMenuItem.Text = "リストで画像表示"
        '
        'ヤフーログイン
        '
        Me.ヤフーログイン.Name = "ヤフーログイン"
        Me.ヤフーログイン.Size = New System.Drawing.Size(120, 22)
        Me.ヤフーログイン.Text = "ヤフーログイン"
        '
        'ヤフーログアウトToolStripMenuItem
        '
        Me.ヤフーログアウトToolStripMenuItem.Name = "ヤフーログアウトToolStripMenuItem"
        Me.ヤフーログアウトToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.ヤフーログアウトToolStripMenuItem.Text = "ヤフーログアウト"
        '
        '銀行ログインToolStripMenuItem
        '
        Me.銀行ログインToolStripMenuItem.Name = "銀行ログインToolStripMenuItem"
        Me.銀行ログインToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.銀行ログインToolStripMenuItem.Text = "銀行ログイン"
        '
        'デバックToolStripMenuItem
        '
        Me.デバックToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.取引中ナビデーター全消去ToolStripMenuItem, Me.取引完了ToolStripMenuItem, Me.取引中リスト全消去ToolStripMenuItem, Me.取引完了リスト全消去ToolStripMenuItem, Me.指定中DATAナビ初期化するToolStripMenuItem})
        Me.デバックToolStripMenuItem.Name = "デバックToolStripMenuItem"
        Me.デバックToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.デバックToolStripMenuItem.Text = "デバック"
        '
        'ExitMenuItem
        '
        Me.ExitMenuItem.Name = "ExitMenuItem"
        Me.ExitMenuItem.Size = New System.Drawing.Size(120, 22)
        '
        '基本設定ToolStripMenuItem
        '
        Me.基本設定ToolStripMenuItem.Name = "基本設定ToolStripMenuItem"
        Me.基本設定ToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.基本設定ToolStripMenuItem.Text = "基本設定"
        '
        '送料自動入力表作成ToolStripMenuItem
        '
        Me.送料自動入力表作成ToolStripMenuItem.Name = "送料自動入力表作成ToolStripMenuItem"
        Me.送料自動入力表作成ToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.送料自動入力表作成ToolStripMenuItem.Text = "送料自動入力表作成"
        '
        'ウィンドウサイズ初期化ToolStripMenuItem
        '
        Me.ウィンドウサイズ初期化ToolStripMenuItem.Name = "ウィンドウサイズ初期化ToolStripMenuItem"
        Me.ウィンドウサイズ初期化ToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.ウィンドウサイズ初期化ToolStripMenuItem.Text = "ウィンドウサイズ初期化"
        '
        'HelpMenuItem
        '
        Me.HelpMenuItem.Name = "HelpMenuItem"
        Me.HelpMenuItem.Size = New System.Drawing.Size(120, 22)
        '
        'PlainViewMenuItem
        '
        Me.PlainViewMenuItem.Name = "PlainViewMenuItem"
        Me.PlainViewMenuItem.Size = New System.Drawing.Size(120, 22)
        '
        '取引中ナビデーター全消去ToolStripMenuItem
        '
        Me.取引中ナビデーター全消去ToolStripMenuItem.Name = "取引中ナビデーター全消去ToolStripMenuItem"
        Me.取引中ナビデーター全消去ToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.取引中ナビデーター全消去ToolStripMenuItem.Text = "取引中ナビデーター全消去"
        '
        '取引完了ToolStripMenuItem
        '
        Me.取引完了ToolStripMenuItem.Name = "取引完了ToolStripMenuItem"
        Me.取引完了ToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.取引完了ToolStripMenuItem.Text = "取引完了"
        '
        '取引中リスト全消去ToolStripMenuItem
        '
        Me.取引中リスト全消去ToolStripMenuItem.Name = "取引中リスト全消去ToolStripMenuItem"
        Me.取引中リスト全消去ToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.取引中リスト全消去ToolStripMenuItem.Text = "取引中リスト全消去"
        '
        '取引完了リスト全消去ToolStripMenuItem
        '
        Me.取引完了リスト全消去ToolStripMenuItem.Name = "取引完了リスト全消去ToolStripMenuItem"
        Me.取引完了リスト全消去ToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.取引完了リスト全消去ToolStripMenuItem.Text = "取引完了リスト全消去"
        '
        '指定中DATAナビ初期化するToolStripMenuItem
        '
        Me.指定中DATAナビ初期化するToolStripMenuItem.Name = "指定中DATAナビ初期化するToolStripMenuItem"
        Me.指定中DATAナビ初期化するToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.指定中DATAナビ初期化するToolStripMenuItem.Text = "指定中DATAナビ初期化する"
        '
        'MenuItem01
        '
        Me.MenuItem01.Name = "MenuItem01"
        Me.MenuItem01.Size = New System.Drawing.Size(120, 22)
        '
        'MenuItem02
        '
        Me.MenuItem02.Name = "MenuItem02"
        Me.MenuItem02.Size = New System.Drawing.Size(120, 22)
        '
        'MenuItem03
        '
        Me.MenuItem03.Name = "MenuItem03"
        Me.MenuItem03.Size = New System.Drawing.Size(120, 22)
        '
        'MenuItem04
        '
        Me.MenuItem04.Name = "MenuItem04"
        Me.MenuItem04.Size = New System.Drawing.Size(120, 22)
        '
        'MenuItem05
        '
        Me.MenuItem05.Name = "MenuItem05"
        Me.MenuItem05.Size = New System.Drawing.Size(120, 22)
        '
        'MenuItem06
        '
        Me.MenuItem06.Name = "MenuItem06"
        Me.MenuItem06.Size = New System.Drawing.Size(120, 22)
        '
        'ActionItem
        '
        Me.ActionItem.Name = "ActionItem"
        Me.ActionItem.Size = New System.Drawing.Size(120, 22)
        '
        'DeleteItem
        '
        Me.DeleteItem.Name = "DeleteItem"
        Me.DeleteItem.Size = New System.Drawing.Size(120, 22)
        '
        'RenameItem
        '
        Me.RenameItem.Name = "RenameItem"
        Me.RenameItem.Size = New System.Drawing.Size(120, 22)
        '
        'CopyItem
        '
        Me.CopyItem.Name = "CopyItem"
        Me.CopyItem.Size = New System.Drawing.Size(120, 22)
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem01})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(120, 26)
        '
        'ContextMenu02
        '
        Me.ContextMenu02.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem02, Me.MenuItem03, Me.MenuItem04, Me.MenuItem05, Me.MenuItem06})
        Me.ContextMenu02.Name = "ContextMenu02"
        Me.ContextMenu02.Size = New System.Drawing.Size(120, 26)
        '
        'ContextMenu03
        '
        Me.ContextMenu03.Name = "ContextMenu03"
        Me.ContextMenu03.Size = New System.Drawing.Size(120, 26)
        '
        'RowMenu
        '
        Me.RowMenu.Name = "RowMenu"
        Me.RowMenu.Size = New System.Drawing.Size(120, 26)
        '
        'GridMenu
        '
        Me.GridMenu.Name = "GridMenu"
        Me.GridMenu.Size = New System.Drawing.Size(120, 26)
        '
        'TrayMenu
        '
        Me.TrayMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActionItem, Me.DeleteItem, Me.RenameItem, Me.CopyItem})
        Me.TrayMenu.Name = "TrayMenu"
        Me.TrayMenu.Size = New System.Drawing.Size(120, 26)
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.ResultsTab)
        Me.MainTabs.Controls.Add(Me.TabPage2)
        Me.MainTabs.Controls.Add(Me.WebTab)
        Me.MainTabs.Controls.Add(Me.SettingsTab)
        Me.MainTabs.Controls.Add(Me.TabPage5)
        Me.MainTabs.Controls.Add(Me.TabPage1)
        Me.MainTabs.Controls.Add(Me.TabPage16)
        Me.MainTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTabs.Name = "MainTabs"
        '
        'ResultsTab
        '
        Me.ResultsTab.Controls.Add(Me.ItemsGrid)
        Me.ResultsTab.Controls.Add(Me.NavigationPanel)
        Me.ResultsTab.Controls.Add(Me.Panel02)
        Me.ResultsTab.Controls.Add(Me.Panel01)
        Me.ResultsTab.Location = New System.Drawing.Point(6, 6)
        Me.ResultsTab.Name = "ResultsTab"
        '
        'ItemsGrid
        '
        Me.ItemsGrid.AllowUserToAddRows = False
        Me.ItemsGrid.AutoGenerateColumns = False
        Me.ItemsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.日付DataGridViewTextBoxColumn, Me.時間DataGridViewTextBoxColumn, Me.Column1, Me.商品名DataGridViewTextBoxColumn, Me.落札者IDDataGridViewTextBoxColumn, Me.氏名DataGridViewTextBoxColumn, Me.USER1DataGridViewTextBoxColumn, Me.USER2DataGridViewTextBoxColumn, Me.USER3DataGridViewTextBoxColumn, Me.USER4DataGridViewTextBoxColumn, Me.USER5DataGridViewTextBoxColumn, Me.USER6DataGridViewTextBoxColumn, Me.USER7DataGridViewTextBoxColumn, Me.USER8DataGridViewTextBoxColumn, Me.USER9DataGridViewTextBoxColumn, Me.商品IDDataGridViewTextBoxColumn, Me.入札件数DataGridViewTextBoxColumn, Me.開始価格DataGridViewTextBoxColumn, Me.終了価格DataGridViewTextBoxColumn, Me.個数DataGridViewTextBoxColumn, Me.商品の状態DataGridViewTextBoxColumn, Me.返品の可否DataGridViewTextBoxColumn, Me.アクセス数DataGridViewTextBoxColumn, Me.ウォッチ数DataGridViewTextBoxColumn, Me.重さDataGridViewTextBoxColumn, Me.辺の合計DataGridViewTextBoxColumn, Me.配送方法DataGridViewTextBoxColumn, Me.ふりがなDataGridViewTextBoxColumn, Me.郵便番号DataGridViewTextBoxColumn, Me.住所DataGridViewTextBoxColumn, Me.電話番号DataGridViewTextBoxColumn, Me.EmailDataGridViewTextBoxColumn, Me.備考DataGridViewTextBoxColumn, Me.メモDataGridViewTextBoxColumn, Me.入金金額DataGridViewTextBoxColumn, Me.消費税DataGridViewTextBoxColumn, Me.送料DataGridViewTextBoxColumn, Me.宅配業者DataGridViewTextBoxColumn, Me.荷札番号DataGridViewTextBoxColumn, Me.日付指定DataGridViewTextBoxColumn, Me.時間指定DataGridViewTextBoxColumn, Me.支払方法DataGridViewTextBoxColumn, Me.自社請求DataGridViewTextBoxColumn, Me.MyData1DataGridViewTextBoxColumn, Me.MyData2DataGridViewTextBoxColumn, Me.MyData3DataGridViewTextBoxColumn, Me.MyData4DataGridViewTextBoxColumn, Me.MyData5DataGridViewTextBoxColumn, Me.MyData6DataGridViewTextBoxColumn, Me.はこBOONDataGridViewTextBoxColumn, Me.評価URLDataGridViewTextBoxColumn, Me.評価しないDataGridViewTextBoxColumn, Me.評価済DataGridViewTextBoxColumn, Me.手数料DataGridViewTextBoxColumn, Me.WebURLDataGridViewTextBoxColumn, Me.TaxChkDataGridViewTextBoxColumn, Me.aIDandyID, Me.入札URL, Me.DateTimeCHK, Me.こわれものDataGridViewTextBoxColumn, Me.着払いDataGridViewTextBoxColumn, Me.代引きDataGridViewTextBoxColumn, Me.保冷DataGridViewTextBoxColumn, Me.冷凍DataGridViewTextBoxColumn})
        Me.ItemsGrid.DataSource = Me.GridBindingSource
        Me.ItemsGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemsGrid.Name = "ItemsGrid"
        '
        'NavigationPanel
        '
        Me.NavigationPanel.Controls.Add(Me.ItemList)
        Me.NavigationPanel.Controls.Add(Me.RefreshButton)
        Me.NavigationPanel.Controls.Add(Me.Browser)
        Me.NavigationPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.NavigationPanel.Name = "NavigationPanel"
        Me.NavigationPanel.Size = New System.Drawing.Size(300, 300)
        '
        'ItemList
        '
        Me.ItemList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemList.Name = "ItemList"
        '
        'RefreshButton
        '
        Me.RefreshButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(300, 60)
        '
        'Browser
        '
        Me.Browser.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Browser.Name = "Browser"
        Me.Browser.Size = New System.Drawing.Size(300, 220)
        '
        'Panel02
        '
        Me.Panel02.Controls.Add(Me.OptionsGroup)
        Me.Panel02.Controls.Add(Me.TextBox02)
        Me.Panel02.Controls.Add(Me.TextBox03)
        Me.Panel02.Controls.Add(Me.TextBox04)
        Me.Panel02.Controls.Add(Me.TextBox06)
        Me.Panel02.Controls.Add(Me.TextBox07)
        Me.Panel02.Controls.Add(Me.DateMask)
        Me.Panel02.Controls.Add(Me.MaskedTextBox01)
        Me.Panel02.Controls.Add(Me.Label01)
        Me.Panel02.Controls.Add(Me.Label02)
        Me.Panel02.Controls.Add(Me.MaxPriceBox)
        Me.Panel02.Controls.Add(Me.ItemIdBox)
        Me.Panel02.Controls.Add(Me.MinPriceBox)
        Me.Panel02.Controls.Add(Me.ModeCombo)
        Me.Panel02.Controls.Add(Me.ServerCombo)
        Me.Panel02.Controls.Add(Me.ComboBox1)
        Me.Panel02.Controls.Add(Me.ComboBox01)
        Me.Panel02.Controls.Add(Me.ComboBox02)
        Me.Panel02.Controls.Add(Me.ComboBox03)
        Me.Panel02.Controls.Add(Me.ComboBox04)
        Me.Panel02.Controls.Add(Me.ComboBox05)
        Me.Panel02.Controls.Add(Me.ComboBox06)
        Me.Panel02.Controls.Add(Me.DatePicker01)
        Me.Panel02.Controls.Add(Me.TextBox1)
        Me.Panel02.Controls.Add(Me.TextBox2)
        Me.Panel02.Controls.Add(Me.TextBox3)
        Me.Panel02.Controls.Add(Me.TextBox4)
        Me.Panel02.Controls.Add(Me.TextBox5)
        Me.Panel02.Controls.Add(Me.TextBox7)
        Me.Panel02.Controls.Add(Me.TextBox15)
        Me.Panel02.Controls.Add(Me.TextBox19)
        Me.Panel02.Controls.Add(Me.TextBox22)
        Me.Panel02.Controls.Add(Me.TextBox54)
        Me.Panel02.Controls.Add(Me.TextBox71)
        Me.Panel02.Controls.Add(Me.TextBox185)
        Me.Panel02.Controls.Add(Me.TextBox92)
        Me.Panel02.Controls.Add(Me.InsuredBox)
        Me.Panel02.Controls.Add(Me.EntryField05)
        Me.Panel02.Controls.Add(Me.EntryField07)
        Me.Panel02.Controls.Add(Me.EntryField09)
        Me.Panel02.Controls.Add(Me.EntryField10)
        Me.Panel02.Controls.Add(Me.EntryField11)
        Me.Panel02.Controls.Add(Me.EntryField12)
        Me.Panel02.Controls.Add(Me.EntryField13)
        Me.Panel02.Controls.Add(Me.EntryField14)
        Me.Panel02.Controls.Add(Me.EntryField15)
        Me.Panel02.Controls.Add(Me.EntryField16)
        Me.Panel02.Controls.Add(Me.EntryField17)
        Me.Panel02.Controls.Add(Me.EntryField18)
        Me.Panel02.Controls.Add(Me.EntryField19)
        Me.Panel02.Controls.Add(Me.EntryField20)
        Me.Panel02.Controls.Add(Me.EntryField21)
        Me.Panel02.Controls.Add(Me.EntryField22)
        Me.Panel02.Controls.Add(Me.EntryField36)
        Me.Panel02.Controls.Add(Me.EntryField37)
        Me.Panel02.Controls.Add(Me.EntryField38)
        Me.Panel02.Controls.Add(Me.EntryField41)
        Me.Panel02.Controls.Add(Me.EntryField42)
        Me.Panel02.Controls.Add(Me.EntryField43)
        Me.Panel02.Controls.Add(Me.EntryField44)
        Me.Panel02.Controls.Add(Me.EntryField45)
        Me.Panel02.Controls.Add(Me.FieldBox01)
        Me.Panel02.Controls.Add(Me.FieldBox02)
        Me.Panel02.Controls.Add(Me.FieldBox03)
        Me.Panel02.Controls.Add(Me.FieldBox04)
        Me.Panel02.Controls.Add(Me.FieldBox05)
        Me.Panel02.Controls.Add(Me.FieldBox06)
        Me.Panel02.Controls.Add(Me.FieldBox07)
        Me.Panel02.Controls.Add(Me.FieldBox08)
        Me.Panel02.Controls.Add(Me.FieldBox09)
        Me.Panel02.Controls.Add(Me.FieldBox10)
        Me.Panel02.Controls.Add(Me.FieldBox11)
        Me.Panel02.Controls.Add(Me.FieldBox12)
        Me.Panel02.Controls.Add(Me.FieldBox13)
        Me.Panel02.Controls.Add(Me.FieldBox14)
        Me.Panel02.Controls.Add(Me.FieldBox15)
        Me.Panel02.Controls.Add(Me.ContactNameTextBox)
        Me.Panel02.Controls.Add(Me.BirthTimeTextBox)
        Me.Panel01.Controls.Add(Me.StopCheckBox)
        Me.Panel02.Controls.Add(Me.TextBox8)
        Me.Panel02.Controls.Add(Me.Label10)
        Me.ResultsTab.Controls.Add(Me.Panel3)
        Me.Panel02.Controls.Add(Me.s_NmTenpo)
        Me.Panel02.Controls.Add(Me.RegionSelector)
        Me.Panel02.Controls.Add(Me.StatusLabel3)
        Me.Panel02.Controls.Add(Me.SearchButton)
        Me.Panel02.Controls.Add(Me.Button15)
        Me.Panel02.Controls.Add(Me.RefreshButton2)
        Me.Panel02.Controls.Add(Me.CheckBox3)
        Me.Panel02.Controls.Add(Me.ShowCheck)
        Me.Panel02.Controls.Add(Me.ConfirmCheck)
        Me.Panel02.Controls.Add(Me.AutoCheck)
        Me.Panel02.Controls.Add(Me.ScheduleCheck)
        Me.Panel02.Controls.Add(Me.AutoRefreshCheck)
        Me.Panel02.Controls.Add(Me.PictureBox1)
        Me.Panel02.Controls.Add(Me.SearchTextBox)
        Me.Panel02.Controls.Add(Me.SecondaryTextBox)
        Me.Panel02.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel02.Name = "Panel02"
        Me.Panel02.Size = New System.Drawing.Size(300, 220)
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.SearchBox3)
        Me.OptionsGroup.Controls.Add(Me.NameBox)
        Me.OptionsGroup.Controls.Add(Me.EmailBox)
        Me.OptionsGroup.Controls.Add(Me.PhoneBox)
        Me.OptionsGroup.Controls.Add(Me.AddressBox)
        Me.OptionsGroup.Controls.Add(Me.NotesBox)
        Me.OptionsGroup.Location = New System.Drawing.Point(6, 6)
        Me.OptionsGroup.Name = "OptionsGroup"
        Me.OptionsGroup.Size = New System.Drawing.Size(300, 180)
        '
        'SearchBox3
        '
        Me.SearchBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GridBindingSource, Global.StringTable.GetString(1992179185), True))
        Me.SearchBox3.Location = New System.Drawing.Point(6, 6)
        Me.SearchBox3.Name = "TextBox37"
        Me.SearchBox3.Size = New System.Drawing.Size(120, 20)
        '
        'NameBox
        '
        Me.NameBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GridBindingSource, Global.StringTable.GetString(1992179075), True))
        Me.NameBox.Location = New System.Drawing.Point(132, 6)
        Me.NameBox.Name = "TextBox38"
        Me.NameBox.Size = New System.Drawing.Size(120, 20)
        '
        'EmailBox
        '
        Me.EmailBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GridBindingSource, Global.StringTable.GetString(1992179101), True))
        Me.EmailBox.Location = New System.Drawing.Point(258, 6)
        Me.EmailBox.Name = "TextBox39"
        Me.EmailBox.Size = New System.Drawing.Size(120, 20)
        '
        'PhoneBox
        '
        Me.PhoneBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GridBindingSource, Global.StringTable.GetString(1992179119), True))
        Me.PhoneBox.Location = New System.Drawing.Point(384, 6)
        Me.PhoneBox.Name = "TextBox40"
        Me.PhoneBox.Size = New System.Drawing.Size(120, 20)
        '
        'AddressBox
        '
        Me.AddressBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GridBindingSource, Global.StringTable.GetString(1992179129), True))
        Me.AddressBox.Location = New System.Drawing.Point(510, 6)
        Me.AddressBox.Name = "TextBox41"
        Me.AddressBox.Size = New System.Drawing.Size(120, 20)
        '
        'NotesBox
        '
        Me.NotesBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GridBindingSource, Global.StringTable.GetString(1992179275), True))
        Me.NotesBox.Location = New System.Drawing.Point(636, 6)
        Me.NotesBox.Name = "TextBox42"
        Me.NotesBox.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox02
        '
        Me.TextBox02.Location = New System.Drawing.Point(132, 6)
        Me.TextBox02.Name = "TextBox02"
        Me.TextBox02.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox03
        '
        Me.TextBox03.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GridBindingSource, Global.StringTable.GetString(1992226568), True))
        Me.TextBox03.Location = New System.Drawing.Point(258, 6)
        Me.TextBox03.Name = "TextBox03"
        Me.TextBox03.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox04
        '
        Me.TextBox04.Location = New System.Drawing.Point(384, 6)
        Me.TextBox04.Name = "TextBox04"
        Me.TextBox04.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox06
        '
        Me.TextBox06.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GridBindingSource, Global.StringTable.GetString(1992226668), True))
        Me.TextBox06.Location = New System.Drawing.Point(510, 6)
        Me.TextBox06.Name = "TextBox06"
        Me.TextBox06.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox07
        '
        Me.TextBox07.Location = New System.Drawing.Point(636, 6)
        Me.TextBox07.Name = "TextBox07"
        Me.TextBox07.Size = New System.Drawing.Size(120, 20)
        '
        'DateMask
        '
        Me.DateMask.Location = New System.Drawing.Point(762, 6)
        Me.DateMask.Name = "DateMask"
        Me.DateMask.Size = New System.Drawing.Size(120, 20)
        '
        'MaskedTextBox01
        '
        Me.MaskedTextBox01.Location = New System.Drawing.Point(888, 6)
        Me.MaskedTextBox01.Name = "MaskedTextBox01"
        Me.MaskedTextBox01.Size = New System.Drawing.Size(120, 20)
        '
        'Label01
        '
        Me.Label01.Location = New System.Drawing.Point(6, 32)
        Me.Label01.Name = "Label01"
        Me.Label01.Size = New System.Drawing.Size(120, 20)
        '
        'Label02
        '
        Me.Label02.Location = New System.Drawing.Point(132, 32)
        Me.Label02.Name = "Label02"
        Me.Label02.Size = New System.Drawing.Size(120, 20)
        '
        'MaxPriceBox
        '
        Me.MaxPriceBox.Location = New System.Drawing.Point(258, 32)
        Me.MaxPriceBox.Name = "MaxPriceBox"
        Me.MaxPriceBox.Size = New System.Drawing.Size(120, 20)
        '
        'ItemIdBox
        '
        Me.ItemIdBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GridBindingSource, Global.StringTable.GetString(1992178974), True))
        Me.ItemIdBox.Location = New System.Drawing.Point(384, 32)
        Me.ItemIdBox.Name = "ItemIdBox"
        Me.ItemIdBox.Size = New System.Drawing.Size(120, 20)
        '
        'MinPriceBox
        '
        Me.MinPriceBox.Location = New System.Drawing.Point(510, 32)
        Me.MinPriceBox.Name = "MinPriceBox"
        Me.MinPriceBox.Size = New System.Drawing.Size(120, 20)
        '
        'ModeCombo
        '
        Me.ModeCombo.Location = New System.Drawing.Point(636, 32)
        Me.ModeCombo.Name = "ModeCombo"
        Me.ModeCombo.Size = New System.Drawing.Size(120, 20)
        '
        'ServerCombo
        '
        Me.ServerCombo.Location = New System.Drawing.Point(762, 32)
        Me.ServerCombo.Name = "ServerCombo"
        Me.ServerCombo.Size = New System.Drawing.Size(120, 20)
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GridBindingSource, Global.StringTable.GetString(1992178867), True))
        Me.ComboBox1.Location = New System.Drawing.Point(888, 32)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(120, 20)
        '
        'ComboBox01
        '
        Me.ComboBox01.DataSource = Me.DataSource10
        Me.ComboBox01.DisplayMember = Global.StringTable.GetString(1992219517)
        Me.ComboBox01.ValueMember = Global.StringTable.GetString(1992186507)
        Me.ComboBox01.Location = New System.Drawing.Point(6, 58)
        Me.ComboBox01.Name = "ComboBox01"
        Me.ComboBox01.Size = New System.Drawing.Size(120, 20)
        '
        'ComboBox02
        '
        Me.ComboBox02.DataSource = Me.DataSource14
        Me.ComboBox02.DisplayMember = Global.StringTable.GetString(1992272122)
        Me.ComboBox02.Location = New System.Drawing.Point(132, 58)
        Me.ComboBox02.Name = "ComboBox02"
        Me.ComboBox02.Size = New System.Drawing.Size(120, 20)
        '
        'ComboBox03
        '
        Me.ComboBox03.DataSource = Me.DataSource13
        Me.ComboBox03.DisplayMember = Global.StringTable.GetString(1992219517)
        Me.ComboBox03.ValueMember = Global.StringTable.GetString(1992186507)
        Me.ComboBox03.Location = New System.Drawing.Point(258, 58)
        Me.ComboBox03.Name = "ComboBox03"
        Me.ComboBox03.Size = New System.Drawing.Size(120, 20)
        '
        'ComboBox04
        '
        Me.ComboBox04.DataSource = Me.DataSource12
        Me.ComboBox04.DisplayMember = Global.StringTable.GetString(1992219517)
        Me.ComboBox04.ValueMember = Global.StringTable.GetString(1992186507)
        Me.ComboBox04.Location = New System.Drawing.Point(384, 58)
        Me.ComboBox04.Name = "ComboBox04"
        Me.ComboBox04.Size = New System.Drawing.Size(120, 20)
        '
        'ComboBox05
        '
        Me.ComboBox05.DataSource = Me.DataSource11
        Me.ComboBox05.DisplayMember = Global.StringTable.GetString(1992219517)
        Me.ComboBox05.ValueMember = Global.StringTable.GetString(1992186507)
        Me.ComboBox05.Location = New System.Drawing.Point(510, 58)
        Me.ComboBox05.Name = "ComboBox05"
        Me.ComboBox05.Size = New System.Drawing.Size(120, 20)
        '
        'ComboBox06
        '
        Me.ComboBox06.Location = New System.Drawing.Point(636, 58)
        Me.ComboBox06.Name = "ComboBox06"
        Me.ComboBox06.Size = New System.Drawing.Size(120, 20)
        '
        'DatePicker01
        '
        Me.DatePicker01.Location = New System.Drawing.Point(762, 58)
        Me.DatePicker01.Name = "DatePicker01"
        Me.DatePicker01.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(888, 58)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GridBindingSource, Global.StringTable.GetString(1992178947), True))
        Me.TextBox2.Location = New System.Drawing.Point(6, 84)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(132, 84)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GridBindingSource, Global.StringTable.GetString(1992178974), True))
        Me.TextBox4.Location = New System.Drawing.Point(258, 84)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(384, 84)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(510, 84)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox15
        '
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GridBindingSource, Global.StringTable.GetString(1992179020), True))
        Me.TextBox15.Location = New System.Drawing.Point(636, 84)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox19
        '
        Me.TextBox19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GridBindingSource, Global.StringTable.GetString(1992179058), True))
        Me.TextBox19.Location = New System.Drawing.Point(762, 84)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox22
        '
        Me.TextBox22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GridBindingSource, Global.StringTable.GetString(1992179058), True))
        Me.TextBox22.Location = New System.Drawing.Point(888, 84)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox54
        '
        Me.TextBox54.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GridBindingSource, Global.StringTable.GetString(1992196096), True))
        Me.TextBox54.Location = New System.Drawing.Point(6, 110)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(132, 110)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox185
        '
        Me.TextBox185.Location = New System.Drawing.Point(258, 110)
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(384, 110)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(120, 20)
        '
        'InsuredBox
        '
        Me.InsuredBox.Location = New System.Drawing.Point(510, 110)
        Me.InsuredBox.Name = "InsuredBox"
        Me.InsuredBox.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField05
        '
        Me.EntryField05.Location = New System.Drawing.Point(636, 110)
        Me.EntryField05.Name = "EntryField05"
        Me.EntryField05.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField07
        '
        Me.EntryField07.Location = New System.Drawing.Point(762, 110)
        Me.EntryField07.Name = "EntryField07"
        Me.EntryField07.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField09
        '
        Me.EntryField09.Location = New System.Drawing.Point(888, 110)
        Me.EntryField09.Name = "EntryField09"
        Me.EntryField09.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField10
        '
        Me.EntryField10.Location = New System.Drawing.Point(6, 136)
        Me.EntryField10.Name = "EntryField10"
        Me.EntryField10.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField11
        '
        Me.EntryField11.Location = New System.Drawing.Point(132, 136)
        Me.EntryField11.Name = "EntryField11"
        Me.EntryField11.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField12
        '
        Me.EntryField12.Location = New System.Drawing.Point(258, 136)
        Me.EntryField12.Name = "EntryField12"
        Me.EntryField12.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField13
        '
        Me.EntryField13.Location = New System.Drawing.Point(384, 136)
        Me.EntryField13.Name = "EntryField13"
        Me.EntryField13.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField14
        '
        Me.EntryField14.Location = New System.Drawing.Point(510, 136)
        Me.EntryField14.Name = "EntryField14"
        Me.EntryField14.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField15
        '
        Me.EntryField15.Location = New System.Drawing.Point(636, 136)
        Me.EntryField15.Name = "EntryField15"
        Me.EntryField15.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField16
        '
        Me.EntryField16.Location = New System.Drawing.Point(762, 136)
        Me.EntryField16.Name = "EntryField16"
        Me.EntryField16.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField17
        '
        Me.EntryField17.Location = New System.Drawing.Point(888, 136)
        Me.EntryField17.Name = "EntryField17"
        Me.EntryField17.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField18
        '
        Me.EntryField18.Location = New System.Drawing.Point(6, 162)
        Me.EntryField18.Name = "EntryField18"
        Me.EntryField18.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField19
        '
        Me.EntryField19.Location = New System.Drawing.Point(132, 162)
        Me.EntryField19.Name = "EntryField19"
        Me.EntryField19.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField20
        '
        Me.EntryField20.Location = New System.Drawing.Point(258, 162)
        Me.EntryField20.Name = "EntryField20"
        Me.EntryField20.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField21
        '
        Me.EntryField21.Location = New System.Drawing.Point(384, 162)
        Me.EntryField21.Name = "EntryField21"
        Me.EntryField21.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField22
        '
        Me.EntryField22.Location = New System.Drawing.Point(510, 162)
        Me.EntryField22.Name = "EntryField22"
        Me.EntryField22.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField36
        '
        Me.EntryField36.Location = New System.Drawing.Point(636, 162)
        Me.EntryField36.Name = "EntryField36"
        Me.EntryField36.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField37
        '
        Me.EntryField37.Location = New System.Drawing.Point(762, 162)
        Me.EntryField37.Name = "EntryField37"
        Me.EntryField37.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField38
        '
        Me.EntryField38.Location = New System.Drawing.Point(888, 162)
        Me.EntryField38.Name = "EntryField38"
        Me.EntryField38.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField41
        '
        Me.EntryField41.Location = New System.Drawing.Point(6, 188)
        Me.EntryField41.Name = "EntryField41"
        Me.EntryField41.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField42
        '
        Me.EntryField42.Location = New System.Drawing.Point(132, 188)
        Me.EntryField42.Name = "EntryField42"
        Me.EntryField42.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField43
        '
        Me.EntryField43.Location = New System.Drawing.Point(258, 188)
        Me.EntryField43.Name = "EntryField43"
        Me.EntryField43.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField44
        '
        Me.EntryField44.Location = New System.Drawing.Point(384, 188)
        Me.EntryField44.Name = "EntryField44"
        Me.EntryField44.Size = New System.Drawing.Size(120, 20)
        '
        'EntryField45
        '
        Me.EntryField45.Location = New System.Drawing.Point(510, 188)
        Me.EntryField45.Name = "EntryField45"
        Me.EntryField45.Size = New System.Drawing.Size(120, 20)
        '
        'FieldBox01
        '
        Me.FieldBox01.Location = New System.Drawing.Point(636, 188)
        Me.FieldBox01.Name = "FieldBox01"
        Me.FieldBox01.Size = New System.Drawing.Size(120, 20)
        '
        'FieldBox02
        '
        Me.FieldBox02.Location = New System.Drawing.Point(762, 188)
        Me.FieldBox02.Name = "FieldBox02"
        Me.FieldBox02.Size = New System.Drawing.Size(120, 20)
        '
        'FieldBox03
        '
        Me.FieldBox03.Location = New System.Drawing.Point(888, 188)
        Me.FieldBox03.Name = "FieldBox03"
        Me.FieldBox03.Size = New System.Drawing.Size(120, 20)
        '
        'FieldBox04
        '
        Me.FieldBox04.Location = New System.Drawing.Point(6, 214)
        Me.FieldBox04.Name = "FieldBox04"
        Me.FieldBox04.Size = New System.Drawing.Size(120, 20)
        '
        'FieldBox05
        '
        Me.FieldBox05.Location = New System.Drawing.Point(132, 214)
        Me.FieldBox05.Name = "FieldBox05"
        Me.FieldBox05.Size = New System.Drawing.Size(120, 20)
        '
        'FieldBox06
        '
        Me.FieldBox06.Location = New System.Drawing.Point(258, 214)
        Me.FieldBox06.Name = "FieldBox06"
        Me.FieldBox06.Size = New System.Drawing.Size(120, 20)
        '
        'FieldBox07
        '
        Me.FieldBox07.Location = New System.Drawing.Point(384, 214)
        Me.FieldBox07.Name = "FieldBox07"
        Me.FieldBox07.Size = New System.Drawing.Size(120, 20)
        '
        'FieldBox08
        '
        Me.FieldBox08.Location = New System.Drawing.Point(510, 214)
        Me.FieldBox08.Name = "FieldBox08"
        Me.FieldBox08.Size = New System.Drawing.Size(120, 20)
        '
        'FieldBox09
        '
        Me.FieldBox09.Location = New System.Drawing.Point(636, 214)
        Me.FieldBox09.Name = "FieldBox09"
        Me.FieldBox09.Size = New System.Drawing.Size(120, 20)
        '
        'FieldBox10
        '
        Me.FieldBox10.Location = New System.Drawing.Point(762, 214)
        Me.FieldBox10.Name = "FieldBox10"
        Me.FieldBox10.Size = New System.Drawing.Size(120, 20)
        '
        'FieldBox11
        '
        Me.FieldBox11.Location = New System.Drawing.Point(888, 214)
        Me.FieldBox11.Name = "FieldBox11"
        Me.FieldBox11.Size = New System.Drawing.Size(120, 20)
        '
        'FieldBox12
        '
        Me.FieldBox12.Location = New System.Drawing.Point(6, 240)
        Me.FieldBox12.Name = "FieldBox12"
        Me.FieldBox12.Size = New System.Drawing.Size(120, 20)
        '
        'FieldBox13
        '
        Me.FieldBox13.Location = New System.Drawing.Point(132, 240)
        Me.FieldBox13.Name = "FieldBox13"
        Me.FieldBox13.Size = New System.Drawing.Size(120, 20)
        '
        'FieldBox14
        '
        Me.FieldBox14.Location = New System.Drawing.Point(258, 240)
        Me.FieldBox14.Name = "FieldBox14"
        Me.FieldBox14.Size = New System.Drawing.Size(120, 20)
        '
        'FieldBox15
        '
        Me.FieldBox15.Location = New System.Drawing.Point(384, 240)
        Me.FieldBox15.Name = "FieldBox15"
        Me.FieldBox15.Size = New System.Drawing.Size(120, 20)
        '
        'ContactNameTextBox
        '
        Me.ContactNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GridBindingSource, Global.StringTable.GetString(1992178997), True))
        Me.ContactNameTextBox.Location = New System.Drawing.Point(510, 240)
        Me.ContactNameTextBox.Name = "ContactNameTextBox"
        Me.ContactNameTextBox.Size = New System.Drawing.Size(120, 20)
        '
        'BirthTimeTextBox
        '
        Me.BirthTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GridBindingSource, Global.StringTable.GetString(1992179142), True))
        Me.BirthTimeTextBox.Location = New System.Drawing.Point(636, 240)
        Me.BirthTimeTextBox.Name = "BirthTimeTextBox"
        Me.BirthTimeTextBox.Size = New System.Drawing.Size(120, 20)
        '
        'StopCheckBox
        '
        Me.StopCheckBox.Location = New System.Drawing.Point(888, 6)
        Me.StopCheckBox.Name = "StopCheckBox"
        Me.StopCheckBox.Size = New System.Drawing.Size(20, 20)
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(0, 0)
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GridBindingSource, Global.StringTable.GetString(1992206404), True))
        Me.TextBox8.Location = New System.Drawing.Point(762, 240)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(120, 20)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(762, 266)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 20)
        '
        's_NmTenpo
        '
        Me.s_NmTenpo.Location = New System.Drawing.Point(888, 240)
        Me.s_NmTenpo.Name = "s_NmTenpo"
        Me.s_NmTenpo.Size = New System.Drawing.Size(120, 20)
        '
        'RegionSelector
        '
        Me.RegionSelector.Location = New System.Drawing.Point(6, 266)
        Me.RegionSelector.Name = "RegionSelector"
        Me.RegionSelector.Size = New System.Drawing.Size(120, 20)
        '
        'StatusLabel3
        '
        Me.StatusLabel3.Location = New System.Drawing.Point(132, 266)
        Me.StatusLabel3.Name = "StatusLabel3"
        Me.StatusLabel3.Size = New System.Drawing.Size(120, 20)
        '
        'SearchButton
        '
        Me.SearchButton.Location = New System.Drawing.Point(258, 266)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(120, 20)
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(384, 266)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(120, 20)
        '
        'RefreshButton2
        '
        Me.RefreshButton2.Location = New System.Drawing.Point(510, 266)
        Me.RefreshButton2.Name = "RefreshButton2"
        Me.RefreshButton2.Size = New System.Drawing.Size(120, 20)
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(636, 266)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(120, 20)
        '
        'ShowCheck
        '
        Me.ShowCheck.Location = New System.Drawing.Point(762, 266)
        Me.ShowCheck.Name = "ShowCheck"
        Me.ShowCheck.Size = New System.Drawing.Size(120, 20)
        '
        'ConfirmCheck
        '
        Me.ConfirmCheck.Location = New System.Drawing.Point(888, 266)
        Me.ConfirmCheck.Name = "ConfirmCheck"
        Me.ConfirmCheck.Size = New System.Drawing.Size(120, 20)
        '
        'AutoCheck
        '
        Me.AutoCheck.Location = New System.Drawing.Point(6, 292)
        Me.AutoCheck.Name = "AutoCheck"
        Me.AutoCheck.Size = New System.Drawing.Size(120, 20)
        '
        'ScheduleCheck
        '
        Me.ScheduleCheck.Location = New System.Drawing.Point(132, 292)
        Me.ScheduleCheck.Name = "ScheduleCheck"
        Me.ScheduleCheck.Size = New System.Drawing.Size(120, 20)
        '
        'AutoRefreshCheck
        '
        Me.AutoRefreshCheck.Location = New System.Drawing.Point(258, 292)
        Me.AutoRefreshCheck.Name = "AutoRefreshCheck"
        Me.AutoRefreshCheck.Size = New System.Drawing.Size(120, 20)
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(384, 292)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(120, 20)
        '
        'SearchTextBox
        '
        Me.SearchTextBox.Location = New System.Drawing.Point(510, 292)
        Me.SearchTextBox.Name = "SearchTextBox"
        Me.SearchTextBox.Size = New System.Drawing.Size(120, 20)
        '
        'SecondaryTextBox
        '
        Me.SecondaryTextBox.Location = New System.Drawing.Point(636, 292)
        Me.SecondaryTextBox.Name = "SecondaryTextBox"
        Me.SecondaryTextBox.Size = New System.Drawing.Size(120, 20)
        '
        'Panel01
        '
        Me.Panel01.Controls.Add(Me.Button01)
        Me.Panel01.Controls.Add(Me.Button02)
        Me.Panel01.Controls.Add(Me.Button03)
        Me.Panel01.Controls.Add(Me.Button04)
        Me.Panel01.Controls.Add(Me.Button05)
        Me.Panel01.Controls.Add(Me.Button06)
        Me.Panel01.Controls.Add(Me.Button07)
        Me.Panel01.Controls.Add(Me.Button08)
        Me.Panel01.Controls.Add(Me.Button09)
        Me.Panel01.Controls.Add(Me.Button10)
        Me.Panel01.Controls.Add(Me.Button11)
        Me.Panel01.Controls.Add(Me.Button12)
        Me.Panel01.Controls.Add(Me.Button13)
        Me.Panel01.Controls.Add(Me.Button14)
        Me.Panel01.Controls.Add(Me.MouseButton01)
        Me.Panel01.Controls.Add(Me.MouseButton02)
        Me.Panel01.Controls.Add(Me.SaveButton2)
        Me.Panel01.Controls.Add(Me.SaveSettingsButton)
        Me.Panel01.Controls.Add(Me.TextBox05)
        Me.Panel01.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel01.Name = "Panel01"
        Me.Panel01.Size = New System.Drawing.Size(300, 60)
        '
        'Button01
        '
        Me.Button01.Location = New System.Drawing.Point(6, 6)
        Me.Button01.Name = "Button01"
        Me.Button01.Size = New System.Drawing.Size(120, 20)
        '
        'Button02
        '
        Me.Button02.Location = New System.Drawing.Point(132, 6)
        Me.Button02.Name = "Button02"
        Me.Button02.Size = New System.Drawing.Size(120, 20)
        '
        'Button03
        '
        Me.Button03.Location = New System.Drawing.Point(258, 6)
        Me.Button03.Name = "Button03"
        Me.Button03.Size = New System.Drawing.Size(120, 20)
        '
        'Button04
        '
        Me.Button04.Location = New System.Drawing.Point(888, 32)
        Me.Button04.Name = "Button04"
        Me.Button04.Size = New System.Drawing.Size(120, 20)
        '
        'Button05
        '
        Me.Button05.Location = New System.Drawing.Point(6, 58)
        Me.Button05.Name = "Button05"
        Me.Button05.Size = New System.Drawing.Size(120, 20)
        '
        'Button06
        '
        Me.Button06.Location = New System.Drawing.Point(384, 6)
        Me.Button06.Name = "Button06"
        Me.Button06.Size = New System.Drawing.Size(120, 20)
        '
        'Button07
        '
        Me.Button07.Location = New System.Drawing.Point(510, 6)
        Me.Button07.Name = "Button07"
        Me.Button07.Size = New System.Drawing.Size(120, 20)
        '
        'Button08
        '
        Me.Button08.Location = New System.Drawing.Point(636, 6)
        Me.Button08.Name = "Button08"
        Me.Button08.Size = New System.Drawing.Size(120, 20)
        '
        'Button09
        '
        Me.Button09.Location = New System.Drawing.Point(762, 6)
        Me.Button09.Name = "Button09"
        Me.Button09.Size = New System.Drawing.Size(120, 20)
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(132, 58)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(120, 20)
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(888, 6)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(120, 20)
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(6, 32)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(120, 20)
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(132, 32)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(120, 20)
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(258, 58)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(120, 20)
        '
        'MouseButton01
        '
        Me.MouseButton01.Location = New System.Drawing.Point(258, 32)
        Me.MouseButton01.Name = "MouseButton01"
        Me.MouseButton01.Size = New System.Drawing.Size(120, 20)
        '
        'MouseButton02
        '
        Me.MouseButton02.Location = New System.Drawing.Point(384, 32)
        Me.MouseButton02.Name = "MouseButton02"
        Me.MouseButton02.Size = New System.Drawing.Size(120, 20)
        '
        'SaveButton2
        '
        Me.SaveButton2.Location = New System.Drawing.Point(510, 32)
        Me.SaveButton2.Name = "SaveButton2"
        Me.SaveButton2.Size = New System.Drawing.Size(120, 20)
        '
        'SaveSettingsButton
        '
        Me.SaveSettingsButton.Location = New System.Drawing.Point(636, 32)
        Me.SaveSettingsButton.Name = "SaveSettingsButton"
        Me.SaveSettingsButton.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox05
        '
        Me.TextBox05.Location = New System.Drawing.Point(762, 32)
        Me.TextBox05.Name = "TextBox05"
        Me.TextBox05.Size = New System.Drawing.Size(120, 20)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataGridView1)
        Me.TabPage2.Controls.Add(Me.FilterPanel)
        Me.TabPage2.Location = New System.Drawing.Point(132, 6)
        Me.TabPage2.Name = "TabPage2"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.日付DataGridViewTextBoxColumn1, Me.時間DataGridViewTextBoxColumn1, Me.Column2, Me.商品名DataGridViewTextBoxColumn1, Me.落札者IDDataGridViewTextBoxColumn1, Me.氏名DataGridViewTextBoxColumn1, Me.USER1DataGridViewTextBoxColumn1, Me.USER2DataGridViewTextBoxColumn1, Me.USER3DataGridViewTextBoxColumn1, Me.USER4DataGridViewTextBoxColumn1, Me.USER5DataGridViewTextBoxColumn1, Me.USER6DataGridViewTextBoxColumn1, Me.USER7DataGridViewTextBoxColumn1, Me.USER8DataGridViewTextBoxColumn1, Me.USER9DataGridViewTextBoxColumn1, Me.商品IDDataGridViewTextBoxColumn1, Me.入札件数DataGridViewTextBoxColumn1, Me.開始価格DataGridViewTextBoxColumn1, Me.終了価格DataGridViewTextBoxColumn1, Me.個数DataGridViewTextBoxColumn1, Me.商品の状態DataGridViewTextBoxColumn1, Me.返品の可否DataGridViewTextBoxColumn1, Me.アクセス数DataGridViewTextBoxColumn1, Me.ウォッチ数DataGridViewTextBoxColumn1, Me.重さDataGridViewTextBoxColumn1, Me.辺の合計DataGridViewTextBoxColumn1, Me.配送方法DataGridViewTextBoxColumn1, Me.ふりがなDataGridViewTextBoxColumn1, Me.郵便番号DataGridViewTextBoxColumn1, Me.住所DataGridViewTextBoxColumn1, Me.電話番号DataGridViewTextBoxColumn1, Me.EmailDataGridViewTextBoxColumn1, Me.備考DataGridViewTextBoxColumn1, Me.メモDataGridViewTextBoxColumn1, Me.入金金額DataGridViewTextBoxColumn1, Me.消費税DataGridViewTextBoxColumn1, Me.送料DataGridViewTextBoxColumn1, Me.宅配業者DataGridViewTextBoxColumn1, Me.荷札番号DataGridViewTextBoxColumn1, Me.日付指定DataGridViewTextBoxColumn1, Me.時間指定DataGridViewTextBoxColumn1, Me.支払方法DataGridViewTextBoxColumn1, Me.自社請求DataGridViewTextBoxColumn1, Me.MyData1DataGridViewTextBoxColumn1, Me.MyData2DataGridViewTextBoxColumn1, Me.MyData3DataGridViewTextBoxColumn1, Me.MyData4DataGridViewTextBoxColumn1, Me.MyData5DataGridViewTextBoxColumn1, Me.MyData6DataGridViewTextBoxColumn1, Me.はこBOONDataGridViewTextBoxColumn1, Me.評価URLDataGridViewTextBoxColumn1, Me.評価しないDataGridViewTextBoxColumn1, Me.評価済DataGridViewTextBoxColumn1, Me.手数料DataGridViewTextBoxColumn1, Me.WebURLDataGridViewTextBoxColumn1, Me.TaxChkDataGridViewTextBoxColumn1, Me.AIDandyIDDataGridViewTextBoxColumn, Me.入札URLDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn1, Me.こわれものDataGridViewTextBoxColumn1, Me.着払いDataGridViewTextBoxColumn1, Me.代引きDataGridViewTextBoxColumn1, Me.保冷DataGridViewTextBoxColumn1, Me.冷凍DataGridViewTextBoxColumn1})
        Me.DataGridView1.DataSource = Me.RulesBindingSource
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Name = "DataGridView1"
        '
        'FilterPanel
        '
        Me.FilterPanel.Controls.Add(Me.ClearButton)
        Me.FilterPanel.Controls.Add(Me.PhoneMask)
        Me.FilterPanel.Controls.Add(Me.ZipMask)
        Me.FilterPanel.Controls.Add(Me.ActiveOption)
        Me.FilterPanel.Controls.Add(Me.InactiveOption)
        Me.FilterPanel.Controls.Add(Me.ExportButton)
        Me.FilterPanel.Controls.Add(Me.QueryBox)
        Me.FilterPanel.Controls.Add(Me.CloseButton2)
        Me.FilterPanel.Controls.Add(Me.ClickButton01)
        Me.FilterPanel.Controls.Add(Me.GetClickButton02)
        Me.FilterPanel.Controls.Add(Me.ClickButton03)
        Me.FilterPanel.Controls.Add(Me.ClickButton04)
        Me.FilterPanel.Controls.Add(Me.ClickButton05)
        Me.FilterPanel.Controls.Add(Me.OptionCheckBox)
        Me.FilterPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterPanel.Name = "FilterPanel"
        Me.FilterPanel.Size = New System.Drawing.Size(300, 60)
        '
        'ClearButton
        '
        Me.ClearButton.Location = New System.Drawing.Point(6, 6)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(120, 20)
        '
        'PhoneMask
        '
        Me.PhoneMask.Location = New System.Drawing.Point(132, 6)
        Me.PhoneMask.Name = "PhoneMask"
        Me.PhoneMask.Size = New System.Drawing.Size(120, 20)
        '
        'ZipMask
        '
        Me.ZipMask.Location = New System.Drawing.Point(258, 6)
        Me.ZipMask.Name = "ZipMask"
        Me.ZipMask.Size = New System.Drawing.Size(120, 20)
        '
        'ActiveOption
        '
        Me.ActiveOption.Location = New System.Drawing.Point(384, 6)
        Me.ActiveOption.Name = "ActiveOption"
        Me.ActiveOption.Size = New System.Drawing.Size(120, 20)
        '
        'InactiveOption
        '
        Me.InactiveOption.Location = New System.Drawing.Point(510, 6)
        Me.InactiveOption.Name = "InactiveOption"
        Me.InactiveOption.Size = New System.Drawing.Size(120, 20)
        '
        'ExportButton
        '
        Me.ExportButton.Location = New System.Drawing.Point(636, 6)
        Me.ExportButton.Name = "ExportButton"
        Me.ExportButton.Size = New System.Drawing.Size(120, 20)
        '
        'QueryBox
        '
        Me.QueryBox.Location = New System.Drawing.Point(762, 6)
        Me.QueryBox.Name = "QueryBox"
        Me.QueryBox.Size = New System.Drawing.Size(120, 20)
        '
        'CloseButton2
        '
        Me.CloseButton2.Location = New System.Drawing.Point(888, 6)
        Me.CloseButton2.Name = "CloseButton2"
        Me.CloseButton2.Size = New System.Drawing.Size(120, 20)
        '
        'ClickButton01
        '
        Me.ClickButton01.Location = New System.Drawing.Point(384, 32)
        Me.ClickButton01.Name = "ClickButton01"
        Me.ClickButton01.Size = New System.Drawing.Size(120, 20)
        '
        'GetClickButton02
        '
        Me.GetClickButton02.Location = New System.Drawing.Point(6, 32)
        Me.GetClickButton02.Name = "GetClickButton02"
        Me.GetClickButton02.Size = New System.Drawing.Size(120, 20)
        '
        'ClickButton03
        '
        Me.ClickButton03.Location = New System.Drawing.Point(510, 32)
        Me.ClickButton03.Name = "ClickButton03"
        Me.ClickButton03.Size = New System.Drawing.Size(120, 20)
        '
        'ClickButton04
        '
        Me.ClickButton04.Location = New System.Drawing.Point(132, 32)
        Me.ClickButton04.Name = "ClickButton04"
        Me.ClickButton04.Size = New System.Drawing.Size(120, 20)
        '
        'ClickButton05
        '
        Me.ClickButton05.Location = New System.Drawing.Point(636, 32)
        Me.ClickButton05.Name = "ClickButton05"
        Me.ClickButton05.Size = New System.Drawing.Size(120, 20)
        '
        'OptionCheckBox
        '
        Me.OptionCheckBox.Location = New System.Drawing.Point(258, 32)
        Me.OptionCheckBox.Name = "OptionCheckBox"
        Me.OptionCheckBox.Size = New System.Drawing.Size(120, 20)
        '
        'WebTab
        '
        Me.WebTab.Controls.Add(Me.ResultGrid)
        Me.WebTab.Controls.Add(Me.ToolPanel)
        Me.WebTab.Location = New System.Drawing.Point(258, 6)
        Me.WebTab.Name = "WebTab"
        '
        'ResultGrid
        '
        Me.ResultGrid.AllowUserToAddRows = False
        Me.ResultGrid.AutoGenerateColumns = True
        Me.ResultGrid.DataSource = Me.LookupBinding
        Me.ResultGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ResultGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultGrid.Name = "ResultGrid"
        '
        'ToolPanel
        '
        Me.ToolPanel.Controls.Add(Me.LoadProgress)
        Me.ToolPanel.Controls.Add(Me.OpenButton)
        Me.ToolPanel.Controls.Add(Me.CloseButton)
        Me.ToolPanel.Controls.Add(Me.ResetButton)
        Me.ToolPanel.Controls.Add(Me.ApplyButton2)
        Me.ToolPanel.Controls.Add(Me.ModeRadio)
        Me.ToolPanel.Controls.Add(Me.RunButton)
        Me.ToolPanel.Controls.Add(Me.AltModeRadio)
        Me.ToolPanel.Controls.Add(Me.StopButton2)
        Me.ToolPanel.Controls.Add(Me.Button50)
        Me.ToolPanel.Controls.Add(Me.Button51)
        Me.ToolPanel.Controls.Add(Me.SearchBox2)
        Me.ToolPanel.Controls.Add(Me.Label22)
        Me.ToolPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolPanel.Name = "ToolPanel"
        Me.ToolPanel.Size = New System.Drawing.Size(300, 60)
        '
        'LoadProgress
        '
        Me.LoadProgress.Location = New System.Drawing.Point(6, 6)
        Me.LoadProgress.Name = "LoadProgress"
        Me.LoadProgress.Size = New System.Drawing.Size(120, 20)
        '
        'OpenButton
        '
        Me.OpenButton.Location = New System.Drawing.Point(132, 6)
        Me.OpenButton.Name = "OpenButton"
        Me.OpenButton.Size = New System.Drawing.Size(120, 20)
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(258, 6)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(120, 20)
        '
        'ResetButton
        '
        Me.ResetButton.Location = New System.Drawing.Point(384, 6)
        Me.ResetButton.Name = "ResetButton"
        Me.ResetButton.Size = New System.Drawing.Size(120, 20)
        '
        'ApplyButton2
        '
        Me.ApplyButton2.Location = New System.Drawing.Point(510, 6)
        Me.ApplyButton2.Name = "ApplyButton2"
        Me.ApplyButton2.Size = New System.Drawing.Size(120, 20)
        '
        'ModeRadio
        '
        Me.ModeRadio.Location = New System.Drawing.Point(636, 6)
        Me.ModeRadio.Name = "ModeRadio"
        Me.ModeRadio.Size = New System.Drawing.Size(120, 20)
        '
        'RunButton
        '
        Me.RunButton.Location = New System.Drawing.Point(762, 6)
        Me.RunButton.Name = "RunButton"
        Me.RunButton.Size = New System.Drawing.Size(120, 20)
        '
        'AltModeRadio
        '
        Me.AltModeRadio.Location = New System.Drawing.Point(888, 6)
        Me.AltModeRadio.Name = "AltModeRadio"
        Me.AltModeRadio.Size = New System.Drawing.Size(120, 20)
        '
        'StopButton2
        '
        Me.StopButton2.Location = New System.Drawing.Point(6, 32)
        Me.StopButton2.Name = "StopButton2"
        Me.StopButton2.Size = New System.Drawing.Size(120, 20)
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(384, 32)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(120, 20)
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(510, 32)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(120, 20)
        '
        'SearchBox2
        '
        Me.SearchBox2.Location = New System.Drawing.Point(132, 32)
        Me.SearchBox2.Name = "SearchBox2"
        Me.SearchBox2.Size = New System.Drawing.Size(120, 20)
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(258, 32)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(120, 20)
        '
        'SettingsTab
        '
        Me.SettingsTab.Controls.Add(Me.ResultViewer)
        Me.SettingsTab.Location = New System.Drawing.Point(384, 6)
        Me.SettingsTab.Name = "SettingsTab"
        '
        'ResultViewer
        '
        Me.ResultViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultViewer.Name = "ResultViewer"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.PageViewer)
        Me.TabPage5.Location = New System.Drawing.Point(510, 6)
        Me.TabPage5.Name = "TabPage5"
        '
        'PageViewer
        '
        Me.PageViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageViewer.Name = "PageViewer"
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(636, 6)
        Me.TabPage1.Name = "TabPage1"
        '
        'TabPage16
        '
        Me.TabPage16.Location = New System.Drawing.Point(762, 6)
        Me.TabPage16.Name = "TabPage16"
        '
        'MainMenu
        '
        Me.MainMenu.Dock = System.Windows.Forms.DockStyle.Top
        Me.MainMenu.Name = "MainMenu"
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992206404)
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        '日付DataGridViewTextBoxColumn
        '
        Me.日付DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178566)
        Me.日付DataGridViewTextBoxColumn.Name = "日付DataGridViewTextBoxColumn"
        '
        '時間DataGridViewTextBoxColumn
        '
        Me.時間DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178579)
        Me.時間DataGridViewTextBoxColumn.Name = "時間DataGridViewTextBoxColumn"
        '
        'Column1
        '
        Me.Column1.Name = "Column1"
        '
        '商品名DataGridViewTextBoxColumn
        '
        Me.商品名DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992226685)
        Me.商品名DataGridViewTextBoxColumn.Name = "商品名DataGridViewTextBoxColumn"
        '
        '落札者IDDataGridViewTextBoxColumn
        '
        Me.落札者IDDataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178597)
        Me.落札者IDDataGridViewTextBoxColumn.Name = "落札者IDDataGridViewTextBoxColumn"
        '
        '氏名DataGridViewTextBoxColumn
        '
        Me.氏名DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992196142)
        Me.氏名DataGridViewTextBoxColumn.Name = "氏名DataGridViewTextBoxColumn"
        '
        'USER1DataGridViewTextBoxColumn
        '
        Me.USER1DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178612)
        Me.USER1DataGridViewTextBoxColumn.Name = "USER1DataGridViewTextBoxColumn"
        '
        'USER2DataGridViewTextBoxColumn
        '
        Me.USER2DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178752)
        Me.USER2DataGridViewTextBoxColumn.Name = "USER2DataGridViewTextBoxColumn"
        '
        'USER3DataGridViewTextBoxColumn
        '
        Me.USER3DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178780)
        Me.USER3DataGridViewTextBoxColumn.Name = "USER3DataGridViewTextBoxColumn"
        '
        'USER4DataGridViewTextBoxColumn
        '
        Me.USER4DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178792)
        Me.USER4DataGridViewTextBoxColumn.Name = "USER4DataGridViewTextBoxColumn"
        '
        'USER5DataGridViewTextBoxColumn
        '
        Me.USER5DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178788)
        Me.USER5DataGridViewTextBoxColumn.Name = "USER5DataGridViewTextBoxColumn"
        '
        'USER6DataGridViewTextBoxColumn
        '
        Me.USER6DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178800)
        Me.USER6DataGridViewTextBoxColumn.Name = "USER6DataGridViewTextBoxColumn"
        '
        'USER7DataGridViewTextBoxColumn
        '
        Me.USER7DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178700)
        Me.USER7DataGridViewTextBoxColumn.Name = "USER7DataGridViewTextBoxColumn"
        '
        'USER8DataGridViewTextBoxColumn
        '
        Me.USER8DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178712)
        Me.USER8DataGridViewTextBoxColumn.Name = "USER8DataGridViewTextBoxColumn"
        '
        'USER9DataGridViewTextBoxColumn
        '
        Me.USER9DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178708)
        Me.USER9DataGridViewTextBoxColumn.Name = "USER9DataGridViewTextBoxColumn"
        '
        '商品IDDataGridViewTextBoxColumn
        '
        Me.商品IDDataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992226668)
        Me.商品IDDataGridViewTextBoxColumn.Name = "商品IDDataGridViewTextBoxColumn"
        '
        '入札件数DataGridViewTextBoxColumn
        '
        Me.入札件数DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178720)
        Me.入札件数DataGridViewTextBoxColumn.Name = "入札件数DataGridViewTextBoxColumn"
        '
        '開始価格DataGridViewTextBoxColumn
        '
        Me.開始価格DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178737)
        Me.開始価格DataGridViewTextBoxColumn.Name = "開始価格DataGridViewTextBoxColumn"
        '
        '終了価格DataGridViewTextBoxColumn
        '
        Me.終了価格DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178882)
        Me.終了価格DataGridViewTextBoxColumn.Name = "終了価格DataGridViewTextBoxColumn"
        '
        '個数DataGridViewTextBoxColumn
        '
        Me.個数DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992226568)
        Me.個数DataGridViewTextBoxColumn.Name = "個数DataGridViewTextBoxColumn"
        '
        '商品の状態DataGridViewTextBoxColumn
        '
        Me.商品の状態DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178899)
        Me.商品の状態DataGridViewTextBoxColumn.Name = "商品の状態DataGridViewTextBoxColumn"
        '
        '返品の可否DataGridViewTextBoxColumn
        '
        Me.返品の可否DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178914)
        Me.返品の可否DataGridViewTextBoxColumn.Name = "返品の可否DataGridViewTextBoxColumn"
        '
        'アクセス数DataGridViewTextBoxColumn
        '
        Me.アクセス数DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178929)
        Me.アクセス数DataGridViewTextBoxColumn.Name = "アクセス数DataGridViewTextBoxColumn"
        '
        'ウォッチ数DataGridViewTextBoxColumn
        '
        Me.ウォッチ数DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178816)
        Me.ウォッチ数DataGridViewTextBoxColumn.Name = "ウォッチ数DataGridViewTextBoxColumn"
        '
        '重さDataGridViewTextBoxColumn
        '
        Me.重さDataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178839)
        Me.重さDataGridViewTextBoxColumn.Name = "重さDataGridViewTextBoxColumn"
        '
        '辺の合計DataGridViewTextBoxColumn
        '
        Me.辺の合計DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178860)
        Me.辺の合計DataGridViewTextBoxColumn.Name = "辺の合計DataGridViewTextBoxColumn"
        '
        '配送方法DataGridViewTextBoxColumn
        '
        Me.配送方法DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178867)
        Me.配送方法DataGridViewTextBoxColumn.Name = "配送方法DataGridViewTextBoxColumn"
        '
        'ふりがなDataGridViewTextBoxColumn
        '
        Me.ふりがなDataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992196155)
        Me.ふりがなDataGridViewTextBoxColumn.Name = "ふりがなDataGridViewTextBoxColumn"
        '
        '郵便番号DataGridViewTextBoxColumn
        '
        Me.郵便番号DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992196096)
        Me.郵便番号DataGridViewTextBoxColumn.Name = "郵便番号DataGridViewTextBoxColumn"
        '
        '住所DataGridViewTextBoxColumn
        '
        Me.住所DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992196113)
        Me.住所DataGridViewTextBoxColumn.Name = "住所DataGridViewTextBoxColumn"
        '
        '電話番号DataGridViewTextBoxColumn
        '
        Me.電話番号DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179020)
        Me.電話番号DataGridViewTextBoxColumn.Name = "電話番号DataGridViewTextBoxColumn"
        '
        'EmailDataGridViewTextBoxColumn
        '
        Me.EmailDataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179037)
        Me.EmailDataGridViewTextBoxColumn.Name = "EmailDataGridViewTextBoxColumn"
        '
        '備考DataGridViewTextBoxColumn
        '
        Me.備考DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179048)
        Me.備考DataGridViewTextBoxColumn.Name = "備考DataGridViewTextBoxColumn"
        '
        'メモDataGridViewTextBoxColumn
        '
        Me.メモDataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179045)
        Me.メモDataGridViewTextBoxColumn.Name = "メモDataGridViewTextBoxColumn"
        '
        '入金金額DataGridViewTextBoxColumn
        '
        Me.入金金額DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179058)
        Me.入金金額DataGridViewTextBoxColumn.Name = "入金金額DataGridViewTextBoxColumn"
        '
        '消費税DataGridViewTextBoxColumn
        '
        Me.消費税DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178947)
        Me.消費税DataGridViewTextBoxColumn.Name = "消費税DataGridViewTextBoxColumn"
        '
        '送料DataGridViewTextBoxColumn
        '
        Me.送料DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178974)
        Me.送料DataGridViewTextBoxColumn.Name = "送料DataGridViewTextBoxColumn"
        '
        '宅配業者DataGridViewTextBoxColumn
        '
        Me.宅配業者DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178987)
        Me.宅配業者DataGridViewTextBoxColumn.Name = "宅配業者DataGridViewTextBoxColumn"
        '
        '荷札番号DataGridViewTextBoxColumn
        '
        Me.荷札番号DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178980)
        Me.荷札番号DataGridViewTextBoxColumn.Name = "荷札番号DataGridViewTextBoxColumn"
        '
        '日付指定DataGridViewTextBoxColumn
        '
        Me.日付指定DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992178997)
        Me.日付指定DataGridViewTextBoxColumn.Name = "日付指定DataGridViewTextBoxColumn"
        '
        '時間指定DataGridViewTextBoxColumn
        '
        Me.時間指定DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179142)
        Me.時間指定DataGridViewTextBoxColumn.Name = "時間指定DataGridViewTextBoxColumn"
        '
        '支払方法DataGridViewTextBoxColumn
        '
        Me.支払方法DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179159)
        Me.支払方法DataGridViewTextBoxColumn.Name = "支払方法DataGridViewTextBoxColumn"
        '
        '自社請求DataGridViewTextBoxColumn
        '
        Me.自社請求DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179168)
        Me.自社請求DataGridViewTextBoxColumn.Name = "自社請求DataGridViewTextBoxColumn"
        '
        'MyData1DataGridViewTextBoxColumn
        '
        Me.MyData1DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179185)
        Me.MyData1DataGridViewTextBoxColumn.Name = "MyData1DataGridViewTextBoxColumn"
        '
        'MyData2DataGridViewTextBoxColumn
        '
        Me.MyData2DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179075)
        Me.MyData2DataGridViewTextBoxColumn.Name = "MyData2DataGridViewTextBoxColumn"
        '
        'MyData3DataGridViewTextBoxColumn
        '
        Me.MyData3DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179101)
        Me.MyData3DataGridViewTextBoxColumn.Name = "MyData3DataGridViewTextBoxColumn"
        '
        'MyData4DataGridViewTextBoxColumn
        '
        Me.MyData4DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179119)
        Me.MyData4DataGridViewTextBoxColumn.Name = "MyData4DataGridViewTextBoxColumn"
        '
        'MyData5DataGridViewTextBoxColumn
        '
        Me.MyData5DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179129)
        Me.MyData5DataGridViewTextBoxColumn.Name = "MyData5DataGridViewTextBoxColumn"
        '
        'MyData6DataGridViewTextBoxColumn
        '
        Me.MyData6DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179275)
        Me.MyData6DataGridViewTextBoxColumn.Name = "MyData6DataGridViewTextBoxColumn"
        '
        'はこBOONDataGridViewTextBoxColumn
        '
        Me.はこBOONDataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179269)
        Me.はこBOONDataGridViewTextBoxColumn.Name = "はこBOONDataGridViewTextBoxColumn"
        '
        '評価URLDataGridViewTextBoxColumn
        '
        Me.評価URLDataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179306)
        Me.評価URLDataGridViewTextBoxColumn.Name = "評価URLDataGridViewTextBoxColumn"
        '
        '評価しないDataGridViewTextBoxColumn
        '
        Me.評価しないDataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179321)
        Me.評価しないDataGridViewTextBoxColumn.Name = "評価しないDataGridViewTextBoxColumn"
        '
        '評価済DataGridViewTextBoxColumn
        '
        Me.評価済DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179208)
        Me.評価済DataGridViewTextBoxColumn.Name = "評価済DataGridViewTextBoxColumn"
        '
        '手数料DataGridViewTextBoxColumn
        '
        Me.手数料DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179227)
        Me.手数料DataGridViewTextBoxColumn.Name = "手数料DataGridViewTextBoxColumn"
        '
        'WebURLDataGridViewTextBoxColumn
        '
        Me.WebURLDataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179222)
        Me.WebURLDataGridViewTextBoxColumn.Name = "WebURLDataGridViewTextBoxColumn"
        '
        'TaxChkDataGridViewTextBoxColumn
        '
        Me.TaxChkDataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179233)
        Me.TaxChkDataGridViewTextBoxColumn.Name = "TaxChkDataGridViewTextBoxColumn"
        '
        'aIDandyID
        '
        Me.aIDandyID.DataPropertyName = Global.StringTable.GetString(1992179260)
        Me.aIDandyID.Name = Global.StringTable.GetString(1992179260)
        '
        '入札URL
        '
        Me.入札URL.DataPropertyName = Global.StringTable.GetString(1992179404)
        Me.入札URL.Name = Global.StringTable.GetString(1992179404)
        '
        'DateTimeCHK
        '
        Me.DateTimeCHK.DataPropertyName = Global.StringTable.GetString(1992179411)
        Me.DateTimeCHK.Name = Global.StringTable.GetString(1992179411)
        '
        'こわれものDataGridViewTextBoxColumn
        '
        Me.こわれものDataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179425)
        Me.こわれものDataGridViewTextBoxColumn.Name = "こわれものDataGridViewTextBoxColumn"
        '
        '着払いDataGridViewTextBoxColumn
        '
        Me.着払いDataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179440)
        Me.着払いDataGridViewTextBoxColumn.Name = "着払いDataGridViewTextBoxColumn"
        '
        '代引きDataGridViewTextBoxColumn
        '
        Me.代引きDataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179331)
        Me.代引きDataGridViewTextBoxColumn.Name = "代引きDataGridViewTextBoxColumn"
        '
        '保冷DataGridViewTextBoxColumn
        '
        Me.保冷DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179358)
        Me.保冷DataGridViewTextBoxColumn.Name = "保冷DataGridViewTextBoxColumn"
        '
        '冷凍DataGridViewTextBoxColumn
        '
        Me.冷凍DataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179371)
        Me.冷凍DataGridViewTextBoxColumn.Name = "冷凍DataGridViewTextBoxColumn"
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992206404)
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        '
        '日付DataGridViewTextBoxColumn1
        '
        Me.日付DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178566)
        Me.日付DataGridViewTextBoxColumn1.Name = "日付DataGridViewTextBoxColumn1"
        '
        '時間DataGridViewTextBoxColumn1
        '
        Me.時間DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178579)
        Me.時間DataGridViewTextBoxColumn1.Name = "時間DataGridViewTextBoxColumn1"
        '
        'Column2
        '
        Me.Column2.Name = "Column2"
        '
        '商品名DataGridViewTextBoxColumn1
        '
        Me.商品名DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992226685)
        Me.商品名DataGridViewTextBoxColumn1.Name = "商品名DataGridViewTextBoxColumn1"
        '
        '落札者IDDataGridViewTextBoxColumn1
        '
        Me.落札者IDDataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178597)
        Me.落札者IDDataGridViewTextBoxColumn1.Name = "落札者IDDataGridViewTextBoxColumn1"
        '
        '氏名DataGridViewTextBoxColumn1
        '
        Me.氏名DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992196142)
        Me.氏名DataGridViewTextBoxColumn1.Name = "氏名DataGridViewTextBoxColumn1"
        '
        'USER1DataGridViewTextBoxColumn1
        '
        Me.USER1DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178612)
        Me.USER1DataGridViewTextBoxColumn1.Name = "USER1DataGridViewTextBoxColumn1"
        '
        'USER2DataGridViewTextBoxColumn1
        '
        Me.USER2DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178752)
        Me.USER2DataGridViewTextBoxColumn1.Name = "USER2DataGridViewTextBoxColumn1"
        '
        'USER3DataGridViewTextBoxColumn1
        '
        Me.USER3DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178780)
        Me.USER3DataGridViewTextBoxColumn1.Name = "USER3DataGridViewTextBoxColumn1"
        '
        'USER4DataGridViewTextBoxColumn1
        '
        Me.USER4DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178792)
        Me.USER4DataGridViewTextBoxColumn1.Name = "USER4DataGridViewTextBoxColumn1"
        '
        'USER5DataGridViewTextBoxColumn1
        '
        Me.USER5DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178788)
        Me.USER5DataGridViewTextBoxColumn1.Name = "USER5DataGridViewTextBoxColumn1"
        '
        'USER6DataGridViewTextBoxColumn1
        '
        Me.USER6DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178800)
        Me.USER6DataGridViewTextBoxColumn1.Name = "USER6DataGridViewTextBoxColumn1"
        '
        'USER7DataGridViewTextBoxColumn1
        '
        Me.USER7DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178700)
        Me.USER7DataGridViewTextBoxColumn1.Name = "USER7DataGridViewTextBoxColumn1"
        '
        'USER8DataGridViewTextBoxColumn1
        '
        Me.USER8DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178712)
        Me.USER8DataGridViewTextBoxColumn1.Name = "USER8DataGridViewTextBoxColumn1"
        '
        'USER9DataGridViewTextBoxColumn1
        '
        Me.USER9DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178708)
        Me.USER9DataGridViewTextBoxColumn1.Name = "USER9DataGridViewTextBoxColumn1"
        '
        '商品IDDataGridViewTextBoxColumn1
        '
        Me.商品IDDataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992226668)
        Me.商品IDDataGridViewTextBoxColumn1.Name = "商品IDDataGridViewTextBoxColumn1"
        '
        '入札件数DataGridViewTextBoxColumn1
        '
        Me.入札件数DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178720)
        Me.入札件数DataGridViewTextBoxColumn1.Name = "入札件数DataGridViewTextBoxColumn1"
        '
        '開始価格DataGridViewTextBoxColumn1
        '
        Me.開始価格DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178737)
        Me.開始価格DataGridViewTextBoxColumn1.Name = "開始価格DataGridViewTextBoxColumn1"
        '
        '終了価格DataGridViewTextBoxColumn1
        '
        Me.終了価格DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178882)
        Me.終了価格DataGridViewTextBoxColumn1.Name = "終了価格DataGridViewTextBoxColumn1"
        '
        '個数DataGridViewTextBoxColumn1
        '
        Me.個数DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992226568)
        Me.個数DataGridViewTextBoxColumn1.Name = "個数DataGridViewTextBoxColumn1"
        '
        '商品の状態DataGridViewTextBoxColumn1
        '
        Me.商品の状態DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178899)
        Me.商品の状態DataGridViewTextBoxColumn1.Name = "商品の状態DataGridViewTextBoxColumn1"
        '
        '返品の可否DataGridViewTextBoxColumn1
        '
        Me.返品の可否DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178914)
        Me.返品の可否DataGridViewTextBoxColumn1.Name = "返品の可否DataGridViewTextBoxColumn1"
        '
        'アクセス数DataGridViewTextBoxColumn1
        '
        Me.アクセス数DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178929)
        Me.アクセス数DataGridViewTextBoxColumn1.Name = "アクセス数DataGridViewTextBoxColumn1"
        '
        'ウォッチ数DataGridViewTextBoxColumn1
        '
        Me.ウォッチ数DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178816)
        Me.ウォッチ数DataGridViewTextBoxColumn1.Name = "ウォッチ数DataGridViewTextBoxColumn1"
        '
        '重さDataGridViewTextBoxColumn1
        '
        Me.重さDataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178839)
        Me.重さDataGridViewTextBoxColumn1.Name = "重さDataGridViewTextBoxColumn1"
        '
        '辺の合計DataGridViewTextBoxColumn1
        '
        Me.辺の合計DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178860)
        Me.辺の合計DataGridViewTextBoxColumn1.Name = "辺の合計DataGridViewTextBoxColumn1"
        '
        '配送方法DataGridViewTextBoxColumn1
        '
        Me.配送方法DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178867)
        Me.配送方法DataGridViewTextBoxColumn1.Name = "配送方法DataGridViewTextBoxColumn1"
        '
        'ふりがなDataGridViewTextBoxColumn1
        '
        Me.ふりがなDataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992196155)
        Me.ふりがなDataGridViewTextBoxColumn1.Name = "ふりがなDataGridViewTextBoxColumn1"
        '
        '郵便番号DataGridViewTextBoxColumn1
        '
        Me.郵便番号DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992196096)
        Me.郵便番号DataGridViewTextBoxColumn1.Name = "郵便番号DataGridViewTextBoxColumn1"
        '
        '住所DataGridViewTextBoxColumn1
        '
        Me.住所DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992196113)
        Me.住所DataGridViewTextBoxColumn1.Name = "住所DataGridViewTextBoxColumn1"
        '
        '電話番号DataGridViewTextBoxColumn1
        '
        Me.電話番号DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179020)
        Me.電話番号DataGridViewTextBoxColumn1.Name = "電話番号DataGridViewTextBoxColumn1"
        '
        'EmailDataGridViewTextBoxColumn1
        '
        Me.EmailDataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179037)
        Me.EmailDataGridViewTextBoxColumn1.Name = "EmailDataGridViewTextBoxColumn1"
        '
        '備考DataGridViewTextBoxColumn1
        '
        Me.備考DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179048)
        Me.備考DataGridViewTextBoxColumn1.Name = "備考DataGridViewTextBoxColumn1"
        '
        'メモDataGridViewTextBoxColumn1
        '
        Me.メモDataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179045)
        Me.メモDataGridViewTextBoxColumn1.Name = "メモDataGridViewTextBoxColumn1"
        '
        '入金金額DataGridViewTextBoxColumn1
        '
        Me.入金金額DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179058)
        Me.入金金額DataGridViewTextBoxColumn1.Name = "入金金額DataGridViewTextBoxColumn1"
        '
        '消費税DataGridViewTextBoxColumn1
        '
        Me.消費税DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178947)
        Me.消費税DataGridViewTextBoxColumn1.Name = "消費税DataGridViewTextBoxColumn1"
        '
        '送料DataGridViewTextBoxColumn1
        '
        Me.送料DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178974)
        Me.送料DataGridViewTextBoxColumn1.Name = "送料DataGridViewTextBoxColumn1"
        '
        '宅配業者DataGridViewTextBoxColumn1
        '
        Me.宅配業者DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178987)
        Me.宅配業者DataGridViewTextBoxColumn1.Name = "宅配業者DataGridViewTextBoxColumn1"
        '
        '荷札番号DataGridViewTextBoxColumn1
        '
        Me.荷札番号DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178980)
        Me.荷札番号DataGridViewTextBoxColumn1.Name = "荷札番号DataGridViewTextBoxColumn1"
        '
        '日付指定DataGridViewTextBoxColumn1
        '
        Me.日付指定DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992178997)
        Me.日付指定DataGridViewTextBoxColumn1.Name = "日付指定DataGridViewTextBoxColumn1"
        '
        '時間指定DataGridViewTextBoxColumn1
        '
        Me.時間指定DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179142)
        Me.時間指定DataGridViewTextBoxColumn1.Name = "時間指定DataGridViewTextBoxColumn1"
        '
        '支払方法DataGridViewTextBoxColumn1
        '
        Me.支払方法DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179159)
        Me.支払方法DataGridViewTextBoxColumn1.Name = "支払方法DataGridViewTextBoxColumn1"
        '
        '自社請求DataGridViewTextBoxColumn1
        '
        Me.自社請求DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179168)
        Me.自社請求DataGridViewTextBoxColumn1.Name = "自社請求DataGridViewTextBoxColumn1"
        '
        'MyData1DataGridViewTextBoxColumn1
        '
        Me.MyData1DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179185)
        Me.MyData1DataGridViewTextBoxColumn1.Name = "MyData1DataGridViewTextBoxColumn1"
        '
        'MyData2DataGridViewTextBoxColumn1
        '
        Me.MyData2DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179075)
        Me.MyData2DataGridViewTextBoxColumn1.Name = "MyData2DataGridViewTextBoxColumn1"
        '
        'MyData3DataGridViewTextBoxColumn1
        '
        Me.MyData3DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179101)
        Me.MyData3DataGridViewTextBoxColumn1.Name = "MyData3DataGridViewTextBoxColumn1"
        '
        'MyData4DataGridViewTextBoxColumn1
        '
        Me.MyData4DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179119)
        Me.MyData4DataGridViewTextBoxColumn1.Name = "MyData4DataGridViewTextBoxColumn1"
        '
        'MyData5DataGridViewTextBoxColumn1
        '
        Me.MyData5DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179129)
        Me.MyData5DataGridViewTextBoxColumn1.Name = "MyData5DataGridViewTextBoxColumn1"
        '
        'MyData6DataGridViewTextBoxColumn1
        '
        Me.MyData6DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179275)
        Me.MyData6DataGridViewTextBoxColumn1.Name = "MyData6DataGridViewTextBoxColumn1"
        '
        'はこBOONDataGridViewTextBoxColumn1
        '
        Me.はこBOONDataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179269)
        Me.はこBOONDataGridViewTextBoxColumn1.Name = "はこBOONDataGridViewTextBoxColumn1"
        '
        '評価URLDataGridViewTextBoxColumn1
        '
        Me.評価URLDataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179306)
        Me.評価URLDataGridViewTextBoxColumn1.Name = "評価URLDataGridViewTextBoxColumn1"
        '
        '評価しないDataGridViewTextBoxColumn1
        '
        Me.評価しないDataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179321)
        Me.評価しないDataGridViewTextBoxColumn1.Name = "評価しないDataGridViewTextBoxColumn1"
        '
        '評価済DataGridViewTextBoxColumn1
        '
        Me.評価済DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179208)
        Me.評価済DataGridViewTextBoxColumn1.Name = "評価済DataGridViewTextBoxColumn1"
        '
        '手数料DataGridViewTextBoxColumn1
        '
        Me.手数料DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179227)
        Me.手数料DataGridViewTextBoxColumn1.Name = "手数料DataGridViewTextBoxColumn1"
        '
        'WebURLDataGridViewTextBoxColumn1
        '
        Me.WebURLDataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179222)
        Me.WebURLDataGridViewTextBoxColumn1.Name = "WebURLDataGridViewTextBoxColumn1"
        '
        'TaxChkDataGridViewTextBoxColumn1
        '
        Me.TaxChkDataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179233)
        Me.TaxChkDataGridViewTextBoxColumn1.Name = "TaxChkDataGridViewTextBoxColumn1"
        '
        'AIDandyIDDataGridViewTextBoxColumn
        '
        Me.AIDandyIDDataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179260)
        Me.AIDandyIDDataGridViewTextBoxColumn.Name = "AIDandyIDDataGridViewTextBoxColumn"
        '
        '入札URLDataGridViewTextBoxColumn
        '
        Me.入札URLDataGridViewTextBoxColumn.DataPropertyName = Global.StringTable.GetString(1992179404)
        Me.入札URLDataGridViewTextBoxColumn.Name = "入札URLDataGridViewTextBoxColumn"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179411)
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'こわれものDataGridViewTextBoxColumn1
        '
        Me.こわれものDataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179425)
        Me.こわれものDataGridViewTextBoxColumn1.Name = "こわれものDataGridViewTextBoxColumn1"
        '
        '着払いDataGridViewTextBoxColumn1
        '
        Me.着払いDataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179440)
        Me.着払いDataGridViewTextBoxColumn1.Name = "着払いDataGridViewTextBoxColumn1"
        '
        '代引きDataGridViewTextBoxColumn1
        '
        Me.代引きDataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179331)
        Me.代引きDataGridViewTextBoxColumn1.Name = "代引きDataGridViewTextBoxColumn1"
        '
        '保冷DataGridViewTextBoxColumn1
        '
        Me.保冷DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179358)
        Me.保冷DataGridViewTextBoxColumn1.Name = "保冷DataGridViewTextBoxColumn1"
        '
        '冷凍DataGridViewTextBoxColumn1
        '
        Me.冷凍DataGridViewTextBoxColumn1.DataPropertyName = Global.StringTable.GetString(1992179371)
        Me.冷凍DataGridViewTextBoxColumn1.Name = "冷凍DataGridViewTextBoxColumn1"
        '
        'GarvetecDatas
        '
        Me.GarvetecDatas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridBindingSource
        '
        Me.GridBindingSource.DataMember = Global.StringTable.GetString(1992178571)
        Me.GridBindingSource.DataSource = Me.GarvetecDatas
        '
        'RulesBindingSource
        '
        Me.RulesBindingSource.DataMember = Global.StringTable.GetString(1992164346)
        Me.RulesBindingSource.DataSource = Me.GarvetecDatas
        '
        'LookupBinding
        '
        Me.LookupBinding.DataMember = Global.StringTable.GetString(1992226641)
        Me.LookupBinding.DataSource = Me.GarvetecDatas
        '
        'DetailBindingSource
        '
        Me.DetailBindingSource.DataMember = Global.StringTable.GetString(1992206415)
        Me.DetailBindingSource.DataSource = Me.GarvetecDatas
        '
        'HistoryBindingSource
        '
        Me.HistoryBindingSource.DataMember = Global.StringTable.GetString(1992209823)
        Me.HistoryBindingSource.DataSource = Me.GarvetecDatas
        '
        'GetDataSource01
        '
        Me.GetDataSource01.DataMember = Global.StringTable.GetString(1992222886)
        Me.GetDataSource01.DataSource = Me.GarvetecDatas
        '
        'GetDataSource02
        '
        Me.GetDataSource02.DataMember = Global.StringTable.GetString(1992208190)
        Me.GetDataSource02.DataSource = Me.GarvetecDatas
        '
        'GetDataSource03
        '
        Me.GetDataSource03.DataMember = Global.StringTable.GetString(1992195482)
        Me.GetDataSource03.DataSource = Me.GarvetecDatas
        '
        'GetDataSource04
        '
        Me.GetDataSource04.DataMember = Global.StringTable.GetString(1992193850)
        Me.GetDataSource04.DataSource = Me.GarvetecDatas
        '
        'GetDataSource05
        '
        Me.GetDataSource05.DataMember = Global.StringTable.GetString(1992180058)
        Me.GetDataSource05.DataSource = Me.GarvetecDatas
        '
        'GetDataSource06
        '
        Me.GetDataSource06.DataMember = Global.StringTable.GetString(1992219753)
        Me.GetDataSource06.DataSource = Me.GarvetecDatas
        '
        'GetDataSource07
        '
        Me.GetDataSource07.DataMember = Global.StringTable.GetString(1992173771)
        Me.GetDataSource07.DataSource = Me.GarvetecDatas
        '
        'GetDataSource08
        '
        Me.GetDataSource08.DataMember = Global.StringTable.GetString(1992172139)
        Me.GetDataSource08.DataSource = Me.GarvetecDatas
        '
        'DataSource10
        '
        Me.DataSource10.DataMember = Global.StringTable.GetString(1992186618)
        Me.DataSource10.DataSource = Me.GarvetecDatas
        '
        'DataSource11
        '
        Me.DataSource11.DataMember = Global.StringTable.GetString(1992186839)
        Me.DataSource11.DataSource = Me.GarvetecDatas
        '
        'DataSource12
        '
        Me.DataSource12.DataMember = Global.StringTable.GetString(1992186941)
        Me.DataSource12.DataSource = Me.GarvetecDatas
        '
        'DataSource13
        '
        Me.DataSource13.DataMember = Global.StringTable.GetString(1992187163)
        Me.DataSource13.DataSource = Me.GarvetecDatas
        '
        'DataSource14
        '
        Me.DataSource14.DataMember = Global.StringTable.GetString(1992272081)
        Me.DataSource14.DataSource = Me.GarvetecDatas
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1150, 780)
        Me.Controls.Add(Me.MainTabs)
        Me.Controls.Add(Me.MainMenu)
        Me.MainMenuStrip = Me.MainMenu
        Me.Name = "Form1"
        Me.MainMenu.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenu02.ResumeLayout(False)
        Me.ContextMenu03.ResumeLayout(False)
        Me.RowMenu.ResumeLayout(False)
        Me.GridMenu.ResumeLayout(False)
        Me.TrayMenu.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.SettingsTab.ResumeLayout(False)
        Me.SettingsTab.PerformLayout()
        Me.ToolPanel.ResumeLayout(False)
        Me.ToolPanel.PerformLayout()
        Me.WebTab.ResumeLayout(False)
        Me.WebTab.PerformLayout()
        Me.FilterPanel.ResumeLayout(False)
        Me.FilterPanel.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.OptionsGroup.ResumeLayout(False)
        Me.OptionsGroup.PerformLayout()
        Me.Panel02.ResumeLayout(False)
        Me.Panel02.PerformLayout()
        Me.NavigationPanel.ResumeLayout(False)
        Me.NavigationPanel.PerformLayout()
        Me.Panel01.ResumeLayout(False)
        Me.Panel01.PerformLayout()
        Me.ResultsTab.ResumeLayout(False)
        Me.ResultsTab.PerformLayout()
        Me.MainTabs.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSource14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSource13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSource12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSource11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSource10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetDataSource08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetDataSource07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetDataSource06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetDataSource05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetDataSource04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetDataSource03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetDataSource02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetDataSource01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookupBinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RulesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarvetecDatas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
