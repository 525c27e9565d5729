<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.NoteTextBox = New System.Windows.Forms.TextBox()
        Me.PriceTextBox = New System.Windows.Forms.TextBox()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.DateBox9 = New System.Windows.Forms.MaskedTextBox()
        Me.DateBox8 = New System.Windows.Forms.MaskedTextBox()
        Me.DateBox7 = New System.Windows.Forms.MaskedTextBox()
        Me.DateBox6 = New System.Windows.Forms.MaskedTextBox()
        Me.DateBox5 = New System.Windows.Forms.MaskedTextBox()
        Me.DateBox3 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox4 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.DateBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.FieldLabel8 = New System.Windows.Forms.Label()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.FieldLabel19 = New System.Windows.Forms.Label()
        Me.FieldLabel1 = New System.Windows.Forms.Label()
        Me.FieldLabel2 = New System.Windows.Forms.Label()
        Me.FieldLabel3 = New System.Windows.Forms.Label()
        Me.FieldLabel4 = New System.Windows.Forms.Label()
        Me.FieldLabel5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.FieldLabel7 = New System.Windows.Forms.Label()
        Me.FieldLabel9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GarvetecDataSet = New ZalvaZo.GarvetecDatasDataSet()
        Me.ActiveTradeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ActiveTradeTableAdapter = New ZalvaZo.OleDbTableAdapter3()
        Me.TableAdapterManager = New ZalvaZo.TableAdapterManager()
        CType(Me.GarvetecDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActiveTradeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CloseButton
        '
        Me.CloseButton.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CloseButton.Location = New System.Drawing.Point(424, 263)
        Me.CloseButton.Name = "Button2"
        Me.CloseButton.Size = New System.Drawing.Size(80, 25)
        Me.CloseButton.TabIndex = 186
        Me.CloseButton.Text = "キャンセル"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'NoteTextBox
        '
        Me.NoteTextBox.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.NoteTextBox.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NoteTextBox.Location = New System.Drawing.Point(16, 31)
        Me.NoteTextBox.Name = "TextBox3"
        Me.NoteTextBox.ReadOnly = True
        Me.NoteTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.NoteTextBox.Size = New System.Drawing.Size(488, 22)
        Me.NoteTextBox.TabIndex = 185
        '
        'PriceTextBox
        '
        Me.PriceTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.PriceTextBox.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PriceTextBox.Location = New System.Drawing.Point(342, 89)
        Me.PriceTextBox.Name = "TextBox4"
        Me.PriceTextBox.Size = New System.Drawing.Size(128, 22)
        Me.PriceTextBox.TabIndex = 184
        Me.PriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NameTextBox
        '
        Me.NameTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.NameTextBox.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NameTextBox.Location = New System.Drawing.Point(342, 62)
        Me.NameTextBox.Name = "TextBox15"
        Me.NameTextBox.Size = New System.Drawing.Size(161, 22)
        Me.NameTextBox.TabIndex = 183
        '
        'DateBox9
        '
        Me.DateBox9.BackColor = System.Drawing.SystemColors.Window
        Me.DateBox9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DateBox9.Location = New System.Drawing.Point(96, 270)
        Me.DateBox9.Mask = "0000/00/00"
        Me.DateBox9.Name = "MaskedTextBox9"
        Me.DateBox9.Size = New System.Drawing.Size(121, 20)
        Me.DateBox9.TabIndex = 182
        Me.DateBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DateBox9.ValidatingType = GetType(Date)
        '
        'DateBox8
        '
        Me.DateBox8.BackColor = System.Drawing.SystemColors.Window
        Me.DateBox8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DateBox8.Location = New System.Drawing.Point(96, 244)
        Me.DateBox8.Mask = "0000/00/00"
        Me.DateBox8.Name = "MaskedTextBox8"
        Me.DateBox8.Size = New System.Drawing.Size(121, 20)
        Me.DateBox8.TabIndex = 179
        Me.DateBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DateBox8.ValidatingType = GetType(Date)
        '
        'DateBox7
        '
        Me.DateBox7.BackColor = System.Drawing.SystemColors.Window
        Me.DateBox7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DateBox7.Location = New System.Drawing.Point(96, 218)
        Me.DateBox7.Mask = "0000/00/00"
        Me.DateBox7.Name = "MaskedTextBox7"
        Me.DateBox7.Size = New System.Drawing.Size(121, 20)
        Me.DateBox7.TabIndex = 178
        Me.DateBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DateBox7.ValidatingType = GetType(Date)
        '
        'DateBox6
        '
        Me.DateBox6.BackColor = System.Drawing.SystemColors.Window
        Me.DateBox6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DateBox6.Location = New System.Drawing.Point(96, 192)
        Me.DateBox6.Mask = "0000/00/00"
        Me.DateBox6.Name = "MaskedTextBox6"
        Me.DateBox6.Size = New System.Drawing.Size(121, 20)
        Me.DateBox6.TabIndex = 177
        Me.DateBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DateBox6.ValidatingType = GetType(Date)
        '
        'DateBox5
        '
        Me.DateBox5.BackColor = System.Drawing.SystemColors.Window
        Me.DateBox5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DateBox5.Location = New System.Drawing.Point(96, 166)
        Me.DateBox5.Mask = "0000/00/00"
        Me.DateBox5.Name = "MaskedTextBox5"
        Me.DateBox5.Size = New System.Drawing.Size(121, 20)
        Me.DateBox5.TabIndex = 176
        Me.DateBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DateBox5.ValidatingType = GetType(Date)
        '
        'DateBox3
        '
        Me.DateBox3.BackColor = System.Drawing.SystemColors.Window
        Me.DateBox3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DateBox3.Location = New System.Drawing.Point(96, 114)
        Me.DateBox3.Mask = "0000/00/00"
        Me.DateBox3.Name = "MaskedTextBox3"
        Me.DateBox3.Size = New System.Drawing.Size(121, 20)
        Me.DateBox3.TabIndex = 175
        Me.DateBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DateBox3.ValidatingType = GetType(Date)
        '
        'MaskedTextBox4
        '
        Me.MaskedTextBox4.BackColor = System.Drawing.SystemColors.Window
        Me.MaskedTextBox4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaskedTextBox4.Location = New System.Drawing.Point(96, 140)
        Me.MaskedTextBox4.Mask = "0000/00/00"
        Me.MaskedTextBox4.Name = "MaskedTextBox4"
        Me.MaskedTextBox4.Size = New System.Drawing.Size(121, 20)
        Me.MaskedTextBox4.TabIndex = 165
        Me.MaskedTextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox4.ValidatingType = GetType(Date)
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.MaskedTextBox2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaskedTextBox2.Location = New System.Drawing.Point(96, 88)
        Me.MaskedTextBox2.Mask = "0000/00/00"
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.Size = New System.Drawing.Size(121, 20)
        Me.MaskedTextBox2.TabIndex = 174
        Me.MaskedTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox2.ValidatingType = GetType(Date)
        '
        'DateBox1
        '
        Me.DateBox1.BackColor = System.Drawing.SystemColors.Window
        Me.DateBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DateBox1.Location = New System.Drawing.Point(96, 62)
        Me.DateBox1.Mask = "0000/00/00"
        Me.DateBox1.Name = "MaskedTextBox1"
        Me.DateBox1.Size = New System.Drawing.Size(121, 20)
        Me.DateBox1.TabIndex = 173
        Me.DateBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DateBox1.ValidatingType = GetType(Date)
        '
        'FieldLabel8
        '
        Me.FieldLabel8.AutoSize = True
        Me.FieldLabel8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FieldLabel8.Location = New System.Drawing.Point(12, 247)
        Me.FieldLabel8.Name = "Label8"
        Me.FieldLabel8.Size = New System.Drawing.Size(14, 13)
        Me.FieldLabel8.TabIndex = 164
        Me.FieldLabel8.Text = "◆"
        '
        'SaveButton
        '
        Me.SaveButton.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SaveButton.Location = New System.Drawing.Point(338, 263)
        Me.SaveButton.Name = "Button1"
        Me.SaveButton.Size = New System.Drawing.Size(80, 25)
        Me.SaveButton.TabIndex = 163
        Me.SaveButton.Text = "OK"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'FieldLabel19
        '
        Me.FieldLabel19.AutoSize = True
        Me.FieldLabel19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FieldLabel19.Location = New System.Drawing.Point(273, 67)
        Me.FieldLabel19.Name = "Label19"
        Me.FieldLabel19.Size = New System.Drawing.Size(63, 13)
        Me.FieldLabel19.TabIndex = 162
        Me.FieldLabel19.Text = "T∞開始:"
        '
        'FieldLabel1
        '
        Me.FieldLabel1.AutoSize = True
        Me.FieldLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FieldLabel1.Location = New System.Drawing.Point(13, 67)
        Me.FieldLabel1.Name = "Label1"
        Me.FieldLabel1.Size = New System.Drawing.Size(14, 13)
        Me.FieldLabel1.TabIndex = 187
        Me.FieldLabel1.Text = "◆"
        '
        'FieldLabel2
        '
        Me.FieldLabel2.AutoSize = True
        Me.FieldLabel2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FieldLabel2.Location = New System.Drawing.Point(13, 94)
        Me.FieldLabel2.Name = "Label2"
        Me.FieldLabel2.Size = New System.Drawing.Size(14, 13)
        Me.FieldLabel2.TabIndex = 188
        Me.FieldLabel2.Text = "◆"
        '
        'FieldLabel3
        '
        Me.FieldLabel3.AutoSize = True
        Me.FieldLabel3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FieldLabel3.Location = New System.Drawing.Point(13, 117)
        Me.FieldLabel3.Name = "Label3"
        Me.FieldLabel3.Size = New System.Drawing.Size(14, 13)
        Me.FieldLabel3.TabIndex = 189
        Me.FieldLabel3.Text = "◆"
        '
        'FieldLabel4
        '
        Me.FieldLabel4.AutoSize = True
        Me.FieldLabel4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FieldLabel4.Location = New System.Drawing.Point(12, 143)
        Me.FieldLabel4.Name = "Label4"
        Me.FieldLabel4.Size = New System.Drawing.Size(14, 13)
        Me.FieldLabel4.TabIndex = 190
        Me.FieldLabel4.Text = "◆"
        '
        'FieldLabel5
        '
        Me.FieldLabel5.AutoSize = True
        Me.FieldLabel5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FieldLabel5.Location = New System.Drawing.Point(13, 169)
        Me.FieldLabel5.Name = "Label5"
        Me.FieldLabel5.Size = New System.Drawing.Size(14, 13)
        Me.FieldLabel5.TabIndex = 191
        Me.FieldLabel5.Text = "◆"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(13, 195)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 13)
        Me.Label6.TabIndex = 192
        Me.Label6.Text = "◆"
        '
        'FieldLabel7
        '
        Me.FieldLabel7.AutoSize = True
        Me.FieldLabel7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FieldLabel7.Location = New System.Drawing.Point(12, 221)
        Me.FieldLabel7.Name = "Label7"
        Me.FieldLabel7.Size = New System.Drawing.Size(14, 13)
        Me.FieldLabel7.TabIndex = 193
        Me.FieldLabel7.Text = "◆"
        '
        'FieldLabel9
        '
        Me.FieldLabel9.AutoSize = True
        Me.FieldLabel9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FieldLabel9.Location = New System.Drawing.Point(13, 273)
        Me.FieldLabel9.Name = "Label9"
        Me.FieldLabel9.Size = New System.Drawing.Size(14, 13)
        Me.FieldLabel9.TabIndex = 194
        Me.FieldLabel9.Text = "◆"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(273, 94)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 13)
        Me.Label10.TabIndex = 195
        Me.Label10.Text = "T∞終了:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(13, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 13)
        Me.Label11.TabIndex = 196
        Me.Label11.Text = "出品中:"
        '
        'GarvetecDataSet
        '
        Me.GarvetecDataSet.DataSetName = "GarvetecDatasDataSet"
        Me.GarvetecDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ActiveTradeBindingSource
        '
        Me.ActiveTradeBindingSource.DataMember = StringTable.GetString(1992178571)
        Me.ActiveTradeBindingSource.DataSource = Me.GarvetecDataSet
        '
        'ActiveTradeTableAdapter
        '
        Me.ActiveTradeTableAdapter.SetEnabled(True)
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = ZalvaZo.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.取引中TableAdapter = Me.ActiveTradeTableAdapter
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Tan
        Me.ClientSize = New System.Drawing.Size(520, 302)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.FieldLabel9)
        Me.Controls.Add(Me.FieldLabel7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.FieldLabel5)
        Me.Controls.Add(Me.FieldLabel4)
        Me.Controls.Add(Me.FieldLabel3)
        Me.Controls.Add(Me.FieldLabel2)
        Me.Controls.Add(Me.FieldLabel1)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.NoteTextBox)
        Me.Controls.Add(Me.PriceTextBox)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.DateBox9)
        Me.Controls.Add(Me.DateBox8)
        Me.Controls.Add(Me.DateBox7)
        Me.Controls.Add(Me.DateBox6)
        Me.Controls.Add(Me.DateBox5)
        Me.Controls.Add(Me.DateBox3)
        Me.Controls.Add(Me.MaskedTextBox4)
        Me.Controls.Add(Me.MaskedTextBox2)
        Me.Controls.Add(Me.DateBox1)
        Me.Controls.Add(Me.FieldLabel8)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.FieldLabel19)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "form7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = My.MySettings.Default.form7
        Me.MaximumSize = New System.Drawing.Size(536, 340)
        Me.MinimumSize = New System.Drawing.Size(536, 340)
        Me.Name = "Form7"
        Me.Text = "出品中マスタ"
        CType(Me.GarvetecDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActiveTradeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents NoteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateBox9 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DateBox8 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DateBox7 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DateBox6 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DateBox5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DateBox3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DateBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents FieldLabel8 As System.Windows.Forms.Label
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents FieldLabel19 As System.Windows.Forms.Label
    Friend WithEvents FieldLabel1 As System.Windows.Forms.Label
    Friend WithEvents FieldLabel2 As System.Windows.Forms.Label
    Friend WithEvents FieldLabel3 As System.Windows.Forms.Label
    Friend WithEvents FieldLabel4 As System.Windows.Forms.Label
    Friend WithEvents FieldLabel5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents FieldLabel7 As System.Windows.Forms.Label
    Friend WithEvents FieldLabel9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GarvetecDataSet As ZalvaZo.GarvetecDatasDataSet
    Friend WithEvents ActiveTradeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ActiveTradeTableAdapter As ZalvaZo.OleDbTableAdapter3
    Friend WithEvents TableAdapterManager As ZalvaZo.TableAdapterManager
End Class
