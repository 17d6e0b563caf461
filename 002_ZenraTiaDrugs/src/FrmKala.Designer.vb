<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmKala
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
    Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Me.Panel1 = New System.Windows.Forms.Panel
    Me.TorlaliaToolbar1 = New BaseComponent.TorlaliaToolbar
    Me.DgvKala = New System.Windows.Forms.DataGridView
    Me.AnbarId = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.KalaID = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.KalaName = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.UnitID = New System.Windows.Forms.DataGridViewComboBoxColumn
    Me.GheymatKharidOnUnit = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.PercentAddForSale = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.GheymatForooshOnUnit = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.AlarmTedad = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.GroupBoxAnbar = New System.Windows.Forms.GroupBox
    Me.GroupBox1 = New System.Windows.Forms.GroupBox
    Me.BtnSearchKala = New BaseComponent.TorlaliaButton
    Me.Label1 = New System.Windows.Forms.Label
    Me.txtKalaNameSearch = New BaseComponent.TorlaliaTextBox
    Me.PanelAddKala = New System.Windows.Forms.Panel
    Me.LbAlarm = New BaseComponent.TorlaliaLabel
    Me.LbGheymatForoosh = New BaseComponent.TorlaliaLabel
    Me.LbPercentForoosh = New BaseComponent.TorlaliaLabel
    Me.LbGheymatKharid = New BaseComponent.TorlaliaLabel
    Me.TorlaliaLabel3 = New BaseComponent.TorlaliaLabel
    Me.TorlaliaLabel2 = New BaseComponent.TorlaliaLabel
    Me.TorlaliaLabel1 = New BaseComponent.TorlaliaLabel
    Me.txtPercentAddForSale = New BaseComponent.TorlaliaTextBox
    Me.CmbUnitID = New BaseComponent.TorlaliaCombo
    Me.BtnAddKala = New BaseComponent.TorlaliaButton
    Me.txtAlarmTedad = New BaseComponent.TorlaliaTextBox
    Me.txtGheymatForooshOnUnit = New BaseComponent.TorlaliaTextBox
    Me.txtGheymatKharidOnUnit = New BaseComponent.TorlaliaTextBox
    Me.txtKalaName = New BaseComponent.TorlaliaTextBox
    Me.txtKalaId = New BaseComponent.TorlaliaTextBox
    Me.PanelButtom = New System.Windows.Forms.Panel
    Me.Panel2 = New System.Windows.Forms.Panel
    Me.Panel1.SuspendLayout()
    CType(Me.DgvKala, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBoxAnbar.SuspendLayout()
    Me.GroupBox1.SuspendLayout()
    Me.PanelAddKala.SuspendLayout()
    Me.Panel2.SuspendLayout()
    Me.SuspendLayout()
    '
    'Panel1
    '
    Me.Panel1.Controls.Add(Me.TorlaliaToolbar1)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.Panel1.Location = New System.Drawing.Point(0, 455)
    Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(1008, 42)
    Me.Panel1.TabIndex = 0
    '
    'TorlaliaToolbar1
    '
    Me.TorlaliaToolbar1.BackingTo = Nothing
    Me.TorlaliaToolbar1.BindingSource = Nothing
    Me.TorlaliaToolbar1.ButtonAdd_Visible = False
    Me.TorlaliaToolbar1.ButtonDelete_Visible = False
    Me.TorlaliaToolbar1.ButtonEdit_Visible = True
    Me.TorlaliaToolbar1.ButtonPrint_Visible = False
    Me.TorlaliaToolbar1.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.TorlaliaToolbar1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.TorlaliaToolbar1.Location = New System.Drawing.Point(0, 0)
    Me.TorlaliaToolbar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.TorlaliaToolbar1.Name = "TorlaliaToolbar1"
    Me.TorlaliaToolbar1.Navigator_Visible = False
    Me.TorlaliaToolbar1.Size = New System.Drawing.Size(1008, 42)
    Me.TorlaliaToolbar1.TabIndex = 3
    Me.TorlaliaToolbar1.ToolbarLanguage = BaseComponent.TorlaliaToolbar.ToolbarLan.Farsi
    Me.TorlaliaToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
    '
    'DgvKala
    '
    Me.DgvKala.AllowUserToAddRows = False
    Me.DgvKala.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
    Me.DgvKala.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DgvKala.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AnbarId, Me.KalaID, Me.KalaName, Me.UnitID, Me.GheymatKharidOnUnit, Me.PercentAddForSale, Me.GheymatForooshOnUnit, Me.AlarmTedad})
    Me.DgvKala.Dock = System.Windows.Forms.DockStyle.Fill
    Me.DgvKala.Location = New System.Drawing.Point(0, 0)
    Me.DgvKala.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.DgvKala.Name = "DgvKala"
    Me.DgvKala.Size = New System.Drawing.Size(808, 374)
    Me.DgvKala.TabIndex = 0
    '
    'AnbarId
    '
    Me.AnbarId.DataPropertyName = "AnbarID"
    Me.AnbarId.HeaderText = "AnbarId"
    Me.AnbarId.Name = "AnbarId"
    Me.AnbarId.Visible = False
    '
    'KalaID
    '
    Me.KalaID.DataPropertyName = "KalaID"
    Me.KalaID.FillWeight = 44.77157!
    Me.KalaID.HeaderText = "کد کالا"
    Me.KalaID.Name = "KalaID"
    '
    'KalaName
    '
    Me.KalaName.DataPropertyName = "KalaName"
    Me.KalaName.FillWeight = 180.0!
    Me.KalaName.HeaderText = "نام کالا"
    Me.KalaName.Name = "KalaName"
    '
    'UnitID
    '
    Me.UnitID.DataPropertyName = "UnitId"
    Me.UnitID.HeaderText = "واحد شمارش"
    Me.UnitID.Name = "UnitID"
    '
    'GheymatKharidOnUnit
    '
    Me.GheymatKharidOnUnit.DataPropertyName = "GheymatKharidOnUnit"
    Me.GheymatKharidOnUnit.HeaderText = "قیمت واحد خرید"
    Me.GheymatKharidOnUnit.Name = "GheymatKharidOnUnit"
    '
    'PercentAddForSale
    '
    Me.PercentAddForSale.DataPropertyName = "PercentAddForSale"
    Me.PercentAddForSale.HeaderText = "درصد فروش اضافه شود"
    Me.PercentAddForSale.Name = "PercentAddForSale"
    '
    'GheymatForooshOnUnit
    '
    Me.GheymatForooshOnUnit.DataPropertyName = "GheymatForooshOnUnit"
    Me.GheymatForooshOnUnit.HeaderText = "قیمت واحد فروش"
    Me.GheymatForooshOnUnit.Name = "GheymatForooshOnUnit"
    '
    'AlarmTedad
    '
    Me.AlarmTedad.DataPropertyName = "AlarmTedad"
    DataGridViewCellStyle6.NullValue = "0"
    Me.AlarmTedad.DefaultCellStyle = DataGridViewCellStyle6
    Me.AlarmTedad.FillWeight = 70.0!
    Me.AlarmTedad.HeaderText = "آلارم از ... تا"
    Me.AlarmTedad.Name = "AlarmTedad"
    '
    'GroupBoxAnbar
    '
    Me.GroupBoxAnbar.Controls.Add(Me.GroupBox1)
    Me.GroupBoxAnbar.Dock = System.Windows.Forms.DockStyle.Right
    Me.GroupBoxAnbar.Location = New System.Drawing.Point(808, 0)
    Me.GroupBoxAnbar.Name = "GroupBoxAnbar"
    Me.GroupBoxAnbar.Size = New System.Drawing.Size(200, 455)
    Me.GroupBoxAnbar.TabIndex = 0
    Me.GroupBoxAnbar.TabStop = False
    '
    'GroupBox1
    '
    Me.GroupBox1.Controls.Add(Me.BtnSearchKala)
    Me.GroupBox1.Controls.Add(Me.Label1)
    Me.GroupBox1.Controls.Add(Me.txtKalaNameSearch)
    Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
    Me.GroupBox1.Location = New System.Drawing.Point(3, 19)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(194, 100)
    Me.GroupBox1.TabIndex = 1
    Me.GroupBox1.TabStop = False
    Me.GroupBox1.Text = "جستجوی کالا"
    '
    'BtnSearchKala
    '
    Me.BtnSearchKala.BackColor_OnMove = System.Drawing.Color.Empty
    Me.BtnSearchKala.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.BtnSearchKala.ForeColor_OnMove = System.Drawing.Color.Empty
    Me.BtnSearchKala.Location = New System.Drawing.Point(6, 67)
    Me.BtnSearchKala.Name = "BtnSearchKala"
    Me.BtnSearchKala.Size = New System.Drawing.Size(182, 29)
    Me.BtnSearchKala.TabIndex = 6
    Me.BtnSearchKala.Text = "جستجو"
    Me.BtnSearchKala.ToolTipText = ""
    Me.BtnSearchKala.UseVisualStyleBackColor = True
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(140, 23)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(46, 16)
    Me.Label1.TabIndex = 3
    Me.Label1.Text = "نام کالا"
    '
    'txtKalaNameSearch
    '
    Me.txtKalaNameSearch.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Farsi
    Me.txtKalaNameSearch.LanguageChangeKey = System.Windows.Forms.Keys.F12
    Me.txtKalaNameSearch.Location = New System.Drawing.Point(5, 42)
    Me.txtKalaNameSearch.Name = "txtKalaNameSearch"
    Me.txtKalaNameSearch.OnlyNumber = False
    Me.txtKalaNameSearch.Size = New System.Drawing.Size(184, 23)
    Me.txtKalaNameSearch.TabIndex = 2
    Me.txtKalaNameSearch.ToolTipText = ""
    '
    'PanelAddKala
    '
    Me.PanelAddKala.Controls.Add(Me.LbAlarm)
    Me.PanelAddKala.Controls.Add(Me.LbGheymatForoosh)
    Me.PanelAddKala.Controls.Add(Me.LbPercentForoosh)
    Me.PanelAddKala.Controls.Add(Me.LbGheymatKharid)
    Me.PanelAddKala.Controls.Add(Me.TorlaliaLabel3)
    Me.PanelAddKala.Controls.Add(Me.TorlaliaLabel2)
    Me.PanelAddKala.Controls.Add(Me.TorlaliaLabel1)
    Me.PanelAddKala.Controls.Add(Me.txtPercentAddForSale)
    Me.PanelAddKala.Controls.Add(Me.CmbUnitID)
    Me.PanelAddKala.Controls.Add(Me.BtnAddKala)
    Me.PanelAddKala.Controls.Add(Me.txtAlarmTedad)
    Me.PanelAddKala.Controls.Add(Me.txtGheymatForooshOnUnit)
    Me.PanelAddKala.Controls.Add(Me.txtGheymatKharidOnUnit)
    Me.PanelAddKala.Controls.Add(Me.txtKalaName)
    Me.PanelAddKala.Controls.Add(Me.txtKalaId)
    Me.PanelAddKala.Dock = System.Windows.Forms.DockStyle.Top
    Me.PanelAddKala.Location = New System.Drawing.Point(0, 0)
    Me.PanelAddKala.Name = "PanelAddKala"
    Me.PanelAddKala.Size = New System.Drawing.Size(808, 53)
    Me.PanelAddKala.TabIndex = 1
    '
    'LbAlarm
    '
    Me.LbAlarm.ArabicText = Nothing
    Me.LbAlarm.AutoSize = True
    Me.LbAlarm.DefaultLanguage = BaseComponent.TorlaliaLabel.DefaultLan.Farsi
    Me.LbAlarm.EnglishText = Nothing
    Me.LbAlarm.FarsiText = Nothing
    Me.LbAlarm.Location = New System.Drawing.Point(266, 5)
    Me.LbAlarm.Name = "LbAlarm"
    Me.LbAlarm.Size = New System.Drawing.Size(40, 16)
    Me.LbAlarm.TabIndex = 13
    Me.LbAlarm.Text = " آلارم "
    '
    'LbGheymatForoosh
    '
    Me.LbGheymatForoosh.ArabicText = Nothing
    Me.LbGheymatForoosh.AutoSize = True
    Me.LbGheymatForoosh.DefaultLanguage = BaseComponent.TorlaliaLabel.DefaultLan.Farsi
    Me.LbGheymatForoosh.EnglishText = Nothing
    Me.LbGheymatForoosh.FarsiText = Nothing
    Me.LbGheymatForoosh.Location = New System.Drawing.Point(113, 5)
    Me.LbGheymatForoosh.Name = "LbGheymatForoosh"
    Me.LbGheymatForoosh.Size = New System.Drawing.Size(73, 16)
    Me.LbGheymatForoosh.TabIndex = 12
    Me.LbGheymatForoosh.Text = "قیمت فروش"
    '
    'LbPercentForoosh
    '
    Me.LbPercentForoosh.ArabicText = Nothing
    Me.LbPercentForoosh.AutoSize = True
    Me.LbPercentForoosh.DefaultLanguage = BaseComponent.TorlaliaLabel.DefaultLan.Farsi
    Me.LbPercentForoosh.EnglishText = Nothing
    Me.LbPercentForoosh.FarsiText = Nothing
    Me.LbPercentForoosh.Location = New System.Drawing.Point(312, 5)
    Me.LbPercentForoosh.Name = "LbPercentForoosh"
    Me.LbPercentForoosh.Size = New System.Drawing.Size(104, 16)
    Me.LbPercentForoosh.TabIndex = 11
    Me.LbPercentForoosh.Text = "درصد اضافه فروش"
    '
    'LbGheymatKharid
    '
    Me.LbGheymatKharid.ArabicText = Nothing
    Me.LbGheymatKharid.AutoSize = True
    Me.LbGheymatKharid.DefaultLanguage = BaseComponent.TorlaliaLabel.DefaultLan.Farsi
    Me.LbGheymatKharid.EnglishText = Nothing
    Me.LbGheymatKharid.FarsiText = Nothing
    Me.LbGheymatKharid.Location = New System.Drawing.Point(104, 5)
    Me.LbGheymatKharid.Name = "LbGheymatKharid"
    Me.LbGheymatKharid.Size = New System.Drawing.Size(95, 16)
    Me.LbGheymatKharid.TabIndex = 10
    Me.LbGheymatKharid.Text = "قیمت واحد خرید"
    '
    'TorlaliaLabel3
    '
    Me.TorlaliaLabel3.ArabicText = Nothing
    Me.TorlaliaLabel3.AutoSize = True
    Me.TorlaliaLabel3.DefaultLanguage = BaseComponent.TorlaliaLabel.DefaultLan.Farsi
    Me.TorlaliaLabel3.EnglishText = Nothing
    Me.TorlaliaLabel3.FarsiText = Nothing
    Me.TorlaliaLabel3.Location = New System.Drawing.Point(431, 5)
    Me.TorlaliaLabel3.Name = "TorlaliaLabel3"
    Me.TorlaliaLabel3.Size = New System.Drawing.Size(82, 16)
    Me.TorlaliaLabel3.TabIndex = 9
    Me.TorlaliaLabel3.Text = "واحد شمارش"
    '
    'TorlaliaLabel2
    '
    Me.TorlaliaLabel2.ArabicText = Nothing
    Me.TorlaliaLabel2.AutoSize = True
    Me.TorlaliaLabel2.DefaultLanguage = BaseComponent.TorlaliaLabel.DefaultLan.Farsi
    Me.TorlaliaLabel2.EnglishText = Nothing
    Me.TorlaliaLabel2.FarsiText = Nothing
    Me.TorlaliaLabel2.Location = New System.Drawing.Point(593, 5)
    Me.TorlaliaLabel2.Name = "TorlaliaLabel2"
    Me.TorlaliaLabel2.Size = New System.Drawing.Size(46, 16)
    Me.TorlaliaLabel2.TabIndex = 8
    Me.TorlaliaLabel2.Text = "نام کالا"
    '
    'TorlaliaLabel1
    '
    Me.TorlaliaLabel1.ArabicText = Nothing
    Me.TorlaliaLabel1.AutoSize = True
    Me.TorlaliaLabel1.DefaultLanguage = BaseComponent.TorlaliaLabel.DefaultLan.Farsi
    Me.TorlaliaLabel1.EnglishText = Nothing
    Me.TorlaliaLabel1.FarsiText = Nothing
    Me.TorlaliaLabel1.Location = New System.Drawing.Point(720, 5)
    Me.TorlaliaLabel1.Name = "TorlaliaLabel1"
    Me.TorlaliaLabel1.Size = New System.Drawing.Size(43, 16)
    Me.TorlaliaLabel1.TabIndex = 7
    Me.TorlaliaLabel1.Text = "کد کالا"
    '
    'txtPercentAddForSale
    '
    Me.txtPercentAddForSale.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Farsi
    Me.txtPercentAddForSale.LanguageChangeKey = System.Windows.Forms.Keys.F12
    Me.txtPercentAddForSale.Location = New System.Drawing.Point(310, 24)
    Me.txtPercentAddForSale.Name = "txtPercentAddForSale"
    Me.txtPercentAddForSale.OnlyNumber = False
    Me.txtPercentAddForSale.Size = New System.Drawing.Size(104, 23)
    Me.txtPercentAddForSale.TabIndex = 4
    Me.txtPercentAddForSale.ToolTipText = ""
    '
    'CmbUnitID
    '
    Me.CmbUnitID.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
    Me.CmbUnitID.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
    Me.CmbUnitID.BackColor = System.Drawing.SystemColors.Window
    Me.CmbUnitID.BackColorNotReadOnly = System.Drawing.SystemColors.Window
    Me.CmbUnitID.BackColorReadOnly = System.Drawing.Color.Gainsboro
    Me.CmbUnitID.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Farsi
    Me.CmbUnitID.FormattingEnabled = True
    Me.CmbUnitID.IsReadOnly = False
    Me.CmbUnitID.LanguageChangeKey = System.Windows.Forms.Keys.F12
    Me.CmbUnitID.LimitToList = True
    Me.CmbUnitID.Location = New System.Drawing.Point(413, 24)
    Me.CmbUnitID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.CmbUnitID.Name = "CmbUnitID"
    Me.CmbUnitID.NotSoundOnEnter = True
    Me.CmbUnitID.Size = New System.Drawing.Size(110, 24)
    Me.CmbUnitID.TabIndex = 2
    Me.CmbUnitID.ToolTipText = ""
    '
    'BtnAddKala
    '
    Me.BtnAddKala.BackColor_OnMove = System.Drawing.Color.Empty
    Me.BtnAddKala.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.BtnAddKala.ForeColor_OnMove = System.Drawing.Color.Empty
    Me.BtnAddKala.Location = New System.Drawing.Point(3, 23)
    Me.BtnAddKala.Name = "BtnAddKala"
    Me.BtnAddKala.Size = New System.Drawing.Size(31, 23)
    Me.BtnAddKala.TabIndex = 5
    Me.BtnAddKala.Text = "+"
    Me.BtnAddKala.ToolTipText = ""
    Me.BtnAddKala.UseVisualStyleBackColor = True
    Me.BtnAddKala.Visible = False
    '
    'txtAlarmTedad
    '
    Me.txtAlarmTedad.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Farsi
    Me.txtAlarmTedad.LanguageChangeKey = System.Windows.Forms.Keys.F12
    Me.txtAlarmTedad.Location = New System.Drawing.Point(262, 24)
    Me.txtAlarmTedad.Name = "txtAlarmTedad"
    Me.txtAlarmTedad.OnlyNumber = False
    Me.txtAlarmTedad.Size = New System.Drawing.Size(48, 23)
    Me.txtAlarmTedad.TabIndex = 6
    Me.txtAlarmTedad.ToolTipText = ""
    '
    'txtGheymatForooshOnUnit
    '
    Me.txtGheymatForooshOnUnit.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Farsi
    Me.txtGheymatForooshOnUnit.LanguageChangeKey = System.Windows.Forms.Keys.F12
    Me.txtGheymatForooshOnUnit.Location = New System.Drawing.Point(85, 23)
    Me.txtGheymatForooshOnUnit.Name = "txtGheymatForooshOnUnit"
    Me.txtGheymatForooshOnUnit.OnlyNumber = False
    Me.txtGheymatForooshOnUnit.Size = New System.Drawing.Size(114, 23)
    Me.txtGheymatForooshOnUnit.TabIndex = 5
    Me.txtGheymatForooshOnUnit.ToolTipText = ""
    '
    'txtGheymatKharidOnUnit
    '
    Me.txtGheymatKharidOnUnit.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Farsi
    Me.txtGheymatKharidOnUnit.LanguageChangeKey = System.Windows.Forms.Keys.F12
    Me.txtGheymatKharidOnUnit.Location = New System.Drawing.Point(96, 23)
    Me.txtGheymatKharidOnUnit.Name = "txtGheymatKharidOnUnit"
    Me.txtGheymatKharidOnUnit.OnlyNumber = False
    Me.txtGheymatKharidOnUnit.Size = New System.Drawing.Size(110, 23)
    Me.txtGheymatKharidOnUnit.TabIndex = 3
    Me.txtGheymatKharidOnUnit.ToolTipText = ""
    '
    'txtKalaName
    '
    Me.txtKalaName.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Farsi
    Me.txtKalaName.LanguageChangeKey = System.Windows.Forms.Keys.F12
    Me.txtKalaName.Location = New System.Drawing.Point(522, 24)
    Me.txtKalaName.Name = "txtKalaName"
    Me.txtKalaName.OnlyNumber = False
    Me.txtKalaName.Size = New System.Drawing.Size(196, 23)
    Me.txtKalaName.TabIndex = 1
    Me.txtKalaName.ToolTipText = ""
    '
    'txtKalaId
    '
    Me.txtKalaId.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Farsi
    Me.txtKalaId.LanguageChangeKey = System.Windows.Forms.Keys.F12
    Me.txtKalaId.Location = New System.Drawing.Point(717, 24)
    Me.txtKalaId.Name = "txtKalaId"
    Me.txtKalaId.OnlyNumber = False
    Me.txtKalaId.Size = New System.Drawing.Size(50, 23)
    Me.txtKalaId.TabIndex = 0
    Me.txtKalaId.ToolTipText = ""
    '
    'PanelButtom
    '
    Me.PanelButtom.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.PanelButtom.Location = New System.Drawing.Point(0, 427)
    Me.PanelButtom.Name = "PanelButtom"
    Me.PanelButtom.Size = New System.Drawing.Size(808, 28)
    Me.PanelButtom.TabIndex = 3
    '
    'Panel2
    '
    Me.Panel2.Controls.Add(Me.DgvKala)
    Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel2.Location = New System.Drawing.Point(0, 53)
    Me.Panel2.Name = "Panel2"
    Me.Panel2.Size = New System.Drawing.Size(808, 374)
    Me.Panel2.TabIndex = 2
    '
    'FrmKala
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1008, 497)
    Me.Controls.Add(Me.Panel2)
    Me.Controls.Add(Me.PanelButtom)
    Me.Controls.Add(Me.PanelAddKala)
    Me.Controls.Add(Me.GroupBoxAnbar)
    Me.Controls.Add(Me.Panel1)
    Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "FrmKala"
    Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "معرف کالاهای انبار"
    Me.Panel1.ResumeLayout(False)
    CType(Me.DgvKala, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBoxAnbar.ResumeLayout(False)
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    Me.PanelAddKala.ResumeLayout(False)
    Me.PanelAddKala.PerformLayout()
    Me.Panel2.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents TorlaliaToolbar1 As BaseComponent.TorlaliaToolbar
  Friend WithEvents DgvKala As System.Windows.Forms.DataGridView
  Friend WithEvents GroupBoxAnbar As System.Windows.Forms.GroupBox
  Friend WithEvents PanelAddKala As System.Windows.Forms.Panel
  Friend WithEvents BtnAddKala As BaseComponent.TorlaliaButton
  Friend WithEvents txtAlarmTedad As BaseComponent.TorlaliaTextBox
  Friend WithEvents txtGheymatForooshOnUnit As BaseComponent.TorlaliaTextBox
  Friend WithEvents txtGheymatKharidOnUnit As BaseComponent.TorlaliaTextBox
  Friend WithEvents txtKalaName As BaseComponent.TorlaliaTextBox
  Friend WithEvents txtKalaId As BaseComponent.TorlaliaTextBox
  Friend WithEvents PanelButtom As System.Windows.Forms.Panel
  Friend WithEvents Panel2 As System.Windows.Forms.Panel
  Friend WithEvents CmbUnitID As BaseComponent.TorlaliaCombo
  Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
  Friend WithEvents BtnSearchKala As BaseComponent.TorlaliaButton
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents txtKalaNameSearch As BaseComponent.TorlaliaTextBox
  Friend WithEvents txtPercentAddForSale As BaseComponent.TorlaliaTextBox
  Friend WithEvents LbAlarm As BaseComponent.TorlaliaLabel
  Friend WithEvents LbGheymatForoosh As BaseComponent.TorlaliaLabel
  Friend WithEvents LbPercentForoosh As BaseComponent.TorlaliaLabel
  Friend WithEvents LbGheymatKharid As BaseComponent.TorlaliaLabel
  Friend WithEvents TorlaliaLabel3 As BaseComponent.TorlaliaLabel
  Friend WithEvents TorlaliaLabel2 As BaseComponent.TorlaliaLabel
  Friend WithEvents TorlaliaLabel1 As BaseComponent.TorlaliaLabel
  Friend WithEvents AnbarId As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents KalaID As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents KalaName As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents UnitID As System.Windows.Forms.DataGridViewComboBoxColumn
  Friend WithEvents GheymatKharidOnUnit As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents PercentAddForSale As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents GheymatForooshOnUnit As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents AlarmTedad As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
