Partial Class FrmSabtGardeshAnbar
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PanelHeder = New System.Windows.Forms.Panel()
        Me.LbPartAnbar = New System.Windows.Forms.Label()
        Me.CmbPartAnbar = New BaseComponent.TorlaliaCombo()
        Me.ChkIsMarjooee = New System.Windows.Forms.CheckBox()
        Me.PanelSearch = New System.Windows.Forms.Panel()
        Me.txtFactorDateEndSearch = New BaseComponent.TorlaliaCalendar()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CmbCustomerSearch = New BaseComponent.TorlaliaCombo()
        Me.txtFactorDateStSearch = New BaseComponent.TorlaliaCalendar()
        Me.BtnSearch = New BaseComponent.TorlaliaButton()
        Me.txtSanandNoSearch = New BaseComponent.TorlaliaTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CmbAnbarIdDestination = New BaseComponent.TorlaliaCombo()
        Me.CmbAnbarID = New BaseComponent.TorlaliaCombo()
        Me.CmbCustomer = New BaseComponent.TorlaliaCombo()
        Me.BtnSaveHeader = New BaseComponent.TorlaliaButton()
        Me.txtComments = New BaseComponent.TorlaliaTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CmbUser = New BaseComponent.TorlaliaCombo()
        Me.txtTimesabt = New BaseComponent.TorlaliaMaskTextBox()
        Me.txtDateSabt = New BaseComponent.TorlaliaCalendar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LbAnbarIdDestination = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LbAnbarID = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LCustomerName = New System.Windows.Forms.Label()
        Me.txtFactorNo = New BaseComponent.TorlaliaTextBox()
        Me.txtFactorDate = New BaseComponent.TorlaliaCalendar()
        Me.txtSanadID = New BaseComponent.TorlaliaTextBox()
        Me.TblAnbarGardeshHeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsAnbar = New ZenraTiaDrugs.DsAnbar()
        Me.LFactorDate = New System.Windows.Forms.Label()
        Me.LFactorNo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PanelToolbar = New System.Windows.Forms.Panel()
        Me.BtnSortAsnad = New System.Windows.Forms.Button()
        Me.TorlaliaToolbar1 = New BaseComponent.TorlaliaToolbar()
        Me.PanelDetailSum = New System.Windows.Forms.Panel()
        Me.txtFactorSum = New BaseComponent.TorlaliaTextBox()
        Me.txtMaliat = New BaseComponent.TorlaliaTextBox()
        Me.txtMarjooee = New BaseComponent.TorlaliaTextBox()
        Me.txtJameAvalie = New BaseComponent.TorlaliaTextBox()
        Me.txtTakhfif = New BaseComponent.TorlaliaTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DgvDetails = New System.Windows.Forms.DataGridView()
        Me.PanelSabt = New System.Windows.Forms.Panel()
        Me.CmbAnbarFilter = New BaseComponent.TorlaliaCombo()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LbExpireDate = New System.Windows.Forms.Label()
        Me.txtExpireDate = New BaseComponent.TorlaliaCalendar()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CmbBuilderFactoryId = New BaseComponent.TorlaliaCombo()
        Me.CmbUnitID = New BaseComponent.TorlaliaCombo()
        Me.txtGheymatKol = New BaseComponent.TorlaliaTextBox()
        Me.BtnAdd = New BaseComponent.TorlaliaButton()
        Me.CmbKalaID = New BaseComponent.TorlaliaCombo()
        Me.CmbKala = New BaseComponent.TorlaliaCombo()
        Me.txtGheymatVahed = New BaseComponent.TorlaliaTextBox()
        Me.txtTedad = New BaseComponent.TorlaliaTextBox()
        Me.PanelDetails = New System.Windows.Forms.Panel()
        Me.TblAnbarGardeshHeaderTableAdapter = New ZenraTiaDrugs.DsAnbarTableAdapters.TblAnbarGardeshHeaderTableAdapter()
        Me.PanelPrint = New System.Windows.Forms.Panel()
        Me.BtnPrintA4 = New System.Windows.Forms.Button()
        Me.BtnPrintA5 = New System.Windows.Forms.Button()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SanadID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KalaID1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KalaId = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.BuilderFactoryId = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.CodeAmval = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitId = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TedadForAnyUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tedad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GheymatVahed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GheymatKol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExpireDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelHeder.SuspendLayout()
        Me.PanelSearch.SuspendLayout()
        CType(Me.TblAnbarGardeshHeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAnbar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelToolbar.SuspendLayout()
        Me.PanelDetailSum.SuspendLayout()
        CType(Me.DgvDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSabt.SuspendLayout()
        Me.PanelDetails.SuspendLayout()
        Me.PanelPrint.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelHeder
        '
        Me.PanelHeder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelHeder.Controls.Add(Me.LbPartAnbar)
        Me.PanelHeder.Controls.Add(Me.CmbPartAnbar)
        Me.PanelHeder.Controls.Add(Me.ChkIsMarjooee)
        Me.PanelHeder.Controls.Add(Me.PanelSearch)
        Me.PanelHeder.Controls.Add(Me.CmbAnbarIdDestination)
        Me.PanelHeder.Controls.Add(Me.CmbAnbarID)
        Me.PanelHeder.Controls.Add(Me.CmbCustomer)
        Me.PanelHeder.Controls.Add(Me.BtnSaveHeader)
        Me.PanelHeder.Controls.Add(Me.txtComments)
        Me.PanelHeder.Controls.Add(Me.Label8)
        Me.PanelHeder.Controls.Add(Me.CmbUser)
        Me.PanelHeder.Controls.Add(Me.txtTimesabt)
        Me.PanelHeder.Controls.Add(Me.txtDateSabt)
        Me.PanelHeder.Controls.Add(Me.Label5)
        Me.PanelHeder.Controls.Add(Me.LbAnbarIdDestination)
        Me.PanelHeder.Controls.Add(Me.Label6)
        Me.PanelHeder.Controls.Add(Me.LbAnbarID)
        Me.PanelHeder.Controls.Add(Me.Label4)
        Me.PanelHeder.Controls.Add(Me.LCustomerName)
        Me.PanelHeder.Controls.Add(Me.txtFactorNo)
        Me.PanelHeder.Controls.Add(Me.txtFactorDate)
        Me.PanelHeder.Controls.Add(Me.txtSanadID)
        Me.PanelHeder.Controls.Add(Me.LFactorDate)
        Me.PanelHeder.Controls.Add(Me.LFactorNo)
        Me.PanelHeder.Controls.Add(Me.Label1)
        Me.PanelHeder.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeder.Location = New System.Drawing.Point(0, 0)
        Me.PanelHeder.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelHeder.Name = "PanelHeder"
        Me.PanelHeder.Size = New System.Drawing.Size(984, 138)
        Me.PanelHeder.TabIndex = 0
        '
        'LbPartAnbar
        '
        Me.LbPartAnbar.AutoSize = True
        Me.LbPartAnbar.Location = New System.Drawing.Point(656, 5)
        Me.LbPartAnbar.Name = "LbPartAnbar"
        Me.LbPartAnbar.Size = New System.Drawing.Size(70, 16)
        Me.LbPartAnbar.TabIndex = 16
        Me.LbPartAnbar.Text = "بخش/اتاق:"
        '
        'CmbPartAnbar
        '
        Me.CmbPartAnbar.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbPartAnbar.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbPartAnbar.BackColor = System.Drawing.SystemColors.Window
        Me.CmbPartAnbar.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbPartAnbar.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbPartAnbar.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Persian
        Me.CmbPartAnbar.FormattingEnabled = True
        Me.CmbPartAnbar.IsReadOnly = False
        Me.CmbPartAnbar.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbPartAnbar.LimitToList = True
        Me.CmbPartAnbar.Location = New System.Drawing.Point(512, 2)
        Me.CmbPartAnbar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbPartAnbar.Name = "CmbPartAnbar"
        Me.CmbPartAnbar.NotSoundOnEnter = True
        Me.CmbPartAnbar.Size = New System.Drawing.Size(143, 24)
        Me.CmbPartAnbar.TabIndex = 5
        Me.CmbPartAnbar.ToolTipText = ""
        '
        'ChkIsMarjooee
        '
        Me.ChkIsMarjooee.AutoSize = True
        Me.ChkIsMarjooee.Location = New System.Drawing.Point(396, 111)
        Me.ChkIsMarjooee.Name = "ChkIsMarjooee"
        Me.ChkIsMarjooee.Size = New System.Drawing.Size(113, 20)
        Me.ChkIsMarjooee.TabIndex = 8
        Me.ChkIsMarjooee.Text = "مرجوعی است؟"
        Me.ChkIsMarjooee.UseVisualStyleBackColor = True
        Me.ChkIsMarjooee.Visible = False
        '
        'PanelSearch
        '
        Me.PanelSearch.BackColor = System.Drawing.Color.LightGray
        Me.PanelSearch.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelSearch.Controls.Add(Me.txtFactorDateEndSearch)
        Me.PanelSearch.Controls.Add(Me.Label17)
        Me.PanelSearch.Controls.Add(Me.CmbCustomerSearch)
        Me.PanelSearch.Controls.Add(Me.txtFactorDateStSearch)
        Me.PanelSearch.Controls.Add(Me.BtnSearch)
        Me.PanelSearch.Controls.Add(Me.txtSanandNoSearch)
        Me.PanelSearch.Controls.Add(Me.Label9)
        Me.PanelSearch.Controls.Add(Me.Label2)
        Me.PanelSearch.Controls.Add(Me.Label3)
        Me.PanelSearch.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelSearch.Location = New System.Drawing.Point(0, 0)
        Me.PanelSearch.Name = "PanelSearch"
        Me.PanelSearch.Size = New System.Drawing.Size(166, 136)
        Me.PanelSearch.TabIndex = 13
        '
        'txtFactorDateEndSearch
        '
        Me.txtFactorDateEndSearch.DefaultLanguage = BaseComponent.TorlaliaCalendar.DefaultLan.Persian
        Me.txtFactorDateEndSearch.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtFactorDateEndSearch.Location = New System.Drawing.Point(0, 46)
        Me.txtFactorDateEndSearch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFactorDateEndSearch.Name = "txtFactorDateEndSearch"
        Me.txtFactorDateEndSearch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFactorDateEndSearch.Size = New System.Drawing.Size(83, 23)
        Me.txtFactorDateEndSearch.TabIndex = 6
        Me.txtFactorDateEndSearch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFactorDateEndSearch.ToolTipText = ""
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(81, 49)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(86, 16)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "تاریخ فاکتور تا:"
        '
        'CmbCustomerSearch
        '
        Me.CmbCustomerSearch.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbCustomerSearch.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbCustomerSearch.BackColor = System.Drawing.SystemColors.Window
        Me.CmbCustomerSearch.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbCustomerSearch.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbCustomerSearch.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Persian
        Me.CmbCustomerSearch.FormattingEnabled = True
        Me.CmbCustomerSearch.IsReadOnly = False
        Me.CmbCustomerSearch.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbCustomerSearch.LimitToList = True
        Me.CmbCustomerSearch.Location = New System.Drawing.Point(-1, 81)
        Me.CmbCustomerSearch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbCustomerSearch.Name = "CmbCustomerSearch"
        Me.CmbCustomerSearch.NotSoundOnEnter = True
        Me.CmbCustomerSearch.Size = New System.Drawing.Size(158, 24)
        Me.CmbCustomerSearch.TabIndex = 3
        Me.CmbCustomerSearch.ToolTipText = ""
        '
        'txtFactorDateStSearch
        '
        Me.txtFactorDateStSearch.DefaultLanguage = BaseComponent.TorlaliaCalendar.DefaultLan.Persian
        Me.txtFactorDateStSearch.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtFactorDateStSearch.Location = New System.Drawing.Point(0, 23)
        Me.txtFactorDateStSearch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFactorDateStSearch.Name = "txtFactorDateStSearch"
        Me.txtFactorDateStSearch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFactorDateStSearch.Size = New System.Drawing.Size(83, 23)
        Me.txtFactorDateStSearch.TabIndex = 2
        Me.txtFactorDateStSearch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFactorDateStSearch.ToolTipText = ""
        '
        'BtnSearch
        '
        Me.BtnSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnSearch.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnSearch.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnSearch.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnSearch.Location = New System.Drawing.Point(0, 105)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(159, 28)
        Me.BtnSearch.TabIndex = 4
        Me.BtnSearch.Text = "جستجو"
        Me.BtnSearch.ToolTipText = ""
        '
        'txtSanandNoSearch
        '
        Me.txtSanandNoSearch.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtSanandNoSearch.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtSanandNoSearch.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.txtSanandNoSearch.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtSanandNoSearch.Location = New System.Drawing.Point(0, 0)
        Me.txtSanandNoSearch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSanandNoSearch.Name = "txtSanandNoSearch"
        Me.txtSanandNoSearch.OnlyNumber = False
        Me.txtSanandNoSearch.Size = New System.Drawing.Size(83, 23)
        Me.txtSanandNoSearch.TabIndex = 1
        Me.txtSanandNoSearch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSanandNoSearch.ToolTipText = ""
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(87, 63)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 16)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "طرف حساب"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(81, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "شماره سند:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(81, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "تاریخ فاکتور از:"
        '
        'CmbAnbarIdDestination
        '
        Me.CmbAnbarIdDestination.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbAnbarIdDestination.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbAnbarIdDestination.BackColor = System.Drawing.SystemColors.Window
        Me.CmbAnbarIdDestination.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbAnbarIdDestination.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbAnbarIdDestination.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Persian
        Me.CmbAnbarIdDestination.FormattingEnabled = True
        Me.CmbAnbarIdDestination.IsReadOnly = False
        Me.CmbAnbarIdDestination.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbAnbarIdDestination.LimitToList = True
        Me.CmbAnbarIdDestination.Location = New System.Drawing.Point(730, 51)
        Me.CmbAnbarIdDestination.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAnbarIdDestination.Name = "CmbAnbarIdDestination"
        Me.CmbAnbarIdDestination.NotSoundOnEnter = True
        Me.CmbAnbarIdDestination.Size = New System.Drawing.Size(143, 24)
        Me.CmbAnbarIdDestination.TabIndex = 2
        Me.CmbAnbarIdDestination.ToolTipText = ""
        '
        'CmbAnbarID
        '
        Me.CmbAnbarID.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbAnbarID.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbAnbarID.BackColor = System.Drawing.SystemColors.Window
        Me.CmbAnbarID.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbAnbarID.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbAnbarID.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Persian
        Me.CmbAnbarID.FormattingEnabled = True
        Me.CmbAnbarID.IsReadOnly = False
        Me.CmbAnbarID.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbAnbarID.LimitToList = True
        Me.CmbAnbarID.Location = New System.Drawing.Point(730, 26)
        Me.CmbAnbarID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAnbarID.Name = "CmbAnbarID"
        Me.CmbAnbarID.NotSoundOnEnter = True
        Me.CmbAnbarID.Size = New System.Drawing.Size(143, 24)
        Me.CmbAnbarID.TabIndex = 1
        Me.CmbAnbarID.ToolTipText = ""
        '
        'CmbCustomer
        '
        Me.CmbCustomer.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbCustomer.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbCustomer.BackColor = System.Drawing.SystemColors.Window
        Me.CmbCustomer.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbCustomer.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbCustomer.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Persian
        Me.CmbCustomer.FormattingEnabled = True
        Me.CmbCustomer.IsReadOnly = False
        Me.CmbCustomer.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbCustomer.LimitToList = True
        Me.CmbCustomer.Location = New System.Drawing.Point(512, 28)
        Me.CmbCustomer.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbCustomer.Name = "CmbCustomer"
        Me.CmbCustomer.NotSoundOnEnter = True
        Me.CmbCustomer.Size = New System.Drawing.Size(143, 24)
        Me.CmbCustomer.TabIndex = 6
        Me.CmbCustomer.ToolTipText = ""
        '
        'BtnSaveHeader
        '
        Me.BtnSaveHeader.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnSaveHeader.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnSaveHeader.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnSaveHeader.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnSaveHeader.Location = New System.Drawing.Point(298, 2)
        Me.BtnSaveHeader.Name = "BtnSaveHeader"
        Me.BtnSaveHeader.Size = New System.Drawing.Size(87, 130)
        Me.BtnSaveHeader.TabIndex = 9
        Me.BtnSaveHeader.Text = "ثبت سرفصل گردش انبار"
        Me.BtnSaveHeader.ToolTipText = ""
        '
        'txtComments
        '
        Me.txtComments.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtComments.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtComments.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.txtComments.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtComments.Location = New System.Drawing.Point(412, 58)
        Me.txtComments.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.OnlyNumber = False
        Me.txtComments.Size = New System.Drawing.Size(243, 51)
        Me.txtComments.TabIndex = 7
        Me.txtComments.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtComments.ToolTipText = ""
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(656, 59)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 16)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "توضیحات:"
        '
        'CmbUser
        '
        Me.CmbUser.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbUser.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbUser.BackColor = System.Drawing.Color.Gainsboro
        Me.CmbUser.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbUser.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbUser.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Persian
        Me.CmbUser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CmbUser.FormattingEnabled = True
        Me.CmbUser.IsReadOnly = True
        Me.CmbUser.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbUser.LimitToList = True
        Me.CmbUser.Location = New System.Drawing.Point(172, 16)
        Me.CmbUser.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbUser.Name = "CmbUser"
        Me.CmbUser.NotSoundOnEnter = True
        Me.CmbUser.Size = New System.Drawing.Size(109, 24)
        Me.CmbUser.TabIndex = 6
        Me.CmbUser.TabStop = False
        Me.CmbUser.ToolTipText = ""
        '
        'txtTimesabt
        '
        Me.txtTimesabt.DefaultLanguage = BaseComponent.TorlaliaMaskTextBox.DefaultLan.Persian
        Me.txtTimesabt.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtTimesabt.Location = New System.Drawing.Point(172, 101)
        Me.txtTimesabt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTimesabt.Mask = "##:##"
        Me.txtTimesabt.Name = "txtTimesabt"
        Me.txtTimesabt.ReadOnly = True
        Me.txtTimesabt.Size = New System.Drawing.Size(109, 23)
        Me.txtTimesabt.TabIndex = 9
        Me.txtTimesabt.TabStop = False
        Me.txtTimesabt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTimesabt.ToolTipText = ""
        '
        'txtDateSabt
        '
        Me.txtDateSabt.DefaultLanguage = BaseComponent.TorlaliaCalendar.DefaultLan.Persian
        Me.txtDateSabt.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtDateSabt.Location = New System.Drawing.Point(172, 58)
        Me.txtDateSabt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDateSabt.Name = "txtDateSabt"
        Me.txtDateSabt.ReadOnly = True
        Me.txtDateSabt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDateSabt.Size = New System.Drawing.Size(109, 23)
        Me.txtDateSabt.TabIndex = 8
        Me.txtDateSabt.TabStop = False
        Me.txtDateSabt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDateSabt.ToolTipText = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(255, -1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "کاربر:"
        '
        'LbAnbarIdDestination
        '
        Me.LbAnbarIdDestination.AutoSize = True
        Me.LbAnbarIdDestination.ForeColor = System.Drawing.Color.Red
        Me.LbAnbarIdDestination.Location = New System.Drawing.Point(878, 55)
        Me.LbAnbarIdDestination.Name = "LbAnbarIdDestination"
        Me.LbAnbarIdDestination.Size = New System.Drawing.Size(81, 16)
        Me.LbAnbarIdDestination.TabIndex = 4
        Me.LbAnbarIdDestination.Text = "انبار مقصد* :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(217, 82)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 16)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "ساعت ثبت:"
        '
        'LbAnbarID
        '
        Me.LbAnbarID.AutoSize = True
        Me.LbAnbarID.Location = New System.Drawing.Point(878, 30)
        Me.LbAnbarID.Name = "LbAnbarID"
        Me.LbAnbarID.Size = New System.Drawing.Size(60, 16)
        Me.LbAnbarID.TabIndex = 4
        Me.LbAnbarID.Text = "انبار مبدأ:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(236, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "تاریخ ثبت:"
        '
        'LCustomerName
        '
        Me.LCustomerName.AutoSize = True
        Me.LCustomerName.Location = New System.Drawing.Point(656, 32)
        Me.LCustomerName.Name = "LCustomerName"
        Me.LCustomerName.Size = New System.Drawing.Size(80, 16)
        Me.LCustomerName.TabIndex = 4
        Me.LCustomerName.Text = "طرف حساب:"
        '
        'txtFactorNo
        '
        Me.txtFactorNo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtFactorNo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtFactorNo.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.txtFactorNo.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtFactorNo.Location = New System.Drawing.Point(730, 78)
        Me.txtFactorNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFactorNo.Name = "txtFactorNo"
        Me.txtFactorNo.OnlyNumber = False
        Me.txtFactorNo.Size = New System.Drawing.Size(143, 23)
        Me.txtFactorNo.TabIndex = 3
        Me.txtFactorNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFactorNo.ToolTipText = ""
        '
        'txtFactorDate
        '
        Me.txtFactorDate.DefaultLanguage = BaseComponent.TorlaliaCalendar.DefaultLan.Persian
        Me.txtFactorDate.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtFactorDate.Location = New System.Drawing.Point(730, 104)
        Me.txtFactorDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFactorDate.Name = "txtFactorDate"
        Me.txtFactorDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFactorDate.Size = New System.Drawing.Size(143, 23)
        Me.txtFactorDate.TabIndex = 4
        Me.txtFactorDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFactorDate.ToolTipText = ""
        '
        'txtSanadID
        '
        Me.txtSanadID.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtSanadID.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtSanadID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblAnbarGardeshHeaderBindingSource, "SanadID", True))
        Me.txtSanadID.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.txtSanadID.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtSanadID.Location = New System.Drawing.Point(730, 1)
        Me.txtSanadID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSanadID.Name = "txtSanadID"
        Me.txtSanadID.OnlyNumber = False
        Me.txtSanadID.ReadOnly = True
        Me.txtSanadID.Size = New System.Drawing.Size(143, 23)
        Me.txtSanadID.TabIndex = 0
        Me.txtSanadID.TabStop = False
        Me.txtSanadID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSanadID.ToolTipText = ""
        '
        'TblAnbarGardeshHeaderBindingSource
        '
        Me.TblAnbarGardeshHeaderBindingSource.DataMember = "TblAnbarGardeshHeader"
        Me.TblAnbarGardeshHeaderBindingSource.DataSource = Me.DsAnbar
        '
        'DsAnbar
        '
        Me.DsAnbar.DataSetName = "DsAnbar"
        Me.DsAnbar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LFactorDate
        '
        Me.LFactorDate.AutoSize = True
        Me.LFactorDate.ForeColor = System.Drawing.Color.Red
        Me.LFactorDate.Location = New System.Drawing.Point(878, 107)
        Me.LFactorDate.Name = "LFactorDate"
        Me.LFactorDate.Size = New System.Drawing.Size(86, 16)
        Me.LFactorDate.TabIndex = 0
        Me.LFactorDate.Text = "تاریخ فاکتور* :"
        '
        'LFactorNo
        '
        Me.LFactorNo.AutoSize = True
        Me.LFactorNo.ForeColor = System.Drawing.Color.Red
        Me.LFactorNo.Location = New System.Drawing.Point(878, 81)
        Me.LFactorNo.Name = "LFactorNo"
        Me.LFactorNo.Size = New System.Drawing.Size(96, 16)
        Me.LFactorNo.TabIndex = 0
        Me.LFactorNo.Text = "شماره فاکتور* :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(878, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "شماره سند:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(666, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 16)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "جمع فاکتور:"
        '
        'PanelToolbar
        '
        Me.PanelToolbar.Controls.Add(Me.BtnSortAsnad)
        Me.PanelToolbar.Controls.Add(Me.TorlaliaToolbar1)
        Me.PanelToolbar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelToolbar.Location = New System.Drawing.Point(0, 636)
        Me.PanelToolbar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelToolbar.Name = "PanelToolbar"
        Me.PanelToolbar.Size = New System.Drawing.Size(984, 46)
        Me.PanelToolbar.TabIndex = 2
        '
        'BtnSortAsnad
        '
        Me.BtnSortAsnad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSortAsnad.Location = New System.Drawing.Point(856, 2)
        Me.BtnSortAsnad.Name = "BtnSortAsnad"
        Me.BtnSortAsnad.Size = New System.Drawing.Size(125, 43)
        Me.BtnSortAsnad.TabIndex = 5
        Me.BtnSortAsnad.Text = "مرتب سازی شماره اسناد"
        Me.BtnSortAsnad.UseVisualStyleBackColor = True
        '
        'TorlaliaToolbar1
        '
        Me.TorlaliaToolbar1.BackingTo = Nothing
        Me.TorlaliaToolbar1.BindingSource = Me.TblAnbarGardeshHeaderBindingSource
        Me.TorlaliaToolbar1.ButtonAdd_Visible = True
        Me.TorlaliaToolbar1.ButtonDelete_Visible = True
        Me.TorlaliaToolbar1.ButtonEdit_Visible = True
        Me.TorlaliaToolbar1.ButtonPrint_Visible = True
        Me.TorlaliaToolbar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TorlaliaToolbar1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TorlaliaToolbar1.Location = New System.Drawing.Point(0, 1)
        Me.TorlaliaToolbar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TorlaliaToolbar1.Name = "TorlaliaToolbar1"
        Me.TorlaliaToolbar1.Navigator_Visible = True
        Me.TorlaliaToolbar1.Size = New System.Drawing.Size(984, 45)
        Me.TorlaliaToolbar1.TabIndex = 4
        Me.TorlaliaToolbar1.ToolbarLanguage = BaseComponent.TorlaliaToolbar.ToolbarLan.Farsi
        Me.TorlaliaToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Non
        '
        'PanelDetailSum
        '
        Me.PanelDetailSum.Controls.Add(Me.txtFactorSum)
        Me.PanelDetailSum.Controls.Add(Me.txtMaliat)
        Me.PanelDetailSum.Controls.Add(Me.txtMarjooee)
        Me.PanelDetailSum.Controls.Add(Me.txtJameAvalie)
        Me.PanelDetailSum.Controls.Add(Me.Label7)
        Me.PanelDetailSum.Controls.Add(Me.txtTakhfif)
        Me.PanelDetailSum.Controls.Add(Me.Label10)
        Me.PanelDetailSum.Controls.Add(Me.Label11)
        Me.PanelDetailSum.Controls.Add(Me.Label12)
        Me.PanelDetailSum.Controls.Add(Me.Label13)
        Me.PanelDetailSum.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelDetailSum.Location = New System.Drawing.Point(0, 597)
        Me.PanelDetailSum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelDetailSum.Name = "PanelDetailSum"
        Me.PanelDetailSum.Size = New System.Drawing.Size(984, 39)
        Me.PanelDetailSum.TabIndex = 3
        '
        'txtFactorSum
        '
        Me.txtFactorSum.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtFactorSum.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtFactorSum.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.txtFactorSum.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtFactorSum.Location = New System.Drawing.Point(3, 9)
        Me.txtFactorSum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFactorSum.Name = "txtFactorSum"
        Me.txtFactorSum.OnlyNumber = False
        Me.txtFactorSum.Size = New System.Drawing.Size(96, 23)
        Me.txtFactorSum.TabIndex = 4
        Me.txtFactorSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFactorSum.ToolTipText = ""
        '
        'txtMaliat
        '
        Me.txtMaliat.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtMaliat.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtMaliat.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.txtMaliat.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtMaliat.Location = New System.Drawing.Point(171, 8)
        Me.txtMaliat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtMaliat.Name = "txtMaliat"
        Me.txtMaliat.OnlyNumber = False
        Me.txtMaliat.Size = New System.Drawing.Size(79, 23)
        Me.txtMaliat.TabIndex = 3
        Me.txtMaliat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMaliat.ToolTipText = ""
        '
        'txtMarjooee
        '
        Me.txtMarjooee.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtMarjooee.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtMarjooee.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.txtMarjooee.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtMarjooee.Location = New System.Drawing.Point(299, 9)
        Me.txtMarjooee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtMarjooee.Name = "txtMarjooee"
        Me.txtMarjooee.OnlyNumber = False
        Me.txtMarjooee.Size = New System.Drawing.Size(92, 23)
        Me.txtMarjooee.TabIndex = 2
        Me.txtMarjooee.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMarjooee.ToolTipText = ""
        '
        'txtJameAvalie
        '
        Me.txtJameAvalie.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtJameAvalie.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtJameAvalie.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.txtJameAvalie.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtJameAvalie.Location = New System.Drawing.Point(571, 9)
        Me.txtJameAvalie.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtJameAvalie.Name = "txtJameAvalie"
        Me.txtJameAvalie.OnlyNumber = False
        Me.txtJameAvalie.Size = New System.Drawing.Size(97, 23)
        Me.txtJameAvalie.TabIndex = 0
        Me.txtJameAvalie.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtJameAvalie.ToolTipText = ""
        '
        'txtTakhfif
        '
        Me.txtTakhfif.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtTakhfif.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtTakhfif.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.txtTakhfif.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtTakhfif.Location = New System.Drawing.Point(448, 9)
        Me.txtTakhfif.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTakhfif.Name = "txtTakhfif"
        Me.txtTakhfif.OnlyNumber = False
        Me.txtTakhfif.Size = New System.Drawing.Size(79, 23)
        Me.txtTakhfif.TabIndex = 1
        Me.txtTakhfif.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTakhfif.ToolTipText = ""
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(524, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 16)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "تخفیف:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(97, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 16)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "قابل پرداخت:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(253, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 16)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "مالیات:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(389, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(61, 16)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "مرجوعی:"
        '
        'DgvDetails
        '
        Me.DgvDetails.AllowUserToAddRows = False
        Me.DgvDetails.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgvDetails.BackgroundColor = System.Drawing.Color.Silver
        Me.DgvDetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvDetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.SanadID, Me.KalaID1, Me.KalaId, Me.BuilderFactoryId, Me.CodeAmval, Me.UnitId, Me.TedadForAnyUnit, Me.Tedad, Me.GheymatVahed, Me.GheymatKol, Me.ExpireDate})
        Me.DgvDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DgvDetails.GridColor = System.Drawing.Color.Gainsboro
        Me.DgvDetails.Location = New System.Drawing.Point(0, 0)
        Me.DgvDetails.Name = "DgvDetails"
        Me.DgvDetails.RowHeadersWidth = 20
        Me.DgvDetails.Size = New System.Drawing.Size(984, 378)
        Me.DgvDetails.TabIndex = 0
        '
        'PanelSabt
        '
        Me.PanelSabt.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PanelSabt.Controls.Add(Me.CmbAnbarFilter)
        Me.PanelSabt.Controls.Add(Me.Label19)
        Me.PanelSabt.Controls.Add(Me.LbExpireDate)
        Me.PanelSabt.Controls.Add(Me.txtExpireDate)
        Me.PanelSabt.Controls.Add(Me.Label22)
        Me.PanelSabt.Controls.Add(Me.Label21)
        Me.PanelSabt.Controls.Add(Me.Label20)
        Me.PanelSabt.Controls.Add(Me.Label18)
        Me.PanelSabt.Controls.Add(Me.Label16)
        Me.PanelSabt.Controls.Add(Me.Label15)
        Me.PanelSabt.Controls.Add(Me.Label14)
        Me.PanelSabt.Controls.Add(Me.CmbBuilderFactoryId)
        Me.PanelSabt.Controls.Add(Me.CmbUnitID)
        Me.PanelSabt.Controls.Add(Me.txtGheymatKol)
        Me.PanelSabt.Controls.Add(Me.BtnAdd)
        Me.PanelSabt.Controls.Add(Me.CmbKalaID)
        Me.PanelSabt.Controls.Add(Me.CmbKala)
        Me.PanelSabt.Controls.Add(Me.txtGheymatVahed)
        Me.PanelSabt.Controls.Add(Me.txtTedad)
        Me.PanelSabt.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelSabt.Location = New System.Drawing.Point(0, 138)
        Me.PanelSabt.Name = "PanelSabt"
        Me.PanelSabt.Size = New System.Drawing.Size(984, 81)
        Me.PanelSabt.TabIndex = 1
        '
        'CmbAnbarFilter
        '
        Me.CmbAnbarFilter.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbAnbarFilter.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbAnbarFilter.BackColor = System.Drawing.SystemColors.Window
        Me.CmbAnbarFilter.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbAnbarFilter.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbAnbarFilter.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Persian
        Me.CmbAnbarFilter.FormattingEnabled = True
        Me.CmbAnbarFilter.IsReadOnly = False
        Me.CmbAnbarFilter.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbAnbarFilter.LimitToList = True
        Me.CmbAnbarFilter.Location = New System.Drawing.Point(732, 4)
        Me.CmbAnbarFilter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAnbarFilter.Name = "CmbAnbarFilter"
        Me.CmbAnbarFilter.NotSoundOnEnter = True
        Me.CmbAnbarFilter.Size = New System.Drawing.Size(143, 24)
        Me.CmbAnbarFilter.TabIndex = 13
        Me.CmbAnbarFilter.ToolTipText = ""
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(879, 7)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(96, 16)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "فیلتر کالای انبار:"
        '
        'LbExpireDate
        '
        Me.LbExpireDate.AutoSize = True
        Me.LbExpireDate.Location = New System.Drawing.Point(48, 36)
        Me.LbExpireDate.Name = "LbExpireDate"
        Me.LbExpireDate.Size = New System.Drawing.Size(66, 16)
        Me.LbExpireDate.TabIndex = 12
        Me.LbExpireDate.Text = "تاریخ انقضا"
        '
        'txtExpireDate
        '
        Me.txtExpireDate.DefaultLanguage = BaseComponent.TorlaliaCalendar.DefaultLan.Persian
        Me.txtExpireDate.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtExpireDate.Location = New System.Drawing.Point(30, 56)
        Me.txtExpireDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtExpireDate.Name = "txtExpireDate"
        Me.txtExpireDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtExpireDate.Size = New System.Drawing.Size(84, 23)
        Me.txtExpireDate.TabIndex = 9
        Me.txtExpireDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtExpireDate.ToolTipText = ""
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(143, 36)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(57, 16)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "قیمت کل"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(243, 36)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(66, 16)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "قیمت واحد"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(332, 35)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(34, 16)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "تعداد"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(378, 35)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(82, 16)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "واحد شمارش"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(471, 35)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(90, 16)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "کارخانه سازنده"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(717, 36)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 16)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "نام کالا"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(905, 36)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(43, 16)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "کد کالا"
        '
        'CmbBuilderFactoryId
        '
        Me.CmbBuilderFactoryId.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbBuilderFactoryId.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbBuilderFactoryId.BackColor = System.Drawing.SystemColors.Window
        Me.CmbBuilderFactoryId.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbBuilderFactoryId.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbBuilderFactoryId.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Persian
        Me.CmbBuilderFactoryId.FormattingEnabled = True
        Me.CmbBuilderFactoryId.IsReadOnly = False
        Me.CmbBuilderFactoryId.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbBuilderFactoryId.LimitToList = True
        Me.CmbBuilderFactoryId.Location = New System.Drawing.Point(460, 55)
        Me.CmbBuilderFactoryId.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbBuilderFactoryId.Name = "CmbBuilderFactoryId"
        Me.CmbBuilderFactoryId.NotSoundOnEnter = True
        Me.CmbBuilderFactoryId.Size = New System.Drawing.Size(113, 24)
        Me.CmbBuilderFactoryId.TabIndex = 2
        Me.CmbBuilderFactoryId.ToolTipText = ""
        '
        'CmbUnitID
        '
        Me.CmbUnitID.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbUnitID.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbUnitID.BackColor = System.Drawing.SystemColors.Window
        Me.CmbUnitID.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbUnitID.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbUnitID.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Persian
        Me.CmbUnitID.FormattingEnabled = True
        Me.CmbUnitID.IsReadOnly = False
        Me.CmbUnitID.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbUnitID.LimitToList = True
        Me.CmbUnitID.Location = New System.Drawing.Point(371, 55)
        Me.CmbUnitID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbUnitID.Name = "CmbUnitID"
        Me.CmbUnitID.NotSoundOnEnter = True
        Me.CmbUnitID.Size = New System.Drawing.Size(90, 24)
        Me.CmbUnitID.TabIndex = 4
        Me.CmbUnitID.ToolTipText = ""
        '
        'txtGheymatKol
        '
        Me.txtGheymatKol.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtGheymatKol.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtGheymatKol.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.txtGheymatKol.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtGheymatKol.Location = New System.Drawing.Point(114, 56)
        Me.txtGheymatKol.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtGheymatKol.Name = "txtGheymatKol"
        Me.txtGheymatKol.OnlyNumber = False
        Me.txtGheymatKol.Size = New System.Drawing.Size(113, 23)
        Me.txtGheymatKol.TabIndex = 8
        Me.txtGheymatKol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtGheymatKol.ToolTipText = ""
        '
        'BtnAdd
        '
        Me.BtnAdd.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnAdd.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnAdd.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnAdd.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnAdd.Location = New System.Drawing.Point(1, 56)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(30, 23)
        Me.BtnAdd.TabIndex = 10
        Me.BtnAdd.Text = "+"
        Me.BtnAdd.ToolTipText = ""
        '
        'CmbKalaID
        '
        Me.CmbKalaID.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbKalaID.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbKalaID.BackColor = System.Drawing.SystemColors.Window
        Me.CmbKalaID.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbKalaID.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbKalaID.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Persian
        Me.CmbKalaID.FormattingEnabled = True
        Me.CmbKalaID.IsReadOnly = False
        Me.CmbKalaID.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbKalaID.LimitToList = True
        Me.CmbKalaID.Location = New System.Drawing.Point(886, 55)
        Me.CmbKalaID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbKalaID.Name = "CmbKalaID"
        Me.CmbKalaID.NotSoundOnEnter = True
        Me.CmbKalaID.Size = New System.Drawing.Size(77, 24)
        Me.CmbKalaID.TabIndex = 0
        Me.CmbKalaID.ToolTipText = ""
        '
        'CmbKala
        '
        Me.CmbKala.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbKala.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbKala.BackColor = System.Drawing.SystemColors.Window
        Me.CmbKala.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbKala.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbKala.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Persian
        Me.CmbKala.FormattingEnabled = True
        Me.CmbKala.IsReadOnly = False
        Me.CmbKala.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbKala.LimitToList = True
        Me.CmbKala.Location = New System.Drawing.Point(572, 55)
        Me.CmbKala.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbKala.Name = "CmbKala"
        Me.CmbKala.NotSoundOnEnter = True
        Me.CmbKala.Size = New System.Drawing.Size(314, 24)
        Me.CmbKala.TabIndex = 1
        Me.CmbKala.ToolTipText = ""
        '
        'txtGheymatVahed
        '
        Me.txtGheymatVahed.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtGheymatVahed.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtGheymatVahed.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.txtGheymatVahed.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtGheymatVahed.Location = New System.Drawing.Point(226, 56)
        Me.txtGheymatVahed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtGheymatVahed.Name = "txtGheymatVahed"
        Me.txtGheymatVahed.OnlyNumber = False
        Me.txtGheymatVahed.Size = New System.Drawing.Size(100, 23)
        Me.txtGheymatVahed.TabIndex = 7
        Me.txtGheymatVahed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtGheymatVahed.ToolTipText = ""
        '
        'txtTedad
        '
        Me.txtTedad.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtTedad.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtTedad.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.txtTedad.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtTedad.Location = New System.Drawing.Point(326, 56)
        Me.txtTedad.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTedad.Name = "txtTedad"
        Me.txtTedad.OnlyNumber = False
        Me.txtTedad.Size = New System.Drawing.Size(46, 23)
        Me.txtTedad.TabIndex = 6
        Me.txtTedad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTedad.ToolTipText = ""
        '
        'PanelDetails
        '
        Me.PanelDetails.Controls.Add(Me.DgvDetails)
        Me.PanelDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelDetails.Location = New System.Drawing.Point(0, 219)
        Me.PanelDetails.Name = "PanelDetails"
        Me.PanelDetails.Size = New System.Drawing.Size(984, 378)
        Me.PanelDetails.TabIndex = 2
        '
        'TblAnbarGardeshHeaderTableAdapter
        '
        Me.TblAnbarGardeshHeaderTableAdapter.ClearBeforeFill = True
        '
        'PanelPrint
        '
        Me.PanelPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelPrint.Controls.Add(Me.BtnPrintA4)
        Me.PanelPrint.Controls.Add(Me.BtnPrintA5)
        Me.PanelPrint.Location = New System.Drawing.Point(350, 576)
        Me.PanelPrint.Name = "PanelPrint"
        Me.PanelPrint.Size = New System.Drawing.Size(71, 74)
        Me.PanelPrint.TabIndex = 4
        Me.PanelPrint.Visible = False
        '
        'BtnPrintA4
        '
        Me.BtnPrintA4.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnPrintA4.Location = New System.Drawing.Point(0, 30)
        Me.BtnPrintA4.Name = "BtnPrintA4"
        Me.BtnPrintA4.Size = New System.Drawing.Size(71, 30)
        Me.BtnPrintA4.TabIndex = 1
        Me.BtnPrintA4.Text = "A4"
        Me.BtnPrintA4.UseVisualStyleBackColor = True
        '
        'BtnPrintA5
        '
        Me.BtnPrintA5.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnPrintA5.Location = New System.Drawing.Point(0, 0)
        Me.BtnPrintA5.Name = "BtnPrintA5"
        Me.BtnPrintA5.Size = New System.Drawing.Size(71, 30)
        Me.BtnPrintA5.TabIndex = 0
        Me.BtnPrintA5.Text = "A5"
        Me.BtnPrintA5.UseVisualStyleBackColor = True
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Visible = False
        '
        'SanadID
        '
        Me.SanadID.DataPropertyName = "SanadID"
        Me.SanadID.HeaderText = "SanadID"
        Me.SanadID.Name = "SanadID"
        Me.SanadID.ReadOnly = True
        Me.SanadID.Visible = False
        '
        'KalaID1
        '
        Me.KalaID1.DataPropertyName = "KalaID"
        Me.KalaID1.FillWeight = 70.0!
        Me.KalaID1.HeaderText = "کد کالا"
        Me.KalaID1.Name = "KalaID1"
        '
        'KalaId
        '
        Me.KalaId.DataPropertyName = "KalaId"
        Me.KalaId.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.KalaId.FillWeight = 280.0!
        Me.KalaId.HeaderText = "نام کالا"
        Me.KalaId.Name = "KalaId"
        Me.KalaId.ReadOnly = True
        '
        'BuilderFactoryId
        '
        Me.BuilderFactoryId.DataPropertyName = "BuilderFactoryId"
        Me.BuilderFactoryId.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.BuilderFactoryId.HeaderText = "کارخانه سازنده"
        Me.BuilderFactoryId.Name = "BuilderFactoryId"
        '
        'CodeAmval
        '
        Me.CodeAmval.DataPropertyName = "CodeAmval"
        Me.CodeAmval.FillWeight = 70.0!
        Me.CodeAmval.HeaderText = "کد اموال"
        Me.CodeAmval.Name = "CodeAmval"
        Me.CodeAmval.Visible = False
        '
        'UnitId
        '
        Me.UnitId.DataPropertyName = "UnitId"
        Me.UnitId.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.UnitId.FillWeight = 80.0!
        Me.UnitId.HeaderText = "واحد شمارش"
        Me.UnitId.Name = "UnitId"
        '
        'TedadForAnyUnit
        '
        Me.TedadForAnyUnit.DataPropertyName = "TedadForAnyUnit"
        Me.TedadForAnyUnit.FillWeight = 60.0!
        Me.TedadForAnyUnit.HeaderText = "تعداد در واحد"
        Me.TedadForAnyUnit.Name = "TedadForAnyUnit"
        Me.TedadForAnyUnit.Visible = False
        '
        'Tedad
        '
        Me.Tedad.DataPropertyName = "Tedad"
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Tedad.DefaultCellStyle = DataGridViewCellStyle10
        Me.Tedad.FillWeight = 40.0!
        Me.Tedad.HeaderText = "تعداد"
        Me.Tedad.Name = "Tedad"
        Me.Tedad.ReadOnly = True
        '
        'GheymatVahed
        '
        Me.GheymatVahed.DataPropertyName = "GheymatVahed"
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.GheymatVahed.DefaultCellStyle = DataGridViewCellStyle11
        Me.GheymatVahed.FillWeight = 90.0!
        Me.GheymatVahed.HeaderText = "قیمت واحد"
        Me.GheymatVahed.Name = "GheymatVahed"
        Me.GheymatVahed.ReadOnly = True
        '
        'GheymatKol
        '
        Me.GheymatKol.DataPropertyName = "GheymatKol"
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = "0"
        Me.GheymatKol.DefaultCellStyle = DataGridViewCellStyle12
        Me.GheymatKol.HeaderText = "قیمت کل"
        Me.GheymatKol.Name = "GheymatKol"
        Me.GheymatKol.ReadOnly = True
        '
        'ExpireDate
        '
        Me.ExpireDate.DataPropertyName = "ExpireDate"
        Me.ExpireDate.HeaderText = "تاریخ انقضا"
        Me.ExpireDate.Name = "ExpireDate"
        '
        'FrmSabtGardeshAnbar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 682)
        Me.Controls.Add(Me.PanelPrint)
        Me.Controls.Add(Me.PanelDetails)
        Me.Controls.Add(Me.PanelSabt)
        Me.Controls.Add(Me.PanelDetailSum)
        Me.Controls.Add(Me.PanelToolbar)
        Me.Controls.Add(Me.PanelHeder)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSabtGardeshAnbar"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "خروج و ورود انبار"
        Me.PanelHeder.ResumeLayout(False)
        Me.PanelHeder.PerformLayout()
        Me.PanelSearch.ResumeLayout(False)
        Me.PanelSearch.PerformLayout()
        CType(Me.TblAnbarGardeshHeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAnbar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelToolbar.ResumeLayout(False)
        Me.PanelDetailSum.ResumeLayout(False)
        Me.PanelDetailSum.PerformLayout()
        CType(Me.DgvDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSabt.ResumeLayout(False)
        Me.PanelSabt.PerformLayout()
        Me.PanelDetails.ResumeLayout(False)
        Me.PanelPrint.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
