<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUsers
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.PanelControl1 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.TblUsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ds_Users = New ZenraTiaDrugs.Ds_Users
        Me.txtUsPerm = New BaseComponent.TorlaliaTextBox
        Me.txtPassWord = New BaseComponent.TorlaliaTextBox
        Me.txtUserName = New BaseComponent.TorlaliaTextBox
        Me.txtName = New BaseComponent.TorlaliaTextBox
        Me.txtUserID = New BaseComponent.TorlaliaTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.DGVUsers = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.AliToolbar1 = New BaseComponent.TorlaliaToolbar
        Me.TblUsersTA = New ZenraTiaDrugs.Ds_UsersTableAdapters.TblUsersTableAdapter
        Me.PanelPerm = New System.Windows.Forms.Panel
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PanelControl1.SuspendLayout()
        CType(Me.TblUsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_Users, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPerm.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl1.Controls.Add(Me.Label6)
        Me.PanelControl1.Controls.Add(Me.Label5)
        Me.PanelControl1.Controls.Add(Me.Label4)
        Me.PanelControl1.Controls.Add(Me.Label3)
        Me.PanelControl1.Controls.Add(Me.CheckBox1)
        Me.PanelControl1.Controls.Add(Me.txtUsPerm)
        Me.PanelControl1.Controls.Add(Me.txtPassWord)
        Me.PanelControl1.Controls.Add(Me.txtUserName)
        Me.PanelControl1.Controls.Add(Me.txtName)
        Me.PanelControl1.Controls.Add(Me.txtUserID)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PanelControl1.Size = New System.Drawing.Size(922, 76)
        Me.PanelControl1.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(779, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 14)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "نام و نام خانوادگی:"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(779, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 14)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "کد کاربری:"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(551, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 14)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "رمز عبور"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(551, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 14)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "نام كاربري"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblUsersBindingSource, "Manager", True))
        Me.CheckBox1.Location = New System.Drawing.Point(29, 17)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(92, 18)
        Me.CheckBox1.TabIndex = 4
        Me.CheckBox1.Text = "مدير سيستم"
        Me.CheckBox1.ThreeState = True
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TblUsersBindingSource
        '
        Me.TblUsersBindingSource.DataMember = "TblUsers"
        Me.TblUsersBindingSource.DataSource = Me.Ds_Users
        '
        'Ds_Users
        '
        Me.Ds_Users.DataSetName = "Ds_Users"
        Me.Ds_Users.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtUsPerm
        '
        Me.txtUsPerm.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtUsPerm.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtUsPerm.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblUsersBindingSource, "UsPerm", True))
        Me.txtUsPerm.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Fa
        Me.txtUsPerm.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtUsPerm.Location = New System.Drawing.Point(29, 45)
        Me.txtUsPerm.Name = "txtUsPerm"
        Me.txtUsPerm.OnlyNumber = False
        Me.txtUsPerm.ReadOnly = True
        Me.txtUsPerm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUsPerm.Size = New System.Drawing.Size(155, 22)
        Me.txtUsPerm.TabIndex = 5
        Me.txtUsPerm.TabStop = False
        Me.txtUsPerm.ToolTipText = ""
        '
        'txtPassWord
        '
        Me.txtPassWord.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPassWord.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtPassWord.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtPassWord.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblUsersBindingSource, "PassWord", True))
        Me.txtPassWord.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Fa
        Me.txtPassWord.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtPassWord.Location = New System.Drawing.Point(267, 45)
        Me.txtPassWord.Name = "txtPassWord"
        Me.txtPassWord.OnlyNumber = False
        Me.txtPassWord.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassWord.Size = New System.Drawing.Size(281, 22)
        Me.txtPassWord.TabIndex = 3
        Me.txtPassWord.ToolTipText = ""
        '
        'txtUserName
        '
        Me.txtUserName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUserName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtUserName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtUserName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblUsersBindingSource, "UserName", True))
        Me.txtUserName.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Fa
        Me.txtUserName.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtUserName.Location = New System.Drawing.Point(267, 17)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.OnlyNumber = False
        Me.txtUserName.Size = New System.Drawing.Size(281, 22)
        Me.txtUserName.TabIndex = 2
        Me.txtUserName.ToolTipText = ""
        '
        'txtName
        '
        Me.txtName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblUsersBindingSource, "Name", True))
        Me.txtName.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Fa
        Me.txtName.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtName.Location = New System.Drawing.Point(626, 45)
        Me.txtName.Name = "txtName"
        Me.txtName.OnlyNumber = False
        Me.txtName.Size = New System.Drawing.Size(132, 22)
        Me.txtName.TabIndex = 1
        Me.txtName.ToolTipText = ""
        '
        'txtUserID
        '
        Me.txtUserID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUserID.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtUserID.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtUserID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblUsersBindingSource, "UserID", True))
        Me.txtUserID.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Fa
        Me.txtUserID.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtUserID.Location = New System.Drawing.Point(626, 17)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.OnlyNumber = False
        Me.txtUserID.ReadOnly = True
        Me.txtUserID.Size = New System.Drawing.Size(133, 22)
        Me.txtUserID.TabIndex = 0
        Me.txtUserID.TabStop = False
        Me.txtUserID.ToolTipText = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(668, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 14)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "نام و نام خانوادگي"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(669, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 14)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "شماره شناسايي"
        '
        'DGVUsers
        '
        Me.DGVUsers.AllowUserToAddRows = False
        Me.DGVUsers.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Azure
        Me.DGVUsers.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVUsers.AutoGenerateColumns = False
        Me.DGVUsers.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGVUsers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVUsers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewCheckBoxColumn1})
        Me.DGVUsers.DataSource = Me.TblUsersBindingSource
        Me.DGVUsers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVUsers.Location = New System.Drawing.Point(0, 0)
        Me.DGVUsers.Name = "DGVUsers"
        Me.DGVUsers.ReadOnly = True
        Me.DGVUsers.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DGVUsers.Size = New System.Drawing.Size(392, 500)
        Me.DGVUsers.TabIndex = 2
        Me.DGVUsers.TabStop = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "UserID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "UserID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "UserName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "نام کاربر"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "PassWord"
        Me.DataGridViewTextBoxColumn4.HeaderText = "PassWord"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "UsPerm"
        Me.DataGridViewTextBoxColumn6.HeaderText = "UsPerm"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Manager"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Manager"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Visible = False
        '
        'AliToolbar1
        '
        Me.AliToolbar1.BackColor = System.Drawing.Color.Transparent
        Me.AliToolbar1.BackingTo = Nothing
        Me.AliToolbar1.BindingSource = Me.TblUsersBindingSource
        Me.AliToolbar1.ButtonAdd_Visible = True
        Me.AliToolbar1.ButtonDelete_Visible = True
        Me.AliToolbar1.ButtonEdit_Visible = True
        Me.AliToolbar1.ButtonPrint_Visible = True
        Me.AliToolbar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.AliToolbar1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.AliToolbar1.Location = New System.Drawing.Point(0, 576)
        Me.AliToolbar1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.AliToolbar1.Name = "AliToolbar1"
        Me.AliToolbar1.Navigator_Visible = True
        Me.AliToolbar1.Size = New System.Drawing.Size(922, 40)
        Me.AliToolbar1.TabIndex = 1
        Me.AliToolbar1.ToolbarLanguage = BaseComponent.TorlaliaToolbar.ToolbarLan.Farsi
        Me.AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
        '
        'TblUsersTA
        '
        Me.TblUsersTA.ClearBeforeFill = True
        '
        'PanelPerm
        '
        Me.PanelPerm.Controls.Add(Me.CheckBox11)
        Me.PanelPerm.Controls.Add(Me.CheckBox10)
        Me.PanelPerm.Controls.Add(Me.CheckBox9)
        Me.PanelPerm.Controls.Add(Me.CheckBox8)
        Me.PanelPerm.Controls.Add(Me.CheckBox7)
        Me.PanelPerm.Controls.Add(Me.CheckBox6)
        Me.PanelPerm.Controls.Add(Me.CheckBox5)
        Me.PanelPerm.Controls.Add(Me.CheckBox4)
        Me.PanelPerm.Controls.Add(Me.CheckBox3)
        Me.PanelPerm.Controls.Add(Me.CheckBox2)
        Me.PanelPerm.Controls.Add(Me.CheckBox23)
        Me.PanelPerm.Controls.Add(Me.CheckBox22)
        Me.PanelPerm.Controls.Add(Me.CheckBox21)
        Me.PanelPerm.Controls.Add(Me.CheckBox20)
        Me.PanelPerm.Controls.Add(Me.CheckBox19)
        Me.PanelPerm.Controls.Add(Me.CheckBox18)
        Me.PanelPerm.Controls.Add(Me.CheckBox17)
        Me.PanelPerm.Controls.Add(Me.CheckBox16)
        Me.PanelPerm.Controls.Add(Me.CheckBox15)
        Me.PanelPerm.Controls.Add(Me.CheckBox14)
        Me.PanelPerm.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelPerm.Location = New System.Drawing.Point(0, 76)
        Me.PanelPerm.Name = "PanelPerm"
        Me.PanelPerm.Size = New System.Drawing.Size(530, 500)
        Me.PanelPerm.TabIndex = 4
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(84, 273)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(93, 18)
        Me.CheckBox11.TabIndex = 31
        Me.CheckBox11.Text = "CheckBox11"
        Me.CheckBox11.UseVisualStyleBackColor = True
        Me.CheckBox11.Visible = False
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(84, 243)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(93, 18)
        Me.CheckBox10.TabIndex = 30
        Me.CheckBox10.Text = "CheckBox10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        Me.CheckBox10.Visible = False
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(84, 213)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(86, 18)
        Me.CheckBox9.TabIndex = 29
        Me.CheckBox9.Text = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        Me.CheckBox9.Visible = False
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(84, 183)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(86, 18)
        Me.CheckBox8.TabIndex = 28
        Me.CheckBox8.Text = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        Me.CheckBox8.Visible = False
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(84, 153)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(86, 18)
        Me.CheckBox7.TabIndex = 27
        Me.CheckBox7.Text = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        Me.CheckBox7.Visible = False
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(84, 123)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(86, 18)
        Me.CheckBox6.TabIndex = 26
        Me.CheckBox6.Text = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        Me.CheckBox6.Visible = False
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(84, 93)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(86, 18)
        Me.CheckBox5.TabIndex = 25
        Me.CheckBox5.Text = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        Me.CheckBox5.Visible = False
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(84, 63)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(86, 18)
        Me.CheckBox4.TabIndex = 24
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.CheckBox4.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(84, 33)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(86, 18)
        Me.CheckBox3.TabIndex = 23
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        Me.CheckBox3.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(251, 299)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox2.Size = New System.Drawing.Size(232, 18)
        Me.CheckBox2.TabIndex = 22
        Me.CheckBox2.Text = "عدم دسترسی به مبالغ در فرم دستور گار"
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Visible = False
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(251, 273)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox23.Size = New System.Drawing.Size(233, 18)
        Me.CheckBox23.TabIndex = 21
        Me.CheckBox23.Text = "عدم امکان حذف دریافتی های حذف شده"
        Me.CheckBox23.UseVisualStyleBackColor = True
        Me.CheckBox23.Visible = False
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(251, 243)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox22.Size = New System.Drawing.Size(137, 18)
        Me.CheckBox22.TabIndex = 20
        Me.CheckBox22.Text = "عدم امکان گزارشگیری"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(251, 213)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox21.Size = New System.Drawing.Size(192, 18)
        Me.CheckBox21.TabIndex = 19
        Me.CheckBox21.Text = "عدم امکان حذف در فرم خروج کالا"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(251, 183)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox20.Size = New System.Drawing.Size(187, 18)
        Me.CheckBox20.TabIndex = 18
        Me.CheckBox20.Text = "عدم امکان حذف در فرم ورود کالا"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(251, 153)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox19.Size = New System.Drawing.Size(202, 18)
        Me.CheckBox19.TabIndex = 17
        Me.CheckBox19.Text = "عدم امکان ویرایش در فرم خروج کالا"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(251, 123)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox18.Size = New System.Drawing.Size(197, 18)
        Me.CheckBox18.TabIndex = 16
        Me.CheckBox18.Text = "عدم امکان ویرایش در فرم ورود کالا"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(251, 93)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox17.Size = New System.Drawing.Size(150, 18)
        Me.CheckBox17.TabIndex = 15
        Me.CheckBox17.Text = "عدم امکان ثبت خروج کالا"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(251, 63)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox16.Size = New System.Drawing.Size(145, 18)
        Me.CheckBox16.TabIndex = 14
        Me.CheckBox16.Text = "عدم امکان ثبت ورود کالا"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(251, 33)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox15.Size = New System.Drawing.Size(184, 18)
        Me.CheckBox15.TabIndex = 13
        Me.CheckBox15.Text = "عدم دسترسی به فرم مشتریان"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(251, 3)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox14.Size = New System.Drawing.Size(196, 18)
        Me.CheckBox14.TabIndex = 12
        Me.CheckBox14.Text = "عدم دسترسی به فرم معرفی کالا"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DGVUsers)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(530, 76)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(392, 500)
        Me.Panel1.TabIndex = 5
        '
        'FrmUsers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PeachPuff
        Me.ClientSize = New System.Drawing.Size(922, 616)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelPerm)
        Me.Controls.Add(Me.AliToolbar1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KeyPreview = True
        Me.Name = "FrmUsers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "كاربران"
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TblUsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_Users, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVUsers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPerm.ResumeLayout(False)
        Me.PanelPerm.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents DGVUsers As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AliToolbar1 As BaseComponent.TorlaliaToolbar
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ds_Users As ZenraTiaDrugs.Ds_Users
    Friend WithEvents TblUsersTA As ZenraTiaDrugs.Ds_UsersTableAdapters.TblUsersTableAdapter
    Friend WithEvents UserIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassWordDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UsPermDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ManagerDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPassWord As BaseComponent.TorlaliaTextBox
    Friend WithEvents txtUserName As BaseComponent.TorlaliaTextBox
    Friend WithEvents txtName As BaseComponent.TorlaliaTextBox
    Friend WithEvents txtUserID As BaseComponent.TorlaliaTextBox
    Friend WithEvents txtUsPerm As BaseComponent.TorlaliaTextBox
    Friend WithEvents PanelPerm As System.Windows.Forms.Panel
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TblUsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
