<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form17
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form17))
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.SettingsLabel = New System.Windows.Forms.Label()
        Me.ExportTitlesButton = New System.Windows.Forms.Button()
        Me.NavigateTitlesButton = New System.Windows.Forms.Button()
        Me.OutputTextBox = New System.Windows.Forms.TextBox()
        Me.InfoLabel = New System.Windows.Forms.Label()
        Me.ProcessDescriptionButton = New System.Windows.Forms.Button()
        Me.NavigatePageButton = New System.Windows.Forms.Button()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.ProcessItemsButton = New System.Windows.Forms.Button()
        Me.NavigateItemsButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ExitButton
        '
        Me.ExitButton.Location = New System.Drawing.Point(156, 296)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(75, 23)
        Me.ExitButton.TabIndex = 21
        Me.ExitButton.Text = "閉じる"
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'SettingsLabel
        '
        Me.SettingsLabel.AutoSize = True
        Me.SettingsLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SettingsLabel.Location = New System.Drawing.Point(241, 71)
        Me.SettingsLabel.Name = "SettingsLabel"
        Me.SettingsLabel.Size = New System.Drawing.Size(22, 13)
        Me.SettingsLabel.TabIndex = 20
        Me.SettingsLabel.Text = "円"
        '
        'ExportTitlesButton
        '
        Me.ExportTitlesButton.Location = New System.Drawing.Point(278, 67)
        Me.ExportTitlesButton.Name = "ExportTitlesButton"
        Me.ExportTitlesButton.Size = New System.Drawing.Size(78, 23)
        Me.ExportTitlesButton.TabIndex = 19
        Me.ExportTitlesButton.Text = "貼り付け"
        Me.ExportTitlesButton.UseVisualStyleBackColor = True
        '
        'NavigateTitlesButton
        '
        Me.NavigateTitlesButton.Location = New System.Drawing.Point(28, 67)
        Me.NavigateTitlesButton.Name = "NavigateTitlesButton"
        Me.NavigateTitlesButton.Size = New System.Drawing.Size(194, 23)
        Me.NavigateTitlesButton.TabIndex = 18
        Me.NavigateTitlesButton.Text = "人数 ５０人まで入力可能"
        Me.NavigateTitlesButton.UseVisualStyleBackColor = True
        '
        'OutputTextBox
        '
        Me.OutputTextBox.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.OutputTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OutputTextBox.Location = New System.Drawing.Point(11, 107)
        Me.OutputTextBox.Multiline = True
        Me.OutputTextBox.Name = "OutputTextBox"
        Me.OutputTextBox.ReadOnly = True
        Me.OutputTextBox.Size = New System.Drawing.Size(362, 183)
        Me.OutputTextBox.TabIndex = 17
        Me.OutputTextBox.Text = "フォーマット"
        '
        'InfoLabel
        '
        Me.InfoLabel.AutoSize = True
        Me.InfoLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.InfoLabel.Location = New System.Drawing.Point(241, 42)
        Me.InfoLabel.Name = "InfoLabel"
        Me.InfoLabel.Size = New System.Drawing.Size(22, 13)
        Me.InfoLabel.TabIndex = 16
        Me.InfoLabel.Text = "円"
        '
        'ProcessDescriptionButton
        '
        Me.ProcessDescriptionButton.Location = New System.Drawing.Point(278, 38)
        Me.ProcessDescriptionButton.Name = "ProcessDescriptionButton"
        Me.ProcessDescriptionButton.Size = New System.Drawing.Size(78, 23)
        Me.ProcessDescriptionButton.TabIndex = 15
        Me.ProcessDescriptionButton.Text = "貼り付け"
        Me.ProcessDescriptionButton.UseVisualStyleBackColor = True
        '
        'NavigatePageButton
        '
        Me.NavigatePageButton.Location = New System.Drawing.Point(28, 38)
        Me.NavigatePageButton.Name = "NavigatePageButton"
        Me.NavigatePageButton.Size = New System.Drawing.Size(194, 23)
        Me.NavigatePageButton.TabIndex = 14
        Me.NavigatePageButton.Text = "タスポ(２)"
        Me.NavigatePageButton.UseVisualStyleBackColor = True
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(241, 13)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(22, 13)
        Me.TitleLabel.TabIndex = 13
        Me.TitleLabel.Text = "円"
        '
        'ProcessItemsButton
        '
        Me.ProcessItemsButton.Location = New System.Drawing.Point(278, 9)
        Me.ProcessItemsButton.Name = "ProcessItemsButton"
        Me.ProcessItemsButton.Size = New System.Drawing.Size(78, 23)
        Me.ProcessItemsButton.TabIndex = 12
        Me.ProcessItemsButton.Text = "貼り付け"
        Me.ProcessItemsButton.UseVisualStyleBackColor = True
        '
        'NavigateItemsButton
        '
        Me.NavigateItemsButton.Location = New System.Drawing.Point(28, 9)
        Me.NavigateItemsButton.Name = "NavigateItemsButton"
        Me.NavigateItemsButton.Size = New System.Drawing.Size(194, 23)
        Me.NavigateItemsButton.TabIndex = 11
        Me.NavigateItemsButton.Text = "マックインスティンクトシール"
        Me.NavigateItemsButton.UseVisualStyleBackColor = True
        '
        'Form17
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 328)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.SettingsLabel)
        Me.Controls.Add(Me.ExportTitlesButton)
        Me.Controls.Add(Me.NavigateTitlesButton)
        Me.Controls.Add(Me.OutputTextBox)
        Me.Controls.Add(Me.InfoLabel)
        Me.Controls.Add(Me.ProcessDescriptionButton)
        Me.Controls.Add(Me.NavigatePageButton)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.ProcessItemsButton)
        Me.Controls.Add(Me.NavigateItemsButton)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "form17", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = My.MySettings.Default.form17
        Me.MaximumSize = New System.Drawing.Size(400, 366)
        Me.MinimumSize = New System.Drawing.Size(400, 366)
        Me.Name = "Form17"
        Me.Text = "トレジャーファイル追加入力(山田入力用)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents SettingsLabel As System.Windows.Forms.Label
    Friend WithEvents ExportTitlesButton As System.Windows.Forms.Button
    Friend WithEvents NavigateTitlesButton As System.Windows.Forms.Button
    Friend WithEvents OutputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Friend WithEvents ProcessDescriptionButton As System.Windows.Forms.Button
    Friend WithEvents NavigatePageButton As System.Windows.Forms.Button
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ProcessItemsButton As System.Windows.Forms.Button
    Friend WithEvents NavigateItemsButton As System.Windows.Forms.Button
End Class
