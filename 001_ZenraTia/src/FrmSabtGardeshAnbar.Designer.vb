<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSabtGardeshAnbar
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PanelHeder = New System.Windows.Forms.Panel()
        Me.LbAnbarID = New System.Windows.Forms.Label()
        Me.LbPartAnbar = New System.Windows.Forms.Label()
        Me.CmbAnbarID = New BaseComponent.TorlaliaCombo()
        Me.CmbPartAnbar = New BaseComponent.TorlaliaCombo()
        Me.PanelSearch = New System.Windows.Forms.Panel()
        Me.CmbCustomerSearch = New BaseComponent.TorlaliaCombo()
        Me.txtFactorDateSearch = New BaseComponent.TorlaliaCalendar()
        Me.BtnSearch = New BaseComponent.TorlaliaButton()
        Me.txtSanandNoSearch = New BaseComponent.TorlaliaTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CmbCustomer = New BaseComponent.TorlaliaCombo()
        Me.BtnSaveHeader = New BaseComponent.TorlaliaButton()
        Me.txtComments = New BaseComponent.TorlaliaTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CmbUser = New BaseComponent.TorlaliaCombo()
        Me.txtTimesabt = New BaseComponent.TorlaliaMaskTextBox()
        Me.txtDateSabt = New BaseComponent.TorlaliaCalendar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LCustomerName = New System.Windows.Forms.Label()
        Me.txtFactorNo = New BaseComponent.TorlaliaTextBox()
        Me.txtFactorDate = New BaseComponent.TorlaliaCalendar()
        Me.txtSanadID = New BaseComponent.TorlaliaTextBox()
        Me.LFactorDate = New System.Windows.Forms.Label()
        Me.LFactorNo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PanelToolbar = New System.Windows.Forms.Panel()
        Me.TorlaliaToolbar1 = New BaseComponent.TorlaliaToolbar()
        Me.AnbarGardeshBind = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelDetailSum = New System.Windows.Forms.Panel()
        Me.txtFactorSum = New BaseComponent.TorlaliaTextBox()
        Me.DgvDetails = New System.Windows.Forms.DataGridView()
        Me.PanelSabt = New System.Windows.Forms.Panel()
        Me.LbExpireDate = New System.Windows.Forms.Label()
        Me.txtExpireDate = New BaseComponent.TorlaliaCalendar()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CmbKalaID = New BaseComponent.TorlaliaCombo()
        Me.CmbBarcode = New BaseComponent.TorlaliaCombo()
        Me.txtGheymatKol = New BaseComponent.TorlaliaTextBox()
        Me.BtnAdd = New BaseComponent.TorlaliaButton()
        Me.CmbKala = New BaseComponent.TorlaliaCombo()
        Me.txtGheymatVahed = New BaseComponent.TorlaliaTextBox()
        Me.txtTedad = New BaseComponent.TorlaliaTextBox()
        Me.PanelDetails = New System.Windows.Forms.Panel()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SanadID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KalaID1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KalaId = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Tedad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GheymatVahed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GheymatKol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExpireDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelHeder.SuspendLayout()
        Me.PanelSearch.SuspendLayout()
        Me.PanelToolbar.SuspendLayout()
        CType(Me.AnbarGardeshBind, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDetailSum.SuspendLayout()
        CType(Me.DgvDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSabt.SuspendLayout()
        Me.PanelDetails.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelHeder
        '
        Me.PanelHeder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelHeder.Controls.Add(Me.LbAnbarID)
        Me.PanelHeder.Controls.Add(Me.LbPartAnbar)
        Me.PanelHeder.Controls.Add(Me.CmbAnbarID)
        Me.PanelHeder.Controls.Add(Me.CmbPartAnbar)
        Me.PanelHeder.Controls.Add(Me.PanelSearch)
        Me.PanelHeder.Controls.Add(Me.CmbCustomer)
        Me.PanelHeder.Controls.Add(Me.BtnSaveHeader)
        Me.PanelHeder.Controls.Add(Me.txtComments)
        Me.PanelHeder.Controls.Add(Me.Label8)
        Me.PanelHeder.Controls.Add(Me.CmbUser)
        Me.PanelHeder.Controls.Add(Me.txtTimesabt)
        Me.PanelHeder.Controls.Add(Me.txtDateSabt)
        Me.PanelHeder.Controls.Add(Me.Label5)
        Me.PanelHeder.Controls.Add(Me.Label6)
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
        Me.PanelHeder.Size = New System.Drawing.Size(913, 139)
        Me.PanelHeder.TabIndex = 0
        '
        'LbAnbarID
        '
        Me.LbAnbarID.AutoSize = True
        Me.LbAnbarID.ForeColor = System.Drawing.Color.Red
        Me.LbAnbarID.Location = New System.Drawing.Point(817, 31)
        Me.LbAnbarID.Name = "LbAnbarID"
        Me.LbAnbarID.Size = New System.Drawing.Size(46, 16)
        Me.LbAnbarID.TabIndex = 18
        Me.LbAnbarID.Text = "انبار *:"
        '
        'LbPartAnbar
        '
        Me.LbPartAnbar.AutoSize = True
        Me.LbPartAnbar.Location = New System.Drawing.Point(634, 32)
        Me.LbPartAnbar.Name = "LbPartAnbar"
        Me.LbPartAnbar.Size = New System.Drawing.Size(70, 16)
        Me.LbPartAnbar.TabIndex = 18
        Me.LbPartAnbar.Text = "بخش/اتاق:"
        '
        'CmbAnbarID
        '
        Me.CmbAnbarID.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbAnbarID.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbAnbarID.BackColor = System.Drawing.SystemColors.Window
        Me.CmbAnbarID.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbAnbarID.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbAnbarID.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.English
        Me.CmbAnbarID.FormattingEnabled = True
        Me.CmbAnbarID.IsReadOnly = False
        Me.CmbAnbarID.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbAnbarID.LimitToList = True
        Me.CmbAnbarID.Location = New System.Drawing.Point(705, 28)
        Me.CmbAnbarID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAnbarID.Name = "CmbAnbarID"
        Me.CmbAnbarID.NotSoundOnEnter = True
        Me.CmbAnbarID.Size = New System.Drawing.Size(112, 24)
        Me.CmbAnbarID.TabIndex = 1
        Me.CmbAnbarID.ToolTipText = ""
        '
        'CmbPartAnbar
        '
        Me.CmbPartAnbar.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbPartAnbar.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbPartAnbar.BackColor = System.Drawing.SystemColors.Window
        Me.CmbPartAnbar.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbPartAnbar.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbPartAnbar.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.English
        Me.CmbPartAnbar.FormattingEnabled = True
        Me.CmbPartAnbar.IsReadOnly = False
        Me.CmbPartAnbar.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbPartAnbar.LimitToList = True
        Me.CmbPartAnbar.Location = New System.Drawing.Point(520, 29)
        Me.CmbPartAnbar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbPartAnbar.Name = "CmbPartAnbar"
        Me.CmbPartAnbar.NotSoundOnEnter = True
        Me.CmbPartAnbar.Size = New System.Drawing.Size(112, 24)
        Me.CmbPartAnbar.TabIndex = 1
        Me.CmbPartAnbar.ToolTipText = ""
        '
        'PanelSearch
        '
        Me.PanelSearch.BackColor = System.Drawing.Color.LightGray
        Me.PanelSearch.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelSearch.Controls.Add(Me.CmbCustomerSearch)
        Me.PanelSearch.Controls.Add(Me.txtFactorDateSearch)
        Me.PanelSearch.Controls.Add(Me.BtnSearch)
        Me.PanelSearch.Controls.Add(Me.txtSanandNoSearch)
        Me.PanelSearch.Controls.Add(Me.Label9)
        Me.PanelSearch.Controls.Add(Me.Label2)
        Me.PanelSearch.Controls.Add(Me.Label3)
        Me.PanelSearch.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelSearch.Location = New System.Drawing.Point(0, 0)
        Me.PanelSearch.Name = "PanelSearch"
        Me.PanelSearch.Size = New System.Drawing.Size(180, 137)
        Me.PanelSearch.TabIndex = 13
        '
        'CmbCustomerSearch
        '
        Me.CmbCustomerSearch.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbCustomerSearch.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbCustomerSearch.BackColor = System.Drawing.SystemColors.Window
        Me.CmbCustomerSearch.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbCustomerSearch.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbCustomerSearch.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.English
        Me.CmbCustomerSearch.FormattingEnabled = True
        Me.CmbCustomerSearch.IsReadOnly = False
        Me.CmbCustomerSearch.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbCustomerSearch.LimitToList = True
        Me.CmbCustomerSearch.Location = New System.Drawing.Point(-1, 74)
        Me.CmbCustomerSearch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbCustomerSearch.Name = "CmbCustomerSearch"
        Me.CmbCustomerSearch.NotSoundOnEnter = True
        Me.CmbCustomerSearch.Size = New System.Drawing.Size(158, 24)
        Me.CmbCustomerSearch.TabIndex = 3
        Me.CmbCustomerSearch.ToolTipText = ""
        '
        'txtFactorDateSearch
        '
        Me.txtFactorDateSearch.DefaultLanguage = BaseComponent.TorlaliaCalendar.DefaultLan.English
        Me.txtFactorDateSearch.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtFactorDateSearch.Location = New System.Drawing.Point(0, 32)
        Me.txtFactorDateSearch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFactorDateSearch.Name = "txtFactorDateSearch"
        Me.txtFactorDateSearch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFactorDateSearch.Size = New System.Drawing.Size(83, 23)
        Me.txtFactorDateSearch.TabIndex = 2
        Me.txtFactorDateSearch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFactorDateSearch.ToolTipText = ""
        '
        'BtnSearch
        '
        Me.BtnSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnSearch.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnSearch.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnSearch.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnSearch.Location = New System.Drawing.Point(0, 109)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(159, 23)
        Me.BtnSearch.TabIndex = 4
        Me.BtnSearch.Text = "جستجو"
        Me.BtnSearch.ToolTipText = ""
        '
        'txtSanandNoSearch
        '
        Me.txtSanandNoSearch.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtSanandNoSearch.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtSanandNoSearch.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.English
        Me.txtSanandNoSearch.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtSanandNoSearch.Location = New System.Drawing.Point(0, 8)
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
        Me.Label9.Location = New System.Drawing.Point(87, 56)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 16)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "طرف حساب"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(81, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "شماره سند:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(81, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "تاریخ فاکتور از:"
        '
        'CmbCustomer
        '
        Me.CmbCustomer.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbCustomer.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbCustomer.BackColor = System.Drawing.SystemColors.Window
        Me.CmbCustomer.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbCustomer.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbCustomer.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.English
        Me.CmbCustomer.FormattingEnabled = True
        Me.CmbCustomer.IsReadOnly = False
        Me.CmbCustomer.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbCustomer.LimitToList = True
        Me.CmbCustomer.Location = New System.Drawing.Point(705, 107)
        Me.CmbCustomer.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbCustomer.Name = "CmbCustomer"
        Me.CmbCustomer.NotSoundOnEnter = True
        Me.CmbCustomer.Size = New System.Drawing.Size(112, 24)
        Me.CmbCustomer.TabIndex = 4
        Me.CmbCustomer.ToolTipText = ""
        '
        'BtnSaveHeader
        '
        Me.BtnSaveHeader.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnSaveHeader.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnSaveHeader.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnSaveHeader.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnSaveHeader.Location = New System.Drawing.Point(293, 3)
        Me.BtnSaveHeader.Name = "BtnSaveHeader"
        Me.BtnSaveHeader.Size = New System.Drawing.Size(90, 129)
        Me.BtnSaveHeader.TabIndex = 9
        Me.BtnSaveHeader.Text = "ثبت سرفصل گردش انبار"
        Me.BtnSaveHeader.ToolTipText = ""
        '
        'txtComments
        '
        Me.txtComments.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtComments.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtComments.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.English
        Me.txtComments.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtComments.Location = New System.Drawing.Point(389, 54)
        Me.txtComments.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.OnlyNumber = False
        Me.txtComments.Size = New System.Drawing.Size(243, 77)
        Me.txtComments.TabIndex = 5
        Me.txtComments.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtComments.ToolTipText = ""
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(634, 58)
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
        Me.CmbUser.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.English
        Me.CmbUser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CmbUser.FormattingEnabled = True
        Me.CmbUser.IsReadOnly = True
        Me.CmbUser.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbUser.LimitToList = True
        Me.CmbUser.Location = New System.Drawing.Point(184, 23)
        Me.CmbUser.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbUser.Name = "CmbUser"
        Me.CmbUser.NotSoundOnEnter = True
        Me.CmbUser.Size = New System.Drawing.Size(94, 24)
        Me.CmbUser.TabIndex = 6
        Me.CmbUser.TabStop = False
        Me.CmbUser.ToolTipText = ""
        '
        'txtTimesabt
        '
        Me.txtTimesabt.DefaultLanguage = BaseComponent.TorlaliaMaskTextBox.DefaultLan.English
        Me.txtTimesabt.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtTimesabt.Location = New System.Drawing.Point(225, 111)
        Me.txtTimesabt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTimesabt.Mask = "##:##"
        Me.txtTimesabt.Name = "txtTimesabt"
        Me.txtTimesabt.ReadOnly = True
        Me.txtTimesabt.Size = New System.Drawing.Size(53, 23)
        Me.txtTimesabt.TabIndex = 8
        Me.txtTimesabt.TabStop = False
        Me.txtTimesabt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTimesabt.ToolTipText = ""
        '
        'txtDateSabt
        '
        Me.txtDateSabt.DefaultLanguage = BaseComponent.TorlaliaCalendar.DefaultLan.English
        Me.txtDateSabt.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtDateSabt.Location = New System.Drawing.Point(184, 67)
        Me.txtDateSabt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDateSabt.Name = "txtDateSabt"
        Me.txtDateSabt.ReadOnly = True
        Me.txtDateSabt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDateSabt.Size = New System.Drawing.Size(94, 23)
        Me.txtDateSabt.TabIndex = 7
        Me.txtDateSabt.TabStop = False
        Me.txtDateSabt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDateSabt.ToolTipText = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(244, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "کاربر:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(206, 94)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 16)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "ساعت ثبت:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(217, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "تاریخ ثبت:"
        '
        'LCustomerName
        '
        Me.LCustomerName.AutoSize = True
        Me.LCustomerName.Location = New System.Drawing.Point(817, 109)
        Me.LCustomerName.Name = "LCustomerName"
        Me.LCustomerName.Size = New System.Drawing.Size(80, 16)
        Me.LCustomerName.TabIndex = 4
        Me.LCustomerName.Text = "طرف حساب:"
        '
        'txtFactorNo
        '
        Me.txtFactorNo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtFactorNo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtFactorNo.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.English
        Me.txtFactorNo.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtFactorNo.Location = New System.Drawing.Point(705, 54)
        Me.txtFactorNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFactorNo.Name = "txtFactorNo"
        Me.txtFactorNo.OnlyNumber = False
        Me.txtFactorNo.Size = New System.Drawing.Size(112, 23)
        Me.txtFactorNo.TabIndex = 2
        Me.txtFactorNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFactorNo.ToolTipText = ""
        '
        'txtFactorDate
        '
        Me.txtFactorDate.DefaultLanguage = BaseComponent.TorlaliaCalendar.DefaultLan.English
        Me.txtFactorDate.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtFactorDate.Location = New System.Drawing.Point(705, 80)
        Me.txtFactorDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFactorDate.Name = "txtFactorDate"
        Me.txtFactorDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFactorDate.Size = New System.Drawing.Size(112, 23)
        Me.txtFactorDate.TabIndex = 3
        Me.txtFactorDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFactorDate.ToolTipText = ""
        '
        'txtSanadID
        '
        Me.txtSanadID.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtSanadID.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtSanadID.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.English
        Me.txtSanadID.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtSanadID.Location = New System.Drawing.Point(705, 3)
        Me.txtSanadID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSanadID.Name = "txtSanadID"
        Me.txtSanadID.OnlyNumber = False
        Me.txtSanadID.ReadOnly = True
        Me.txtSanadID.Size = New System.Drawing.Size(112, 23)
        Me.txtSanadID.TabIndex = 0
        Me.txtSanadID.TabStop = False
        Me.txtSanadID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSanadID.ToolTipText = ""
        '
        'LFactorDate
        '
        Me.LFactorDate.AutoSize = True
        Me.LFactorDate.ForeColor = System.Drawing.Color.Red
        Me.LFactorDate.Location = New System.Drawing.Point(817, 83)
        Me.LFactorDate.Name = "LFactorDate"
        Me.LFactorDate.Size = New System.Drawing.Size(86, 16)
        Me.LFactorDate.TabIndex = 0
        Me.LFactorDate.Text = "تاریخ فاکتور *:"
        '
        'LFactorNo
        '
        Me.LFactorNo.AutoSize = True
        Me.LFactorNo.ForeColor = System.Drawing.Color.Red
        Me.LFactorNo.Location = New System.Drawing.Point(817, 57)
        Me.LFactorNo.Name = "LFactorNo"
        Me.LFactorNo.Size = New System.Drawing.Size(96, 16)
        Me.LFactorNo.TabIndex = 0
        Me.LFactorNo.Text = "شماره فاکتور *:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(817, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "شماره سند:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(156, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 16)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "جمع فاکتور:"
        '
        'PanelToolbar
        '
        Me.PanelToolbar.Controls.Add(Me.TorlaliaToolbar1)
        Me.PanelToolbar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelToolbar.Location = New System.Drawing.Point(0, 520)
        Me.PanelToolbar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelToolbar.Name = "PanelToolbar"
        Me.PanelToolbar.Size = New System.Drawing.Size(913, 46)
        Me.PanelToolbar.TabIndex = 2
        '
        'TorlaliaToolbar1
        '
        Me.TorlaliaToolbar1.BackingTo = Nothing
        Me.TorlaliaToolbar1.BindingSource = Me.AnbarGardeshBind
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
        Me.TorlaliaToolbar1.Size = New System.Drawing.Size(913, 45)
        Me.TorlaliaToolbar1.TabIndex = 0
        Me.TorlaliaToolbar1.ToolbarLanguage = BaseComponent.TorlaliaToolbar.ToolbarLan.VB
        Me.TorlaliaToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.view
        '
        'AnbarGardeshBind
        '
        '
        'PanelDetailSum
        '
        Me.PanelDetailSum.Controls.Add(Me.txtFactorSum)
        Me.PanelDetailSum.Controls.Add(Me.Label7)
        Me.PanelDetailSum.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelDetailSum.Location = New System.Drawing.Point(0, 481)
        Me.PanelDetailSum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelDetailSum.Name = "PanelDetailSum"
        Me.PanelDetailSum.Size = New System.Drawing.Size(913, 39)
        Me.PanelDetailSum.TabIndex = 3
        '
        'txtFactorSum
        '
        Me.txtFactorSum.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtFactorSum.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtFactorSum.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.English
        Me.txtFactorSum.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtFactorSum.Location = New System.Drawing.Point(3, 7)
        Me.txtFactorSum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFactorSum.Name = "txtFactorSum"
        Me.txtFactorSum.OnlyNumber = False
        Me.txtFactorSum.Size = New System.Drawing.Size(147, 23)
        Me.txtFactorSum.TabIndex = 4
        Me.txtFactorSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFactorSum.ToolTipText = ""
        '
        'DgvDetails
        '
        Me.DgvDetails.AllowUserToAddRows = False
        Me.DgvDetails.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgvDetails.BackgroundColor = System.Drawing.Color.Silver
        Me.DgvDetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvDetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.SanadID, Me.KalaID1, Me.KalaId, Me.Tedad, Me.GheymatVahed, Me.GheymatKol, Me.ExpireDate})
        Me.DgvDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DgvDetails.GridColor = System.Drawing.Color.Gainsboro
        Me.DgvDetails.Location = New System.Drawing.Point(0, 0)
        Me.DgvDetails.Name = "DgvDetails"
        Me.DgvDetails.Size = New System.Drawing.Size(913, 290)
        Me.DgvDetails.TabIndex = 0
        '
        'PanelSabt
        '
        Me.PanelSabt.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PanelSabt.Controls.Add(Me.LbExpireDate)
        Me.PanelSabt.Controls.Add(Me.txtExpireDate)
        Me.PanelSabt.Controls.Add(Me.Label15)
        Me.PanelSabt.Controls.Add(Me.Label14)
        Me.PanelSabt.Controls.Add(Me.Label13)
        Me.PanelSabt.Controls.Add(Me.Label12)
        Me.PanelSabt.Controls.Add(Me.Label11)
        Me.PanelSabt.Controls.Add(Me.Label10)
        Me.PanelSabt.Controls.Add(Me.CmbKalaID)
        Me.PanelSabt.Controls.Add(Me.CmbBarcode)
        Me.PanelSabt.Controls.Add(Me.txtGheymatKol)
        Me.PanelSabt.Controls.Add(Me.BtnAdd)
        Me.PanelSabt.Controls.Add(Me.CmbKala)
        Me.PanelSabt.Controls.Add(Me.txtGheymatVahed)
        Me.PanelSabt.Controls.Add(Me.txtTedad)
        Me.PanelSabt.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelSabt.Location = New System.Drawing.Point(0, 139)
        Me.PanelSabt.Name = "PanelSabt"
        Me.PanelSabt.Size = New System.Drawing.Size(913, 52)
        Me.PanelSabt.TabIndex = 1
        '
        'LbExpireDate
        '
        Me.LbExpireDate.AutoSize = True
        Me.LbExpireDate.Location = New System.Drawing.Point(38, 5)
        Me.LbExpireDate.Name = "LbExpireDate"
        Me.LbExpireDate.Size = New System.Drawing.Size(66, 16)
        Me.LbExpireDate.TabIndex = 14
        Me.LbExpireDate.Text = "تاریخ انقضا"
        '
        'txtExpireDate
        '
        Me.txtExpireDate.DefaultLanguage = BaseComponent.TorlaliaCalendar.DefaultLan.English
        Me.txtExpireDate.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtExpireDate.Location = New System.Drawing.Point(33, 24)
        Me.txtExpireDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtExpireDate.Name = "txtExpireDate"
        Me.txtExpireDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtExpireDate.Size = New System.Drawing.Size(73, 23)
        Me.txtExpireDate.TabIndex = 6
        Me.txtExpireDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtExpireDate.ToolTipText = ""
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(146, 4)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(57, 16)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "قیمت کل"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(271, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(66, 16)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "قیمت واحد"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(364, 5)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(34, 16)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "تعداد"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(434, 5)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(260, 16)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "نام کالا"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(772, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(34, 16)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "بارکد"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(863, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 16)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "کد کالا"
        '
        'CmbKalaID
        '
        Me.CmbKalaID.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbKalaID.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbKalaID.BackColor = System.Drawing.SystemColors.Window
        Me.CmbKalaID.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbKalaID.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbKalaID.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.English
        Me.CmbKalaID.FormattingEnabled = True
        Me.CmbKalaID.IsReadOnly = False
        Me.CmbKalaID.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbKalaID.LimitToList = True
        Me.CmbKalaID.Location = New System.Drawing.Point(846, 24)
        Me.CmbKalaID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbKalaID.Name = "CmbKalaID"
        Me.CmbKalaID.NotSoundOnEnter = True
        Me.CmbKalaID.Size = New System.Drawing.Size(64, 24)
        Me.CmbKalaID.TabIndex = 0
        Me.CmbKalaID.ToolTipText = ""
        '
        'CmbBarcode
        '
        Me.CmbBarcode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbBarcode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbBarcode.BackColor = System.Drawing.SystemColors.Window
        Me.CmbBarcode.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbBarcode.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbBarcode.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.English
        Me.CmbBarcode.FormattingEnabled = True
        Me.CmbBarcode.IsReadOnly = False
        Me.CmbBarcode.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbBarcode.LimitToList = True
        Me.CmbBarcode.Location = New System.Drawing.Point(723, 24)
        Me.CmbBarcode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbBarcode.Name = "CmbBarcode"
        Me.CmbBarcode.NotSoundOnEnter = True
        Me.CmbBarcode.Size = New System.Drawing.Size(123, 24)
        Me.CmbBarcode.TabIndex = 1
        Me.CmbBarcode.ToolTipText = ""
        '
        'txtGheymatKol
        '
        Me.txtGheymatKol.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtGheymatKol.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.txtGheymatKol.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.English
        Me.txtGheymatKol.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtGheymatKol.Location = New System.Drawing.Point(107, 24)
        Me.txtGheymatKol.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtGheymatKol.Name = "txtGheymatKol"
        Me.txtGheymatKol.OnlyNumber = False
        Me.txtGheymatKol.Size = New System.Drawing.Size(118, 23)
        Me.txtGheymatKol.TabIndex = 5
        Me.txtGheymatKol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtGheymatKol.ToolTipText = ""
        '
        'BtnAdd
        '
        Me.BtnAdd.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnAdd.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnAdd.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnAdd.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnAdd.Location = New System.Drawing.Point(3, 24)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(30, 23)
        Me.BtnAdd.TabIndex = 7
        Me.BtnAdd.Text = "+"
        Me.BtnAdd.ToolTipText = ""
        '
        'CmbKala
        '
        Me.CmbKala.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbKala.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbKala.BackColor = System.Drawing.SystemColors.Window
        Me.CmbKala.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbKala.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbKala.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.English
        Me.CmbKala.FormattingEnabled = True
        Me.CmbKala.IsReadOnly = False
        Me.CmbKala.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbKala.LimitToList = True
        Me.CmbKala.Location = New System.Drawing.Point(410, 24)
        Me.CmbKala.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbKala.Name = "CmbKala"
        Me.CmbKala.NotSoundOnEnter = True
        Me.CmbKala.Size = New System.Drawing.Size(314, 24)
        Me.CmbKala.TabIndex = 2
        Me.CmbKala.ToolTipText = ""
        '
        'txtGheymatVahed
        '
        Me.txtGheymatVahed.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtGheymatVahed.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.txtGheymatVahed.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.English
        Me.txtGheymatVahed.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtGheymatVahed.Location = New System.Drawing.Point(224, 24)
        Me.txtGheymatVahed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtGheymatVahed.Name = "txtGheymatVahed"
        Me.txtGheymatVahed.OnlyNumber = False
        Me.txtGheymatVahed.Size = New System.Drawing.Size(129, 23)
        Me.txtGheymatVahed.TabIndex = 4
        Me.txtGheymatVahed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtGheymatVahed.ToolTipText = ""
        '
        'txtTedad
        '
        Me.txtTedad.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtTedad.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.txtTedad.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.English
        Me.txtTedad.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtTedad.Location = New System.Drawing.Point(353, 24)
        Me.txtTedad.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTedad.Name = "txtTedad"
        Me.txtTedad.OnlyNumber = False
        Me.txtTedad.Size = New System.Drawing.Size(57, 23)
        Me.txtTedad.TabIndex = 3
        Me.txtTedad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTedad.ToolTipText = ""
        '
        'PanelDetails
        '
        Me.PanelDetails.Controls.Add(Me.DgvDetails)
        Me.PanelDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelDetails.Location = New System.Drawing.Point(0, 191)
        Me.PanelDetails.Name = "PanelDetails"
        Me.PanelDetails.Size = New System.Drawing.Size(913, 290)
        Me.PanelDetails.TabIndex = 5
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
        Me.KalaID1.DataPropertyName = "KalaId"
        Me.KalaID1.FillWeight = 70.0!
        Me.KalaID1.HeaderText = "کد کالا"
        Me.KalaID1.Name = "KalaID1"
        '
        'KalaId
        '
        Me.KalaId.DataPropertyName = "KalaId"
        Me.KalaId.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.KalaId.FillWeight = 330.0!
        Me.KalaId.HeaderText = "نام کالا"
        Me.KalaId.Name = "KalaId"
        Me.KalaId.ReadOnly = True
        '
        'Tedad
        '
        Me.Tedad.DataPropertyName = "Tedad"
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Tedad.DefaultCellStyle = DataGridViewCellStyle1
        Me.Tedad.FillWeight = 50.0!
        Me.Tedad.HeaderText = "تعداد"
        Me.Tedad.Name = "Tedad"
        Me.Tedad.ReadOnly = True
        '
        'GheymatVahed
        '
        Me.GheymatVahed.DataPropertyName = "GheymatVahed"
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.GheymatVahed.DefaultCellStyle = DataGridViewCellStyle2
        Me.GheymatVahed.HeaderText = "قیمت واحد"
        Me.GheymatVahed.Name = "GheymatVahed"
        Me.GheymatVahed.ReadOnly = True
        '
        'GheymatKol
        '
        Me.GheymatKol.DataPropertyName = "GheymatKol"
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = "0"
        Me.GheymatKol.DefaultCellStyle = DataGridViewCellStyle3
        Me.GheymatKol.HeaderText = "قیمت کل"
        Me.GheymatKol.Name = "GheymatKol"
        Me.GheymatKol.ReadOnly = True
        '
        'ExpireDate
        '
        Me.ExpireDate.DataPropertyName = "ExpireDate"
        Me.ExpireDate.FillWeight = 80.0!
        Me.ExpireDate.HeaderText = "تاریخ انقضا"
        Me.ExpireDate.Name = "ExpireDate"
        '
        'FrmSabtGardeshAnbar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(913, 566)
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
        Me.PanelToolbar.ResumeLayout(False)
        CType(Me.AnbarGardeshBind, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDetailSum.ResumeLayout(False)
        Me.PanelDetailSum.PerformLayout()
        CType(Me.DgvDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSabt.ResumeLayout(False)
        Me.PanelSabt.PerformLayout()
        Me.PanelDetails.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelHeder As System.Windows.Forms.Panel
    Friend WithEvents PanelToolbar As System.Windows.Forms.Panel
    Friend WithEvents TorlaliaToolbar1 As BaseComponent.TorlaliaToolbar
    Friend WithEvents PanelDetailSum As System.Windows.Forms.Panel
    Friend WithEvents txtFactorNo As BaseComponent.TorlaliaTextBox
    Friend WithEvents txtFactorDate As BaseComponent.TorlaliaCalendar
    Friend WithEvents txtSanadID As BaseComponent.TorlaliaTextBox
    Friend WithEvents LFactorDate As System.Windows.Forms.Label
    Friend WithEvents LFactorNo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmbUser As BaseComponent.TorlaliaCombo
    Friend WithEvents txtTimesabt As BaseComponent.TorlaliaMaskTextBox
    Friend WithEvents txtDateSabt As BaseComponent.TorlaliaCalendar
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LCustomerName As System.Windows.Forms.Label
    Friend WithEvents DgvDetails As System.Windows.Forms.DataGridView
    Friend WithEvents AnbarGardeshBind As System.Windows.Forms.BindingSource
    Friend WithEvents txtFactorSum As BaseComponent.TorlaliaTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtComments As BaseComponent.TorlaliaTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PanelSabt As System.Windows.Forms.Panel
    Friend WithEvents BtnSaveHeader As BaseComponent.TorlaliaButton
    Friend WithEvents CmbCustomer As BaseComponent.TorlaliaCombo
    Friend WithEvents PanelSearch As System.Windows.Forms.Panel
    Friend WithEvents CmbCustomerSearch As BaseComponent.TorlaliaCombo
    Friend WithEvents txtFactorDateSearch As BaseComponent.TorlaliaCalendar
    Friend WithEvents BtnSearch As BaseComponent.TorlaliaButton
    Friend WithEvents txtSanandNoSearch As BaseComponent.TorlaliaTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PanelDetails As System.Windows.Forms.Panel
    Friend WithEvents BtnAdd As BaseComponent.TorlaliaButton
    Friend WithEvents CmbKala As BaseComponent.TorlaliaCombo
    Friend WithEvents txtGheymatVahed As BaseComponent.TorlaliaTextBox
    Friend WithEvents txtTedad As BaseComponent.TorlaliaTextBox
    Friend WithEvents txtGheymatKol As BaseComponent.TorlaliaTextBox
    Friend WithEvents CmbKalaID As BaseComponent.TorlaliaCombo
    Friend WithEvents CmbBarcode As BaseComponent.TorlaliaCombo
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LbExpireDate As System.Windows.Forms.Label
    Friend WithEvents txtExpireDate As BaseComponent.TorlaliaCalendar
    Friend WithEvents LbPartAnbar As System.Windows.Forms.Label
    Friend WithEvents CmbPartAnbar As BaseComponent.TorlaliaCombo
    Friend WithEvents LbAnbarID As System.Windows.Forms.Label
    Friend WithEvents CmbAnbarID As BaseComponent.TorlaliaCombo
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SanadID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KalaID1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KalaId As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Tedad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GheymatVahed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GheymatKol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExpireDate As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
