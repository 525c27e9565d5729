<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.MainPanel = New System.Windows.Forms.Panel
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.ScriptBrowser = New System.Windows.Forms.WebBrowser
        Me.WaitLabel = New System.Windows.Forms.Label
        Me.ResultLabel = New System.Windows.Forms.Label
        Me.UserInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetInstance = New ZalvaZo.GarvetecDatasDataSet
        Me.UserItemSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolCSecondBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WebOrgSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolCAdapter = New ZalvaZo.AcquireToolCTableAdapter
        Me.AdapterManager = New ZalvaZo.TableAdapterManager
        Me.WebOrgSetAdapter = New ZalvaZo.WebOrgSetTableAdapter
        Me.ToolFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolFAdapter = New ZalvaZo.AcquireToolFTableAdapter
        Me.ToolRAdapter = New ZalvaZo.AcquireToolRTableAdapter
        Me.UserItemSetAdapter = New ZalvaZo.UserItemSetTableAdapter
        Me.TradingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TradingAdapter = New ZalvaZo.OleDbTableAdapter3
        Me.UserInfoAdapter = New ZalvaZo.UserInfoTableAdapter
        Me.オプションBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OptionAdapter = New ZalvaZo.OptionTableAdapter
        Me.MainPanel.SuspendLayout()
        CType(Me.UserInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetInstance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserItemSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToolRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToolCSecondBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WebOrgSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToolCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToolFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TradingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.オプションBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainPanel
        '
        Me.MainPanel.AllowDrop = True
        Me.MainPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MainPanel.Controls.Add(Me.TitleLabel)
        Me.MainPanel.Controls.Add(Me.ScriptBrowser)
        Me.MainPanel.Controls.Add(Me.WaitLabel)
        Me.MainPanel.Controls.Add(Me.ResultLabel)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainPanel.Name = "Panel1"
        Me.MainPanel.Size = New System.Drawing.Size(358, 64)
        Me.MainPanel.TabIndex = 2
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(62, 22)
        Me.TitleLabel.Name = "Label3"
        Me.TitleLabel.Size = New System.Drawing.Size(216, 21)
        Me.TitleLabel.TabIndex = 3
        Me.TitleLabel.Text = "読込・処理中Please Wait・・・"
        '
        'ScriptBrowser
        '
        Me.ScriptBrowser.Location = New System.Drawing.Point(7, 48)
        Me.ScriptBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.ScriptBrowser.Name = "WebBrowser1"
        Me.ScriptBrowser.ScriptErrorsSuppressed = True
        Me.ScriptBrowser.Size = New System.Drawing.Size(311, 36)
        Me.ScriptBrowser.TabIndex = 2
        Me.ScriptBrowser.Visible = False
        '
        'WaitLabel
        '
        Me.WaitLabel.AutoSize = True
        Me.WaitLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.WaitLabel.Location = New System.Drawing.Point(4, 32)
        Me.WaitLabel.Name = "Label2"
        Me.WaitLabel.Size = New System.Drawing.Size(319, 13)
        Me.WaitLabel.TabIndex = 1
        Me.WaitLabel.Text = "会員クラスが PREMIUM の場合 Shift or Ctrl キー押ながらドロップ"
        '
        'ResultLabel
        '
        Me.ResultLabel.AutoSize = True
        Me.ResultLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ResultLabel.Location = New System.Drawing.Point(4, 9)
        Me.ResultLabel.Name = "Label1"
        Me.ResultLabel.Size = New System.Drawing.Size(163, 13)
        Me.ResultLabel.TabIndex = 0
        Me.ResultLabel.Text = "JANコードのドラッグアンドドロップ"
        '
        'UserInfoBindingSource
        '
        Me.UserInfoBindingSource.DataMember = Global.StringTable.GetString(1992196199)
        Me.UserInfoBindingSource.DataSource = Me.DataSetInstance
        '
        'DataSetInstance
        '
        Me.DataSetInstance.DataSetName = "GarvetecDatasDataSet"
        Me.DataSetInstance.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UserItemSetBindingSource
        '
        Me.UserItemSetBindingSource.DataMember = Global.StringTable.GetString(1992224692)
        Me.UserItemSetBindingSource.DataSource = Me.DataSetInstance
        '
        'ToolRBindingSource
        '
        Me.ToolRBindingSource.DataMember = Global.StringTable.GetString(1992191991)
        Me.ToolRBindingSource.DataSource = Me.DataSetInstance
        '
        'ToolCSecondBindingSource
        '
        Me.ToolCSecondBindingSource.DataMember = Global.StringTable.GetString(1992190108)
        Me.ToolCSecondBindingSource.DataSource = Me.DataSetInstance
        '
        'WebOrgSetBindingSource
        '
        Me.WebOrgSetBindingSource.DataMember = Global.StringTable.GetString(1992221378)
        Me.WebOrgSetBindingSource.DataSource = Me.DataSetInstance
        '
        'ToolCBindingSource
        '
        Me.ToolCBindingSource.DataMember = Global.StringTable.GetString(1992190108)
        Me.ToolCBindingSource.DataSource = Me.DataSetInstance
        '
        'ToolCAdapter
        '
        Me.ToolCAdapter.SetClearBeforeFill(True)
        '
        'AdapterManager
        '
        Me.AdapterManager.BackupDataSetBeforeUpdate = False
        Me.AdapterManager.UpdateOrder = ZalvaZo.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.AdapterManager.取得ツールCTableAdapter = Me.ToolCAdapter
        '
        'WebOrgSetAdapter
        '
        Me.WebOrgSetAdapter.SetClearBeforeFill(True)
        '
        'ToolFBindingSource
        '
        Me.ToolFBindingSource.DataMember = Global.StringTable.GetString(1992190781)
        Me.ToolFBindingSource.DataSource = Me.DataSetInstance
        '
        'ToolFAdapter
        '
        Me.ToolFAdapter.SetClearBeforeFill(True)
        '
        'ToolRAdapter
        '
        Me.ToolRAdapter.SetClearBeforeFill(True)
        '
        'UserItemSetAdapter
        '
        Me.UserItemSetAdapter.SetClearBeforeFill(True)
        '
        'TradingBindingSource
        '
        Me.TradingBindingSource.DataMember = Global.StringTable.GetString(1992178571)
        Me.TradingBindingSource.DataSource = Me.DataSetInstance
        '
        'TradingAdapter
        '
        Me.TradingAdapter.SetEnabled(True)
        '
        'UserInfoAdapter
        '
        Me.UserInfoAdapter.SetClearBeforeFill(True)
        '
        'オプションBindingSource
        '
        Me.オプションBindingSource.DataMember = Global.StringTable.GetString(1992222454)
        Me.オプションBindingSource.DataSource = Me.DataSetInstance
        '
        'OptionAdapter
        '
        Me.OptionAdapter.SetClearBeforeFill(True)
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(358, 64)
        Me.Controls.Add(Me.MainPanel)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "form4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = My.MySettings.Default.form4
        Me.MaximumSize = New System.Drawing.Size(374, 102)
        Me.MinimumSize = New System.Drawing.Size(374, 102)
        Me.Name = "Form4"
        Me.Text = "Form4"
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        CType(Me.UserInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetInstance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserItemSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToolRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToolCSecondBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WebOrgSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToolCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToolFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TradingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.オプションBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ScriptBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents WaitLabel As System.Windows.Forms.Label
    Friend WithEvents ResultLabel As System.Windows.Forms.Label
    Friend WithEvents DataSetInstance As ZalvaZo.GarvetecDatasDataSet
    Friend WithEvents ToolCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolCAdapter As ZalvaZo.AcquireToolCTableAdapter
    Friend WithEvents AdapterManager As ZalvaZo.TableAdapterManager
    Friend WithEvents WebOrgSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WebOrgSetAdapter As ZalvaZo.WebOrgSetTableAdapter
    Friend WithEvents ToolCSecondBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolFAdapter As ZalvaZo.AcquireToolFTableAdapter
    Friend WithEvents ToolRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolRAdapter As ZalvaZo.AcquireToolRTableAdapter
    Friend WithEvents UserItemSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserItemSetAdapter As ZalvaZo.UserItemSetTableAdapter
    Friend WithEvents TradingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TradingAdapter As ZalvaZo.OleDbTableAdapter3
    Friend WithEvents UserInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserInfoAdapter As ZalvaZo.UserInfoTableAdapter
    Friend WithEvents オプションBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OptionAdapter As ZalvaZo.OptionTableAdapter
End Class
