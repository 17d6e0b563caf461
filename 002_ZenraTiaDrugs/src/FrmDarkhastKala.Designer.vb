<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDarkhastKala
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDarkhastKala))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.BtnSaveHeader = New BaseComponent.TorlaliaButton
        Me.txtTimeSabt = New BaseComponent.TorlaliaMaskTextBox
        Me.TorlaliaLabel5 = New BaseComponent.TorlaliaLabel
        Me.TorlaliaLabel4 = New BaseComponent.TorlaliaLabel
        Me.TorlaliaLabel2 = New BaseComponent.TorlaliaLabel
        Me.TorlaliaLabel1 = New BaseComponent.TorlaliaLabel
        Me.txtTimeTaeed = New BaseComponent.TorlaliaMaskTextBox
        Me.txtDateTaeed = New BaseComponent.TorlaliaCalendar
        Me.CmbAnbarId = New BaseComponent.TorlaliaCombo
        Me.CmbUserIDTaeed = New BaseComponent.TorlaliaCombo
        Me.txtDatedarkhast = New BaseComponent.TorlaliaCalendar
        Me.CmbUserId = New BaseComponent.TorlaliaCombo
        Me.txtDarkhastId = New BaseComponent.TorlaliaTextBox
        Me.TorlaliaLabel3 = New BaseComponent.TorlaliaLabel
        Me.TorlaliaLabel8 = New BaseComponent.TorlaliaLabel
        Me.TorlaliaLabel7 = New BaseComponent.TorlaliaLabel
        Me.TorlaliaLabel6 = New BaseComponent.TorlaliaLabel
        Me.AliToolbar1 = New BaseComponent.TorlaliaToolbar
        Me.BindDarkhast = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.BtnAdd = New BaseComponent.TorlaliaButton
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.CmbBuilderFactoryId = New BaseComponent.TorlaliaCombo
        Me.CmbUnitID = New BaseComponent.TorlaliaCombo
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.CmbKalaID = New BaseComponent.TorlaliaCombo
        Me.CmbKala = New BaseComponent.TorlaliaCombo
        Me.txtTedad = New BaseComponent.TorlaliaTextBox
        Me.Dgv = New System.Windows.Forms.DataGridView
        Me.DarkhastId = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KalaIdtxt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KalaId = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.BuilderFactoryID = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.UnitID = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.TedadDarkhast = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TedadTaeed = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BtnTaeed = New BaseComponent.TorlaliaButton
        Me.Panel1.SuspendLayout()
        CType(Me.BindDarkhast, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.BtnSaveHeader)
        Me.Panel1.Controls.Add(Me.txtTimeSabt)
        Me.Panel1.Controls.Add(Me.TorlaliaLabel5)
        Me.Panel1.Controls.Add(Me.TorlaliaLabel4)
        Me.Panel1.Controls.Add(Me.TorlaliaLabel2)
        Me.Panel1.Controls.Add(Me.TorlaliaLabel1)
        Me.Panel1.Controls.Add(Me.txtTimeTaeed)
        Me.Panel1.Controls.Add(Me.txtDateTaeed)
        Me.Panel1.Controls.Add(Me.CmbAnbarId)
        Me.Panel1.Controls.Add(Me.CmbUserIDTaeed)
        Me.Panel1.Controls.Add(Me.txtDatedarkhast)
        Me.Panel1.Controls.Add(Me.CmbUserId)
        Me.Panel1.Controls.Add(Me.txtDarkhastId)
        Me.Panel1.Controls.Add(Me.TorlaliaLabel3)
        Me.Panel1.Controls.Add(Me.TorlaliaLabel8)
        Me.Panel1.Controls.Add(Me.TorlaliaLabel7)
        Me.Panel1.Controls.Add(Me.TorlaliaLabel6)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(876, 105)
        Me.Panel1.TabIndex = 0
        '
        'BtnSaveHeader
        '
        Me.BtnSaveHeader.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSaveHeader.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnSaveHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveHeader.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveHeader.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnSaveHeader.Image = CType(resources.GetObject("BtnSaveHeader.Image"), System.Drawing.Image)
        Me.BtnSaveHeader.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSaveHeader.Location = New System.Drawing.Point(150, 33)
        Me.BtnSaveHeader.Name = "BtnSaveHeader"
        Me.BtnSaveHeader.Size = New System.Drawing.Size(720, 44)
        Me.BtnSaveHeader.TabIndex = 5
        Me.BtnSaveHeader.Text = "ثبت سرفصل"
        Me.BtnSaveHeader.ToolTipText = ""
        Me.BtnSaveHeader.UseVisualStyleBackColor = True
        '
        'txtTimeSabt
        '
        Me.txtTimeSabt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTimeSabt.DefaultLanguage = BaseComponent.TorlaliaMaskTextBox.DefaultLan.Arabic
        Me.txtTimeSabt.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtTimeSabt.Location = New System.Drawing.Point(400, 7)
        Me.txtTimeSabt.Mask = "##:##"
        Me.txtTimeSabt.Name = "txtTimeSabt"
        Me.txtTimeSabt.ReadOnly = True
        Me.txtTimeSabt.Size = New System.Drawing.Size(41, 23)
        Me.txtTimeSabt.TabIndex = 3
        Me.txtTimeSabt.TabStop = False
        Me.txtTimeSabt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTimeSabt.ToolTipText = ""
        '
        'TorlaliaLabel5
        '
        Me.TorlaliaLabel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TorlaliaLabel5.ArabicText = Nothing
        Me.TorlaliaLabel5.AutoSize = True
        Me.TorlaliaLabel5.DefaultLanguage = BaseComponent.TorlaliaLabel.DefaultLan.Arabic
        Me.TorlaliaLabel5.EnglishText = Nothing
        Me.TorlaliaLabel5.FarsiText = Nothing
        Me.TorlaliaLabel5.Location = New System.Drawing.Point(791, 82)
        Me.TorlaliaLabel5.Name = "TorlaliaLabel5"
        Me.TorlaliaLabel5.Size = New System.Drawing.Size(70, 16)
        Me.TorlaliaLabel5.TabIndex = 11
        Me.TorlaliaLabel5.Text = "تایید کننده:"
        '
        'TorlaliaLabel4
        '
        Me.TorlaliaLabel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TorlaliaLabel4.ArabicText = Nothing
        Me.TorlaliaLabel4.AutoSize = True
        Me.TorlaliaLabel4.DefaultLanguage = BaseComponent.TorlaliaLabel.DefaultLan.Arabic
        Me.TorlaliaLabel4.EnglishText = Nothing
        Me.TorlaliaLabel4.FarsiText = Nothing
        Me.TorlaliaLabel4.Location = New System.Drawing.Point(274, 9)
        Me.TorlaliaLabel4.Name = "TorlaliaLabel4"
        Me.TorlaliaLabel4.Size = New System.Drawing.Size(125, 16)
        Me.TorlaliaLabel4.TabIndex = 10
        Me.TorlaliaLabel4.Text = "انبار درخواست کننده:"
        '
        'TorlaliaLabel2
        '
        Me.TorlaliaLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TorlaliaLabel2.ArabicText = Nothing
        Me.TorlaliaLabel2.AutoSize = True
        Me.TorlaliaLabel2.DefaultLanguage = BaseComponent.TorlaliaLabel.DefaultLan.Arabic
        Me.TorlaliaLabel2.EnglishText = Nothing
        Me.TorlaliaLabel2.FarsiText = Nothing
        Me.TorlaliaLabel2.Location = New System.Drawing.Point(791, 10)
        Me.TorlaliaLabel2.Name = "TorlaliaLabel2"
        Me.TorlaliaLabel2.Size = New System.Drawing.Size(37, 16)
        Me.TorlaliaLabel2.TabIndex = 8
        Me.TorlaliaLabel2.Text = "کاربر:"
        '
        'TorlaliaLabel1
        '
        Me.TorlaliaLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TorlaliaLabel1.ArabicText = Nothing
        Me.TorlaliaLabel1.AutoSize = True
        Me.TorlaliaLabel1.DefaultLanguage = BaseComponent.TorlaliaLabel.DefaultLan.Arabic
        Me.TorlaliaLabel1.EnglishText = Nothing
        Me.TorlaliaLabel1.FarsiText = Nothing
        Me.TorlaliaLabel1.Location = New System.Drawing.Point(814, 12)
        Me.TorlaliaLabel1.Name = "TorlaliaLabel1"
        Me.TorlaliaLabel1.Size = New System.Drawing.Size(51, 16)
        Me.TorlaliaLabel1.TabIndex = 7
        Me.TorlaliaLabel1.Text = "کد ثبت:"
        Me.TorlaliaLabel1.Visible = False
        '
        'txtTimeTaeed
        '
        Me.txtTimeTaeed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTimeTaeed.DefaultLanguage = BaseComponent.TorlaliaMaskTextBox.DefaultLan.Arabic
        Me.txtTimeTaeed.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtTimeTaeed.Location = New System.Drawing.Point(400, 79)
        Me.txtTimeTaeed.Mask = "##:##"
        Me.txtTimeTaeed.Name = "txtTimeTaeed"
        Me.txtTimeTaeed.ReadOnly = True
        Me.txtTimeTaeed.Size = New System.Drawing.Size(41, 23)
        Me.txtTimeTaeed.TabIndex = 6
        Me.txtTimeTaeed.TabStop = False
        Me.txtTimeTaeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTimeTaeed.ToolTipText = ""
        '
        'txtDateTaeed
        '
        Me.txtDateTaeed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateTaeed.DefaultLanguage = BaseComponent.TorlaliaCalendar.DefaultLan.Arabic
        Me.txtDateTaeed.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtDateTaeed.Location = New System.Drawing.Point(514, 79)
        Me.txtDateTaeed.Name = "txtDateTaeed"
        Me.txtDateTaeed.ReadOnly = True
        Me.txtDateTaeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDateTaeed.Size = New System.Drawing.Size(93, 23)
        Me.txtDateTaeed.TabIndex = 5
        Me.txtDateTaeed.TabStop = False
        Me.txtDateTaeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDateTaeed.ToolTipText = ""
        '
        'CmbAnbarId
        '
        Me.CmbAnbarId.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbAnbarId.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbAnbarId.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbAnbarId.BackColor = System.Drawing.SystemColors.Window
        Me.CmbAnbarId.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbAnbarId.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbAnbarId.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Arabic
        Me.CmbAnbarId.FormattingEnabled = True
        Me.CmbAnbarId.IsReadOnly = False
        Me.CmbAnbarId.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbAnbarId.LimitToList = True
        Me.CmbAnbarId.Location = New System.Drawing.Point(150, 6)
        Me.CmbAnbarId.Name = "CmbAnbarId"
        Me.CmbAnbarId.NotSoundOnEnter = True
        Me.CmbAnbarId.Size = New System.Drawing.Size(121, 24)
        Me.CmbAnbarId.TabIndex = 4
        Me.CmbAnbarId.ToolTipText = ""
        '
        'CmbUserIDTaeed
        '
        Me.CmbUserIDTaeed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbUserIDTaeed.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbUserIDTaeed.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbUserIDTaeed.BackColor = System.Drawing.Color.Gainsboro
        Me.CmbUserIDTaeed.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbUserIDTaeed.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbUserIDTaeed.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Arabic
        Me.CmbUserIDTaeed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CmbUserIDTaeed.FormattingEnabled = True
        Me.CmbUserIDTaeed.IsReadOnly = True
        Me.CmbUserIDTaeed.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbUserIDTaeed.LimitToList = True
        Me.CmbUserIDTaeed.Location = New System.Drawing.Point(701, 79)
        Me.CmbUserIDTaeed.Name = "CmbUserIDTaeed"
        Me.CmbUserIDTaeed.NotSoundOnEnter = True
        Me.CmbUserIDTaeed.Size = New System.Drawing.Size(89, 24)
        Me.CmbUserIDTaeed.TabIndex = 3
        Me.CmbUserIDTaeed.TabStop = False
        Me.CmbUserIDTaeed.ToolTipText = ""
        '
        'txtDatedarkhast
        '
        Me.txtDatedarkhast.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDatedarkhast.DefaultLanguage = BaseComponent.TorlaliaCalendar.DefaultLan.Arabic
        Me.txtDatedarkhast.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtDatedarkhast.Location = New System.Drawing.Point(514, 7)
        Me.txtDatedarkhast.Name = "txtDatedarkhast"
        Me.txtDatedarkhast.ReadOnly = True
        Me.txtDatedarkhast.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDatedarkhast.Size = New System.Drawing.Size(93, 23)
        Me.txtDatedarkhast.TabIndex = 2
        Me.txtDatedarkhast.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDatedarkhast.ToolTipText = ""
        '
        'CmbUserId
        '
        Me.CmbUserId.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbUserId.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbUserId.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbUserId.BackColor = System.Drawing.Color.Gainsboro
        Me.CmbUserId.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbUserId.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbUserId.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Arabic
        Me.CmbUserId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CmbUserId.FormattingEnabled = True
        Me.CmbUserId.IsReadOnly = True
        Me.CmbUserId.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbUserId.LimitToList = True
        Me.CmbUserId.Location = New System.Drawing.Point(701, 6)
        Me.CmbUserId.Name = "CmbUserId"
        Me.CmbUserId.NotSoundOnEnter = True
        Me.CmbUserId.Size = New System.Drawing.Size(89, 24)
        Me.CmbUserId.TabIndex = 1
        Me.CmbUserId.ToolTipText = ""
        '
        'txtDarkhastId
        '
        Me.txtDarkhastId.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDarkhastId.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Arabic
        Me.txtDarkhastId.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtDarkhastId.Location = New System.Drawing.Point(843, 9)
        Me.txtDarkhastId.Name = "txtDarkhastId"
        Me.txtDarkhastId.OnlyNumber = False
        Me.txtDarkhastId.Size = New System.Drawing.Size(27, 23)
        Me.txtDarkhastId.TabIndex = 0
        Me.txtDarkhastId.ToolTipText = ""
        Me.txtDarkhastId.Visible = False
        '
        'TorlaliaLabel3
        '
        Me.TorlaliaLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TorlaliaLabel3.ArabicText = Nothing
        Me.TorlaliaLabel3.AutoSize = True
        Me.TorlaliaLabel3.DefaultLanguage = BaseComponent.TorlaliaLabel.DefaultLan.Arabic
        Me.TorlaliaLabel3.EnglishText = Nothing
        Me.TorlaliaLabel3.FarsiText = Nothing
        Me.TorlaliaLabel3.Location = New System.Drawing.Point(607, 10)
        Me.TorlaliaLabel3.Name = "TorlaliaLabel3"
        Me.TorlaliaLabel3.Size = New System.Drawing.Size(97, 16)
        Me.TorlaliaLabel3.TabIndex = 9
        Me.TorlaliaLabel3.Text = "تاریخ درخواست:"
        '
        'TorlaliaLabel8
        '
        Me.TorlaliaLabel8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TorlaliaLabel8.ArabicText = Nothing
        Me.TorlaliaLabel8.AutoSize = True
        Me.TorlaliaLabel8.DefaultLanguage = BaseComponent.TorlaliaLabel.DefaultLan.Arabic
        Me.TorlaliaLabel8.EnglishText = Nothing
        Me.TorlaliaLabel8.FarsiText = Nothing
        Me.TorlaliaLabel8.Location = New System.Drawing.Point(437, 10)
        Me.TorlaliaLabel8.Name = "TorlaliaLabel8"
        Me.TorlaliaLabel8.Size = New System.Drawing.Size(50, 16)
        Me.TorlaliaLabel8.TabIndex = 13
        Me.TorlaliaLabel8.Text = "ساعت:"
        '
        'TorlaliaLabel7
        '
        Me.TorlaliaLabel7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TorlaliaLabel7.ArabicText = Nothing
        Me.TorlaliaLabel7.AutoSize = True
        Me.TorlaliaLabel7.DefaultLanguage = BaseComponent.TorlaliaLabel.DefaultLan.Arabic
        Me.TorlaliaLabel7.EnglishText = Nothing
        Me.TorlaliaLabel7.FarsiText = Nothing
        Me.TorlaliaLabel7.Location = New System.Drawing.Point(437, 82)
        Me.TorlaliaLabel7.Name = "TorlaliaLabel7"
        Me.TorlaliaLabel7.Size = New System.Drawing.Size(78, 16)
        Me.TorlaliaLabel7.TabIndex = 13
        Me.TorlaliaLabel7.Text = "ساعت تایید:"
        '
        'TorlaliaLabel6
        '
        Me.TorlaliaLabel6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TorlaliaLabel6.ArabicText = Nothing
        Me.TorlaliaLabel6.AutoSize = True
        Me.TorlaliaLabel6.DefaultLanguage = BaseComponent.TorlaliaLabel.DefaultLan.Arabic
        Me.TorlaliaLabel6.EnglishText = Nothing
        Me.TorlaliaLabel6.FarsiText = Nothing
        Me.TorlaliaLabel6.Location = New System.Drawing.Point(607, 82)
        Me.TorlaliaLabel6.Name = "TorlaliaLabel6"
        Me.TorlaliaLabel6.Size = New System.Drawing.Size(67, 16)
        Me.TorlaliaLabel6.TabIndex = 12
        Me.TorlaliaLabel6.Text = "تاریخ تایید:"
        '
        'AliToolbar1
        '
        Me.AliToolbar1.BackingTo = Nothing
        Me.AliToolbar1.BindingSource = Me.BindDarkhast
        Me.AliToolbar1.ButtonAdd_Visible = True
        Me.AliToolbar1.ButtonDelete_Visible = True
        Me.AliToolbar1.ButtonEdit_Visible = True
        Me.AliToolbar1.ButtonPrint_Visible = True
        Me.AliToolbar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.AliToolbar1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.AliToolbar1.Location = New System.Drawing.Point(0, 572)
        Me.AliToolbar1.Name = "AliToolbar1"
        Me.AliToolbar1.Navigator_Visible = True
        Me.AliToolbar1.Size = New System.Drawing.Size(876, 39)
        Me.AliToolbar1.TabIndex = 1
        Me.AliToolbar1.ToolbarLanguage = BaseComponent.TorlaliaToolbar.ToolbarLan.Arabic
        Me.AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.BtnAdd)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.CmbBuilderFactoryId)
        Me.Panel2.Controls.Add(Me.CmbUnitID)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.CmbKalaID)
        Me.Panel2.Controls.Add(Me.CmbKala)
        Me.Panel2.Controls.Add(Me.txtTedad)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 105)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(876, 46)
        Me.Panel2.TabIndex = 2
        '
        'BtnAdd
        '
        Me.BtnAdd.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAdd.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnAdd.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnAdd.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnAdd.Location = New System.Drawing.Point(105, 18)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(30, 23)
        Me.BtnAdd.TabIndex = 5
        Me.BtnAdd.Text = "+"
        Me.BtnAdd.ToolTipText = ""
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(216, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(82, 16)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "واحد شمارش"
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(375, -2)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(90, 16)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "کارخانه سازنده"
        '
        'CmbBuilderFactoryId
        '
        Me.CmbBuilderFactoryId.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbBuilderFactoryId.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbBuilderFactoryId.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbBuilderFactoryId.BackColor = System.Drawing.SystemColors.Window
        Me.CmbBuilderFactoryId.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbBuilderFactoryId.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbBuilderFactoryId.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Arabic
        Me.CmbBuilderFactoryId.FormattingEnabled = True
        Me.CmbBuilderFactoryId.IsReadOnly = False
        Me.CmbBuilderFactoryId.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbBuilderFactoryId.LimitToList = True
        Me.CmbBuilderFactoryId.Location = New System.Drawing.Point(304, 18)
        Me.CmbBuilderFactoryId.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbBuilderFactoryId.Name = "CmbBuilderFactoryId"
        Me.CmbBuilderFactoryId.NotSoundOnEnter = True
        Me.CmbBuilderFactoryId.Size = New System.Drawing.Size(137, 24)
        Me.CmbBuilderFactoryId.TabIndex = 2
        Me.CmbBuilderFactoryId.ToolTipText = ""
        '
        'CmbUnitID
        '
        Me.CmbUnitID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbUnitID.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbUnitID.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbUnitID.BackColor = System.Drawing.SystemColors.Window
        Me.CmbUnitID.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbUnitID.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbUnitID.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Arabic
        Me.CmbUnitID.FormattingEnabled = True
        Me.CmbUnitID.IsReadOnly = False
        Me.CmbUnitID.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbUnitID.LimitToList = True
        Me.CmbUnitID.Location = New System.Drawing.Point(193, 18)
        Me.CmbUnitID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbUnitID.Name = "CmbUnitID"
        Me.CmbUnitID.NotSoundOnEnter = True
        Me.CmbUnitID.Size = New System.Drawing.Size(111, 24)
        Me.CmbUnitID.TabIndex = 3
        Me.CmbUnitID.ToolTipText = ""
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(149, -1)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(34, 16)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "تعداد"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.Location = New System.Drawing.Point(501, -1)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(260, 16)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "نام کالا"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(808, -2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 16)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "کد کالا"
        '
        'CmbKalaID
        '
        Me.CmbKalaID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbKalaID.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbKalaID.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbKalaID.BackColor = System.Drawing.SystemColors.Window
        Me.CmbKalaID.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbKalaID.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbKalaID.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Arabic
        Me.CmbKalaID.FormattingEnabled = True
        Me.CmbKalaID.IsReadOnly = False
        Me.CmbKalaID.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbKalaID.LimitToList = True
        Me.CmbKalaID.Location = New System.Drawing.Point(791, 18)
        Me.CmbKalaID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbKalaID.Name = "CmbKalaID"
        Me.CmbKalaID.NotSoundOnEnter = True
        Me.CmbKalaID.Size = New System.Drawing.Size(64, 24)
        Me.CmbKalaID.TabIndex = 0
        Me.CmbKalaID.ToolTipText = ""
        '
        'CmbKala
        '
        Me.CmbKala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbKala.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbKala.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbKala.BackColor = System.Drawing.SystemColors.Window
        Me.CmbKala.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbKala.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbKala.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Arabic
        Me.CmbKala.FormattingEnabled = True
        Me.CmbKala.IsReadOnly = False
        Me.CmbKala.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbKala.LimitToList = True
        Me.CmbKala.Location = New System.Drawing.Point(441, 18)
        Me.CmbKala.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbKala.Name = "CmbKala"
        Me.CmbKala.NotSoundOnEnter = True
        Me.CmbKala.Size = New System.Drawing.Size(350, 24)
        Me.CmbKala.TabIndex = 1
        Me.CmbKala.ToolTipText = ""
        '
        'txtTedad
        '
        Me.txtTedad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTedad.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.txtTedad.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.txtTedad.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Arabic
        Me.txtTedad.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtTedad.Location = New System.Drawing.Point(136, 19)
        Me.txtTedad.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTedad.Name = "txtTedad"
        Me.txtTedad.OnlyNumber = False
        Me.txtTedad.Size = New System.Drawing.Size(57, 23)
        Me.txtTedad.TabIndex = 4
        Me.txtTedad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTedad.ToolTipText = ""
        '
        'Dgv
        '
        Me.Dgv.AllowUserToAddRows = False
        Me.Dgv.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DarkhastId, Me.KalaIdtxt, Me.KalaId, Me.BuilderFactoryID, Me.UnitID, Me.TedadDarkhast, Me.TedadTaeed})
        Me.Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dgv.Location = New System.Drawing.Point(0, 151)
        Me.Dgv.Name = "Dgv"
        Me.Dgv.RowHeadersWidth = 22
        Me.Dgv.Size = New System.Drawing.Size(876, 421)
        Me.Dgv.TabIndex = 3
        '
        'DarkhastId
        '
        Me.DarkhastId.DataPropertyName = "DarkhastId"
        Me.DarkhastId.HeaderText = "کد درخواست"
        Me.DarkhastId.Name = "DarkhastId"
        Me.DarkhastId.Visible = False
        '
        'KalaIdtxt
        '
        Me.KalaIdtxt.DataPropertyName = "KalaId"
        Me.KalaIdtxt.FillWeight = 50.0!
        Me.KalaIdtxt.HeaderText = "کد کالا"
        Me.KalaIdtxt.Name = "KalaIdtxt"
        '
        'KalaId
        '
        Me.KalaId.DataPropertyName = "KalaId"
        Me.KalaId.FillWeight = 250.0!
        Me.KalaId.HeaderText = "نام کالا"
        Me.KalaId.Name = "KalaId"
        '
        'BuilderFactoryID
        '
        Me.BuilderFactoryID.DataPropertyName = "BuilderFactoryID"
        Me.BuilderFactoryID.HeaderText = "کارخانه سازنده"
        Me.BuilderFactoryID.Name = "BuilderFactoryID"
        '
        'UnitID
        '
        Me.UnitID.DataPropertyName = "UnitID"
        Me.UnitID.FillWeight = 80.0!
        Me.UnitID.HeaderText = "واحد شمارش"
        Me.UnitID.Name = "UnitID"
        '
        'TedadDarkhast
        '
        Me.TedadDarkhast.DataPropertyName = "TedadDarkhast"
        Me.TedadDarkhast.FillWeight = 70.0!
        Me.TedadDarkhast.HeaderText = "تعداد درخواستی"
        Me.TedadDarkhast.Name = "TedadDarkhast"
        '
        'TedadTaeed
        '
        Me.TedadTaeed.DataPropertyName = "TedadTaeed"
        Me.TedadTaeed.FillWeight = 70.0!
        Me.TedadTaeed.HeaderText = "تعداد تاییدی"
        Me.TedadTaeed.Name = "TedadTaeed"
        '
        'BtnTaeed
        '
        Me.BtnTaeed.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnTaeed.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnTaeed.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTaeed.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnTaeed.Location = New System.Drawing.Point(724, 580)
        Me.BtnTaeed.Name = "BtnTaeed"
        Me.BtnTaeed.Size = New System.Drawing.Size(151, 28)
        Me.BtnTaeed.TabIndex = 4
        Me.BtnTaeed.Text = "تایید درخواست"
        Me.BtnTaeed.ToolTipText = ""
        Me.BtnTaeed.UseVisualStyleBackColor = True
        '
        'FrmDarkhastKala
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(876, 611)
        Me.Controls.Add(Me.BtnTaeed)
        Me.Controls.Add(Me.Dgv)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.AliToolbar1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmDarkhastKala"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ثبت و مشاهده درخواست کالا"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.BindDarkhast, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmbAnbarId As BaseComponent.TorlaliaCombo
    Friend WithEvents CmbUserIDTaeed As BaseComponent.TorlaliaCombo
    Friend WithEvents txtDatedarkhast As BaseComponent.TorlaliaCalendar
    Friend WithEvents CmbUserId As BaseComponent.TorlaliaCombo
    Friend WithEvents txtDarkhastId As BaseComponent.TorlaliaTextBox
    Friend WithEvents AliToolbar1 As BaseComponent.TorlaliaToolbar
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Dgv As System.Windows.Forms.DataGridView
    Friend WithEvents txtTimeSabt As BaseComponent.TorlaliaMaskTextBox
    Friend WithEvents TorlaliaLabel7 As BaseComponent.TorlaliaLabel
    Friend WithEvents TorlaliaLabel6 As BaseComponent.TorlaliaLabel
    Friend WithEvents TorlaliaLabel5 As BaseComponent.TorlaliaLabel
    Friend WithEvents TorlaliaLabel4 As BaseComponent.TorlaliaLabel
    Friend WithEvents TorlaliaLabel2 As BaseComponent.TorlaliaLabel
    Friend WithEvents TorlaliaLabel1 As BaseComponent.TorlaliaLabel
    Friend WithEvents txtTimeTaeed As BaseComponent.TorlaliaMaskTextBox
    Friend WithEvents txtDateTaeed As BaseComponent.TorlaliaCalendar
    Friend WithEvents TorlaliaLabel3 As BaseComponent.TorlaliaLabel
    Friend WithEvents TorlaliaLabel8 As BaseComponent.TorlaliaLabel
    Friend WithEvents BtnSaveHeader As BaseComponent.TorlaliaButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CmbKalaID As BaseComponent.TorlaliaCombo
    Friend WithEvents CmbKala As BaseComponent.TorlaliaCombo
    Friend WithEvents txtTedad As BaseComponent.TorlaliaTextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CmbBuilderFactoryId As BaseComponent.TorlaliaCombo
    Friend WithEvents CmbUnitID As BaseComponent.TorlaliaCombo
    Friend WithEvents BtnAdd As BaseComponent.TorlaliaButton
    Friend WithEvents BindDarkhast As System.Windows.Forms.BindingSource
    Friend WithEvents DarkhastId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KalaIdtxt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KalaId As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents BuilderFactoryID As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents UnitID As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents TedadDarkhast As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TedadTaeed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnTaeed As BaseComponent.TorlaliaButton
End Class
