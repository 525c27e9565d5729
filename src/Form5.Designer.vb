Partial Class Form5
    Inherits System.Windows.Forms.Form

    'VS2008 Windowsフォーム デザイナで必要です。
    Private _components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは VS2008 Windowsフォーム デザイナで必要です。
    'Windowsフォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Pass_Box = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Txb_User = New System.Windows.Forms.TextBox
        Me.TopPnl = New System.Windows.Forms.Panel
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me._components)
        Me.GarvetecDatasDataSet = New Global.ZalvaZo.GarvetecDatasDataSet
        Me.TableAdapterManager = New Global.ZalvaZo.TableAdapterManager
        Me.InProgressBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.InProgressTableAdapter = New Global.ZalvaZo.OleDbTableAdapter3
        Me.ToolCBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.ToolCTableAdapter = New Global.ZalvaZo.AcquireToolCTableAdapter
        Me.ToolFBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.ToolFTableAdapter = New Global.ZalvaZo.AcquireToolFTableAdapter
        Me.ToolRBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.ToolRTableAdapter = New Global.ZalvaZo.AcquireToolRTableAdapter
        Me.UserItemSetBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.UserItemSetTableAdapter = New Global.ZalvaZo.UserItemSetTableAdapter
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.TradeNavCBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.TradeNavCTableAdapter = New Global.ZalvaZo.TradeNavCTableAdapter
        Me.TradeNavDBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.TradeNavDTableAdapter = New Global.ZalvaZo.TradeNavDTableAdapter
        Me.TradeNavMBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.TradeNavMTableAdapter = New Global.ZalvaZo.GarvetecDatasTableAdapter15
        Me.OptionBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.OptionTableAdapter = New Global.ZalvaZo.OptionTableAdapter
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser
        Me.TopPnl.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.GarvetecDatasDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InProgressBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToolCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToolFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToolRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserItemSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.TradeNavCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TradeNavDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TradeNavMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'TextBox16
        Me.TextBox16.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox16.Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(321, 37)
        Me.TextBox16.Name = "Id_Box"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(170, 22)
        Me.TextBox16.TabIndex = 80
        'Pass_Box
        Me.Pass_Box.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Pass_Box.Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Pass_Box.Location = New System.Drawing.Point(69, 36)
        Me.Pass_Box.Name = "Pass_Box"
        Me.Pass_Box.ReadOnly = True
        Me.Pass_Box.Size = New System.Drawing.Size(170, 22)
        Me.Pass_Box.TabIndex = 79
        'TextBox8
        Me.TextBox8.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox8.Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(81, 37)
        Me.TextBox8.Name = "Php_Box"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(52, 22)
        Me.TextBox8.TabIndex = 85
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(0, 41)
        Me.Label19.Name = "Label10"
        Me.Label19.Size = New System.Drawing.Size(63, 13)
        Me.Label19.TabIndex = 81
        Me.Label19.Text = "ユーザー ID"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(26, 46)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(49, 13)
        Me.Label13.TabIndex = 86
        Me.Label13.Text = "Php 文字"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 14)
        Me.Label1.Name = "Label14"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "履歴管理"
        'TextBox3
        Me.TextBox3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox3.Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(3, 9)
        Me.TextBox3.Name = "Txb_Log"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox3.Size = New System.Drawing.Size(488, 22)
        Me.TextBox3.TabIndex = 74
        Me.TextBox3.Tag = System.String.Empty
        'Panel5
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(819, 93)
        Me.Panel5.Name = ErrorMessages.GetString(1992071442)
        Me.Panel5.Size = New System.Drawing.Size(15, 457)
        Me.Panel5.TabIndex = 98
        'Txb_User
        Me.Txb_User.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Txb_User.Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txb_User.Location = New System.Drawing.Point(81, 5)
        Me.Txb_User.Name = "Txb_User"
        Me.Txb_User.ReadOnly = True
        Me.Txb_User.Size = New System.Drawing.Size(100, 22)
        Me.Txb_User.TabIndex = 84
        'TopPnl
        Me.TopPnl.Controls.Add(Me.WebBrowser1)
        Me.TopPnl.Controls.Add(Me.Label2)
        Me.TopPnl.Controls.Add(Me.Label31)
        Me.TopPnl.Controls.Add(Me.TextBox16)
        Me.TopPnl.Controls.Add(Me.Pass_Box)
        Me.TopPnl.Controls.Add(Me.Label19)
        Me.TopPnl.Controls.Add(Me.TextBox3)
        Me.TopPnl.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopPnl.Location = New System.Drawing.Point(273, 0)
        Me.TopPnl.Name = "TopPnl"
        Me.TopPnl.Size = New System.Drawing.Size(561, 93)
        Me.TopPnl.TabIndex = 97
        'WebBrowser1
        Me.WebBrowser1.Location = New System.Drawing.Point(497, 27)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "Rbr_Vnc"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(44, 31)
        Me.WebBrowser1.TabIndex = 88
        Me.WebBrowser1.Visible = False
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 72)
        Me.Label2.Name = "Label15"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 87
        Me.Label2.Text = "接続ユーザー"
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(266, 41)
        Me.Label31.Name = "Label16"
        Me.Label31.Size = New System.Drawing.Size(49, 13)
        Me.Label31.TabIndex = 82
        Me.Label31.Text = "RFIDID"
        'Panel2
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(258, 0)
        Me.Panel2.Name = "SidePnl"
        Me.Panel2.Size = New System.Drawing.Size(15, 550)
        Me.Panel2.TabIndex = 96
        'Panel1
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.TextBox8)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Txb_User)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.ListView1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "TopLftPnl"
        Me.Panel1.Size = New System.Drawing.Size(258, 550)
        Me.Panel1.TabIndex = 95
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(12, 70)
        Me.Label30.Name = "OpeTog_Lbl"
        Me.Label30.Size = New System.Drawing.Size(63, 13)
        Me.Label30.TabIndex = 78
        Me.Label30.Text = "操作タブ位置"
        'TextBox4
        Me.TextBox4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox4.Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(81, 65)
        Me.TextBox4.Name = "Lmt_Lbl"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(117, 22)
        Me.TextBox4.TabIndex = 76
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'ListView1
        Me.ListView1.BackColor = System.Drawing.Color.Cornsilk
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.ListView1.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListView1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ListView1.Location = New System.Drawing.Point(15, 98)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "LstVw_Log"
        Me.ListView1.Size = New System.Drawing.Size(239, 440)
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.TabIndex = 73
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        'ColumnHeader1
        Me.ColumnHeader1.Text = ""
        'ColumnHeader2
        Me.ColumnHeader2.Text = ""
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader2.Width = 145
        'ColumnHeader3
        Me.ColumnHeader3.Text = ""
        Me.ColumnHeader3.Width = 28
        'ImageList1
        Me.ImageList1.ImageStream = CType(resources.GetObject("Image_Pic.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "X1.png")
        Me.ImageList1.Images.SetKeyName(1, "X2.png")
        Me.ImageList1.Images.SetKeyName(2, "X3.png")
        'GarvetecDatasDataSet
        Me.GarvetecDatasDataSet.DataSetName = "GarvetecDatasDataSet"
        Me.GarvetecDatasDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'TableAdapterManager
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.DGV1TableAdapter = Nothing
        Me.TableAdapterManager.DGV2TableAdapter = Nothing
        Me.TableAdapterManager.DGVsortTableAdapter = Nothing
        Me.TableAdapterManager.Form2CHKTableAdapter = Nothing
        Me.TableAdapterManager.From8statesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Global.ZalvaZo.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserInfoTableAdapter = Nothing
        Me.TableAdapterManager.User項目SetC1TableAdapter = Nothing
        Me.TableAdapterManager.User項目SetC2TableAdapter = Nothing
        Me.TableAdapterManager.User項目SetC3TableAdapter = Nothing
        Me.TableAdapterManager.User項目SetC4TableAdapter = Nothing
        Me.TableAdapterManager.User項目SetTableAdapter = Nothing
        Me.TableAdapterManager.webORGsetTableAdapter = Nothing
        Me.TableAdapterManager.その他設定TableAdapter = Nothing
        Me.TableAdapterManager.オプションTableAdapter = Nothing
        Me.TableAdapterManager.出品中TableAdapter = Nothing
        Me.TableAdapterManager.出品中データー出力TableAdapter = Nothing
        Me.TableAdapterManager.印刷ラベルTableAdapter = Nothing
        Me.TableAdapterManager.印刷リストTableAdapter = Nothing
        Me.TableAdapterManager.取引ナビCTableAdapter = Nothing
        Me.TableAdapterManager.取引ナビDTableAdapter = Nothing
        Me.TableAdapterManager.取引ナビMTableAdapter = Nothing
        Me.TableAdapterManager.取引中TableAdapter = Nothing
        Me.TableAdapterManager.取引完了TableAdapter = Nothing
        Me.TableAdapterManager.取得ツールCTableAdapter = Nothing
        Me.TableAdapterManager.取得ツールFTableAdapter = Nothing
        Me.TableAdapterManager.取得ツールRTableAdapter = Nothing
        Me.TableAdapterManager.口座登録TableAdapter = Nothing
        Me.TableAdapterManager.完了データー出力TableAdapter = Nothing
        Me.TableAdapterManager.完了ナビCTableAdapter = Nothing
        Me.TableAdapterManager.完了ナビDTableAdapter = Nothing
        Me.TableAdapterManager.完了ナビMTableAdapter = Nothing
        Me.TableAdapterManager.定型文1TableAdapter = Nothing
        Me.TableAdapterManager.定型文2TableAdapter = Nothing
        Me.TableAdapterManager.定型文3TableAdapter = Nothing
        Me.TableAdapterManager.定型文4TableAdapter = Nothing
        Me.TableAdapterManager.掲示板TableAdapter = Nothing
        Me.TableAdapterManager.時間指定TableAdapter = Nothing
        Me.TableAdapterManager.発送Option2TableAdapter = Nothing
        Me.TableAdapterManager.発送OptionTableAdapter = Nothing
        Me.TableAdapterManager.発送種類TableAdapter = Nothing
        Me.TableAdapterManager.評価文TableAdapter = Nothing
        'InProgressBindingSource
        Me.InProgressBindingSource.DataMember = ErrorMessages.GetString(1992178571)
        Me.InProgressBindingSource.DataSource = Me.GarvetecDatasDataSet
        'InProgressTableAdapter
        Me.InProgressTableAdapter.SetEnabled(True)
        'ToolCBindingSource
        Me.ToolCBindingSource.DataMember = ErrorMessages.GetString(1992190108)
        Me.ToolCBindingSource.DataSource = Me.GarvetecDatasDataSet
        'ToolCTableAdapter
        Me.ToolCTableAdapter.SetClearBeforeFill(True)
        'ToolFBindingSource
        Me.ToolFBindingSource.DataMember = ErrorMessages.GetString(1992190781)
        Me.ToolFBindingSource.DataSource = Me.GarvetecDatasDataSet
        'ToolFTableAdapter
        Me.ToolFTableAdapter.SetClearBeforeFill(True)
        'ToolRBindingSource
        Me.ToolRBindingSource.DataMember = ErrorMessages.GetString(1992191991)
        Me.ToolRBindingSource.DataSource = Me.GarvetecDatasDataSet
        'ToolRTableAdapter
        Me.ToolRTableAdapter.SetClearBeforeFill(True)
        'UserItemSetBindingSource
        Me.UserItemSetBindingSource.DataMember = ErrorMessages.GetString(1992224692)
        Me.UserItemSetBindingSource.DataSource = Me.GarvetecDatasDataSet
        'UserItemSetTableAdapter
        Me.UserItemSetTableAdapter.SetClearBeforeFill(True)
        'Panel4
        Me.Panel4.BackColor = System.Drawing.Color.PapayaWhip
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Location = New System.Drawing.Point(405, 279)
        Me.Panel4.Name = ErrorMessages.GetString(1992071974)
        Me.Panel4.Size = New System.Drawing.Size(250, 51)
        Me.Panel4.TabIndex = 99
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font(ErrorMessages.GetString(1992060056), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(31, 9)
        Me.Label3.Name = ErrorMessages.GetString(1992072326)
        Me.Label3.Size = New System.Drawing.Size(200, 32)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = ErrorMessages.GetString(1992060091)
        'TradeNavCBindingSource
        Me.TradeNavCBindingSource.DataMember = ErrorMessages.GetString(1992219753)
        Me.TradeNavCBindingSource.DataSource = Me.GarvetecDatasDataSet
        'TradeNavCTableAdapter
        Me.TradeNavCTableAdapter.SetClearBeforeFill(True)
        'TradeNavDBindingSource
        Me.TradeNavDBindingSource.DataMember = ErrorMessages.GetString(1992173771)
        Me.TradeNavDBindingSource.DataSource = Me.GarvetecDatasDataSet
        'TradeNavDTableAdapter
        Me.TradeNavDTableAdapter.SetClearBeforeFill(True)
        'TradeNavMBindingSource
        Me.TradeNavMBindingSource.DataMember = ErrorMessages.GetString(1992172139)
        Me.TradeNavMBindingSource.DataSource = Me.GarvetecDatasDataSet
        'TradeNavMTableAdapter
        Me.TradeNavMTableAdapter.SetClearBeforeFill(True)
        'OptionBindingSource
        Me.OptionBindingSource.DataMember = ErrorMessages.GetString(1992222454)
        Me.OptionBindingSource.DataSource = Me.GarvetecDatasDataSet
        'OptionTableAdapter
        Me.OptionTableAdapter.SetClearBeforeFill(True)
        'WebBrowser2
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2.Location = New System.Drawing.Point(273, 93)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "Wbr_Main"
        Me.WebBrowser2.Size = New System.Drawing.Size(546, 457)
        Me.WebBrowser2.TabIndex = 99
        'Form5
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 550)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.WebBrowser2)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.TopPnl)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "form5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = My.MySettings.Default.form5
        Me.MinimumSize = New System.Drawing.Size(850, 588)
        Me.Name = "Form5"
        Me.Text = "オーククラブver2 AUCTIONia(*^^*)"
        Me.TopPnl.ResumeLayout(False)
        Me.TopPnl.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.GarvetecDatasDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InProgressBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToolCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToolFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToolRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserItemSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.TradeNavCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TradeNavDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TradeNavMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Pass_Box As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Txb_User As System.Windows.Forms.TextBox
    Friend WithEvents TopPnl As System.Windows.Forms.Panel
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents GarvetecDatasDataSet As Global.ZalvaZo.GarvetecDatasDataSet
    Friend WithEvents TableAdapterManager As Global.ZalvaZo.TableAdapterManager
    Friend WithEvents InProgressBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InProgressTableAdapter As Global.ZalvaZo.OleDbTableAdapter3
    Friend WithEvents ToolCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolCTableAdapter As Global.ZalvaZo.AcquireToolCTableAdapter
    Friend WithEvents ToolFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolFTableAdapter As Global.ZalvaZo.AcquireToolFTableAdapter
    Friend WithEvents ToolRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolRTableAdapter As Global.ZalvaZo.AcquireToolRTableAdapter
    Friend WithEvents UserItemSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserItemSetTableAdapter As Global.ZalvaZo.UserItemSetTableAdapter
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TradeNavCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TradeNavCTableAdapter As Global.ZalvaZo.TradeNavCTableAdapter
    Friend WithEvents TradeNavDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TradeNavDTableAdapter As Global.ZalvaZo.TradeNavDTableAdapter
    Friend WithEvents TradeNavMBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TradeNavMTableAdapter As Global.ZalvaZo.GarvetecDatasTableAdapter15
    Friend WithEvents OptionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OptionTableAdapter As Global.ZalvaZo.OptionTableAdapter
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser

End Class
