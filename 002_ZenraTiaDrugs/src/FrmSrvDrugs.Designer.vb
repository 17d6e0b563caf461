<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSrvDrugs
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MenItChangeSrvID = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ChkMojoodi = New System.Windows.Forms.CheckBox()
        Me.TblServicesBind = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_Services = New ZenraTiaDrugs.DS_Services()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.txtTedadDarkhasti = New BaseComponent.TorlaliaTextBox()
        Me.CmbDrugUnitShomareshID = New BaseComponent.TorlaliaCombo()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtPercentAddForSale = New BaseComponent.TorlaliaTextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtAlarmTedad = New BaseComponent.TorlaliaTextBox()
        Me.AliToolbar1 = New BaseComponent.TorlaliaToolbar()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.CmbDrugTypeCategoryID = New BaseComponent.TorlaliaCombo()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.ChkDrugIsHospitaly = New System.Windows.Forms.CheckBox()
        Me.ChkDrugIsTarkibi = New System.Windows.Forms.CheckBox()
        Me.txtNacionalCode = New BaseComponent.TorlaliaTextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.btnOpenSetSrvSecs = New BaseComponent.TorlaliaButton()
        Me.txtSrvPazCode = New BaseComponent.TorlaliaTextBox()
        Me.txtBarCode = New BaseComponent.TorlaliaTextBox()
        Me.CHBDeleteSrv = New System.Windows.Forms.CheckBox()
        Me.txtShortSrvName = New BaseComponent.TorlaliaTextBox()
        Me.tbSrvName = New BaseComponent.TorlaliaTextBox()
        Me.cmbSectionId = New BaseComponent.TorlaliaCombo()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tbSrvId = New BaseComponent.TorlaliaTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DGVServices = New System.Windows.Forms.DataGridView()
        Me.SrvIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SrvNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SectionId = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.txtNacionalCodeDgv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CmbDrugUnitShomareshIDDGV = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.CmbDrugTypeCategoryIDDgv = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.BtnFilterForSecId = New BaseComponent.TorlaliaButton()
        Me.CmbSearchSecId = New BaseComponent.TorlaliaCombo()
        Me.TblSectionBind = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label68 = New System.Windows.Forms.Label()
        Me.txtSearchSrvId = New BaseComponent.TorlaliaTextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txtSearchSrvName = New BaseComponent.TorlaliaTextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MenItemCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenItemPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenItemCopyOfTarefe = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenItemPasteTarefe = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenItemHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenItemApplyNewTarefe = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip()
        Me.PanelSetSrvSecs = New System.Windows.Forms.Panel()
        Me.DgvSecSrvSecs = New System.Windows.Forms.DataGridView()
        Me.SrvIdOnSetSrvSecs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SecIdOnSetSrvSecs = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.BtnCancelSetSrvSecs = New BaseComponent.TorlaliaButton()
        Me.BtnSaveSetSrvSec = New BaseComponent.TorlaliaButton()
        Me.DS_BasicInfo1 = New ZenraTiaDrugs.DS_BasicInfo()
        Me.TblServicesTA = New ZenraTiaDrugs.DS_ServicesTableAdapters.TblServicesTableAdapter()
        Me.TblSectionTA = New ZenraTiaDrugs.DS_ServicesTableAdapters.TblSectionTableAdapter()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.TblServicesBind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Services, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        CType(Me.DGVServices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx2.SuspendLayout()
        CType(Me.TblSectionBind, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PanelSetSrvSecs.SuspendLayout()
        CType(Me.DgvSecSrvSecs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.DS_BasicInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenItChangeSrvID})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(155, 26)
        '
        'MenItChangeSrvID
        '
        Me.MenItChangeSrvID.Name = "MenItChangeSrvID"
        Me.MenItChangeSrvID.Size = New System.Drawing.Size(154, 22)
        Me.MenItChangeSrvID.Text = "تغییر کد سرویس"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(974, 7)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 14)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "بخش"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(446, 7)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 14)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "نام کالا"
        '
        'ChkMojoodi
        '
        Me.ChkMojoodi.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChkMojoodi.AutoSize = True
        Me.ChkMojoodi.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblServicesBind, "MojoodiAnbar", True))
        Me.ChkMojoodi.ForeColor = System.Drawing.Color.Black
        Me.ChkMojoodi.Location = New System.Drawing.Point(786, 32)
        Me.ChkMojoodi.Margin = New System.Windows.Forms.Padding(4)
        Me.ChkMojoodi.Name = "ChkMojoodi"
        Me.ChkMojoodi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkMojoodi.Size = New System.Drawing.Size(116, 18)
        Me.ChkMojoodi.TabIndex = 7
        Me.ChkMojoodi.Text = "کسر موجودی انبار"
        Me.ChkMojoodi.UseVisualStyleBackColor = True
        '
        'TblServicesBind
        '
        Me.TblServicesBind.DataMember = "TblServices"
        Me.TblServicesBind.DataSource = Me.DS_Services
        '
        'DS_Services
        '
        Me.DS_Services.DataSetName = "DS_Services"
        Me.DS_Services.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.Controls.Add(Me.Label72)
        Me.PanelEx1.Controls.Add(Me.txtTedadDarkhasti)
        Me.PanelEx1.Controls.Add(Me.CmbDrugUnitShomareshID)
        Me.PanelEx1.Controls.Add(Me.Label44)
        Me.PanelEx1.Controls.Add(Me.txtPercentAddForSale)
        Me.PanelEx1.Controls.Add(Me.Label56)
        Me.PanelEx1.Controls.Add(Me.txtAlarmTedad)
        Me.PanelEx1.Controls.Add(Me.AliToolbar1)
        Me.PanelEx1.Controls.Add(Me.Label54)
        Me.PanelEx1.Controls.Add(Me.CmbDrugTypeCategoryID)
        Me.PanelEx1.Controls.Add(Me.Label45)
        Me.PanelEx1.Controls.Add(Me.ChkDrugIsHospitaly)
        Me.PanelEx1.Controls.Add(Me.ChkDrugIsTarkibi)
        Me.PanelEx1.Controls.Add(Me.txtNacionalCode)
        Me.PanelEx1.Controls.Add(Me.Label43)
        Me.PanelEx1.Controls.Add(Me.btnOpenSetSrvSecs)
        Me.PanelEx1.Controls.Add(Me.txtSrvPazCode)
        Me.PanelEx1.Controls.Add(Me.txtBarCode)
        Me.PanelEx1.Controls.Add(Me.CHBDeleteSrv)
        Me.PanelEx1.Controls.Add(Me.txtShortSrvName)
        Me.PanelEx1.Controls.Add(Me.tbSrvName)
        Me.PanelEx1.Controls.Add(Me.ChkMojoodi)
        Me.PanelEx1.Controls.Add(Me.cmbSectionId)
        Me.PanelEx1.Controls.Add(Me.Label5)
        Me.PanelEx1.Controls.Add(Me.Label2)
        Me.PanelEx1.Controls.Add(Me.Label3)
        Me.PanelEx1.Controls.Add(Me.tbSrvId)
        Me.PanelEx1.Controls.Add(Me.Label15)
        Me.PanelEx1.Controls.Add(Me.Label40)
        Me.PanelEx1.Controls.Add(Me.Label4)
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(1012, 136)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.Transparent
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 0
        '
        'Label72
        '
        Me.Label72.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(369, 50)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(171, 33)
        Me.Label72.TabIndex = 202
        Me.Label72.Text = "تعداد درخواستی در زمان تنظیم درخواست کالای اتوماتیک:"
        '
        'txtTedadDarkhasti
        '
        Me.txtTedadDarkhasti.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTedadDarkhasti.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtTedadDarkhasti.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.txtTedadDarkhasti.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblServicesBind, "TedadDarkhasti", True))
        Me.txtTedadDarkhasti.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.txtTedadDarkhasti.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtTedadDarkhasti.Location = New System.Drawing.Point(278, 52)
        Me.txtTedadDarkhasti.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTedadDarkhasti.Name = "txtTedadDarkhasti"
        Me.txtTedadDarkhasti.OnlyNumber = False
        Me.txtTedadDarkhasti.Size = New System.Drawing.Size(89, 22)
        Me.txtTedadDarkhasti.TabIndex = 201
        Me.txtTedadDarkhasti.ToolTipText = "تعیین حداقل تعداد موجودی انبار که باعث آلارم شود"
        '
        'CmbDrugUnitShomareshID
        '
        Me.CmbDrugUnitShomareshID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbDrugUnitShomareshID.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbDrugUnitShomareshID.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbDrugUnitShomareshID.BackColor = System.Drawing.SystemColors.Window
        Me.CmbDrugUnitShomareshID.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbDrugUnitShomareshID.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbDrugUnitShomareshID.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblServicesBind, "DrugUnitShomareshID", True))
        Me.CmbDrugUnitShomareshID.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Persian
        Me.CmbDrugUnitShomareshID.FormattingEnabled = True
        Me.CmbDrugUnitShomareshID.IsReadOnly = False
        Me.CmbDrugUnitShomareshID.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbDrugUnitShomareshID.LimitToList = True
        Me.CmbDrugUnitShomareshID.Location = New System.Drawing.Point(4, 28)
        Me.CmbDrugUnitShomareshID.Margin = New System.Windows.Forms.Padding(4)
        Me.CmbDrugUnitShomareshID.Name = "CmbDrugUnitShomareshID"
        Me.CmbDrugUnitShomareshID.NotSoundOnEnter = True
        Me.CmbDrugUnitShomareshID.Size = New System.Drawing.Size(84, 22)
        Me.CmbDrugUnitShomareshID.TabIndex = 11
        Me.CmbDrugUnitShomareshID.ToolTipText = ""
        '
        'Label44
        '
        Me.Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(87, 32)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(80, 14)
        Me.Label44.TabIndex = 198
        Me.Label44.Text = "واحد شمارش:"
        '
        'txtPercentAddForSale
        '
        Me.txtPercentAddForSale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPercentAddForSale.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtPercentAddForSale.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.txtPercentAddForSale.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblServicesBind, "PercentAddForSale", True))
        Me.txtPercentAddForSale.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.txtPercentAddForSale.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtPercentAddForSale.Location = New System.Drawing.Point(579, 55)
        Me.txtPercentAddForSale.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPercentAddForSale.Name = "txtPercentAddForSale"
        Me.txtPercentAddForSale.OnlyNumber = False
        Me.txtPercentAddForSale.Size = New System.Drawing.Size(39, 22)
        Me.txtPercentAddForSale.TabIndex = 13
        Me.txtPercentAddForSale.ToolTipText = ""
        '
        'Label56
        '
        Me.Label56.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(616, 60)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(216, 14)
        Me.Label56.TabIndex = 196
        Me.Label56.Text = "درصدی که باید به قیمت خرید اضافه شود:"
        '
        'txtAlarmTedad
        '
        Me.txtAlarmTedad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAlarmTedad.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtAlarmTedad.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.txtAlarmTedad.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblServicesBind, "AlarmTedad", True))
        Me.txtAlarmTedad.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.txtAlarmTedad.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtAlarmTedad.Location = New System.Drawing.Point(839, 55)
        Me.txtAlarmTedad.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAlarmTedad.Name = "txtAlarmTedad"
        Me.txtAlarmTedad.OnlyNumber = False
        Me.txtAlarmTedad.Size = New System.Drawing.Size(39, 22)
        Me.txtAlarmTedad.TabIndex = 12
        Me.txtAlarmTedad.ToolTipText = ""
        '
        'AliToolbar1
        '
        Me.AliToolbar1.BackingTo = Nothing
        Me.AliToolbar1.BindingSource = Me.TblServicesBind
        Me.AliToolbar1.ButtonAdd_Visible = True
        Me.AliToolbar1.ButtonDelete_Visible = True
        Me.AliToolbar1.ButtonEdit_Visible = True
        Me.AliToolbar1.ButtonPrint_Visible = True
        Me.AliToolbar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.AliToolbar1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.AliToolbar1.Location = New System.Drawing.Point(0, 94)
        Me.AliToolbar1.Margin = New System.Windows.Forms.Padding(4)
        Me.AliToolbar1.Name = "AliToolbar1"
        Me.AliToolbar1.Navigator_Visible = True
        Me.AliToolbar1.Size = New System.Drawing.Size(1012, 42)
        Me.AliToolbar1.TabIndex = 14
        Me.AliToolbar1.ToolbarLanguage = BaseComponent.TorlaliaToolbar.ToolbarLan.Farsi
        Me.AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
        '
        'Label54
        '
        Me.Label54.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(880, 60)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(122, 14)
        Me.Label54.TabIndex = 194
        Me.Label54.Text = "حداقل تعداد برای آلارم:"
        '
        'CmbDrugTypeCategoryID
        '
        Me.CmbDrugTypeCategoryID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbDrugTypeCategoryID.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbDrugTypeCategoryID.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbDrugTypeCategoryID.BackColor = System.Drawing.SystemColors.Window
        Me.CmbDrugTypeCategoryID.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbDrugTypeCategoryID.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbDrugTypeCategoryID.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblServicesBind, "DrugTypeCategoryID", True))
        Me.CmbDrugTypeCategoryID.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Persian
        Me.CmbDrugTypeCategoryID.FormattingEnabled = True
        Me.CmbDrugTypeCategoryID.IsReadOnly = False
        Me.CmbDrugTypeCategoryID.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbDrugTypeCategoryID.LimitToList = True
        Me.CmbDrugTypeCategoryID.Location = New System.Drawing.Point(450, 28)
        Me.CmbDrugTypeCategoryID.Margin = New System.Windows.Forms.Padding(4)
        Me.CmbDrugTypeCategoryID.Name = "CmbDrugTypeCategoryID"
        Me.CmbDrugTypeCategoryID.NotSoundOnEnter = True
        Me.CmbDrugTypeCategoryID.Size = New System.Drawing.Size(118, 22)
        Me.CmbDrugTypeCategoryID.TabIndex = 9
        Me.CmbDrugTypeCategoryID.ToolTipText = ""
        '
        'Label45
        '
        Me.Label45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(569, 31)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(60, 14)
        Me.Label45.TabIndex = 192
        Me.Label45.Text = "شکل دارو:"
        '
        'ChkDrugIsHospitaly
        '
        Me.ChkDrugIsHospitaly.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChkDrugIsHospitaly.AutoSize = True
        Me.ChkDrugIsHospitaly.BackColor = System.Drawing.Color.Transparent
        Me.ChkDrugIsHospitaly.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblServicesBind, "DrugIsHospitaly", True))
        Me.ChkDrugIsHospitaly.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ChkDrugIsHospitaly.ForeColor = System.Drawing.Color.Black
        Me.ChkDrugIsHospitaly.Location = New System.Drawing.Point(647, 32)
        Me.ChkDrugIsHospitaly.Margin = New System.Windows.Forms.Padding(4)
        Me.ChkDrugIsHospitaly.Name = "ChkDrugIsHospitaly"
        Me.ChkDrugIsHospitaly.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkDrugIsHospitaly.Size = New System.Drawing.Size(83, 18)
        Me.ChkDrugIsHospitaly.TabIndex = 8
        Me.ChkDrugIsHospitaly.Text = "بیمارستانی"
        Me.ChkDrugIsHospitaly.UseVisualStyleBackColor = False
        '
        'ChkDrugIsTarkibi
        '
        Me.ChkDrugIsTarkibi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkDrugIsTarkibi.AutoSize = True
        Me.ChkDrugIsTarkibi.BackColor = System.Drawing.Color.Transparent
        Me.ChkDrugIsTarkibi.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblServicesBind, "DrugIsTarkibi", True))
        Me.ChkDrugIsTarkibi.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ChkDrugIsTarkibi.ForeColor = System.Drawing.Color.Black
        Me.ChkDrugIsTarkibi.Location = New System.Drawing.Point(933, 33)
        Me.ChkDrugIsTarkibi.Margin = New System.Windows.Forms.Padding(4)
        Me.ChkDrugIsTarkibi.Name = "ChkDrugIsTarkibi"
        Me.ChkDrugIsTarkibi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkDrugIsTarkibi.Size = New System.Drawing.Size(60, 18)
        Me.ChkDrugIsTarkibi.TabIndex = 6
        Me.ChkDrugIsTarkibi.Text = "ترکیبی"
        Me.ChkDrugIsTarkibi.UseVisualStyleBackColor = False
        '
        'txtNacionalCode
        '
        Me.txtNacionalCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNacionalCode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtNacionalCode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.txtNacionalCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblServicesBind, "NacionalCode", True))
        Me.txtNacionalCode.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.txtNacionalCode.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtNacionalCode.Location = New System.Drawing.Point(278, 28)
        Me.txtNacionalCode.Margin = New System.Windows.Forms.Padding(4)
        Me.txtNacionalCode.Name = "txtNacionalCode"
        Me.txtNacionalCode.OnlyNumber = False
        Me.txtNacionalCode.Size = New System.Drawing.Size(89, 22)
        Me.txtNacionalCode.TabIndex = 10
        Me.txtNacionalCode.ToolTipText = ""
        '
        'Label43
        '
        Me.Label43.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(370, 32)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(81, 14)
        Me.Label43.TabIndex = 188
        Me.Label43.Text = "کد بین المللی:"
        '
        'btnOpenSetSrvSecs
        '
        Me.btnOpenSetSrvSecs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOpenSetSrvSecs.BackColor_OnMove = System.Drawing.Color.Empty
        Me.btnOpenSetSrvSecs.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnOpenSetSrvSecs.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.btnOpenSetSrvSecs.Location = New System.Drawing.Point(845, 3)
        Me.btnOpenSetSrvSecs.Name = "btnOpenSetSrvSecs"
        Me.btnOpenSetSrvSecs.Size = New System.Drawing.Size(13, 23)
        Me.btnOpenSetSrvSecs.TabIndex = 20
        Me.btnOpenSetSrvSecs.TabStop = False
        Me.btnOpenSetSrvSecs.Text = "+"
        Me.btnOpenSetSrvSecs.ToolTipText = ""
        Me.btnOpenSetSrvSecs.UseVisualStyleBackColor = True
        '
        'txtSrvPazCode
        '
        Me.txtSrvPazCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSrvPazCode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtSrvPazCode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.txtSrvPazCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblServicesBind, "SrvPazCode", True))
        Me.txtSrvPazCode.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.txtSrvPazCode.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtSrvPazCode.Location = New System.Drawing.Point(493, 4)
        Me.txtSrvPazCode.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSrvPazCode.Name = "txtSrvPazCode"
        Me.txtSrvPazCode.OnlyNumber = False
        Me.txtSrvPazCode.Size = New System.Drawing.Size(75, 22)
        Me.txtSrvPazCode.TabIndex = 2
        Me.txtSrvPazCode.ToolTipText = ""
        '
        'txtBarCode
        '
        Me.txtBarCode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtBarCode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.txtBarCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblServicesBind, "BarCode", True))
        Me.txtBarCode.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.txtBarCode.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtBarCode.Location = New System.Drawing.Point(152, 3)
        Me.txtBarCode.Margin = New System.Windows.Forms.Padding(4)
        Me.txtBarCode.Name = "txtBarCode"
        Me.txtBarCode.OnlyNumber = False
        Me.txtBarCode.Size = New System.Drawing.Size(89, 22)
        Me.txtBarCode.TabIndex = 4
        Me.txtBarCode.ToolTipText = ""
        '
        'CHBDeleteSrv
        '
        Me.CHBDeleteSrv.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CHBDeleteSrv.Appearance = System.Windows.Forms.Appearance.Button
        Me.CHBDeleteSrv.AutoSize = True
        Me.CHBDeleteSrv.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblServicesBind, "Deleted", True))
        Me.CHBDeleteSrv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CHBDeleteSrv.Location = New System.Drawing.Point(622, 3)
        Me.CHBDeleteSrv.Name = "CHBDeleteSrv"
        Me.CHBDeleteSrv.Size = New System.Drawing.Size(78, 23)
        Me.CHBDeleteSrv.TabIndex = 177
        Me.CHBDeleteSrv.TabStop = False
        Me.CHBDeleteSrv.Text = "حذف منطقی"
        Me.CHBDeleteSrv.UseVisualStyleBackColor = True
        '
        'txtShortSrvName
        '
        Me.txtShortSrvName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtShortSrvName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.txtShortSrvName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblServicesBind, "ShortSrvName", True))
        Me.txtShortSrvName.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.txtShortSrvName.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtShortSrvName.Location = New System.Drawing.Point(4, 3)
        Me.txtShortSrvName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtShortSrvName.Name = "txtShortSrvName"
        Me.txtShortSrvName.OnlyNumber = False
        Me.txtShortSrvName.Size = New System.Drawing.Size(84, 22)
        Me.txtShortSrvName.TabIndex = 5
        Me.txtShortSrvName.ToolTipText = ""
        '
        'tbSrvName
        '
        Me.tbSrvName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbSrvName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.tbSrvName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.tbSrvName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblServicesBind, "SrvName", True))
        Me.tbSrvName.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.tbSrvName.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.tbSrvName.Location = New System.Drawing.Point(278, 4)
        Me.tbSrvName.Margin = New System.Windows.Forms.Padding(4)
        Me.tbSrvName.Name = "tbSrvName"
        Me.tbSrvName.OnlyNumber = False
        Me.tbSrvName.Size = New System.Drawing.Size(165, 22)
        Me.tbSrvName.TabIndex = 3
        Me.tbSrvName.ToolTipText = ""
        '
        'cmbSectionId
        '
        Me.cmbSectionId.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSectionId.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbSectionId.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbSectionId.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSectionId.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.cmbSectionId.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.cmbSectionId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblServicesBind, "SectionId", True))
        Me.cmbSectionId.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Persian
        Me.cmbSectionId.FormattingEnabled = True
        Me.cmbSectionId.IsReadOnly = False
        Me.cmbSectionId.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.cmbSectionId.LimitToList = True
        Me.cmbSectionId.Location = New System.Drawing.Point(858, 3)
        Me.cmbSectionId.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbSectionId.Name = "cmbSectionId"
        Me.cmbSectionId.NotSoundOnEnter = True
        Me.cmbSectionId.Size = New System.Drawing.Size(117, 22)
        Me.cmbSectionId.TabIndex = 0
        Me.cmbSectionId.ToolTipText = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(87, 6)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 14)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "نام اختصاری"
        '
        'tbSrvId
        '
        Me.tbSrvId.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbSrvId.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.tbSrvId.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.tbSrvId.ContextMenuStrip = Me.ContextMenuStrip2
        Me.tbSrvId.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblServicesBind, "SrvID", True))
        Me.tbSrvId.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.tbSrvId.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.tbSrvId.Location = New System.Drawing.Point(700, 3)
        Me.tbSrvId.Margin = New System.Windows.Forms.Padding(4)
        Me.tbSrvId.Name = "tbSrvId"
        Me.tbSrvId.OnlyNumber = False
        Me.tbSrvId.Size = New System.Drawing.Size(81, 22)
        Me.tbSrvId.TabIndex = 1
        Me.tbSrvId.ToolTipText = ""
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(780, 6)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 14)
        Me.Label15.TabIndex = 50
        Me.Label15.Text = "کد کالا"
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(569, 7)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(53, 14)
        Me.Label40.TabIndex = 183
        Me.Label40.Text = "کدپذیرش"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(240, 6)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 14)
        Me.Label4.TabIndex = 181
        Me.Label4.Text = "بارکد:"
        '
        'DGVServices
        '
        Me.DGVServices.AllowUserToAddRows = False
        Me.DGVServices.AutoGenerateColumns = False
        Me.DGVServices.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVServices.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVServices.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVServices.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SrvIDDataGridViewTextBoxColumn1, Me.SrvNameDataGridViewTextBoxColumn, Me.SectionId, Me.txtNacionalCodeDgv, Me.CmbDrugUnitShomareshIDDGV, Me.CmbDrugTypeCategoryIDDgv})
        Me.DGVServices.DataSource = Me.TblServicesBind
        Me.DGVServices.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVServices.Location = New System.Drawing.Point(0, 36)
        Me.DGVServices.Margin = New System.Windows.Forms.Padding(4)
        Me.DGVServices.Name = "DGVServices"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVServices.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVServices.RowHeadersWidth = 30
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGVServices.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DGVServices.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.DGVServices.RowTemplate.Height = 35
        Me.DGVServices.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVServices.Size = New System.Drawing.Size(1012, 436)
        Me.DGVServices.TabIndex = 1
        Me.DGVServices.TabStop = False
        '
        'SrvIDDataGridViewTextBoxColumn1
        '
        Me.SrvIDDataGridViewTextBoxColumn1.DataPropertyName = "SrvID"
        Me.SrvIDDataGridViewTextBoxColumn1.FillWeight = 40.0!
        Me.SrvIDDataGridViewTextBoxColumn1.HeaderText = "کد"
        Me.SrvIDDataGridViewTextBoxColumn1.Name = "SrvIDDataGridViewTextBoxColumn1"
        '
        'SrvNameDataGridViewTextBoxColumn
        '
        Me.SrvNameDataGridViewTextBoxColumn.DataPropertyName = "SrvName"
        Me.SrvNameDataGridViewTextBoxColumn.FillWeight = 250.0!
        Me.SrvNameDataGridViewTextBoxColumn.HeaderText = "نام "
        Me.SrvNameDataGridViewTextBoxColumn.Name = "SrvNameDataGridViewTextBoxColumn"
        '
        'SectionId
        '
        Me.SectionId.DataPropertyName = "SectionId"
        Me.SectionId.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.SectionId.FillWeight = 120.0!
        Me.SectionId.HeaderText = "بخش"
        Me.SectionId.Name = "SectionId"
        Me.SectionId.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SectionId.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'txtNacionalCodeDgv
        '
        Me.txtNacionalCodeDgv.DataPropertyName = "NacionalCode"
        Me.txtNacionalCodeDgv.FillWeight = 70.0!
        Me.txtNacionalCodeDgv.HeaderText = "کد بین المللی"
        Me.txtNacionalCodeDgv.Name = "txtNacionalCodeDgv"
        '
        'CmbDrugUnitShomareshIDDGV
        '
        Me.CmbDrugUnitShomareshIDDGV.DataPropertyName = "DrugUnitShomareshID"
        Me.CmbDrugUnitShomareshIDDGV.FillWeight = 70.0!
        Me.CmbDrugUnitShomareshIDDGV.HeaderText = "واحد شمارش"
        Me.CmbDrugUnitShomareshIDDGV.Name = "CmbDrugUnitShomareshIDDGV"
        '
        'CmbDrugTypeCategoryIDDgv
        '
        Me.CmbDrugTypeCategoryIDDgv.DataPropertyName = "DrugTypeCategoryID"
        Me.CmbDrugTypeCategoryIDDgv.FillWeight = 70.0!
        Me.CmbDrugTypeCategoryIDDgv.HeaderText = "شکل دارو"
        Me.CmbDrugTypeCategoryIDDgv.Name = "CmbDrugTypeCategoryIDDgv"
        Me.CmbDrugTypeCategoryIDDgv.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CmbDrugTypeCategoryIDDgv.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.ActiveCaption
        Me.PanelEx2.Controls.Add(Me.BtnFilterForSecId)
        Me.PanelEx2.Controls.Add(Me.CmbSearchSecId)
        Me.PanelEx2.Controls.Add(Me.Label68)
        Me.PanelEx2.Controls.Add(Me.txtSearchSrvId)
        Me.PanelEx2.Controls.Add(Me.Label67)
        Me.PanelEx2.Controls.Add(Me.txtSearchSrvName)
        Me.PanelEx2.Controls.Add(Me.Label58)
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx2.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(1012, 36)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 0
        '
        'BtnFilterForSecId
        '
        Me.BtnFilterForSecId.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnFilterForSecId.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnFilterForSecId.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnFilterForSecId.Location = New System.Drawing.Point(86, 2)
        Me.BtnFilterForSecId.Name = "BtnFilterForSecId"
        Me.BtnFilterForSecId.Size = New System.Drawing.Size(109, 28)
        Me.BtnFilterForSecId.TabIndex = 3
        Me.BtnFilterForSecId.Text = "فیلتر بخش"
        Me.BtnFilterForSecId.ToolTipText = ""
        Me.BtnFilterForSecId.UseVisualStyleBackColor = True
        '
        'CmbSearchSecId
        '
        Me.CmbSearchSecId.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbSearchSecId.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbSearchSecId.BackColor = System.Drawing.SystemColors.Window
        Me.CmbSearchSecId.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbSearchSecId.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbSearchSecId.DataSource = Me.TblSectionBind
        Me.CmbSearchSecId.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.Persian
        Me.CmbSearchSecId.DisplayMember = "SecName"
        Me.CmbSearchSecId.FormattingEnabled = True
        Me.CmbSearchSecId.IsReadOnly = False
        Me.CmbSearchSecId.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbSearchSecId.LimitToList = True
        Me.CmbSearchSecId.Location = New System.Drawing.Point(198, 2)
        Me.CmbSearchSecId.Margin = New System.Windows.Forms.Padding(4)
        Me.CmbSearchSecId.Name = "CmbSearchSecId"
        Me.CmbSearchSecId.NotSoundOnEnter = True
        Me.CmbSearchSecId.Size = New System.Drawing.Size(116, 27)
        Me.CmbSearchSecId.TabIndex = 2
        Me.CmbSearchSecId.ToolTipText = ""
        Me.CmbSearchSecId.ValueMember = "SecId"
        '
        'TblSectionBind
        '
        Me.TblSectionBind.DataMember = "TblSection"
        Me.TblSectionBind.DataSource = Me.DS_Services
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(313, 6)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(34, 14)
        Me.Label68.TabIndex = 187
        Me.Label68.Text = "بخش"
        '
        'txtSearchSrvId
        '
        Me.txtSearchSrvId.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSearchSrvId.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtSearchSrvId.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.txtSearchSrvId.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.txtSearchSrvId.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtSearchSrvId.Location = New System.Drawing.Point(865, 2)
        Me.txtSearchSrvId.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSearchSrvId.Name = "txtSearchSrvId"
        Me.txtSearchSrvId.OnlyNumber = False
        Me.txtSearchSrvId.Size = New System.Drawing.Size(75, 27)
        Me.txtSearchSrvId.TabIndex = 0
        Me.txtSearchSrvId.ToolTipText = ""
        '
        'Label67
        '
        Me.Label67.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(939, 9)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(69, 14)
        Me.Label67.TabIndex = 185
        Me.Label67.Text = "کد سرویس:"
        '
        'txtSearchSrvName
        '
        Me.txtSearchSrvName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSearchSrvName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtSearchSrvName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.txtSearchSrvName.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.txtSearchSrvName.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtSearchSrvName.Location = New System.Drawing.Point(359, 2)
        Me.txtSearchSrvName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSearchSrvName.Name = "txtSearchSrvName"
        Me.txtSearchSrvName.OnlyNumber = False
        Me.txtSearchSrvName.Size = New System.Drawing.Size(395, 27)
        Me.txtSearchSrvName.TabIndex = 1
        Me.txtSearchSrvName.ToolTipText = ""
        '
        'Label58
        '
        Me.Label58.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(761, 8)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(70, 14)
        Me.Label58.TabIndex = 52
        Me.Label58.Text = "نام سرويس:"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenItemCopy, Me.MenItemPaste, Me.ToolStripMenuItem2, Me.MenItemCopyOfTarefe, Me.MenItemPasteTarefe, Me.ToolStripSeparator1, Me.MenItemHelp, Me.ToolStripMenuItem3, Me.MenItemApplyNewTarefe})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(319, 154)
        '
        'MenItemCopy
        '
        Me.MenItemCopy.Name = "MenItemCopy"
        Me.MenItemCopy.Size = New System.Drawing.Size(318, 22)
        Me.MenItemCopy.Text = "کپی کلی تعرفه های سرویس"
        '
        'MenItemPaste
        '
        Me.MenItemPaste.Name = "MenItemPaste"
        Me.MenItemPaste.Size = New System.Drawing.Size(318, 22)
        Me.MenItemPaste.Text = "چسباندن تعرفه های همه بیمه ها"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(315, 6)
        '
        'MenItemCopyOfTarefe
        '
        Me.MenItemCopyOfTarefe.Name = "MenItemCopyOfTarefe"
        Me.MenItemCopyOfTarefe.Size = New System.Drawing.Size(318, 22)
        Me.MenItemCopyOfTarefe.Text = "کپی تعرفه این بیمه (Ctrl+C روی بیمه"
        '
        'MenItemPasteTarefe
        '
        Me.MenItemPasteTarefe.Name = "MenItemPasteTarefe"
        Me.MenItemPasteTarefe.Size = New System.Drawing.Size(318, 22)
        Me.MenItemPasteTarefe.Text = "چسباندن تعرفه برای بیمه انتخابی (Ctrl+V روی بیمه"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(315, 6)
        '
        'MenItemHelp
        '
        Me.MenItemHelp.Name = "MenItemHelp"
        Me.MenItemHelp.Size = New System.Drawing.Size(318, 22)
        Me.MenItemHelp.Text = "راهنمایی"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(315, 6)
        '
        'MenItemApplyNewTarefe
        '
        Me.MenItemApplyNewTarefe.Name = "MenItemApplyNewTarefe"
        Me.MenItemApplyNewTarefe.Size = New System.Drawing.Size(318, 22)
        Me.MenItemApplyNewTarefe.Text = "اعمال تعرفه های جدید در بازه زمانی"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.DGVServices)
        Me.Panel2.Controls.Add(Me.PanelEx2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 136)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1012, 472)
        Me.Panel2.TabIndex = 1
        '
        'PanelSetSrvSecs
        '
        Me.PanelSetSrvSecs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelSetSrvSecs.Controls.Add(Me.DgvSecSrvSecs)
        Me.PanelSetSrvSecs.Controls.Add(Me.Panel8)
        Me.PanelSetSrvSecs.Location = New System.Drawing.Point(646, 3)
        Me.PanelSetSrvSecs.Name = "PanelSetSrvSecs"
        Me.PanelSetSrvSecs.Size = New System.Drawing.Size(199, 162)
        Me.PanelSetSrvSecs.TabIndex = 8
        '
        'DgvSecSrvSecs
        '
        Me.DgvSecSrvSecs.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgvSecSrvSecs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvSecSrvSecs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SrvIdOnSetSrvSecs, Me.SecIdOnSetSrvSecs})
        Me.DgvSecSrvSecs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DgvSecSrvSecs.Location = New System.Drawing.Point(0, 0)
        Me.DgvSecSrvSecs.Name = "DgvSecSrvSecs"
        Me.DgvSecSrvSecs.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.DgvSecSrvSecs.Size = New System.Drawing.Size(199, 118)
        Me.DgvSecSrvSecs.TabIndex = 1
        '
        'SrvIdOnSetSrvSecs
        '
        Me.SrvIdOnSetSrvSecs.DataPropertyName = "SrvId"
        Me.SrvIdOnSetSrvSecs.HeaderText = "Column1"
        Me.SrvIdOnSetSrvSecs.Name = "SrvIdOnSetSrvSecs"
        Me.SrvIdOnSetSrvSecs.Visible = False
        '
        'SecIdOnSetSrvSecs
        '
        Me.SecIdOnSetSrvSecs.DataPropertyName = "SecID"
        Me.SecIdOnSetSrvSecs.HeaderText = "بخش"
        Me.SecIdOnSetSrvSecs.Name = "SecIdOnSetSrvSecs"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.BtnCancelSetSrvSecs)
        Me.Panel8.Controls.Add(Me.BtnSaveSetSrvSec)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel8.Location = New System.Drawing.Point(0, 118)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(199, 44)
        Me.Panel8.TabIndex = 0
        '
        'BtnCancelSetSrvSecs
        '
        Me.BtnCancelSetSrvSecs.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnCancelSetSrvSecs.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnCancelSetSrvSecs.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnCancelSetSrvSecs.Location = New System.Drawing.Point(7, 8)
        Me.BtnCancelSetSrvSecs.Name = "BtnCancelSetSrvSecs"
        Me.BtnCancelSetSrvSecs.Size = New System.Drawing.Size(87, 31)
        Me.BtnCancelSetSrvSecs.TabIndex = 0
        Me.BtnCancelSetSrvSecs.Text = "انصراف"
        Me.BtnCancelSetSrvSecs.ToolTipText = ""
        Me.BtnCancelSetSrvSecs.UseVisualStyleBackColor = True
        '
        'BtnSaveSetSrvSec
        '
        Me.BtnSaveSetSrvSec.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnSaveSetSrvSec.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnSaveSetSrvSec.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnSaveSetSrvSec.Location = New System.Drawing.Point(105, 9)
        Me.BtnSaveSetSrvSec.Name = "BtnSaveSetSrvSec"
        Me.BtnSaveSetSrvSec.Size = New System.Drawing.Size(86, 30)
        Me.BtnSaveSetSrvSec.TabIndex = 0
        Me.BtnSaveSetSrvSec.Text = "ثبت"
        Me.BtnSaveSetSrvSec.ToolTipText = ""
        Me.BtnSaveSetSrvSec.UseVisualStyleBackColor = True
        '
        'DS_BasicInfo1
        '
        Me.DS_BasicInfo1.DataSetName = "DS_BasicInfo"
        Me.DS_BasicInfo1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblServicesTA
        '
        Me.TblServicesTA.ClearBeforeFill = True
        '
        'TblSectionTA
        '
        Me.TblSectionTA.ClearBeforeFill = True
        '
        'FrmSrvDrugs
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1012, 608)
        Me.Controls.Add(Me.PanelSetSrvSecs)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PanelEx1)
        Me.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.MinimizeBox = False
        Me.Name = "FrmSrvDrugs"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "سرویس ها وتعرفه آنها"
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.TblServicesBind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Services, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx1.PerformLayout()
        CType(Me.DGVServices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx2.PerformLayout()
        CType(Me.TblSectionBind, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.PanelSetSrvSecs.ResumeLayout(False)
        CType(Me.DgvSecSrvSecs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        CType(Me.DS_BasicInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DS_Services As DS_Services
    Friend WithEvents TblServicesBind As System.Windows.Forms.BindingSource
    Friend WithEvents TblServicesTA As DS_ServicesTableAdapters.TblServicesTableAdapter
    Friend WithEvents tbSrvId As BaseComponent.TorlaliaTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbSectionId As BaseComponent.TorlaliaCombo
    Friend WithEvents ChkMojoodi As System.Windows.Forms.CheckBox
    Friend WithEvents tbSrvName As BaseComponent.TorlaliaTextBox
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TblSectionBind As System.Windows.Forms.BindingSource
    Friend WithEvents TblSectionTA As DS_ServicesTableAdapters.TblSectionTableAdapter
    Friend WithEvents DS_BasicInfo1 As DS_BasicInfo
    Friend WithEvents AliToolbar1 As BaseComponent.TorlaliaToolbar
    Friend WithEvents DGVServices As System.Windows.Forms.DataGridView
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenItemCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenItemPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenItemHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenItemApplyNewTarefe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHBDeleteSrv As System.Windows.Forms.CheckBox
    Friend WithEvents MenItemCopyOfTarefe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenItemPasteTarefe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtBarCode As BaseComponent.TorlaliaTextBox
    Friend WithEvents txtShortSrvName As BaseComponent.TorlaliaTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSrvPazCode As BaseComponent.TorlaliaTextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents txtSearchSrvName As BaseComponent.TorlaliaTextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenItChangeSrvID As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelSetSrvSecs As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents BtnCancelSetSrvSecs As BaseComponent.TorlaliaButton
    Friend WithEvents BtnSaveSetSrvSec As BaseComponent.TorlaliaButton
    Friend WithEvents btnOpenSetSrvSecs As BaseComponent.TorlaliaButton
    Friend WithEvents DgvSecSrvSecs As System.Windows.Forms.DataGridView
    Friend WithEvents SrvIdOnSetSrvSecs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecIdOnSetSrvSecs As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents txtSearchSrvId As BaseComponent.TorlaliaTextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents CmbSearchSecId As BaseComponent.TorlaliaCombo
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents BtnFilterForSecId As BaseComponent.TorlaliaButton
    Friend WithEvents txtNacionalCode As BaseComponent.TorlaliaTextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtPercentAddForSale As BaseComponent.TorlaliaTextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents txtAlarmTedad As BaseComponent.TorlaliaTextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents CmbDrugTypeCategoryID As BaseComponent.TorlaliaCombo
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents ChkDrugIsHospitaly As System.Windows.Forms.CheckBox
    Friend WithEvents ChkDrugIsTarkibi As System.Windows.Forms.CheckBox
    Friend WithEvents SrvIDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SrvNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SectionId As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents txtNacionalCodeDgv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CmbDrugUnitShomareshIDDGV As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents CmbDrugTypeCategoryIDDgv As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmbDrugUnitShomareshID As BaseComponent.TorlaliaCombo
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents txtTedadDarkhasti As BaseComponent.TorlaliaTextBox

End Class
