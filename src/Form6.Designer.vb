<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Me.LoadProgress = New System.Windows.Forms.ProgressBar()
        Me.PageBrowser = New System.Windows.Forms.WebBrowser()
        Me.StartButton = New System.Windows.Forms.Button()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.CodeColumn = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.AmountColumn = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.StatusColumn = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TitleColumn = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.DateColumn = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.SmallIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.CountLabel = New System.Windows.Forms.Label()
        Me.TradeDataSet = New ZalvaZo.GarvetecDatasDataSet()
        Me.TradeCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TradeCTableAdapter = New ZalvaZo.TradeNavCTableAdapter()
        Me.DataAdapterManager = New ZalvaZo.TableAdapterManager()
        Me.TradeDTableAdapter = New ZalvaZo.TradeNavDTableAdapter()
        Me.TradeMTableAdapter = New ZalvaZo.GarvetecDatasTableAdapter15()
        Me.TradeDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TradeMBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OptionsTableAdapter = New ZalvaZo.OptionTableAdapter()
        Me.AutoRunCheckBox = New System.Windows.Forms.CheckBox()
        CType(Me.TradeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TradeCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TradeDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TradeMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LoadProgress
        '
        Me.LoadProgress.Location = New System.Drawing.Point(213, 250)
        Me.LoadProgress.Name = "ProgressBar1"
        Me.LoadProgress.Size = New System.Drawing.Size(262, 18)
        Me.LoadProgress.TabIndex = 14
        '
        'PageBrowser
        '
        Me.PageBrowser.Location = New System.Drawing.Point(477, 2)
        Me.PageBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.PageBrowser.Name = "WebBrowser1"
        Me.PageBrowser.ScriptErrorsSuppressed = True
        Me.PageBrowser.Size = New System.Drawing.Size(207, 23)
        Me.PageBrowser.TabIndex = 13
        Me.PageBrowser.Visible = False
        '
        'StartButton
        '
        Me.StartButton.Location = New System.Drawing.Point(12, 4)
        Me.StartButton.Name = "Button1"
        Me.StartButton.Size = New System.Drawing.Size(107, 23)
        Me.StartButton.TabIndex = 11
        Me.StartButton.Text = "新着チェック"
        Me.StartButton.UseVisualStyleBackColor = True
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.BackColor = System.Drawing.Color.MintCream
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.CodeColumn, Me.AmountColumn, Me.StatusColumn, Me.TitleColumn, Me.DateColumn})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ListView1.Font = New System.Drawing.Font("Meiryo UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListView1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ListView1.Location = New System.Drawing.Point(0, 52)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(684, 560)
        Me.ListView1.SmallImageList = Me.SmallIcons
        Me.ListView1.TabIndex = 10
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'AmountColumn
        '
        Me.AmountColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AmountColumn.Width = 140
        '
        'StatusColumn
        '
        Me.StatusColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusColumn.Width = 100
        '
        'TitleColumn
        '
        Me.TitleColumn.Width = 370
        '
        'DateColumn
        '
        Me.DateColumn.Width = 100
        '
        'SmallIcons
        '
        Me.SmallIcons.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.SmallIcons.TransparentColor = System.Drawing.Color.Transparent
        Me.SmallIcons.Images.SetKeyName(0, "icon_garvetec01.gif")
        Me.SmallIcons.Images.SetKeyName(1, "icon_edit.gif")
        Me.SmallIcons.Images.SetKeyName(2, "1254495524_klipper.png")
        '
        'CountLabel
        '
        Me.CountLabel.AutoSize = True
        Me.CountLabel.Font = New System.Drawing.Font("Meiryo UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CountLabel.ForeColor = System.Drawing.Color.Firebrick
        Me.CountLabel.Location = New System.Drawing.Point(12, 30)
        Me.CountLabel.Name = "Label1"
        Me.CountLabel.Size = New System.Drawing.Size(0, 15)
        Me.CountLabel.TabIndex = 12
        '
        'TradeDataSet
        '
        Me.TradeDataSet.DataSetName = "GarvetecDatasDataSet"
        Me.TradeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TradeCBindingSource
        '
        Me.TradeCBindingSource.DataMember = ErrorMessages.GetString(1992219753)
        Me.TradeCBindingSource.DataSource = Me.TradeDataSet
        '
        'TradeCTableAdapter
        '
        Me.TradeCTableAdapter.SetClearBeforeFill(True)
        '
        'DataAdapterManager
        '
        Me.DataAdapterManager.BackupDataSetBeforeUpdate = False
        Me.DataAdapterManager.Connection = Nothing
        Me.DataAdapterManager.UpdateOrder = ZalvaZo.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.DataAdapterManager.取引ナビCTableAdapter = Me.TradeCTableAdapter
        Me.DataAdapterManager.取引ナビDTableAdapter = Me.TradeDTableAdapter
        Me.DataAdapterManager.取引ナビMTableAdapter = Me.TradeMTableAdapter
        '
        'TradeDTableAdapter
        '
        Me.TradeDTableAdapter.SetClearBeforeFill(True)
        '
        'TradeMTableAdapter
        '
        Me.TradeMTableAdapter.SetClearBeforeFill(True)
        '
        'TradeDBindingSource
        '
        Me.TradeDBindingSource.DataMember = ErrorMessages.GetString(1992173771)
        Me.TradeDBindingSource.DataSource = Me.TradeDataSet
        '
        'TradeMBindingSource
        '
        Me.TradeMBindingSource.DataMember = ErrorMessages.GetString(1992172139)
        Me.TradeMBindingSource.DataSource = Me.TradeDataSet
        '
        'OptionsBindingSource
        '
        Me.OptionsBindingSource.DataMember = ErrorMessages.GetString(1992222454)
        Me.OptionsBindingSource.DataSource = Me.TradeDataSet
        '
        'OptionsTableAdapter
        '
        Me.OptionsTableAdapter.SetClearBeforeFill(True)
        '
        'AutoRunCheckBox
        '
        Me.AutoRunCheckBox.AutoSize = True
        Me.AutoRunCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.OptionsBindingSource, "音簡素", True))
        Me.AutoRunCheckBox.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AutoRunCheckBox.Location = New System.Drawing.Point(140, 8)
        Me.AutoRunCheckBox.Name = "CheckBox1"
        Me.AutoRunCheckBox.Size = New System.Drawing.Size(232, 17)
        Me.AutoRunCheckBox.TabIndex = 15
        Me.AutoRunCheckBox.Text = "音声の簡素化"
        Me.AutoRunCheckBox.UseVisualStyleBackColor = True
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 612)
        Me.Controls.Add(Me.AutoRunCheckBox)
        Me.Controls.Add(Me.LoadProgress)
        Me.Controls.Add(Me.PageBrowser)
        Me.Controls.Add(Me.StartButton)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.CountLabel)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "form6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = My.MySettings.Default.form6
        Me.MaximumSize = New System.Drawing.Size(700, 650)
        Me.MinimumSize = New System.Drawing.Size(700, 650)
        Me.Name = "Form6"
        Me.Text = "落札者の取引ナビキャッチャー"
        CType(Me.TradeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TradeCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TradeDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TradeMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LoadProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents PageBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Private WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents CodeColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents AmountColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents StatusColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents TitleColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents DateColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents TradeDataSet As ZalvaZo.GarvetecDatasDataSet
    Friend WithEvents TradeCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TradeCTableAdapter As ZalvaZo.TradeNavCTableAdapter
    Friend WithEvents DataAdapterManager As ZalvaZo.TableAdapterManager
    Friend WithEvents TradeDTableAdapter As ZalvaZo.TradeNavDTableAdapter
    Friend WithEvents TradeDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TradeMTableAdapter As ZalvaZo.GarvetecDatasTableAdapter15
    Friend WithEvents TradeMBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SmallIcons As System.Windows.Forms.ImageList
    Friend WithEvents OptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OptionsTableAdapter As ZalvaZo.OptionTableAdapter
    Friend WithEvents AutoRunCheckBox As System.Windows.Forms.CheckBox
End Class
