<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form15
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form15))
        Me.SubmitButton = New System.Windows.Forms.Button()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.GarvetecDatas = New Global.ZalvaZo.GarvetecDatasDataSet()
        Me.UserInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserInfoAdapter = New Global.ZalvaZo.UserInfoTableAdapter()
        Me.AdapterManager = New Global.ZalvaZo.TableAdapterManager()
        CType(Me.GarvetecDatas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SubmitButton
        '
        Me.SubmitButton.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SubmitButton.Location = New System.Drawing.Point(211, 78)
        Me.SubmitButton.Name = "Button1"
        Me.SubmitButton.Size = New System.Drawing.Size(92, 27)
        Me.SubmitButton.TabIndex = 5
        Me.SubmitButton.Text = "ТЕСТ"
        Me.SubmitButton.UseVisualStyleBackColor = True
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PasswordTextBox.Location = New System.Drawing.Point(32, 49)
        Me.PasswordTextBox.Name = "TextBox1"
        Me.PasswordTextBox.Size = New System.Drawing.Size(271, 23)
        Me.PasswordTextBox.TabIndex = 4
        Me.PasswordTextBox.UseSystemPasswordChar = True
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(41, 18)
        Me.TitleLabel.Name = "Label1"
        Me.TitleLabel.Size = New System.Drawing.Size(253, 19)
        Me.TitleLabel.TabIndex = 3
        Me.TitleLabel.Text = "Введите Ваш пароль безопасности"
        '
        'GarvetecDatas
        '
        Me.GarvetecDatas.DataSetName = "GarvetecDatasDataSet"
        Me.GarvetecDatas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UserInfoBindingSource
        '
        Me.UserInfoBindingSource.DataMember = Global.StringTable.GetString(1992196199)
        Me.UserInfoBindingSource.DataSource = Me.GarvetecDatas
        '
        'UserInfoAdapter
        '
        Me.UserInfoAdapter.SetClearBeforeFill(True)
        '
        'AdapterManager
        '
        Me.AdapterManager.BackupDataSetBeforeUpdate = False
        Me.AdapterManager.UpdateOrder = Global.ZalvaZo.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.AdapterManager.UserInfoTableAdapter = Me.UserInfoAdapter
        '
        'Form15
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 112)
        Me.Controls.Add(Me.SubmitButton)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.Controls.Add(Me.TitleLabel)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", Global.ZalvaZo.My.MySettings.Default, "form15", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = Global.ZalvaZo.My.MySettings.Default.form15
        Me.MaximumSize = New System.Drawing.Size(350, 150)
        Me.MinimumSize = New System.Drawing.Size(350, 150)
        Me.Name = "Form15"
        Me.Text = "Введите пароль"
        CType(Me.GarvetecDatas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SubmitButton As System.Windows.Forms.Button
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents GarvetecDatas As Global.ZalvaZo.GarvetecDatasDataSet
    Friend WithEvents UserInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserInfoAdapter As Global.ZalvaZo.UserInfoTableAdapter
    Friend WithEvents AdapterManager As Global.ZalvaZo.TableAdapterManager
End Class
