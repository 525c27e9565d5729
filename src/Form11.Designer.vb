Partial Class Form11
    Inherits System.Windows.Forms.Form

    Private _components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form11))
        Me.TextBoxSlot01 = New System.Windows.Forms.TextBox
        Me.LabelSlot01 = New System.Windows.Forms.Label
        Me.BindingSourceSlot01 = New System.Windows.Forms.BindingSource(Me._components)
        Me.GarvetecDatasDataSetSlot01 = New GarvetecDatasDataSet
        Me.ListViewSlot01 = New System.Windows.Forms.ListView
        Me.ColumnHeaderSlot01 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeaderSlot02 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeaderSlot03 = New System.Windows.Forms.ColumnHeader
        Me.ImageListSlot01 = New System.Windows.Forms.ImageList(Me._components)
        Me.LabelSlot02 = New System.Windows.Forms.Label
        Me.TextBoxSlot02 = New System.Windows.Forms.TextBox
        Me.MaskedTextBoxSlot01 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBoxSlot02 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBoxSlot03 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBoxSlot04 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBoxSlot05 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBoxSlot06 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBoxSlot07 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBoxSlot08 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBoxSlot09 = New System.Windows.Forms.MaskedTextBox
        Me.TextBoxSlot03 = New System.Windows.Forms.TextBox
        Me.LabelSlot03 = New System.Windows.Forms.Label
        Me.TextBoxSlot04 = New System.Windows.Forms.TextBox
        Me.LabelSlot04 = New System.Windows.Forms.Label
        Me.TextBoxSlot05 = New System.Windows.Forms.TextBox
        Me.LabelSlot05 = New System.Windows.Forms.Label
        Me.LabelSlot06 = New System.Windows.Forms.Label
        Me.TextBoxSlot06 = New System.Windows.Forms.TextBox
        Me.TextBoxSlot07 = New System.Windows.Forms.TextBox
        Me.TextBoxSlot08 = New System.Windows.Forms.TextBox
        Me.TextBoxSlot09 = New System.Windows.Forms.TextBox
        Me.TextBoxSlot10 = New System.Windows.Forms.TextBox
        Me.TextBoxSlot11 = New System.Windows.Forms.TextBox
        Me.LabelSlot07 = New System.Windows.Forms.Label
        Me.LabelSlot08 = New System.Windows.Forms.Label
        Me.LabelSlot09 = New System.Windows.Forms.Label
        Me.LabelSlot10 = New System.Windows.Forms.Label
        Me.TextBoxSlot12 = New System.Windows.Forms.TextBox
        Me.TextBoxSlot13 = New System.Windows.Forms.TextBox
        Me.LabelSlot11 = New System.Windows.Forms.Label
        Me.TextBoxSlot14 = New System.Windows.Forms.TextBox
        Me.TextBoxSlot15 = New System.Windows.Forms.TextBox
        Me.TextBoxSlot16 = New System.Windows.Forms.TextBox
        Me.TextBoxSlot17 = New System.Windows.Forms.TextBox
        Me.LabelSlot12 = New System.Windows.Forms.Label
        Me.LabelSlot13 = New System.Windows.Forms.Label
        Me.LabelSlot14 = New System.Windows.Forms.Label
        Me.LabelSlot15 = New System.Windows.Forms.Label
        Me.LabelSlot16 = New System.Windows.Forms.Label
        Me.LabelSlot17 = New System.Windows.Forms.Label
        Me.TextBoxSlot18 = New System.Windows.Forms.TextBox
        Me.LabelSlot18 = New System.Windows.Forms.Label
        Me.LabelSlot19 = New System.Windows.Forms.Label
        Me.LabelSlot20 = New System.Windows.Forms.Label
        Me.LabelSlot21 = New System.Windows.Forms.Label
        Me.LabelSlot22 = New System.Windows.Forms.Label
        Me.LabelSlot23 = New System.Windows.Forms.Label
        Me.LabelSlot24 = New System.Windows.Forms.Label
        Me.LabelSlot25 = New System.Windows.Forms.Label
        Me.LabelSlot26 = New System.Windows.Forms.Label
        Me.TextBoxSlot19 = New System.Windows.Forms.TextBox
        Me.TextBoxSlot20 = New System.Windows.Forms.TextBox
        Me.TextBoxSlot21 = New System.Windows.Forms.TextBox
        Me.TextBoxSlot22 = New System.Windows.Forms.TextBox
        Me.TextBoxSlot23 = New System.Windows.Forms.TextBox
        Me.TextBoxSlot24 = New System.Windows.Forms.TextBox
        Me.TextBoxSlot25 = New System.Windows.Forms.TextBox
        Me.TextBoxSlot26 = New System.Windows.Forms.TextBox
        Me.MaskedTextBoxSlot10 = New System.Windows.Forms.MaskedTextBox
        Me.TextBoxSlot27 = New System.Windows.Forms.TextBox
        Me.TextBoxSlot28 = New System.Windows.Forms.TextBox
        Me.LabelSlot27 = New System.Windows.Forms.Label
        Me.LabelSlot28 = New System.Windows.Forms.Label
        Me.PictureBoxSlot01 = New System.Windows.Forms.PictureBox
        Me.TextBoxSlot29 = New System.Windows.Forms.TextBox
        Me.LabelSlot29 = New System.Windows.Forms.Label
        Me.TextBoxSlot30 = New System.Windows.Forms.TextBox
        Me.LabelSlot30 = New System.Windows.Forms.Label
        Me.TextBoxSlot31 = New System.Windows.Forms.TextBox
        Me.LabelSlot31 = New System.Windows.Forms.Label
        Me.LabelSlot32 = New System.Windows.Forms.Label
        Me.LabelSlot33 = New System.Windows.Forms.Label
        Me.LabelSlot34 = New System.Windows.Forms.Label
        Me.LabelSlot35 = New System.Windows.Forms.Label
        Me.LabelSlot36 = New System.Windows.Forms.Label
        Me.LabelSlot37 = New System.Windows.Forms.Label
        Me.LabelSlot38 = New System.Windows.Forms.Label
        Me.LabelSlot39 = New System.Windows.Forms.Label
        Me.LabelSlot40 = New System.Windows.Forms.Label
        Me.UserItemSetTableAdapterSlot01 = New UserItemSetTableAdapter
        Me.TableAdapterManagerSlot01 = New TableAdapterManager
        Me.Dgv1TableAdapterSlot01 = New Dgv1TableAdapter
        Me.BindingSourceSlot02 = New System.Windows.Forms.BindingSource(Me._components)
        Me.MaskedTextBoxSlot11 = New System.Windows.Forms.MaskedTextBox
        Me.BindingSourceSlot03 = New System.Windows.Forms.BindingSource(Me._components)
        Me.GarvetecDatasTableAdapter23Slot01 = New GarvetecDatasTableAdapter23
        Me.BindingSourceSlot04 = New System.Windows.Forms.BindingSource(Me._components)
        Me.GarvetecDatasTableAdapterSlot01 = New GarvetecDatasTableAdapter
        Me.BindingSourceSlot05 = New System.Windows.Forms.BindingSource(Me._components)
        Me.GarvetecDatasTableAdapter4Slot01 = New GarvetecDatasTableAdapter4
        Me.CheckBoxSlot01 = New System.Windows.Forms.CheckBox
        Me.BindingSourceSlot06 = New System.Windows.Forms.BindingSource(Me._components)
        Me.CheckBoxSlot02 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSlot03 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSlot04 = New System.Windows.Forms.CheckBox
        Me.RecordTableAdapter2Slot01 = New RecordTableAdapter2
        Me.CheckBoxSlot05 = New System.Windows.Forms.CheckBox
        Me.TextBoxSlot32 = New System.Windows.Forms.TextBox
        Me.LabelSlot41 = New System.Windows.Forms.Label
        CType(Me.BindingSourceSlot01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarvetecDatasDataSetSlot01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxSlot01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceSlot02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceSlot03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceSlot04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceSlot05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceSlot06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBoxSlot01
        '
        Me.TextBoxSlot01.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot01.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot01.Location = New System.Drawing.Point(510, 237)
        Me.TextBoxSlot01.Name = ErrorMessages.GetString(1992072950)
        Me.TextBoxSlot01.ReadOnly = True
        Me.TextBoxSlot01.Size = New System.Drawing.Size(115, 19)
        Me.TextBoxSlot01.TabIndex = 335
        '
        'LabelSlot01
        '
        Me.LabelSlot01.AutoSize = True
        Me.LabelSlot01.DataBindings.Add(New System.Windows.Forms.Binding(ErrorMessages.GetString(1992072426), Me.BindingSourceSlot01, ErrorMessages.GetString(1992206453), True))
        Me.LabelSlot01.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot01.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot01.Location = New System.Drawing.Point(452, 240)
        Me.LabelSlot01.Name = ErrorMessages.GetString(1992070650)
        Me.LabelSlot01.Size = New System.Drawing.Size(47, 12)
        Me.LabelSlot01.TabIndex = 336
        Me.LabelSlot01.Text = ErrorMessages.GetString(1992179101)
        '
        'BindingSourceSlot01
        '
        Me.BindingSourceSlot01.DataMember = ErrorMessages.GetString(1992224692)
        Me.BindingSourceSlot01.DataSource = Me.GarvetecDatasDataSetSlot01
        '
        'GarvetecDatasDataSetSlot01
        '
        Me.GarvetecDatasDataSetSlot01.DataSetName = ErrorMessages.GetString(1992270649)
        Me.GarvetecDatasDataSetSlot01.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ListViewSlot01
        '
        Me.ListViewSlot01.BackColor = System.Drawing.Color.Cornsilk
        Me.ListViewSlot01.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeaderSlot01, Me.ColumnHeaderSlot02, Me.ColumnHeaderSlot03})
        Me.ListViewSlot01.Font = New System.Drawing.Font(ErrorMessages.GetString(1992072078), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListViewSlot01.FullRowSelect = True
        Me.ListViewSlot01.GridLines = True
        Me.ListViewSlot01.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListViewSlot01.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ListViewSlot01.Location = New System.Drawing.Point(11, 337)
        Me.ListViewSlot01.MultiSelect = False
        Me.ListViewSlot01.Name = ErrorMessages.GetString(1992072083)
        Me.ListViewSlot01.Size = New System.Drawing.Size(228, 186)
        Me.ListViewSlot01.SmallImageList = Me.ImageListSlot01
        Me.ListViewSlot01.TabIndex = 334
        Me.ListViewSlot01.UseCompatibleStateImageBehavior = False
        Me.ListViewSlot01.View = System.Windows.Forms.View.Details
        '
        'ColumnHeaderSlot01
        '
        Me.ColumnHeaderSlot01.Text = ""
        '
        'ColumnHeaderSlot02
        '
        Me.ColumnHeaderSlot02.Text = ""
        Me.ColumnHeaderSlot02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeaderSlot02.Width = 120
        '
        'ColumnHeaderSlot03
        '
        Me.ColumnHeaderSlot03.Text = ""
        Me.ColumnHeaderSlot03.Width = 28
        '
        'ImageListSlot01
        '
        Me.ImageListSlot01.ImageStream = CType(resources.GetObject(ErrorMessages.GetString(1992072099)), System.Windows.Forms.ImageListStreamer)
        Me.ImageListSlot01.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListSlot01.Images.SetKeyName(0, ErrorMessages.GetString(1992072270))
        Me.ImageListSlot01.Images.SetKeyName(1, ErrorMessages.GetString(1992072285))
        Me.ImageListSlot01.Images.SetKeyName(2, ErrorMessages.GetString(1992072300))
        '
        'LabelSlot02
        '
        Me.LabelSlot02.AutoSize = True
        Me.LabelSlot02.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot02.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot02.Location = New System.Drawing.Point(633, 265)
        Me.LabelSlot02.Name = ErrorMessages.GetString(1992070215)
        Me.LabelSlot02.Size = New System.Drawing.Size(29, 12)
        Me.LabelSlot02.TabIndex = 333
        Me.LabelSlot02.Text = ErrorMessages.GetString(1992039157)
        '
        'TextBoxSlot02
        '
        Me.TextBoxSlot02.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot02.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot02.Location = New System.Drawing.Point(668, 262)
        Me.TextBoxSlot02.Multiline = True
        Me.TextBoxSlot02.Name = ErrorMessages.GetString(1992072544)
        Me.TextBoxSlot02.ReadOnly = True
        Me.TextBoxSlot02.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxSlot02.Size = New System.Drawing.Size(144, 69)
        Me.TextBoxSlot02.TabIndex = 332
        '
        'MaskedTextBoxSlot01
        '
        Me.MaskedTextBoxSlot01.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MaskedTextBoxSlot01.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaskedTextBoxSlot01.Location = New System.Drawing.Point(731, 237)
        Me.MaskedTextBoxSlot01.Mask = ErrorMessages.GetString(1992072337)
        Me.MaskedTextBoxSlot01.Name = ErrorMessages.GetString(1992072352)
        Me.MaskedTextBoxSlot01.ReadOnly = True
        Me.MaskedTextBoxSlot01.Size = New System.Drawing.Size(81, 19)
        Me.MaskedTextBoxSlot01.TabIndex = 322
        Me.MaskedTextBoxSlot01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MaskedTextBoxSlot01.ValidatingType = GetType(Date)
        '
        'MaskedTextBoxSlot02
        '
        Me.MaskedTextBoxSlot02.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MaskedTextBoxSlot02.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaskedTextBoxSlot02.Location = New System.Drawing.Point(731, 212)
        Me.MaskedTextBoxSlot02.Mask = ErrorMessages.GetString(1992072337)
        Me.MaskedTextBoxSlot02.Name = ErrorMessages.GetString(1992039042)
        Me.MaskedTextBoxSlot02.ReadOnly = True
        Me.MaskedTextBoxSlot02.Size = New System.Drawing.Size(81, 19)
        Me.MaskedTextBoxSlot02.TabIndex = 321
        Me.MaskedTextBoxSlot02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MaskedTextBoxSlot02.ValidatingType = GetType(Date)
        '
        'MaskedTextBoxSlot03
        '
        Me.MaskedTextBoxSlot03.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MaskedTextBoxSlot03.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaskedTextBoxSlot03.Location = New System.Drawing.Point(731, 187)
        Me.MaskedTextBoxSlot03.Mask = ErrorMessages.GetString(1992072337)
        Me.MaskedTextBoxSlot03.Name = ErrorMessages.GetString(1992039061)
        Me.MaskedTextBoxSlot03.ReadOnly = True
        Me.MaskedTextBoxSlot03.Size = New System.Drawing.Size(81, 19)
        Me.MaskedTextBoxSlot03.TabIndex = 320
        Me.MaskedTextBoxSlot03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MaskedTextBoxSlot03.ValidatingType = GetType(Date)
        '
        'MaskedTextBoxSlot04
        '
        Me.MaskedTextBoxSlot04.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MaskedTextBoxSlot04.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaskedTextBoxSlot04.Location = New System.Drawing.Point(731, 162)
        Me.MaskedTextBoxSlot04.Mask = ErrorMessages.GetString(1992072337)
        Me.MaskedTextBoxSlot04.Name = ErrorMessages.GetString(1992039096)
        Me.MaskedTextBoxSlot04.ReadOnly = True
        Me.MaskedTextBoxSlot04.Size = New System.Drawing.Size(81, 19)
        Me.MaskedTextBoxSlot04.TabIndex = 319
        Me.MaskedTextBoxSlot04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MaskedTextBoxSlot04.ValidatingType = GetType(Date)
        '
        'MaskedTextBoxSlot05
        '
        Me.MaskedTextBoxSlot05.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MaskedTextBoxSlot05.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaskedTextBoxSlot05.Location = New System.Drawing.Point(731, 137)
        Me.MaskedTextBoxSlot05.Mask = ErrorMessages.GetString(1992072337)
        Me.MaskedTextBoxSlot05.Name = ErrorMessages.GetString(1992039235)
        Me.MaskedTextBoxSlot05.ReadOnly = True
        Me.MaskedTextBoxSlot05.Size = New System.Drawing.Size(81, 19)
        Me.MaskedTextBoxSlot05.TabIndex = 318
        Me.MaskedTextBoxSlot05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MaskedTextBoxSlot05.ValidatingType = GetType(Date)
        '
        'MaskedTextBoxSlot06
        '
        Me.MaskedTextBoxSlot06.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MaskedTextBoxSlot06.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaskedTextBoxSlot06.Location = New System.Drawing.Point(731, 112)
        Me.MaskedTextBoxSlot06.Mask = ErrorMessages.GetString(1992072337)
        Me.MaskedTextBoxSlot06.Name = ErrorMessages.GetString(1992039254)
        Me.MaskedTextBoxSlot06.ReadOnly = True
        Me.MaskedTextBoxSlot06.Size = New System.Drawing.Size(81, 19)
        Me.MaskedTextBoxSlot06.TabIndex = 317
        Me.MaskedTextBoxSlot06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MaskedTextBoxSlot06.ValidatingType = GetType(Date)
        '
        'MaskedTextBoxSlot07
        '
        Me.MaskedTextBoxSlot07.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MaskedTextBoxSlot07.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaskedTextBoxSlot07.Location = New System.Drawing.Point(731, 87)
        Me.MaskedTextBoxSlot07.Mask = ErrorMessages.GetString(1992072337)
        Me.MaskedTextBoxSlot07.Name = ErrorMessages.GetString(1992039289)
        Me.MaskedTextBoxSlot07.ReadOnly = True
        Me.MaskedTextBoxSlot07.Size = New System.Drawing.Size(81, 19)
        Me.MaskedTextBoxSlot07.TabIndex = 316
        Me.MaskedTextBoxSlot07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MaskedTextBoxSlot07.ValidatingType = GetType(Date)
        '
        'MaskedTextBoxSlot08
        '
        Me.MaskedTextBoxSlot08.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MaskedTextBoxSlot08.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaskedTextBoxSlot08.Location = New System.Drawing.Point(731, 62)
        Me.MaskedTextBoxSlot08.Mask = ErrorMessages.GetString(1992072337)
        Me.MaskedTextBoxSlot08.Name = ErrorMessages.GetString(1992072435)
        Me.MaskedTextBoxSlot08.ReadOnly = True
        Me.MaskedTextBoxSlot08.Size = New System.Drawing.Size(81, 19)
        Me.MaskedTextBoxSlot08.TabIndex = 315
        Me.MaskedTextBoxSlot08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MaskedTextBoxSlot08.ValidatingType = GetType(Date)
        '
        'MaskedTextBoxSlot09
        '
        Me.MaskedTextBoxSlot09.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MaskedTextBoxSlot09.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaskedTextBoxSlot09.Location = New System.Drawing.Point(731, 37)
        Me.MaskedTextBoxSlot09.Mask = ErrorMessages.GetString(1992072337)
        Me.MaskedTextBoxSlot09.Name = ErrorMessages.GetString(1992039180)
        Me.MaskedTextBoxSlot09.ReadOnly = True
        Me.MaskedTextBoxSlot09.Size = New System.Drawing.Size(81, 19)
        Me.MaskedTextBoxSlot09.TabIndex = 314
        Me.MaskedTextBoxSlot09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MaskedTextBoxSlot09.ValidatingType = GetType(Date)
        '
        'TextBoxSlot03
        '
        Me.TextBoxSlot03.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot03.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot03.Location = New System.Drawing.Point(510, 162)
        Me.TextBoxSlot03.Name = ErrorMessages.GetString(1992072603)
        Me.TextBoxSlot03.ReadOnly = True
        Me.TextBoxSlot03.Size = New System.Drawing.Size(115, 19)
        Me.TextBoxSlot03.TabIndex = 312
        Me.TextBoxSlot03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelSlot03
        '
        Me.LabelSlot03.AutoSize = True
        Me.LabelSlot03.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot03.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot03.Location = New System.Drawing.Point(452, 165)
        Me.LabelSlot03.Name = ErrorMessages.GetString(1992072697)
        Me.LabelSlot03.Size = New System.Drawing.Size(53, 12)
        Me.LabelSlot03.TabIndex = 313
        Me.LabelSlot03.Text = ErrorMessages.GetString(1992179168)
        '
        'TextBoxSlot04
        '
        Me.TextBoxSlot04.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot04.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot04.Location = New System.Drawing.Point(510, 212)
        Me.TextBoxSlot04.Name = ErrorMessages.GetString(1992069416)
        Me.TextBoxSlot04.ReadOnly = True
        Me.TextBoxSlot04.Size = New System.Drawing.Size(115, 19)
        Me.TextBoxSlot04.TabIndex = 310
        '
        'LabelSlot04
        '
        Me.LabelSlot04.AutoSize = True
        Me.LabelSlot04.DataBindings.Add(New System.Windows.Forms.Binding(ErrorMessages.GetString(1992072426), Me.BindingSourceSlot01, ErrorMessages.GetString(1992206432), True))
        Me.LabelSlot04.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot04.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot04.Location = New System.Drawing.Point(452, 215)
        Me.LabelSlot04.Name = ErrorMessages.GetString(1992072619)
        Me.LabelSlot04.Size = New System.Drawing.Size(47, 12)
        Me.LabelSlot04.TabIndex = 311
        Me.LabelSlot04.Text = ErrorMessages.GetString(1992179075)
        '
        'TextBoxSlot05
        '
        Me.TextBoxSlot05.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBoxSlot05.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot05.Location = New System.Drawing.Point(245, 337)
        Me.TextBoxSlot05.Multiline = True
        Me.TextBoxSlot05.Name = ErrorMessages.GetString(1992069300)
        Me.TextBoxSlot05.ReadOnly = True
        Me.TextBoxSlot05.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxSlot05.Size = New System.Drawing.Size(567, 186)
        Me.TextBoxSlot05.TabIndex = 309
        '
        'LabelSlot05
        '
        Me.LabelSlot05.AutoSize = True
        Me.LabelSlot05.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot05.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot05.Location = New System.Drawing.Point(452, 65)
        Me.LabelSlot05.Name = ErrorMessages.GetString(1992070363)
        Me.LabelSlot05.Size = New System.Drawing.Size(53, 12)
        Me.LabelSlot05.TabIndex = 307
        Me.LabelSlot05.Text = ErrorMessages.GetString(1992179142)
        '
        'LabelSlot06
        '
        Me.LabelSlot06.AutoSize = True
        Me.LabelSlot06.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot06.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot06.Location = New System.Drawing.Point(451, 40)
        Me.LabelSlot06.Name = ErrorMessages.GetString(1992070559)
        Me.LabelSlot06.Size = New System.Drawing.Size(53, 12)
        Me.LabelSlot06.TabIndex = 302
        Me.LabelSlot06.Text = ErrorMessages.GetString(1992178997)
        '
        'TextBoxSlot06
        '
        Me.TextBoxSlot06.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot06.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot06.Location = New System.Drawing.Point(510, 187)
        Me.TextBoxSlot06.Name = ErrorMessages.GetString(1992072729)
        Me.TextBoxSlot06.ReadOnly = True
        Me.TextBoxSlot06.Size = New System.Drawing.Size(115, 19)
        Me.TextBoxSlot06.TabIndex = 301
        '
        'TextBoxSlot07
        '
        Me.TextBoxSlot07.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot07.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot07.Location = New System.Drawing.Point(510, 87)
        Me.TextBoxSlot07.Name = ErrorMessages.GetString(1992070071)
        Me.TextBoxSlot07.ReadOnly = True
        Me.TextBoxSlot07.Size = New System.Drawing.Size(115, 19)
        Me.TextBoxSlot07.TabIndex = 300
        '
        'TextBoxSlot08
        '
        Me.TextBoxSlot08.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot08.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot08.Location = New System.Drawing.Point(510, 137)
        Me.TextBoxSlot08.Name = ErrorMessages.GetString(1992068033)
        Me.TextBoxSlot08.ReadOnly = True
        Me.TextBoxSlot08.Size = New System.Drawing.Size(115, 19)
        Me.TextBoxSlot08.TabIndex = 299
        '
        'TextBoxSlot09
        '
        Me.TextBoxSlot09.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot09.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot09.Location = New System.Drawing.Point(510, 62)
        Me.TextBoxSlot09.Name = ErrorMessages.GetString(1992070202)
        Me.TextBoxSlot09.ReadOnly = True
        Me.TextBoxSlot09.Size = New System.Drawing.Size(115, 19)
        Me.TextBoxSlot09.TabIndex = 298
        '
        'TextBoxSlot10
        '
        Me.TextBoxSlot10.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot10.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot10.Location = New System.Drawing.Point(510, 112)
        Me.TextBoxSlot10.Name = ErrorMessages.GetString(1992070125)
        Me.TextBoxSlot10.ReadOnly = True
        Me.TextBoxSlot10.Size = New System.Drawing.Size(115, 19)
        Me.TextBoxSlot10.TabIndex = 297
        '
        'TextBoxSlot11
        '
        Me.TextBoxSlot11.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot11.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot11.Location = New System.Drawing.Point(510, 37)
        Me.TextBoxSlot11.Name = ErrorMessages.GetString(1992070186)
        Me.TextBoxSlot11.ReadOnly = True
        Me.TextBoxSlot11.Size = New System.Drawing.Size(115, 19)
        Me.TextBoxSlot11.TabIndex = 296
        '
        'LabelSlot07
        '
        Me.LabelSlot07.AutoSize = True
        Me.LabelSlot07.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot07.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot07.Location = New System.Drawing.Point(452, 115)
        Me.LabelSlot07.Name = ErrorMessages.GetString(1992070059)
        Me.LabelSlot07.Size = New System.Drawing.Size(53, 12)
        Me.LabelSlot07.TabIndex = 305
        Me.LabelSlot07.Text = ErrorMessages.GetString(1992178987)
        '
        'LabelSlot08
        '
        Me.LabelSlot08.AutoSize = True
        Me.LabelSlot08.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot08.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot08.Location = New System.Drawing.Point(452, 140)
        Me.LabelSlot08.Name = ErrorMessages.GetString(1992072981)
        Me.LabelSlot08.Size = New System.Drawing.Size(53, 12)
        Me.LabelSlot08.TabIndex = 304
        Me.LabelSlot08.Text = ErrorMessages.GetString(1992178980)
        '
        'LabelSlot09
        '
        Me.LabelSlot09.AutoSize = True
        Me.LabelSlot09.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot09.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot09.Location = New System.Drawing.Point(452, 90)
        Me.LabelSlot09.Name = ErrorMessages.GetString(1992070053)
        Me.LabelSlot09.Size = New System.Drawing.Size(53, 12)
        Me.LabelSlot09.TabIndex = 306
        Me.LabelSlot09.Text = ErrorMessages.GetString(1992179159)
        '
        'LabelSlot10
        '
        Me.LabelSlot10.AutoSize = True
        Me.LabelSlot10.DataBindings.Add(New System.Windows.Forms.Binding(ErrorMessages.GetString(1992072426), Me.BindingSourceSlot01, ErrorMessages.GetString(1992206419), True))
        Me.LabelSlot10.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot10.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot10.Location = New System.Drawing.Point(452, 190)
        Me.LabelSlot10.Name = ErrorMessages.GetString(1992070439)
        Me.LabelSlot10.Size = New System.Drawing.Size(47, 12)
        Me.LabelSlot10.TabIndex = 303
        Me.LabelSlot10.Text = ErrorMessages.GetString(1992179185)
        '
        'TextBoxSlot12
        '
        Me.TextBoxSlot12.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot12.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot12.Location = New System.Drawing.Point(213, 162)
        Me.TextBoxSlot12.Name = ErrorMessages.GetString(1992073154)
        Me.TextBoxSlot12.ReadOnly = True
        Me.TextBoxSlot12.Size = New System.Drawing.Size(154, 19)
        Me.TextBoxSlot12.TabIndex = 295
        '
        'TextBoxSlot13
        '
        Me.TextBoxSlot13.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot13.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot13.Location = New System.Drawing.Point(72, 162)
        Me.TextBoxSlot13.Name = ErrorMessages.GetString(1992069228)
        Me.TextBoxSlot13.ReadOnly = True
        Me.TextBoxSlot13.Size = New System.Drawing.Size(76, 19)
        Me.TextBoxSlot13.TabIndex = 294
        Me.TextBoxSlot13.TabStop = False
        '
        'LabelSlot11
        '
        Me.LabelSlot11.AutoSize = True
        Me.LabelSlot11.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot11.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot11.Location = New System.Drawing.Point(26, 140)
        Me.LabelSlot11.Name = ErrorMessages.GetString(1992069573)
        Me.LabelSlot11.Size = New System.Drawing.Size(41, 12)
        Me.LabelSlot11.TabIndex = 293
        Me.LabelSlot11.Text = ErrorMessages.GetString(1992069591)
        '
        'TextBoxSlot14
        '
        Me.TextBoxSlot14.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot14.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot14.Location = New System.Drawing.Point(72, 187)
        Me.TextBoxSlot14.Multiline = True
        Me.TextBoxSlot14.Name = ErrorMessages.GetString(1992073102)
        Me.TextBoxSlot14.ReadOnly = True
        Me.TextBoxSlot14.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxSlot14.Size = New System.Drawing.Size(373, 39)
        Me.TextBoxSlot14.TabIndex = 285
        '
        'TextBoxSlot15
        '
        Me.TextBoxSlot15.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot15.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot15.Location = New System.Drawing.Point(72, 232)
        Me.TextBoxSlot15.Multiline = True
        Me.TextBoxSlot15.Name = ErrorMessages.GetString(1992073170)
        Me.TextBoxSlot15.ReadOnly = True
        Me.TextBoxSlot15.Size = New System.Drawing.Size(295, 19)
        Me.TextBoxSlot15.TabIndex = 286
        '
        'TextBoxSlot16
        '
        Me.TextBoxSlot16.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot16.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot16.Location = New System.Drawing.Point(73, 137)
        Me.TextBoxSlot16.Name = ErrorMessages.GetString(1992069618)
        Me.TextBoxSlot16.ReadOnly = True
        Me.TextBoxSlot16.Size = New System.Drawing.Size(143, 19)
        Me.TextBoxSlot16.TabIndex = 283
        '
        'TextBoxSlot17
        '
        Me.TextBoxSlot17.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot17.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot17.Location = New System.Drawing.Point(72, 112)
        Me.TextBoxSlot17.Name = ErrorMessages.GetString(1992069346)
        Me.TextBoxSlot17.ReadOnly = True
        Me.TextBoxSlot17.Size = New System.Drawing.Size(144, 19)
        Me.TextBoxSlot17.TabIndex = 282
        '
        'LabelSlot12
        '
        Me.LabelSlot12.AutoSize = True
        Me.LabelSlot12.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot12.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot12.Location = New System.Drawing.Point(14, 165)
        Me.LabelSlot12.Name = ErrorMessages.GetString(1992069244)
        Me.LabelSlot12.Size = New System.Drawing.Size(53, 12)
        Me.LabelSlot12.TabIndex = 290
        Me.LabelSlot12.Text = ErrorMessages.GetString(1992196096)
        '
        'LabelSlot13
        '
        Me.LabelSlot13.AutoSize = True
        Me.LabelSlot13.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot13.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot13.Location = New System.Drawing.Point(26, 235)
        Me.LabelSlot13.Name = ErrorMessages.GetString(1992073186)
        Me.LabelSlot13.Size = New System.Drawing.Size(41, 12)
        Me.LabelSlot13.TabIndex = 288
        Me.LabelSlot13.Text = ErrorMessages.GetString(1992179037)
        '
        'LabelSlot14
        '
        Me.LabelSlot14.AutoSize = True
        Me.LabelSlot14.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot14.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot14.Location = New System.Drawing.Point(14, 115)
        Me.LabelSlot14.Name = ErrorMessages.GetString(1992069134)
        Me.LabelSlot14.Size = New System.Drawing.Size(53, 12)
        Me.LabelSlot14.TabIndex = 287
        Me.LabelSlot14.Text = ErrorMessages.GetString(1992039191)
        '
        'LabelSlot15
        '
        Me.LabelSlot15.AutoSize = True
        Me.LabelSlot15.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot15.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot15.Location = New System.Drawing.Point(25, 190)
        Me.LabelSlot15.Name = ErrorMessages.GetString(1992073118)
        Me.LabelSlot15.Size = New System.Drawing.Size(41, 12)
        Me.LabelSlot15.TabIndex = 289
        Me.LabelSlot15.Text = ErrorMessages.GetString(1992073128)
        '
        'LabelSlot16
        '
        Me.LabelSlot16.AutoSize = True
        Me.LabelSlot16.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot16.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot16.Location = New System.Drawing.Point(154, 165)
        Me.LabelSlot16.Name = ErrorMessages.GetString(1992073212)
        Me.LabelSlot16.Size = New System.Drawing.Size(53, 12)
        Me.LabelSlot16.TabIndex = 292
        Me.LabelSlot16.Text = ErrorMessages.GetString(1992179020)
        '
        'LabelSlot17
        '
        Me.LabelSlot17.AutoSize = True
        Me.LabelSlot17.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot17.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot17.Location = New System.Drawing.Point(14, 40)
        Me.LabelSlot17.Name = ErrorMessages.GetString(1992072491)
        Me.LabelSlot17.Size = New System.Drawing.Size(53, 12)
        Me.LabelSlot17.TabIndex = 280
        Me.LabelSlot17.Text = ErrorMessages.GetString(1992178882)
        '
        'TextBoxSlot18
        '
        Me.TextBoxSlot18.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot18.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot18.Location = New System.Drawing.Point(222, 37)
        Me.TextBoxSlot18.Name = ErrorMessages.GetString(1992072528)
        Me.TextBoxSlot18.ReadOnly = True
        Me.TextBoxSlot18.Size = New System.Drawing.Size(85, 19)
        Me.TextBoxSlot18.TabIndex = 279
        Me.TextBoxSlot18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelSlot18
        '
        Me.LabelSlot18.AutoSize = True
        Me.LabelSlot18.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot18.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot18.Location = New System.Drawing.Point(313, 40)
        Me.LabelSlot18.Name = ErrorMessages.GetString(1992070404)
        Me.LabelSlot18.Size = New System.Drawing.Size(47, 12)
        Me.LabelSlot18.TabIndex = 276
        Me.LabelSlot18.Text = ErrorMessages.GetString(1992039206)
        '
        'LabelSlot19
        '
        Me.LabelSlot19.AutoSize = True
        Me.LabelSlot19.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot19.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot19.Location = New System.Drawing.Point(175, 65)
        Me.LabelSlot19.Name = ErrorMessages.GetString(1992070501)
        Me.LabelSlot19.Size = New System.Drawing.Size(41, 12)
        Me.LabelSlot19.TabIndex = 275
        Me.LabelSlot19.Text = ErrorMessages.GetString(1992070175)
        '
        'LabelSlot20
        '
        Me.LabelSlot20.AutoSize = True
        Me.LabelSlot20.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot20.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot20.Location = New System.Drawing.Point(25, 260)
        Me.LabelSlot20.Name = ErrorMessages.GetString(1992070596)
        Me.LabelSlot20.Size = New System.Drawing.Size(41, 12)
        Me.LabelSlot20.TabIndex = 274
        Me.LabelSlot20.Text = ErrorMessages.GetString(1992072999)
        '
        'LabelSlot21
        '
        Me.LabelSlot21.AutoSize = True
        Me.LabelSlot21.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot21.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot21.Location = New System.Drawing.Point(14, 65)
        Me.LabelSlot21.Name = ErrorMessages.GetString(1992070589)
        Me.LabelSlot21.Size = New System.Drawing.Size(53, 12)
        Me.LabelSlot21.TabIndex = 273
        Me.LabelSlot21.Text = ErrorMessages.GetString(1992179058)
        '
        'LabelSlot22
        '
        Me.LabelSlot22.AutoSize = True
        Me.LabelSlot22.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot22.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot22.Location = New System.Drawing.Point(724, 15)
        Me.LabelSlot22.Name = ErrorMessages.GetString(1992072561)
        Me.LabelSlot22.Size = New System.Drawing.Size(41, 12)
        Me.LabelSlot22.TabIndex = 272
        Me.LabelSlot22.Text = ErrorMessages.GetString(1992039221)
        '
        'LabelSlot23
        '
        Me.LabelSlot23.AutoSize = True
        Me.LabelSlot23.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot23.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot23.Location = New System.Drawing.Point(163, 40)
        Me.LabelSlot23.Name = ErrorMessages.GetString(1992072517)
        Me.LabelSlot23.Size = New System.Drawing.Size(53, 12)
        Me.LabelSlot23.TabIndex = 271
        Me.LabelSlot23.Text = ErrorMessages.GetString(1992178737)
        '
        'LabelSlot24
        '
        Me.LabelSlot24.AutoSize = True
        Me.LabelSlot24.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot24.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot24.Location = New System.Drawing.Point(12, 90)
        Me.LabelSlot24.Name = ErrorMessages.GetString(1992072326)
        Me.LabelSlot24.Size = New System.Drawing.Size(53, 12)
        Me.LabelSlot24.TabIndex = 270
        Me.LabelSlot24.Text = ErrorMessages.GetString(1992226787)
        '
        'LabelSlot25
        '
        Me.LabelSlot25.AutoSize = True
        Me.LabelSlot25.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot25.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot25.Location = New System.Drawing.Point(175, 15)
        Me.LabelSlot25.Name = ErrorMessages.GetString(1992069971)
        Me.LabelSlot25.Size = New System.Drawing.Size(41, 12)
        Me.LabelSlot25.TabIndex = 269
        Me.LabelSlot25.Text = ErrorMessages.GetString(1992226685)
        '
        'LabelSlot26
        '
        Me.LabelSlot26.AutoSize = True
        Me.LabelSlot26.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot26.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot26.Location = New System.Drawing.Point(26, 15)
        Me.LabelSlot26.Name = ErrorMessages.GetString(1992070739)
        Me.LabelSlot26.Size = New System.Drawing.Size(41, 12)
        Me.LabelSlot26.TabIndex = 258
        Me.LabelSlot26.Text = ErrorMessages.GetString(1992226668)
        '
        'TextBoxSlot19
        '
        Me.TextBoxSlot19.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot19.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot19.Location = New System.Drawing.Point(360, 37)
        Me.TextBoxSlot19.Name = ErrorMessages.GetString(1992078334)
        Me.TextBoxSlot19.ReadOnly = True
        Me.TextBoxSlot19.Size = New System.Drawing.Size(85, 19)
        Me.TextBoxSlot19.TabIndex = 268
        Me.TextBoxSlot19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxSlot20
        '
        Me.TextBoxSlot20.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot20.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot20.Location = New System.Drawing.Point(72, 257)
        Me.TextBoxSlot20.Multiline = True
        Me.TextBoxSlot20.Name = ErrorMessages.GetString(1992073010)
        Me.TextBoxSlot20.ReadOnly = True
        Me.TextBoxSlot20.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxSlot20.Size = New System.Drawing.Size(373, 74)
        Me.TextBoxSlot20.TabIndex = 267
        '
        'TextBoxSlot21
        '
        Me.TextBoxSlot21.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot21.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot21.Location = New System.Drawing.Point(72, 62)
        Me.TextBoxSlot21.Name = ErrorMessages.GetString(1992069548)
        Me.TextBoxSlot21.ReadOnly = True
        Me.TextBoxSlot21.Size = New System.Drawing.Size(85, 19)
        Me.TextBoxSlot21.TabIndex = 266
        Me.TextBoxSlot21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxSlot22
        '
        Me.TextBoxSlot22.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot22.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot22.Location = New System.Drawing.Point(771, 12)
        Me.TextBoxSlot22.Name = ErrorMessages.GetString(1992072502)
        Me.TextBoxSlot22.ReadOnly = True
        Me.TextBoxSlot22.Size = New System.Drawing.Size(41, 19)
        Me.TextBoxSlot22.TabIndex = 265
        Me.TextBoxSlot22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxSlot23
        '
        Me.TextBoxSlot23.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot23.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot23.Location = New System.Drawing.Point(360, 62)
        Me.TextBoxSlot23.Name = ErrorMessages.GetString(1992070225)
        Me.TextBoxSlot23.ReadOnly = True
        Me.TextBoxSlot23.Size = New System.Drawing.Size(85, 19)
        Me.TextBoxSlot23.TabIndex = 264
        Me.TextBoxSlot23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxSlot24
        '
        Me.TextBoxSlot24.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot24.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot24.Location = New System.Drawing.Point(360, 87)
        Me.TextBoxSlot24.Name = ErrorMessages.GetString(1992069954)
        Me.TextBoxSlot24.ReadOnly = True
        Me.TextBoxSlot24.Size = New System.Drawing.Size(85, 19)
        Me.TextBoxSlot24.TabIndex = 263
        Me.TextBoxSlot24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxSlot25
        '
        Me.TextBoxSlot25.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot25.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot25.Location = New System.Drawing.Point(223, 62)
        Me.TextBoxSlot25.Name = ErrorMessages.GetString(1992070346)
        Me.TextBoxSlot25.ReadOnly = True
        Me.TextBoxSlot25.Size = New System.Drawing.Size(85, 19)
        Me.TextBoxSlot25.TabIndex = 262
        Me.TextBoxSlot25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxSlot26
        '
        Me.TextBoxSlot26.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot26.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot26.Location = New System.Drawing.Point(72, 37)
        Me.TextBoxSlot26.Name = ErrorMessages.GetString(1992072485)
        Me.TextBoxSlot26.ReadOnly = True
        Me.TextBoxSlot26.Size = New System.Drawing.Size(85, 19)
        Me.TextBoxSlot26.TabIndex = 261
        Me.TextBoxSlot26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaskedTextBoxSlot10
        '
        Me.MaskedTextBoxSlot10.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MaskedTextBoxSlot10.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaskedTextBoxSlot10.Location = New System.Drawing.Point(73, 87)
        Me.MaskedTextBoxSlot10.Mask = ErrorMessages.GetString(1992072337)
        Me.MaskedTextBoxSlot10.Name = ErrorMessages.GetString(1992039360)
        Me.MaskedTextBoxSlot10.ReadOnly = True
        Me.MaskedTextBoxSlot10.Size = New System.Drawing.Size(81, 20)
        Me.MaskedTextBoxSlot10.TabIndex = 257
        Me.MaskedTextBoxSlot10.ValidatingType = GetType(Date)
        '
        'TextBoxSlot27
        '
        Me.TextBoxSlot27.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot27.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot27.Location = New System.Drawing.Point(223, 12)
        Me.TextBoxSlot27.Name = ErrorMessages.GetString(1992091121)
        Me.TextBoxSlot27.ReadOnly = True
        Me.TextBoxSlot27.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxSlot27.Size = New System.Drawing.Size(488, 19)
        Me.TextBoxSlot27.TabIndex = 260
        '
        'TextBoxSlot28
        '
        Me.TextBoxSlot28.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot28.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot28.Location = New System.Drawing.Point(73, 12)
        Me.TextBoxSlot28.Name = ErrorMessages.GetString(1992070268)
        Me.TextBoxSlot28.ReadOnly = True
        Me.TextBoxSlot28.Size = New System.Drawing.Size(85, 19)
        Me.TextBoxSlot28.TabIndex = 259
        '
        'LabelSlot27
        '
        Me.LabelSlot27.AutoSize = True
        Me.LabelSlot27.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot27.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot27.Location = New System.Drawing.Point(313, 90)
        Me.LabelSlot27.Name = ErrorMessages.GetString(1992069918)
        Me.LabelSlot27.Size = New System.Drawing.Size(41, 12)
        Me.LabelSlot27.TabIndex = 278
        Me.LabelSlot27.Text = ErrorMessages.GetString(1992178947)
        '
        'LabelSlot28
        '
        Me.LabelSlot28.AutoSize = True
        Me.LabelSlot28.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot28.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot28.Location = New System.Drawing.Point(313, 65)
        Me.LabelSlot28.Name = ErrorMessages.GetString(1992070157)
        Me.LabelSlot28.Size = New System.Drawing.Size(41, 12)
        Me.LabelSlot28.TabIndex = 277
        Me.LabelSlot28.Text = ErrorMessages.GetString(1992090364)
        '
        'PictureBoxSlot01
        '
        Me.PictureBoxSlot01.BackColor = System.Drawing.Color.Silver
        Me.PictureBoxSlot01.Location = New System.Drawing.Point(27, 290)
        Me.PictureBoxSlot01.Name = ErrorMessages.GetString(1992069274)
        Me.PictureBoxSlot01.Size = New System.Drawing.Size(30, 30)
        Me.PictureBoxSlot01.TabIndex = 281
        Me.PictureBoxSlot01.TabStop = False
        '
        'TextBoxSlot29
        '
        Me.TextBoxSlot29.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot29.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot29.Location = New System.Drawing.Point(510, 312)
        Me.TextBoxSlot29.Name = ErrorMessages.GetString(1992069565)
        Me.TextBoxSlot29.ReadOnly = True
        Me.TextBoxSlot29.Size = New System.Drawing.Size(115, 19)
        Me.TextBoxSlot29.TabIndex = 341
        '
        'LabelSlot29
        '
        Me.LabelSlot29.AutoSize = True
        Me.LabelSlot29.DataBindings.Add(New System.Windows.Forms.Binding(ErrorMessages.GetString(1992072426), Me.BindingSourceSlot01, ErrorMessages.GetString(1992206396), True))
        Me.LabelSlot29.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot29.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot29.Location = New System.Drawing.Point(452, 315)
        Me.LabelSlot29.Name = ErrorMessages.GetString(1992072745)
        Me.LabelSlot29.Size = New System.Drawing.Size(47, 12)
        Me.LabelSlot29.TabIndex = 342
        Me.LabelSlot29.Text = ErrorMessages.GetString(1992179101)
        '
        'TextBoxSlot30
        '
        Me.TextBoxSlot30.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot30.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot30.Location = New System.Drawing.Point(510, 287)
        Me.TextBoxSlot30.Name = ErrorMessages.GetString(1992039403)
        Me.TextBoxSlot30.ReadOnly = True
        Me.TextBoxSlot30.Size = New System.Drawing.Size(115, 19)
        Me.TextBoxSlot30.TabIndex = 339
        '
        'LabelSlot30
        '
        Me.LabelSlot30.AutoSize = True
        Me.LabelSlot30.DataBindings.Add(New System.Windows.Forms.Binding(ErrorMessages.GetString(1992072426), Me.BindingSourceSlot01, ErrorMessages.GetString(1992206383), True))
        Me.LabelSlot30.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot30.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot30.Location = New System.Drawing.Point(452, 290)
        Me.LabelSlot30.Name = ErrorMessages.GetString(1992069306)
        Me.LabelSlot30.Size = New System.Drawing.Size(47, 12)
        Me.LabelSlot30.TabIndex = 340
        Me.LabelSlot30.Text = ErrorMessages.GetString(1992179075)
        '
        'TextBoxSlot31
        '
        Me.TextBoxSlot31.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot31.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot31.Location = New System.Drawing.Point(510, 262)
        Me.TextBoxSlot31.Name = ErrorMessages.GetString(1992070391)
        Me.TextBoxSlot31.ReadOnly = True
        Me.TextBoxSlot31.Size = New System.Drawing.Size(115, 19)
        Me.TextBoxSlot31.TabIndex = 337
        '
        'LabelSlot31
        '
        Me.LabelSlot31.AutoSize = True
        Me.LabelSlot31.DataBindings.Add(New System.Windows.Forms.Binding(ErrorMessages.GetString(1992072426), Me.BindingSourceSlot01, ErrorMessages.GetString(1992206362), True))
        Me.LabelSlot31.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot31.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot31.Location = New System.Drawing.Point(452, 265)
        Me.LabelSlot31.Name = ErrorMessages.GetString(1992069432)
        Me.LabelSlot31.Size = New System.Drawing.Size(47, 12)
        Me.LabelSlot31.TabIndex = 338
        Me.LabelSlot31.Text = ErrorMessages.GetString(1992179185)
        '
        'LabelSlot32
        '
        Me.LabelSlot32.AutoSize = True
        Me.LabelSlot32.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot32.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot32.Location = New System.Drawing.Point(642, 40)
        Me.LabelSlot32.Name = ErrorMessages.GetString(1992070099)
        Me.LabelSlot32.Size = New System.Drawing.Size(11, 12)
        Me.LabelSlot32.TabIndex = 348
        Me.LabelSlot32.Text = ErrorMessages.GetString(1992219768)
        '
        'LabelSlot33
        '
        Me.LabelSlot33.AutoSize = True
        Me.LabelSlot33.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot33.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot33.Location = New System.Drawing.Point(642, 65)
        Me.LabelSlot33.Name = ErrorMessages.GetString(1992070507)
        Me.LabelSlot33.Size = New System.Drawing.Size(11, 12)
        Me.LabelSlot33.TabIndex = 349
        Me.LabelSlot33.Text = ErrorMessages.GetString(1992219760)
        '
        'LabelSlot34
        '
        Me.LabelSlot34.AutoSize = True
        Me.LabelSlot34.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot34.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot34.Location = New System.Drawing.Point(642, 90)
        Me.LabelSlot34.Name = ErrorMessages.GetString(1992070489)
        Me.LabelSlot34.Size = New System.Drawing.Size(11, 12)
        Me.LabelSlot34.TabIndex = 350
        Me.LabelSlot34.Text = ErrorMessages.GetString(1992219656)
        '
        'LabelSlot35
        '
        Me.LabelSlot35.AutoSize = True
        Me.LabelSlot35.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot35.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot35.Location = New System.Drawing.Point(642, 115)
        Me.LabelSlot35.Name = ErrorMessages.GetString(1992070479)
        Me.LabelSlot35.Size = New System.Drawing.Size(11, 12)
        Me.LabelSlot35.TabIndex = 351
        Me.LabelSlot35.Text = ErrorMessages.GetString(1992219648)
        '
        'LabelSlot36
        '
        Me.LabelSlot36.AutoSize = True
        Me.LabelSlot36.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot36.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot36.Location = New System.Drawing.Point(642, 140)
        Me.LabelSlot36.Name = ErrorMessages.GetString(1992070333)
        Me.LabelSlot36.Size = New System.Drawing.Size(11, 12)
        Me.LabelSlot36.TabIndex = 352
        Me.LabelSlot36.Text = ErrorMessages.GetString(1992219672)
        '
        'LabelSlot37
        '
        Me.LabelSlot37.AutoSize = True
        Me.LabelSlot37.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot37.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot37.Location = New System.Drawing.Point(642, 165)
        Me.LabelSlot37.Name = ErrorMessages.GetString(1992070307)
        Me.LabelSlot37.Size = New System.Drawing.Size(11, 12)
        Me.LabelSlot37.TabIndex = 353
        Me.LabelSlot37.Text = ErrorMessages.GetString(1992219664)
        '
        'LabelSlot38
        '
        Me.LabelSlot38.AutoSize = True
        Me.LabelSlot38.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot38.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot38.Location = New System.Drawing.Point(642, 190)
        Me.LabelSlot38.Name = ErrorMessages.GetString(1992070289)
        Me.LabelSlot38.Size = New System.Drawing.Size(11, 12)
        Me.LabelSlot38.TabIndex = 354
        Me.LabelSlot38.Text = ErrorMessages.GetString(1992219688)
        '
        'LabelSlot39
        '
        Me.LabelSlot39.AutoSize = True
        Me.LabelSlot39.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot39.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot39.Location = New System.Drawing.Point(642, 215)
        Me.LabelSlot39.Name = ErrorMessages.GetString(1992070279)
        Me.LabelSlot39.Size = New System.Drawing.Size(11, 12)
        Me.LabelSlot39.TabIndex = 355
        Me.LabelSlot39.Text = ErrorMessages.GetString(1992219680)
        '
        'LabelSlot40
        '
        Me.LabelSlot40.AutoSize = True
        Me.LabelSlot40.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot40.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot40.Location = New System.Drawing.Point(642, 240)
        Me.LabelSlot40.Name = ErrorMessages.GetString(1992091000)
        Me.LabelSlot40.Size = New System.Drawing.Size(11, 12)
        Me.LabelSlot40.TabIndex = 356
        Me.LabelSlot40.Text = ErrorMessages.GetString(1992219704)
        '
        'UserItemSetTableAdapterSlot01
        '
        Me.UserItemSetTableAdapterSlot01.SetClearBeforeFill(True)
        '
        'TableAdapterManagerSlot01
        '
        Me.TableAdapterManagerSlot01.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerSlot01.DGV1TableAdapter = Me.Dgv1TableAdapterSlot01
        Me.TableAdapterManagerSlot01.DGV2TableAdapter = Nothing
        Me.TableAdapterManagerSlot01.DGVsortTableAdapter = Nothing
        Me.TableAdapterManagerSlot01.Form2CHKTableAdapter = Nothing
        Me.TableAdapterManagerSlot01.From8statesTableAdapter = Nothing
        Me.TableAdapterManagerSlot01.UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerSlot01.UserInfoTableAdapter = Nothing
        Me.TableAdapterManagerSlot01.User項目SetC1TableAdapter = Nothing
        Me.TableAdapterManagerSlot01.User項目SetC2TableAdapter = Nothing
        Me.TableAdapterManagerSlot01.User項目SetC3TableAdapter = Nothing
        Me.TableAdapterManagerSlot01.User項目SetC4TableAdapter = Nothing
        Me.TableAdapterManagerSlot01.User項目SetTableAdapter = Me.UserItemSetTableAdapterSlot01
        Me.TableAdapterManagerSlot01.webORGsetTableAdapter = Nothing
        Me.TableAdapterManagerSlot01.その他設定TableAdapter = Nothing
        Me.TableAdapterManagerSlot01.オプションTableAdapter = Nothing
        Me.TableAdapterManagerSlot01.出品中TableAdapter = Nothing
        Me.TableAdapterManagerSlot01.出品中データー出力TableAdapter = Nothing
        Me.TableAdapterManagerSlot01.印刷ラベルTableAdapter = Nothing
        Me.TableAdapterManagerSlot01.印刷リストTableAdapter = Nothing
        Me.TableAdapterManagerSlot01.取引ナビCTableAdapter = Nothing
        Me.TableAdapterManagerSlot01.取引ナビDTableAdapter = Nothing
        Me.TableAdapterManagerSlot01.取引ナビMTableAdapter = Nothing
        Me.TableAdapterManagerSlot01.取引中TableAdapter = Nothing
        Me.TableAdapterManagerSlot01.取引完了TableAdapter = Nothing
        Me.TableAdapterManagerSlot01.取得ツールCTableAdapter = Nothing
        Me.TableAdapterManagerSlot01.取得ツールFTableAdapter = Nothing
        Me.TableAdapterManagerSlot01.取得ツールRTableAdapter = Nothing
        Me.TableAdapterManagerSlot01.口座登録TableAdapter = Nothing
        Me.TableAdapterManagerSlot01.完了データー出力TableAdapter = Nothing
        Me.TableAdapterManagerSlot01.完了ナビCTableAdapter = Nothing
        Me.TableAdapterManagerSlot01.完了ナビDTableAdapter = Nothing
        Me.TableAdapterManagerSlot01.完了ナビMTableAdapter = Nothing
        Me.TableAdapterManagerSlot01.定型文1TableAdapter = Nothing
        Me.TableAdapterManagerSlot01.定型文2TableAdapter = Nothing
        Me.TableAdapterManagerSlot01.定型文3TableAdapter = Nothing
        Me.TableAdapterManagerSlot01.定型文4TableAdapter = Nothing
        Me.TableAdapterManagerSlot01.掲示板TableAdapter = Nothing
        Me.TableAdapterManagerSlot01.時間指定TableAdapter = Nothing
        Me.TableAdapterManagerSlot01.発送Option2TableAdapter = Nothing
        Me.TableAdapterManagerSlot01.発送OptionTableAdapter = Nothing
        Me.TableAdapterManagerSlot01.発送種類TableAdapter = Nothing
        Me.TableAdapterManagerSlot01.評価文TableAdapter = Nothing
        '
        'Dgv1TableAdapterSlot01
        '
        Me.Dgv1TableAdapterSlot01.SetClearBeforeFill(True)
        '
        'BindingSourceSlot02
        '
        Me.BindingSourceSlot02.DataMember = ErrorMessages.GetString(1992206415)
        Me.BindingSourceSlot02.DataSource = Me.GarvetecDatasDataSetSlot01
        '
        'MaskedTextBoxSlot11
        '
        Me.MaskedTextBoxSlot11.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MaskedTextBoxSlot11.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaskedTextBoxSlot11.Location = New System.Drawing.Point(162, 87)
        Me.MaskedTextBoxSlot11.Mask = ErrorMessages.GetString(1992072423)
        Me.MaskedTextBoxSlot11.Name = ErrorMessages.GetString(1992090916)
        Me.MaskedTextBoxSlot11.ReadOnly = True
        Me.MaskedTextBoxSlot11.Size = New System.Drawing.Size(45, 20)
        Me.MaskedTextBoxSlot11.TabIndex = 358
        Me.MaskedTextBoxSlot11.ValidatingType = GetType(Date)
        '
        'BindingSourceSlot03
        '
        Me.BindingSourceSlot03.DataMember = ErrorMessages.GetString(1992195482)
        Me.BindingSourceSlot03.DataSource = Me.GarvetecDatasDataSetSlot01
        '
        'GarvetecDatasTableAdapter23Slot01
        '
        Me.GarvetecDatasTableAdapter23Slot01.SetClearBeforeFill(True)
        '
        'BindingSourceSlot04
        '
        Me.BindingSourceSlot04.DataMember = ErrorMessages.GetString(1992193850)
        Me.BindingSourceSlot04.DataSource = Me.GarvetecDatasDataSetSlot01
        '
        'GarvetecDatasTableAdapterSlot01
        '
        Me.GarvetecDatasTableAdapterSlot01.SetClearBeforeFill(True)
        '
        'BindingSourceSlot05
        '
        Me.BindingSourceSlot05.DataMember = ErrorMessages.GetString(1992180058)
        Me.BindingSourceSlot05.DataSource = Me.GarvetecDatasDataSetSlot01
        '
        'GarvetecDatasTableAdapter4Slot01
        '
        Me.GarvetecDatasTableAdapter4Slot01.SetClearBeforeFill(True)
        '
        'CheckBoxSlot01
        '
        Me.CheckBoxSlot01.AutoSize = True
        Me.CheckBoxSlot01.ForeColor = System.Drawing.Color.White
        Me.CheckBoxSlot01.Location = New System.Drawing.Point(236, 89)
        Me.CheckBoxSlot01.Name = ErrorMessages.GetString(1992069323)
        Me.CheckBoxSlot01.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxSlot01.TabIndex = 359
        Me.CheckBoxSlot01.Text = ErrorMessages.GetString(1992039419)
        Me.CheckBoxSlot01.UseVisualStyleBackColor = True
        '
        'BindingSourceSlot06
        '
        Me.BindingSourceSlot06.DataMember = ErrorMessages.GetString(1992164346)
        Me.BindingSourceSlot06.DataSource = Me.GarvetecDatasDataSetSlot01
        '
        'CheckBoxSlot02
        '
        Me.CheckBoxSlot02.AutoSize = True
        Me.CheckBoxSlot02.ForeColor = System.Drawing.Color.White
        Me.CheckBoxSlot02.Location = New System.Drawing.Point(236, 114)
        Me.CheckBoxSlot02.Name = ErrorMessages.GetString(1992069645)
        Me.CheckBoxSlot02.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxSlot02.TabIndex = 360
        Me.CheckBoxSlot02.Text = ErrorMessages.GetString(1992039408)
        Me.CheckBoxSlot02.UseVisualStyleBackColor = True
        '
        'CheckBoxSlot03
        '
        Me.CheckBoxSlot03.AutoSize = True
        Me.CheckBoxSlot03.ForeColor = System.Drawing.Color.White
        Me.CheckBoxSlot03.Location = New System.Drawing.Point(290, 114)
        Me.CheckBoxSlot03.Name = ErrorMessages.GetString(1992069757)
        Me.CheckBoxSlot03.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxSlot03.TabIndex = 361
        Me.CheckBoxSlot03.Text = ErrorMessages.GetString(1992095018)
        Me.CheckBoxSlot03.UseVisualStyleBackColor = True
        '
        'CheckBoxSlot04
        '
        Me.CheckBoxSlot04.AutoSize = True
        Me.CheckBoxSlot04.ForeColor = System.Drawing.Color.White
        Me.CheckBoxSlot04.Location = New System.Drawing.Point(344, 115)
        Me.CheckBoxSlot04.Name = ErrorMessages.GetString(1992069741)
        Me.CheckBoxSlot04.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxSlot04.TabIndex = 362
        Me.CheckBoxSlot04.Text = ErrorMessages.GetString(1992179358)
        Me.CheckBoxSlot04.UseVisualStyleBackColor = True
        '
        'RecordTableAdapter2Slot01
        '
        Me.RecordTableAdapter2Slot01.SetClearBeforeFill(True)
        '
        'CheckBoxSlot05
        '
        Me.CheckBoxSlot05.AutoSize = True
        Me.CheckBoxSlot05.ForeColor = System.Drawing.Color.White
        Me.CheckBoxSlot05.Location = New System.Drawing.Point(397, 115)
        Me.CheckBoxSlot05.Name = ErrorMessages.GetString(1992069725)
        Me.CheckBoxSlot05.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxSlot05.TabIndex = 363
        Me.CheckBoxSlot05.Text = ErrorMessages.GetString(1992179371)
        Me.CheckBoxSlot05.UseVisualStyleBackColor = True
        '
        'TextBoxSlot32
        '
        Me.TextBoxSlot32.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxSlot32.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxSlot32.Location = New System.Drawing.Point(281, 137)
        Me.TextBoxSlot32.Name = ErrorMessages.GetString(1992069602)
        Me.TextBoxSlot32.ReadOnly = True
        Me.TextBoxSlot32.Size = New System.Drawing.Size(143, 19)
        Me.TextBoxSlot32.TabIndex = 364
        '
        'LabelSlot41
        '
        Me.LabelSlot41.AutoSize = True
        Me.LabelSlot41.Font = New System.Drawing.Font(ErrorMessages.GetString(1992078150), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSlot41.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelSlot41.Location = New System.Drawing.Point(222, 140)
        Me.LabelSlot41.Name = ErrorMessages.GetString(1992072522)
        Me.LabelSlot41.Size = New System.Drawing.Size(53, 12)
        Me.LabelSlot41.TabIndex = 365
        Me.LabelSlot41.Text = ErrorMessages.GetString(1992196155)
        '
        'Form11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSlateGray
        Me.ClientSize = New System.Drawing.Size(824, 532)
        Me.Controls.Add(Me.LabelSlot41)
        Me.Controls.Add(Me.TextBoxSlot32)
        Me.Controls.Add(Me.CheckBoxSlot05)
        Me.Controls.Add(Me.CheckBoxSlot04)
        Me.Controls.Add(Me.CheckBoxSlot03)
        Me.Controls.Add(Me.CheckBoxSlot02)
        Me.Controls.Add(Me.CheckBoxSlot01)
        Me.Controls.Add(Me.MaskedTextBoxSlot11)
        Me.Controls.Add(Me.LabelSlot40)
        Me.Controls.Add(Me.LabelSlot39)
        Me.Controls.Add(Me.LabelSlot38)
        Me.Controls.Add(Me.LabelSlot37)
        Me.Controls.Add(Me.LabelSlot36)
        Me.Controls.Add(Me.LabelSlot35)
        Me.Controls.Add(Me.LabelSlot34)
        Me.Controls.Add(Me.LabelSlot33)
        Me.Controls.Add(Me.LabelSlot32)
        Me.Controls.Add(Me.TextBoxSlot29)
        Me.Controls.Add(Me.LabelSlot29)
        Me.Controls.Add(Me.TextBoxSlot30)
        Me.Controls.Add(Me.LabelSlot30)
        Me.Controls.Add(Me.TextBoxSlot31)
        Me.Controls.Add(Me.LabelSlot31)
        Me.Controls.Add(Me.TextBoxSlot01)
        Me.Controls.Add(Me.LabelSlot01)
        Me.Controls.Add(Me.ListViewSlot01)
        Me.Controls.Add(Me.LabelSlot02)
        Me.Controls.Add(Me.TextBoxSlot02)
        Me.Controls.Add(Me.MaskedTextBoxSlot01)
        Me.Controls.Add(Me.MaskedTextBoxSlot02)
        Me.Controls.Add(Me.MaskedTextBoxSlot03)
        Me.Controls.Add(Me.MaskedTextBoxSlot04)
        Me.Controls.Add(Me.MaskedTextBoxSlot05)
        Me.Controls.Add(Me.MaskedTextBoxSlot06)
        Me.Controls.Add(Me.MaskedTextBoxSlot07)
        Me.Controls.Add(Me.MaskedTextBoxSlot08)
        Me.Controls.Add(Me.MaskedTextBoxSlot09)
        Me.Controls.Add(Me.TextBoxSlot03)
        Me.Controls.Add(Me.LabelSlot03)
        Me.Controls.Add(Me.TextBoxSlot04)
        Me.Controls.Add(Me.LabelSlot04)
        Me.Controls.Add(Me.TextBoxSlot05)
        Me.Controls.Add(Me.LabelSlot05)
        Me.Controls.Add(Me.LabelSlot06)
        Me.Controls.Add(Me.TextBoxSlot06)
        Me.Controls.Add(Me.TextBoxSlot07)
        Me.Controls.Add(Me.TextBoxSlot08)
        Me.Controls.Add(Me.TextBoxSlot09)
        Me.Controls.Add(Me.TextBoxSlot10)
        Me.Controls.Add(Me.TextBoxSlot11)
        Me.Controls.Add(Me.LabelSlot07)
        Me.Controls.Add(Me.LabelSlot08)
        Me.Controls.Add(Me.LabelSlot09)
        Me.Controls.Add(Me.PictureBoxSlot01)
        Me.Controls.Add(Me.LabelSlot10)
        Me.Controls.Add(Me.TextBoxSlot12)
        Me.Controls.Add(Me.TextBoxSlot13)
        Me.Controls.Add(Me.LabelSlot11)
        Me.Controls.Add(Me.TextBoxSlot14)
        Me.Controls.Add(Me.TextBoxSlot15)
        Me.Controls.Add(Me.TextBoxSlot16)
        Me.Controls.Add(Me.TextBoxSlot17)
        Me.Controls.Add(Me.LabelSlot12)
        Me.Controls.Add(Me.LabelSlot13)
        Me.Controls.Add(Me.LabelSlot14)
        Me.Controls.Add(Me.LabelSlot15)
        Me.Controls.Add(Me.LabelSlot16)
        Me.Controls.Add(Me.LabelSlot17)
        Me.Controls.Add(Me.TextBoxSlot18)
        Me.Controls.Add(Me.LabelSlot18)
        Me.Controls.Add(Me.LabelSlot19)
        Me.Controls.Add(Me.LabelSlot20)
        Me.Controls.Add(Me.LabelSlot21)
        Me.Controls.Add(Me.LabelSlot22)
        Me.Controls.Add(Me.LabelSlot23)
        Me.Controls.Add(Me.LabelSlot24)
        Me.Controls.Add(Me.LabelSlot25)
        Me.Controls.Add(Me.LabelSlot26)
        Me.Controls.Add(Me.TextBoxSlot19)
        Me.Controls.Add(Me.TextBoxSlot20)
        Me.Controls.Add(Me.TextBoxSlot21)
        Me.Controls.Add(Me.TextBoxSlot22)
        Me.Controls.Add(Me.TextBoxSlot23)
        Me.Controls.Add(Me.TextBoxSlot24)
        Me.Controls.Add(Me.TextBoxSlot25)
        Me.Controls.Add(Me.TextBoxSlot26)
        Me.Controls.Add(Me.MaskedTextBoxSlot10)
        Me.Controls.Add(Me.TextBoxSlot27)
        Me.Controls.Add(Me.TextBoxSlot28)
        Me.Controls.Add(Me.LabelSlot27)
        Me.Controls.Add(Me.LabelSlot28)
        Me.DataBindings.Add(New System.Windows.Forms.Binding(ErrorMessages.GetString(1992039113), My.MySettings.Default, ErrorMessages.GetString(1992039309), True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Icon = CType(resources.GetObject(ErrorMessages.GetString(1992085533)), System.Drawing.Icon)
        Me.Location = My.MySettings.Default.form11
        Me.MaximumSize = New System.Drawing.Size(840, 570)
        Me.MinimumSize = New System.Drawing.Size(840, 570)
        Me.Name = ErrorMessages.GetString(1992039320)
        Me.Text = ErrorMessages.GetString(1992039339)
        CType(Me.BindingSourceSlot01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarvetecDatasDataSetSlot01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSlot01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceSlot02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceSlot03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceSlot04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceSlot05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceSlot06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBoxSlot01 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot02 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot03 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot04 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot05 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot06 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot07 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot08 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot09 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlot32 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSlot01 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot02 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot03 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot04 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot05 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot06 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot07 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot08 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot09 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot10 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot11 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot12 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot13 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot14 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot15 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot16 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot17 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot18 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot19 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot20 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot21 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot22 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot23 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot24 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot25 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot26 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot27 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot28 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot29 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot30 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot31 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot32 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot33 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot34 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot35 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot36 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot37 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot38 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot39 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot40 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot41 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBoxSlot01 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBoxSlot02 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBoxSlot03 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBoxSlot04 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBoxSlot05 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBoxSlot06 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBoxSlot07 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBoxSlot08 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBoxSlot09 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBoxSlot10 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBoxSlot11 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CheckBoxSlot01 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSlot02 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSlot03 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSlot04 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSlot05 As System.Windows.Forms.CheckBox
    Friend WithEvents BindingSourceSlot01 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceSlot02 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceSlot03 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceSlot04 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceSlot05 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceSlot06 As System.Windows.Forms.BindingSource
    Friend WithEvents GarvetecDatasDataSetSlot01 As GarvetecDatasDataSet
    Friend WithEvents ColumnHeaderSlot01 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderSlot02 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderSlot03 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ImageListSlot01 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBoxSlot01 As System.Windows.Forms.PictureBox
    Friend WithEvents UserItemSetTableAdapterSlot01 As UserItemSetTableAdapter
    Friend WithEvents TableAdapterManagerSlot01 As TableAdapterManager
    Friend WithEvents Dgv1TableAdapterSlot01 As Dgv1TableAdapter
    Friend WithEvents GarvetecDatasTableAdapter23Slot01 As GarvetecDatasTableAdapter23
    Friend WithEvents GarvetecDatasTableAdapterSlot01 As GarvetecDatasTableAdapter
    Friend WithEvents GarvetecDatasTableAdapter4Slot01 As GarvetecDatasTableAdapter4
    Friend WithEvents RecordTableAdapter2Slot01 As RecordTableAdapter2

    Private WithEvents ListViewSlot01 As System.Windows.Forms.ListView
End Class
