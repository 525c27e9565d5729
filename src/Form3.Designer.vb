<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox46 = New System.Windows.Forms.GroupBox()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me._textBox102 = New System.Windows.Forms.TextBox()
        Me._textBox103 = New System.Windows.Forms.TextBox()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.TextBox127 = New System.Windows.Forms.TextBox()
        Me.TextBox128 = New System.Windows.Forms.TextBox()
        Me.TextBox129 = New System.Windows.Forms.TextBox()
        Me.TextBox130 = New System.Windows.Forms.TextBox()
        Me.TextBox131 = New System.Windows.Forms.TextBox()
        Me.TextBox132 = New System.Windows.Forms.TextBox()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.TextBox115 = New System.Windows.Forms.TextBox()
        Me.GetGroupBox4 = New System.Windows.Forms.GroupBox()
        Me.textBox85 = New System.Windows.Forms.TextBox()
        Me.textBox86 = New System.Windows.Forms.TextBox()
        Me.textBox87 = New System.Windows.Forms.TextBox()
        Me.textBox88 = New System.Windows.Forms.TextBox()
        Me.textBox89 = New System.Windows.Forms.TextBox()
        Me.textBox90 = New System.Windows.Forms.TextBox()
        Me.textBox91 = New System.Windows.Forms.TextBox()
        Me.textBox92 = New System.Windows.Forms.TextBox()
        Me.textBox93 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me._textBox12 = New System.Windows.Forms.TextBox()
        Me.SecondPhoneTextBox = New System.Windows.Forms.TextBox()
        Me.SeventhTextBox = New System.Windows.Forms.TextBox()
        Me.EighthTextBox = New System.Windows.Forms.TextBox()
        Me.SixthTextBox = New System.Windows.Forms.TextBox()
        Me.FifthTextBox = New System.Windows.Forms.TextBox()
        Me.GetTextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.GetTextBox51 = New System.Windows.Forms.TextBox()
        Me.NameBox = New System.Windows.Forms.TextBox()
        Me.AddressBox = New System.Windows.Forms.TextBox()
        Me.PhoneBox = New System.Windows.Forms.TextBox()
        Me.EmailBox = New System.Windows.Forms.TextBox()
        Me.SelectionComboBox = New System.Windows.Forms.ComboBox()
        Me.GetComboBox1 = New System.Windows.Forms.ComboBox()
        Me.PrimaryOption = New System.Windows.Forms.RadioButton()
        Me._groupBox12 = New System.Windows.Forms.GroupBox()
        Me._checkBox3 = New System.Windows.Forms.CheckBox()
        Me.radioButton27 = New System.Windows.Forms.RadioButton()
        Me._groupBox11 = New System.Windows.Forms.GroupBox()
        Me._radioButton24 = New System.Windows.Forms.RadioButton()
        Me.GetOptionBox02 = New System.Windows.Forms.CheckBox()
        Me.GetOptionBox03 = New System.Windows.Forms.CheckBox()
        Me.PartnerCheckBox = New System.Windows.Forms.CheckBox()
        Me._checkBox41 = New System.Windows.Forms.CheckBox()
        Me._checkBox5 = New System.Windows.Forms.CheckBox()
        Me.checkBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox08 = New System.Windows.Forms.CheckBox()
        Me._checkBox4 = New System.Windows.Forms.CheckBox()
        Me._checkBox2 = New System.Windows.Forms.CheckBox()
        Me.checkBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox09 = New System.Windows.Forms.CheckBox()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me._button1 = New System.Windows.Forms.Button()
        Me._button14 = New System.Windows.Forms.Button()
        Me._button16 = New System.Windows.Forms.Button()
        Me._button18 = New System.Windows.Forms.Button()
        Me._button19 = New System.Windows.Forms.Button()
        Me._button29 = New System.Windows.Forms.Button()
        Me._button30 = New System.Windows.Forms.Button()
        Me.button2 = New System.Windows.Forms.Button()
        Me.button3 = New System.Windows.Forms.Button()
        Me.button4 = New System.Windows.Forms.Button()
        Me.button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.HistoryGrid = New System.Windows.Forms.DataGridView()
        Me.DetailsGrid = New System.Windows.Forms.DataGridView()
        Me._idDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._titleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._folderDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._garvetecDatasDataSet = New ZalvaZo.GarvetecDatasDataSet()
        Me._userInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._userSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._userSetC1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._userSetC2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._dgv1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._webOrgSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._acquireToolRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._acquireToolFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._acquireToolCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._otherSettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.accountRegistrationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._userSetC3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._userSetC4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._reviewTextBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._printListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._timeSpecBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.shippingOption2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me._userInfoTableAdapter = New ZalvaZo.UserInfoTableAdapter()
        Me._userSetTableAdapter = New ZalvaZo.UserItemSetTableAdapter()
        Me._userSetC1TableAdapter = New ZalvaZo.UserSetC1TableAdapter()
        Me._userSetC2TableAdapter = New ZalvaZo.UserSetC2TableAdapter()
        Me._dgv1TableAdapter = New ZalvaZo.Dgv1TableAdapter()
        Me._webOrgSetTableAdapter = New ZalvaZo.WebOrgSetTableAdapter()
        Me._acquireToolRTableAdapter = New ZalvaZo.AcquireToolRTableAdapter()
        Me._acquireToolFTableAdapter = New ZalvaZo.AcquireToolFTableAdapter()
        Me._acquireToolCTableAdapter = New ZalvaZo.AcquireToolCTableAdapter()
        Me._otherSettingsTableAdapter = New ZalvaZo.OtherSettingsTableAdapter()
        Me.accountRegistrationTableAdapter = New ZalvaZo.AccountRegistrationTableAdapter()
        Me.RecordStore = New ZalvaZo.OptionTableAdapter()
        Me._userSetC3TableAdapter = New ZalvaZo.UserSetC3TableAdapter()
        Me._userSetC4TableAdapter = New ZalvaZo.UserSetC4TableAdapter()
        Me._reviewTextTableAdapter = New ZalvaZo.ReviewTextTableAdapter()
        Me._printListTableAdapter = New ZalvaZo.GarvetecDatasTableAdapter3()
        Me._timeSpecTableAdapter = New ZalvaZo.TimeSpecTableAdapter()
        Me.shippingOption2TableAdapter = New ZalvaZo.GarvetecDatasTableAdapter12()
        Me.RecordSource = New ZalvaZo.ShippingOptionTableAdapter()
        Me.RecordList = New ZalvaZo.ShipmentTypeTableAdapter()
        Me.RecordView = New ZalvaZo.PrintLabelTableAdapter()
        Me.GroupBox46.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GetGroupBox4.SuspendLayout()
        Me._groupBox12.SuspendLayout()
        Me._groupBox11.SuspendLayout()
        CType(Me.HistoryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._userInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._userSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._userSetC1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._userSetC2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._dgv1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._webOrgSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._acquireToolRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._acquireToolFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._acquireToolCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._otherSettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.accountRegistrationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._userSetC3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._userSetC4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._reviewTextBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._printListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._timeSpecBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shippingOption2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._garvetecDatasDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.TextBox98)
        Me.GroupBox46.Controls.Add(Me.TextBox99)
        Me.GroupBox46.Controls.Add(Me.TextBox100)
        Me.GroupBox46.Controls.Add(Me.TextBox101)
        Me.GroupBox46.Controls.Add(Me._textBox102)
        Me.GroupBox46.Controls.Add(Me._textBox103)
        Me.GroupBox46.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(230, 174)
        Me.GroupBox46.TabIndex = 0
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "GroupBox46"
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(6, 18)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(210, 19)
        Me.TextBox98.TabIndex = 1
        '
        'TextBox99
        '
        Me.TextBox99.Location = New System.Drawing.Point(6, 43)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(210, 19)
        Me.TextBox99.TabIndex = 2
        '
        'TextBox100
        '
        Me.TextBox100.Location = New System.Drawing.Point(6, 68)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(210, 19)
        Me.TextBox100.TabIndex = 3
        '
        'TextBox101
        '
        Me.TextBox101.Location = New System.Drawing.Point(6, 93)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(210, 19)
        Me.TextBox101.TabIndex = 4
        '
        '_textBox102
        '
        Me._textBox102.Location = New System.Drawing.Point(6, 118)
        Me._textBox102.Name = "TextBox102"
        Me._textBox102.Size = New System.Drawing.Size(210, 19)
        Me._textBox102.TabIndex = 5
        '
        '_textBox103
        '
        Me._textBox103.Location = New System.Drawing.Point(6, 143)
        Me._textBox103.Name = "TextBox103"
        Me._textBox103.Size = New System.Drawing.Size(210, 19)
        Me._textBox103.TabIndex = 6
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.TextBox127)
        Me.GroupBox38.Controls.Add(Me.TextBox128)
        Me.GroupBox38.Controls.Add(Me.TextBox129)
        Me.GroupBox38.Controls.Add(Me.TextBox130)
        Me.GroupBox38.Controls.Add(Me.TextBox131)
        Me.GroupBox38.Controls.Add(Me.TextBox132)
        Me.GroupBox38.Location = New System.Drawing.Point(12, 196)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(230, 174)
        Me.GroupBox38.TabIndex = 7
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "GroupBox38"
        '
        'TextBox127
        '
        Me.TextBox127.Location = New System.Drawing.Point(6, 18)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(210, 19)
        Me.TextBox127.TabIndex = 8
        '
        'TextBox128
        '
        Me.TextBox128.Location = New System.Drawing.Point(6, 43)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(210, 19)
        Me.TextBox128.TabIndex = 9
        '
        'TextBox129
        '
        Me.TextBox129.Location = New System.Drawing.Point(6, 68)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(210, 19)
        Me.TextBox129.TabIndex = 10
        '
        'TextBox130
        '
        Me.TextBox130.Location = New System.Drawing.Point(6, 93)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(210, 19)
        Me.TextBox130.TabIndex = 11
        '
        'TextBox131
        '
        Me.TextBox131.Location = New System.Drawing.Point(6, 118)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(210, 19)
        Me.TextBox131.TabIndex = 12
        '
        'TextBox132
        '
        Me.TextBox132.Location = New System.Drawing.Point(6, 143)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(210, 19)
        Me.TextBox132.TabIndex = 13
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.TextBox110)
        Me.GroupBox31.Controls.Add(Me.TextBox111)
        Me.GroupBox31.Controls.Add(Me.TextBox112)
        Me.GroupBox31.Controls.Add(Me.TextBox113)
        Me.GroupBox31.Controls.Add(Me.TextBox114)
        Me.GroupBox31.Controls.Add(Me.TextBox115)
        Me.GroupBox31.Location = New System.Drawing.Point(12, 380)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(230, 174)
        Me.GroupBox31.TabIndex = 14
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "GroupBox31"
        '
        'TextBox110
        '
        Me.TextBox110.Location = New System.Drawing.Point(6, 18)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(210, 19)
        Me.TextBox110.TabIndex = 15
        '
        'TextBox111
        '
        Me.TextBox111.Location = New System.Drawing.Point(6, 43)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(210, 19)
        Me.TextBox111.TabIndex = 16
        '
        'TextBox112
        '
        Me.TextBox112.Location = New System.Drawing.Point(6, 68)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(210, 19)
        Me.TextBox112.TabIndex = 17
        '
        'TextBox113
        '
        Me.TextBox113.Location = New System.Drawing.Point(6, 93)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(210, 19)
        Me.TextBox113.TabIndex = 18
        '
        'TextBox114
        '
        Me.TextBox114.Location = New System.Drawing.Point(6, 118)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(210, 19)
        Me.TextBox114.TabIndex = 19
        '
        'TextBox115
        '
        Me.TextBox115.Location = New System.Drawing.Point(6, 143)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(210, 19)
        Me.TextBox115.TabIndex = 20
        '
        'GetGroupBox4
        '
        Me.GetGroupBox4.Controls.Add(Me.textBox85)
        Me.GetGroupBox4.Controls.Add(Me.textBox86)
        Me.GetGroupBox4.Controls.Add(Me.textBox87)
        Me.GetGroupBox4.Controls.Add(Me.textBox88)
        Me.GetGroupBox4.Controls.Add(Me.textBox89)
        Me.GetGroupBox4.Controls.Add(Me.textBox90)
        Me.GetGroupBox4.Controls.Add(Me.textBox91)
        Me.GetGroupBox4.Controls.Add(Me.textBox92)
        Me.GetGroupBox4.Controls.Add(Me.textBox93)
        Me.GetGroupBox4.Location = New System.Drawing.Point(250, 12)
        Me.GetGroupBox4.Name = "GetGroupBox4"
        Me.GetGroupBox4.Size = New System.Drawing.Size(230, 249)
        Me.GetGroupBox4.TabIndex = 21
        Me.GetGroupBox4.TabStop = False
        Me.GetGroupBox4.Text = "GetGroupBox4"
        '
        'textBox85
        '
        Me.textBox85.Location = New System.Drawing.Point(6, 18)
        Me.textBox85.Name = "textBox85"
        Me.textBox85.Size = New System.Drawing.Size(210, 19)
        Me.textBox85.TabIndex = 22
        '
        'textBox86
        '
        Me.textBox86.Location = New System.Drawing.Point(6, 43)
        Me.textBox86.Name = "textBox86"
        Me.textBox86.Size = New System.Drawing.Size(210, 19)
        Me.textBox86.TabIndex = 23
        '
        'textBox87
        '
        Me.textBox87.Location = New System.Drawing.Point(6, 68)
        Me.textBox87.Name = "textBox87"
        Me.textBox87.Size = New System.Drawing.Size(210, 19)
        Me.textBox87.TabIndex = 24
        '
        'textBox88
        '
        Me.textBox88.Location = New System.Drawing.Point(6, 93)
        Me.textBox88.Name = "textBox88"
        Me.textBox88.Size = New System.Drawing.Size(210, 19)
        Me.textBox88.TabIndex = 25
        '
        'textBox89
        '
        Me.textBox89.Location = New System.Drawing.Point(6, 118)
        Me.textBox89.Name = "textBox89"
        Me.textBox89.Size = New System.Drawing.Size(210, 19)
        Me.textBox89.TabIndex = 26
        '
        'textBox90
        '
        Me.textBox90.Location = New System.Drawing.Point(6, 143)
        Me.textBox90.Name = "textBox90"
        Me.textBox90.Size = New System.Drawing.Size(210, 19)
        Me.textBox90.TabIndex = 27
        '
        'textBox91
        '
        Me.textBox91.Location = New System.Drawing.Point(6, 168)
        Me.textBox91.Name = "textBox91"
        Me.textBox91.Size = New System.Drawing.Size(210, 19)
        Me.textBox91.TabIndex = 28
        '
        'textBox92
        '
        Me.textBox92.Location = New System.Drawing.Point(6, 193)
        Me.textBox92.Name = "textBox92"
        Me.textBox92.Size = New System.Drawing.Size(210, 19)
        Me.textBox92.TabIndex = 29
        '
        'textBox93
        '
        Me.textBox93.Location = New System.Drawing.Point(6, 218)
        Me.textBox93.Name = "textBox93"
        Me.textBox93.Size = New System.Drawing.Size(210, 19)
        Me.textBox93.TabIndex = 30
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.accountRegistrationBindingSource
        Me.ComboBox1.DisplayMember = StringTable.GetString(1992189018)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(250, 275)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(210, 20)
        Me.ComboBox1.TabIndex = 31
        Me.ComboBox1.ValueMember = StringTable.GetString(1992206404)
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(250, 301)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(210, 19)
        Me.TextBox13.TabIndex = 32
        '
        '_textBox12
        '
        Me._textBox12.Location = New System.Drawing.Point(250, 327)
        Me._textBox12.Name = "_textBox12"
        Me._textBox12.Size = New System.Drawing.Size(210, 19)
        Me._textBox12.TabIndex = 33
        '
        'SecondPhoneTextBox
        '
        Me.SecondPhoneTextBox.Location = New System.Drawing.Point(250, 353)
        Me.SecondPhoneTextBox.Name = "SecondPhoneTextBox"
        Me.SecondPhoneTextBox.Size = New System.Drawing.Size(210, 19)
        Me.SecondPhoneTextBox.TabIndex = 34
        '
        'SeventhTextBox
        '
        Me.SeventhTextBox.Location = New System.Drawing.Point(490, 12)
        Me.SeventhTextBox.Name = "SeventhTextBox"
        Me.SeventhTextBox.Size = New System.Drawing.Size(200, 19)
        Me.SeventhTextBox.TabIndex = 35
        '
        'EighthTextBox
        '
        Me.EighthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoreBindingSource, StringTable.GetString(1992222341), True))
        Me.EighthTextBox.Location = New System.Drawing.Point(490, 38)
        Me.EighthTextBox.Name = "EighthTextBox"
        Me.EighthTextBox.Size = New System.Drawing.Size(200, 19)
        Me.EighthTextBox.TabIndex = 36
        '
        'SixthTextBox
        '
        Me.SixthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoreBindingSource, StringTable.GetString(1992222546), True))
        Me.SixthTextBox.Location = New System.Drawing.Point(490, 64)
        Me.SixthTextBox.Name = "SixthTextBox"
        Me.SixthTextBox.Size = New System.Drawing.Size(200, 19)
        Me.SixthTextBox.TabIndex = 37
        '
        'FifthTextBox
        '
        Me.FifthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoreBindingSource, StringTable.GetString(1992222372), True))
        Me.FifthTextBox.Location = New System.Drawing.Point(490, 90)
        Me.FifthTextBox.Name = "FifthTextBox"
        Me.FifthTextBox.Size = New System.Drawing.Size(200, 19)
        Me.FifthTextBox.TabIndex = 38
        '
        'GetTextBox10
        '
        Me.GetTextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoreBindingSource, StringTable.GetString(1992222356), True))
        Me.GetTextBox10.Location = New System.Drawing.Point(490, 116)
        Me.GetTextBox10.Name = "GetTextBox10"
        Me.GetTextBox10.Size = New System.Drawing.Size(200, 19)
        Me.GetTextBox10.TabIndex = 39
        '
        'TextBox53
        '
        Me.TextBox53.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource3, "Column4", True))
        Me.TextBox53.Location = New System.Drawing.Point(490, 142)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(200, 19)
        Me.TextBox53.TabIndex = 40
        '
        'GetTextBox51
        '
        Me.GetTextBox51.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource3, "管理番号", True))
        Me.GetTextBox51.Location = New System.Drawing.Point(490, 168)
        Me.GetTextBox51.Name = "GetTextBox51"
        Me.GetTextBox51.Size = New System.Drawing.Size(200, 19)
        Me.GetTextBox51.TabIndex = 41
        '
        'NameBox
        '
        Me.NameBox.Location = New System.Drawing.Point(490, 194)
        Me.NameBox.Name = "NameBox"
        Me.NameBox.Size = New System.Drawing.Size(200, 19)
        Me.NameBox.TabIndex = 42
        '
        'AddressBox
        '
        Me.AddressBox.Location = New System.Drawing.Point(490, 220)
        Me.AddressBox.Name = "AddressBox"
        Me.AddressBox.Size = New System.Drawing.Size(200, 19)
        Me.AddressBox.TabIndex = 43
        '
        'PhoneBox
        '
        Me.PhoneBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me._otherSettingsBindingSource, StringTable.GetString(1992226072), True))
        Me.PhoneBox.Location = New System.Drawing.Point(490, 246)
        Me.PhoneBox.Name = "PhoneBox"
        Me.PhoneBox.Size = New System.Drawing.Size(200, 19)
        Me.PhoneBox.TabIndex = 44
        '
        'EmailBox
        '
        Me.EmailBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me._otherSettingsBindingSource, StringTable.GetString(1992226089), True))
        Me.EmailBox.Location = New System.Drawing.Point(490, 272)
        Me.EmailBox.Name = "EmailBox"
        Me.EmailBox.Size = New System.Drawing.Size(200, 19)
        Me.EmailBox.TabIndex = 45
        '
        'SelectionComboBox
        '
        Me.SelectionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me._otherSettingsBindingSource, StringTable.GetString(1992226102), True))
        Me.SelectionComboBox.FormattingEnabled = True
        Me.SelectionComboBox.Location = New System.Drawing.Point(490, 298)
        Me.SelectionComboBox.Name = "SelectionComboBox"
        Me.SelectionComboBox.Size = New System.Drawing.Size(200, 20)
        Me.SelectionComboBox.TabIndex = 46
        '
        'GetComboBox1
        '
        Me.GetComboBox1.DataSource = Me.shippingOption2BindingSource
        Me.GetComboBox1.DisplayMember = StringTable.GetString(1992271944)
        Me.GetComboBox1.FormattingEnabled = True
        Me.GetComboBox1.Location = New System.Drawing.Point(490, 324)
        Me.GetComboBox1.Name = "GetComboBox1"
        Me.GetComboBox1.Size = New System.Drawing.Size(200, 20)
        Me.GetComboBox1.TabIndex = 47
        '
        'PrimaryOption
        '
        Me.PrimaryOption.AutoSize = True
        Me.PrimaryOption.Location = New System.Drawing.Point(710, 12)
        Me.PrimaryOption.Name = "PrimaryOption"
        Me.PrimaryOption.TabIndex = 48
        Me.PrimaryOption.Text = "PrimaryOption"
        Me.PrimaryOption.UseVisualStyleBackColor = True
        '
        '_checkBox3
        '
        Me._checkBox3.AutoSize = True
        Me._checkBox3.Location = New System.Drawing.Point(710, 36)
        Me._checkBox3.Name = "_checkBox3"
        Me._checkBox3.TabIndex = 49
        Me._checkBox3.Text = "_checkBox3"
        Me._checkBox3.UseVisualStyleBackColor = True
        '
        '_groupBox12
        '
        Me._groupBox12.Controls.Add(Me.radioButton27)
        Me._groupBox12.Location = New System.Drawing.Point(965, 245)
        Me._groupBox12.Name = "_groupBox12"
        Me._groupBox12.Size = New System.Drawing.Size(110, 45)
        Me._groupBox12.TabIndex = 80
        Me._groupBox12.TabStop = False
        '
        'radioButton27
        '
        Me.radioButton27.AutoSize = True
        Me.radioButton27.Location = New System.Drawing.Point(6, 18)
        Me.radioButton27.Name = "radioButton27"
        Me.radioButton27.TabIndex = 50
        Me.radioButton27.Text = "radioButton27"
        Me.radioButton27.UseVisualStyleBackColor = True
        '
        '_groupBox11
        '
        Me._groupBox11.Controls.Add(Me._radioButton24)
        Me._groupBox11.Location = New System.Drawing.Point(965, 295)
        Me._groupBox11.Name = "_groupBox11"
        Me._groupBox11.Size = New System.Drawing.Size(110, 45)
        Me._groupBox11.TabIndex = 81
        Me._groupBox11.TabStop = False
        '
        '_radioButton24
        '
        Me._radioButton24.AutoSize = True
        Me._radioButton24.Location = New System.Drawing.Point(6, 18)
        Me._radioButton24.Name = "_radioButton24"
        Me._radioButton24.TabIndex = 51
        Me._radioButton24.Text = "_radioButton24"
        Me._radioButton24.UseVisualStyleBackColor = True
        '
        'GetOptionBox02
        '
        Me.GetOptionBox02.AutoSize = True
        Me.GetOptionBox02.Location = New System.Drawing.Point(710, 108)
        Me.GetOptionBox02.Name = "GetOptionBox02"
        Me.GetOptionBox02.TabIndex = 52
        Me.GetOptionBox02.Text = "GetOptionBox02"
        Me.GetOptionBox02.UseVisualStyleBackColor = True
        '
        'GetOptionBox03
        '
        Me.GetOptionBox03.AutoSize = True
        Me.GetOptionBox03.Location = New System.Drawing.Point(710, 132)
        Me.GetOptionBox03.Name = "GetOptionBox03"
        Me.GetOptionBox03.TabIndex = 53
        Me.GetOptionBox03.Text = "GetOptionBox03"
        Me.GetOptionBox03.UseVisualStyleBackColor = True
        '
        'PartnerCheckBox
        '
        Me.PartnerCheckBox.AutoSize = True
        Me.PartnerCheckBox.Location = New System.Drawing.Point(710, 156)
        Me.PartnerCheckBox.Name = "PartnerCheckBox"
        Me.PartnerCheckBox.TabIndex = 54
        Me.PartnerCheckBox.Text = "PartnerCheckBox"
        Me.PartnerCheckBox.UseVisualStyleBackColor = True
        '
        '_checkBox41
        '
        Me._checkBox41.AutoSize = True
        Me._checkBox41.Location = New System.Drawing.Point(710, 180)
        Me._checkBox41.Name = "_checkBox41"
        Me._checkBox41.TabIndex = 55
        Me._checkBox41.Text = "_checkBox41"
        Me._checkBox41.UseVisualStyleBackColor = True
        '
        '_checkBox5
        '
        Me._checkBox5.AutoSize = True
        Me._checkBox5.Location = New System.Drawing.Point(710, 204)
        Me._checkBox5.Name = "_checkBox5"
        Me._checkBox5.TabIndex = 56
        Me._checkBox5.Text = "_checkBox5"
        Me._checkBox5.UseVisualStyleBackColor = True
        '
        'checkBox6
        '
        Me.checkBox6.AutoSize = True
        Me.checkBox6.Location = New System.Drawing.Point(710, 228)
        Me.checkBox6.Name = "checkBox6"
        Me.checkBox6.TabIndex = 57
        Me.checkBox6.Text = "checkBox6"
        Me.checkBox6.UseVisualStyleBackColor = True
        '
        'CheckBox08
        '
        Me.CheckBox08.AutoSize = True
        Me.CheckBox08.Location = New System.Drawing.Point(710, 252)
        Me.CheckBox08.Name = "CheckBox08"
        Me.CheckBox08.TabIndex = 58
        Me.CheckBox08.Text = "CheckBox08"
        Me.CheckBox08.UseVisualStyleBackColor = True
        '
        '_checkBox4
        '
        Me._checkBox4.AutoSize = True
        Me._checkBox4.Location = New System.Drawing.Point(710, 276)
        Me._checkBox4.Name = "_checkBox4"
        Me._checkBox4.TabIndex = 59
        Me._checkBox4.Text = "_checkBox4"
        Me._checkBox4.UseVisualStyleBackColor = True
        '
        '_checkBox2
        '
        Me._checkBox2.AutoSize = True
        Me._checkBox2.Location = New System.Drawing.Point(965, 170)
        Me._checkBox2.Name = "_checkBox2"
        Me._checkBox2.TabIndex = 82
        Me._checkBox2.Text = "_checkBox2"
        Me._checkBox2.UseVisualStyleBackColor = True
        '
        'checkBox7
        '
        Me.checkBox7.AutoSize = True
        Me.checkBox7.Location = New System.Drawing.Point(965, 194)
        Me.checkBox7.Name = "checkBox7"
        Me.checkBox7.TabIndex = 83
        Me.checkBox7.Text = "checkBox7"
        Me.checkBox7.UseVisualStyleBackColor = True
        '
        'CheckBox09
        '
        Me.CheckBox09.AutoSize = True
        Me.CheckBox09.Location = New System.Drawing.Point(965, 218)
        Me.CheckBox09.Name = "CheckBox09"
        Me.CheckBox09.TabIndex = 84
        Me.CheckBox09.Text = "CheckBox09"
        Me.CheckBox09.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(880, 12)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 60
        Me.SaveButton.Text = "SaveButton"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(880, 41)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 23)
        Me.Button13.TabIndex = 61
        Me.Button13.Text = "Button13"
        Me.Button13.UseVisualStyleBackColor = True
        '
        '_button1
        '
        Me._button1.Location = New System.Drawing.Point(880, 70)
        Me._button1.Name = "_button1"
        Me._button1.Size = New System.Drawing.Size(75, 23)
        Me._button1.TabIndex = 62
        Me._button1.Text = "_button1"
        Me._button1.UseVisualStyleBackColor = True
        '
        '_button14
        '
        Me._button14.Location = New System.Drawing.Point(880, 99)
        Me._button14.Name = "_button14"
        Me._button14.Size = New System.Drawing.Size(75, 23)
        Me._button14.TabIndex = 63
        Me._button14.Text = "_button14"
        Me._button14.UseVisualStyleBackColor = True
        '
        '_button16
        '
        Me._button16.Location = New System.Drawing.Point(880, 128)
        Me._button16.Name = "_button16"
        Me._button16.Size = New System.Drawing.Size(75, 23)
        Me._button16.TabIndex = 64
        Me._button16.Text = "_button16"
        Me._button16.UseVisualStyleBackColor = True
        '
        '_button18
        '
        Me._button18.Location = New System.Drawing.Point(880, 157)
        Me._button18.Name = "_button18"
        Me._button18.Size = New System.Drawing.Size(75, 23)
        Me._button18.TabIndex = 65
        Me._button18.Text = "_button18"
        Me._button18.UseVisualStyleBackColor = True
        '
        '_button19
        '
        Me._button19.Location = New System.Drawing.Point(880, 186)
        Me._button19.Name = "_button19"
        Me._button19.Size = New System.Drawing.Size(75, 23)
        Me._button19.TabIndex = 66
        Me._button19.Text = "_button19"
        Me._button19.UseVisualStyleBackColor = True
        '
        '_button29
        '
        Me._button29.Location = New System.Drawing.Point(880, 215)
        Me._button29.Name = "_button29"
        Me._button29.Size = New System.Drawing.Size(75, 23)
        Me._button29.TabIndex = 67
        Me._button29.Text = "_button29"
        Me._button29.UseVisualStyleBackColor = True
        '
        '_button30
        '
        Me._button30.Location = New System.Drawing.Point(880, 244)
        Me._button30.Name = "_button30"
        Me._button30.Size = New System.Drawing.Size(75, 23)
        Me._button30.TabIndex = 68
        Me._button30.Text = "_button30"
        Me._button30.UseVisualStyleBackColor = True
        '
        'button2
        '
        Me.button2.Location = New System.Drawing.Point(880, 273)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(75, 23)
        Me.button2.TabIndex = 69
        Me.button2.Text = "button2"
        Me.button2.UseVisualStyleBackColor = True
        '
        'button3
        '
        Me.button3.Location = New System.Drawing.Point(880, 302)
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(75, 23)
        Me.button3.TabIndex = 70
        Me.button3.Text = "button3"
        Me.button3.UseVisualStyleBackColor = True
        '
        'button4
        '
        Me.button4.Location = New System.Drawing.Point(880, 331)
        Me.button4.Name = "button4"
        Me.button4.Size = New System.Drawing.Size(75, 23)
        Me.button4.TabIndex = 71
        Me.button4.Text = "button4"
        Me.button4.UseVisualStyleBackColor = True
        '
        'button5
        '
        Me.button5.Location = New System.Drawing.Point(880, 360)
        Me.button5.Name = "button5"
        Me.button5.Size = New System.Drawing.Size(75, 23)
        Me.button5.TabIndex = 72
        Me.button5.Text = "button5"
        Me.button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(965, 12)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 75
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(965, 41)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 76
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(965, 70)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 77
        Me.Button8.Text = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(965, 99)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 78
        Me.Button9.Text = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(965, 128)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 79
        Me.Button10.Text = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'HistoryGrid
        '
        Me.HistoryGrid.AllowUserToAddRows = False
        Me.HistoryGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HistoryGrid.DataMember = StringTable.GetString(1992273110)
        Me.HistoryGrid.DataSource = Me._garvetecDatasDataSet
        Me.HistoryGrid.Location = New System.Drawing.Point(250, 400)
        Me.HistoryGrid.Name = "HistoryGrid"
        Me.HistoryGrid.RowTemplate.Height = 21
        Me.HistoryGrid.Size = New System.Drawing.Size(310, 160)
        Me.HistoryGrid.TabIndex = 73
        '
        'DetailsGrid
        '
        Me.DetailsGrid.AutoGenerateColumns = False
        Me.DetailsGrid.AllowUserToAddRows = False
        Me.DetailsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DetailsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._idDataGridViewTextBoxColumn1, Me._titleDataGridViewTextBoxColumn, Me._folderDataGridViewTextBoxColumn})
        Me.DetailsGrid.DataSource = Me._printListBindingSource
        Me.DetailsGrid.Location = New System.Drawing.Point(570, 400)
        Me.DetailsGrid.Name = "DetailsGrid"
        Me.DetailsGrid.RowTemplate.Height = 21
        Me.DetailsGrid.Size = New System.Drawing.Size(385, 160)
        Me.DetailsGrid.TabIndex = 74
        '
        '_idDataGridViewTextBoxColumn1
        '
        Me._idDataGridViewTextBoxColumn1.DataPropertyName = StringTable.GetString(1992206404)
        Me._idDataGridViewTextBoxColumn1.HeaderText = StringTable.GetString(1992206404)
        Me._idDataGridViewTextBoxColumn1.Name = "_idDataGridViewTextBoxColumn1"
        '
        '_titleDataGridViewTextBoxColumn
        '
        Me._titleDataGridViewTextBoxColumn.DataPropertyName = StringTable.GetString(1992219517)
        Me._titleDataGridViewTextBoxColumn.HeaderText = StringTable.GetString(1992219517)
        Me._titleDataGridViewTextBoxColumn.Name = "_titleDataGridViewTextBoxColumn"
        '
        '_folderDataGridViewTextBoxColumn
        '
        Me._folderDataGridViewTextBoxColumn.DataPropertyName = StringTable.GetString(1992219401)
        Me._folderDataGridViewTextBoxColumn.HeaderText = StringTable.GetString(1992219401)
        Me._folderDataGridViewTextBoxColumn.Name = "_folderDataGridViewTextBoxColumn"
        '
        '_garvetecDatasDataSet
        '
        Me._garvetecDatasDataSet.DataSetName = "GarvetecDatasDataSet"
        Me._garvetecDatasDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '_userInfoBindingSource
        '
        Me._userInfoBindingSource.DataMember = StringTable.GetString(1992196199)
        Me._userInfoBindingSource.DataSource = Me._garvetecDatasDataSet
        '
        '_userSetBindingSource
        '
        Me._userSetBindingSource.DataMember = StringTable.GetString(1992224692)
        Me._userSetBindingSource.DataSource = Me._garvetecDatasDataSet
        '
        '_userSetC1BindingSource
        '
        Me._userSetC1BindingSource.DataMember = StringTable.GetString(1992203036)
        Me._userSetC1BindingSource.DataSource = Me._garvetecDatasDataSet
        '
        '_userSetC2BindingSource
        '
        Me._userSetC2BindingSource.DataMember = StringTable.GetString(1992203850)
        Me._userSetC2BindingSource.DataSource = Me._garvetecDatasDataSet
        '
        '_dgv1BindingSource
        '
        Me._dgv1BindingSource.DataMember = StringTable.GetString(1992206415)
        Me._dgv1BindingSource.DataSource = Me._garvetecDatasDataSet
        '
        '_webOrgSetBindingSource
        '
        Me._webOrgSetBindingSource.DataMember = StringTable.GetString(1992221378)
        Me._webOrgSetBindingSource.DataSource = Me._garvetecDatasDataSet
        '
        '_acquireToolRBindingSource
        '
        Me._acquireToolRBindingSource.DataMember = StringTable.GetString(1992191991)
        Me._acquireToolRBindingSource.DataSource = Me._garvetecDatasDataSet
        '
        '_acquireToolFBindingSource
        '
        Me._acquireToolFBindingSource.DataMember = StringTable.GetString(1992190781)
        Me._acquireToolFBindingSource.DataSource = Me._garvetecDatasDataSet
        '
        '_acquireToolCBindingSource
        '
        Me._acquireToolCBindingSource.DataMember = StringTable.GetString(1992190108)
        Me._acquireToolCBindingSource.DataSource = Me._garvetecDatasDataSet
        '
        '_otherSettingsBindingSource
        '
        Me._otherSettingsBindingSource.DataMember = StringTable.GetString(1992226057)
        Me._otherSettingsBindingSource.DataSource = Me._garvetecDatasDataSet
        '
        'accountRegistrationBindingSource
        '
        Me.accountRegistrationBindingSource.DataMember = StringTable.GetString(1992189001)
        Me.accountRegistrationBindingSource.DataSource = Me._garvetecDatasDataSet
        '
        'StoreBindingSource
        '
        Me.StoreBindingSource.DataMember = StringTable.GetString(1992222454)
        Me.StoreBindingSource.DataSource = Me._garvetecDatasDataSet
        '
        '_userSetC3BindingSource
        '
        Me._userSetC3BindingSource.DataMember = StringTable.GetString(1992200416)
        Me._userSetC3BindingSource.DataSource = Me._garvetecDatasDataSet
        '
        '_userSetC4BindingSource
        '
        Me._userSetC4BindingSource.DataMember = StringTable.GetString(1992222886)
        Me._userSetC4BindingSource.DataSource = Me._garvetecDatasDataSet
        '
        '_reviewTextBindingSource
        '
        Me._reviewTextBindingSource.DataMember = StringTable.GetString(1992273201)
        Me._reviewTextBindingSource.DataSource = Me._garvetecDatasDataSet
        '
        '_printListBindingSource
        '
        Me._printListBindingSource.DataMember = StringTable.GetString(1992219502)
        Me._printListBindingSource.DataSource = Me._garvetecDatasDataSet
        '
        '_timeSpecBindingSource
        '
        Me._timeSpecBindingSource.DataMember = StringTable.GetString(1992179142)
        Me._timeSpecBindingSource.DataSource = Me._garvetecDatasDataSet
        '
        'shippingOption2BindingSource
        '
        Me.shippingOption2BindingSource.DataMember = StringTable.GetString(1992185761)
        Me.shippingOption2BindingSource.DataSource = Me._garvetecDatasDataSet
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = StringTable.GetString(1992272081)
        Me.BindingSource1.DataSource = Me._garvetecDatasDataSet
        '
        'BindingSource3
        '
        Me.BindingSource3.DataMember = StringTable.GetString(1992213820)
        Me.BindingSource3.DataSource = Me._garvetecDatasDataSet
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1080, 575)
        Me.Controls.Add(Me.GroupBox46)
        Me.Controls.Add(Me.GroupBox38)
        Me.Controls.Add(Me.GroupBox31)
        Me.Controls.Add(Me.GetGroupBox4)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me._textBox12)
        Me.Controls.Add(Me.SecondPhoneTextBox)
        Me.Controls.Add(Me.SeventhTextBox)
        Me.Controls.Add(Me.EighthTextBox)
        Me.Controls.Add(Me.SixthTextBox)
        Me.Controls.Add(Me.FifthTextBox)
        Me.Controls.Add(Me.GetTextBox10)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.GetTextBox51)
        Me.Controls.Add(Me.NameBox)
        Me.Controls.Add(Me.AddressBox)
        Me.Controls.Add(Me.PhoneBox)
        Me.Controls.Add(Me.EmailBox)
        Me.Controls.Add(Me.SelectionComboBox)
        Me.Controls.Add(Me.GetComboBox1)
        Me.Controls.Add(Me.PrimaryOption)
        Me.Controls.Add(Me._checkBox3)
        Me.Controls.Add(Me._groupBox12)
        Me.Controls.Add(Me._groupBox11)
        Me.Controls.Add(Me.GetOptionBox02)
        Me.Controls.Add(Me.GetOptionBox03)
        Me.Controls.Add(Me.PartnerCheckBox)
        Me.Controls.Add(Me._checkBox41)
        Me.Controls.Add(Me._checkBox5)
        Me.Controls.Add(Me.checkBox6)
        Me.Controls.Add(Me.CheckBox08)
        Me.Controls.Add(Me._checkBox4)
        Me.Controls.Add(Me._checkBox2)
        Me.Controls.Add(Me.checkBox7)
        Me.Controls.Add(Me.CheckBox09)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me._button1)
        Me.Controls.Add(Me._button14)
        Me.Controls.Add(Me._button16)
        Me.Controls.Add(Me._button18)
        Me.Controls.Add(Me._button19)
        Me.Controls.Add(Me._button29)
        Me.Controls.Add(Me._button30)
        Me.Controls.Add(Me.button2)
        Me.Controls.Add(Me.button3)
        Me.Controls.Add(Me.button4)
        Me.Controls.Add(Me.button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.HistoryGrid)
        Me.Controls.Add(Me.DetailsGrid)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "form3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Location = My.MySettings.Default.form3
        Me.Name = "Form3"
        Me.Text = "Form3"
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GetGroupBox4.ResumeLayout(False)
        Me.GetGroupBox4.PerformLayout()
        Me._groupBox12.ResumeLayout(False)
        Me._groupBox12.PerformLayout()
        Me._groupBox11.ResumeLayout(False)
        Me._groupBox11.PerformLayout()
        CType(Me.HistoryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._userInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._userSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._userSetC1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._userSetC2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._dgv1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._webOrgSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._acquireToolRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._acquireToolFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._acquireToolCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._otherSettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.accountRegistrationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._userSetC3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._userSetC4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._reviewTextBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._printListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._timeSpecBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shippingOption2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._garvetecDatasDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents _garvetecDatasDataSet As ZalvaZo.GarvetecDatasDataSet
    Friend WithEvents _userInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _userInfoTableAdapter As ZalvaZo.UserInfoTableAdapter
    Friend WithEvents _tableAdapterManager As ZalvaZo.TableAdapterManager
    Friend WithEvents _userSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _userSetTableAdapter As ZalvaZo.UserItemSetTableAdapter
    Friend WithEvents _userSetC1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _userSetC1TableAdapter As ZalvaZo.UserSetC1TableAdapter
    Friend WithEvents _userSetC2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _userSetC2TableAdapter As ZalvaZo.UserSetC2TableAdapter
    Friend WithEvents _userSetC3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _userSetC3TableAdapter As ZalvaZo.UserSetC3TableAdapter
    Friend WithEvents _dgv1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _dgv1TableAdapter As ZalvaZo.Dgv1TableAdapter
    Friend WithEvents _webOrgSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _webOrgSetTableAdapter As ZalvaZo.WebOrgSetTableAdapter
    Friend WithEvents _reviewTextBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _reviewTextTableAdapter As ZalvaZo.ReviewTextTableAdapter
    Friend WithEvents _acquireToolRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _acquireToolRTableAdapter As ZalvaZo.AcquireToolRTableAdapter
    Friend WithEvents _acquireToolFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _acquireToolFTableAdapter As ZalvaZo.AcquireToolFTableAdapter
    Friend WithEvents _acquireToolCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _acquireToolCTableAdapter As ZalvaZo.AcquireToolCTableAdapter
    Friend WithEvents _userSetC4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _userSetC4TableAdapter As ZalvaZo.UserSetC4TableAdapter
    Friend WithEvents _tabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents _groupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents _textBox75 As System.Windows.Forms.TextBox
    Friend WithEvents _label102 As System.Windows.Forms.Label
    Friend WithEvents _textBox74 As System.Windows.Forms.TextBox
    Friend WithEvents _label101 As System.Windows.Forms.Label
    Friend WithEvents _textBox73 As System.Windows.Forms.TextBox
    Friend WithEvents _label100 As System.Windows.Forms.Label
    Friend WithEvents _textBox72 As System.Windows.Forms.TextBox
    Friend WithEvents _label99 As System.Windows.Forms.Label
    Friend WithEvents _groupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents _checkBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents _button1 As System.Windows.Forms.Button
    Friend WithEvents _textBox71 As System.Windows.Forms.TextBox
    Friend WithEvents _label92 As System.Windows.Forms.Label
    Friend WithEvents _label31 As System.Windows.Forms.Label
    Friend WithEvents _button19 As System.Windows.Forms.Button
    Friend WithEvents _label82 As System.Windows.Forms.Label
    Friend WithEvents _textBox46 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox12 As System.Windows.Forms.TextBox
    Friend WithEvents _label83 As System.Windows.Forms.Label
    Friend WithEvents _textBox45 As System.Windows.Forms.TextBox
    Friend WithEvents _button18 As System.Windows.Forms.Button
    Friend WithEvents _button16 As System.Windows.Forms.Button
    Friend WithEvents _tabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents _groupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents _comboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents _groupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents _button14 As System.Windows.Forms.Button
    Friend WithEvents _label81 As System.Windows.Forms.Label
    Friend WithEvents _label80 As System.Windows.Forms.Label
    Friend WithEvents GetGroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox127 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox129 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox130 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents SecondPhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SeventhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EighthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SixthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FifthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents GetTextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents SelectionComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GetComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents PrimaryOption As System.Windows.Forms.RadioButton
    Friend WithEvents GetOptionBox02 As System.Windows.Forms.CheckBox
    Friend WithEvents GetOptionBox03 As System.Windows.Forms.CheckBox
    Friend WithEvents PartnerCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DetailsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents StoreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RecordStore As ZalvaZo.OptionTableAdapter
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents RecordSource As ZalvaZo.ShippingOptionTableAdapter
    Friend WithEvents RecordList As ZalvaZo.ShipmentTypeTableAdapter
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents RecordView As ZalvaZo.PrintLabelTableAdapter
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button

    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents NameBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents PhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents GeneralTab As System.Windows.Forms.TabPage
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents ContactGroup As System.Windows.Forms.GroupBox
    Friend WithEvents HistoryGrid As System.Windows.Forms.DataGridView
    Friend WithEvents HistoryTab As System.Windows.Forms.TabPage
    Friend WithEvents HistoryLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentGroup As System.Windows.Forms.GroupBox
    Friend WithEvents CashOption As System.Windows.Forms.RadioButton
    Friend WithEvents CardOption As System.Windows.Forms.RadioButton
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents PlanCombo As System.Windows.Forms.ComboBox
    Friend WithEvents PlanNoteBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents DiscountBox As System.Windows.Forms.TextBox
    Friend WithEvents QuantityBox As System.Windows.Forms.TextBox
    Friend WithEvents LotBox As System.Windows.Forms.TextBox
    Friend WithEvents BidBox As System.Windows.Forms.TextBox
    Friend WithEvents ReserveBox As System.Windows.Forms.TextBox
    Friend WithEvents CategoryCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SortCombo As System.Windows.Forms.ComboBox
    Friend WithEvents RegionCombo As System.Windows.Forms.ComboBox
    Friend WithEvents RegionLabel As System.Windows.Forms.Label
    Friend WithEvents CategoryLabel As System.Windows.Forms.Label
    Friend WithEvents SortLabel As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SummaryGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TitleBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionBox As System.Windows.Forms.TextBox
    Friend WithEvents StartPriceBox As System.Windows.Forms.TextBox
    Friend WithEvents EndPriceBox As System.Windows.Forms.TextBox
    Friend WithEvents ShippingBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesBox As System.Windows.Forms.TextBox
    Friend WithEvents SellerBox As System.Windows.Forms.TextBox
    Friend WithEvents BuyerBox As System.Windows.Forms.TextBox
    Friend WithEvents TrackingBox As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceBox As System.Windows.Forms.TextBox
    Friend WithEvents ContactBox As System.Windows.Forms.TextBox
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AutoRenewCheck As System.Windows.Forms.CheckBox
    Friend WithEvents NotifyCheck As System.Windows.Forms.CheckBox
    Friend WithEvents FilterGroup As System.Windows.Forms.GroupBox

    Friend WithEvents _checkBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents _label25 As System.Windows.Forms.Label
    Friend WithEvents _textBox26 As System.Windows.Forms.TextBox
    Friend WithEvents _label26 As System.Windows.Forms.Label
    Friend WithEvents _textBox23 As System.Windows.Forms.TextBox
    Friend WithEvents _label24 As System.Windows.Forms.Label
    Friend WithEvents _textBox21 As System.Windows.Forms.TextBox
    Friend WithEvents _label21 As System.Windows.Forms.Label
    Friend WithEvents _textBox22 As System.Windows.Forms.TextBox
    Friend WithEvents _label20 As System.Windows.Forms.Label
    Friend WithEvents _label19 As System.Windows.Forms.Label
    Friend WithEvents _textBox18 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox17 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox16 As System.Windows.Forms.TextBox
    Friend WithEvents _label16 As System.Windows.Forms.Label
    Friend WithEvents _textBox15 As System.Windows.Forms.TextBox
    Friend WithEvents _label15 As System.Windows.Forms.Label
    Friend WithEvents _tabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents _groupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents _checkBox58 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox59 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox56 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox57 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents _tabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents _label108 As System.Windows.Forms.Label
    Friend WithEvents _groupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents _checkBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox55 As System.Windows.Forms.CheckBox
    Friend WithEvents _textBox103 As System.Windows.Forms.TextBox
    Friend WithEvents _checkBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents _textBox102 As System.Windows.Forms.TextBox
    Friend WithEvents _checkBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents _label30 As System.Windows.Forms.Label
    Friend WithEvents _checkBox53 As System.Windows.Forms.CheckBox

    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox02 As System.Windows.Forms.CheckBox
    Friend WithEvents Label03 As System.Windows.Forms.Label
    Friend WithEvents CheckBox04 As System.Windows.Forms.CheckBox
    Friend WithEvents Label05 As System.Windows.Forms.Label
    Friend WithEvents CheckBox06 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox07 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox08 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox09 As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage45 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox46 As System.Windows.Forms.GroupBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents MaskedTextBox50 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents MaskedTextBox55 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents GroupBox57 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton58 As System.Windows.Forms.RadioButton

    Friend WithEvents _radioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents _label107 As System.Windows.Forms.Label
    Friend WithEvents _radioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents _comboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents _button30 As System.Windows.Forms.Button
    Friend WithEvents _radioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents _button29 As System.Windows.Forms.Button
    Friend WithEvents _checkBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents _radioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents _otherSettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _otherSettingsTableAdapter As ZalvaZo.OtherSettingsTableAdapter
    Friend WithEvents _printListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _printListTableAdapter As ZalvaZo.GarvetecDatasTableAdapter3
    Friend WithEvents _label29 As System.Windows.Forms.Label
    Friend WithEvents _idDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _titleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _folderDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _label40 As System.Windows.Forms.Label
    Friend WithEvents _groupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents _label41 As System.Windows.Forms.Label
    Friend WithEvents _radioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents _checkBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents _radioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents _timeSpecBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _timeSpecTableAdapter As ZalvaZo.TimeSpecTableAdapter
    Friend WithEvents _panel1 As System.Windows.Forms.Panel
    Friend WithEvents _groupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents _radioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents _checkBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents _checkBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents _label43 As System.Windows.Forms.Label
    Friend WithEvents _checkBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents _comboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents _label45 As System.Windows.Forms.Label

    Friend WithEvents topLabel As System.Windows.Forms.Label
    Friend WithEvents checkBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents textBox93 As System.Windows.Forms.TextBox
    Friend WithEvents checkBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents label117 As System.Windows.Forms.Label
    Friend WithEvents textBox90 As System.Windows.Forms.TextBox
    Friend WithEvents checkBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents textBox92 As System.Windows.Forms.TextBox
    Friend WithEvents label119 As System.Windows.Forms.Label
    Friend WithEvents textBox86 As System.Windows.Forms.TextBox
    Friend WithEvents checkBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents textBox88 As System.Windows.Forms.TextBox
    Friend WithEvents label113 As System.Windows.Forms.Label
    Friend WithEvents label115 As System.Windows.Forms.Label
    Friend WithEvents label118 As System.Windows.Forms.Label
    Friend WithEvents textBox91 As System.Windows.Forms.TextBox
    Friend WithEvents label114 As System.Windows.Forms.Label
    Friend WithEvents textBox87 As System.Windows.Forms.TextBox
    Friend WithEvents label116 As System.Windows.Forms.Label
    Friend WithEvents textBox89 As System.Windows.Forms.TextBox
    Friend WithEvents fieldLabel As System.Windows.Forms.Label
    Friend WithEvents textBox85 As System.Windows.Forms.TextBox
    Friend WithEvents label9 As System.Windows.Forms.Label
    Friend WithEvents radioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents label42 As System.Windows.Forms.Label
    Friend WithEvents radioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents shippingOption2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents shippingOption2TableAdapter As ZalvaZo.GarvetecDatasTableAdapter12
    Friend WithEvents button5 As System.Windows.Forms.Button
    Friend WithEvents button3 As System.Windows.Forms.Button
    Friend WithEvents button2 As System.Windows.Forms.Button
    Friend WithEvents button4 As System.Windows.Forms.Button
    Friend WithEvents accountRegistrationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents accountRegistrationTableAdapter As ZalvaZo.AccountRegistrationTableAdapter
    Friend WithEvents groupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents textBox47 As System.Windows.Forms.TextBox
    Friend WithEvents label46 As System.Windows.Forms.Label
    Friend WithEvents groupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents label49 As System.Windows.Forms.Label
    Friend WithEvents label48 As System.Windows.Forms.Label
    Friend WithEvents textBox64 As System.Windows.Forms.TextBox
    Friend WithEvents textBox59 As System.Windows.Forms.TextBox
    Friend WithEvents textBox58 As System.Windows.Forms.TextBox
    Friend WithEvents textBox57 As System.Windows.Forms.TextBox
    Friend WithEvents label52 As System.Windows.Forms.Label
End Class
