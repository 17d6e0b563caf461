<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReport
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.BtnRptGardeshKala = New BaseComponent.TorlaliaButton
        Me.BtnRptMovjoodiAllAnbar = New BaseComponent.TorlaliaButton
        Me.BtnKardexInOne = New BaseComponent.TorlaliaButton
        Me.BtnSoodAnbar = New BaseComponent.TorlaliaButton
        Me.btnAmalkardOnOneView = New BaseComponent.TorlaliaButton
        Me.BtnRptMovjoodiAnbar = New BaseComponent.TorlaliaButton
        Me.BtnRptGardeshAnbar = New BaseComponent.TorlaliaButton
        Me.BtnRptAsnadVorood = New BaseComponent.TorlaliaButton
        Me.BtnRptAsnadKhorooj = New BaseComponent.TorlaliaButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.CmbUser = New BaseComponent.TorlaliaCombo
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.CmbAnbar = New BaseComponent.TorlaliaCombo
        Me.CmbKala = New BaseComponent.TorlaliaCombo
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDateSabtEnd = New BaseComponent.TorlaliaCalendar
        Me.txtFactorDateEnd = New BaseComponent.TorlaliaCalendar
        Me.txtDateSabtSt = New BaseComponent.TorlaliaCalendar
        Me.txtFactorDateSt = New BaseComponent.TorlaliaCalendar
        Me.Label1 = New System.Windows.Forms.Label
        Me.CmbCustomer = New BaseComponent.TorlaliaCombo
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.CrvAnbar = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.BtnRptMojoodiAlarm = New BaseComponent.TorlaliaButton
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.BtnRptMojoodiAlarm)
        Me.Panel1.Controls.Add(Me.BtnRptGardeshKala)
        Me.Panel1.Controls.Add(Me.BtnRptMovjoodiAllAnbar)
        Me.Panel1.Controls.Add(Me.BtnKardexInOne)
        Me.Panel1.Controls.Add(Me.BtnSoodAnbar)
        Me.Panel1.Controls.Add(Me.btnAmalkardOnOneView)
        Me.Panel1.Controls.Add(Me.BtnRptMovjoodiAnbar)
        Me.Panel1.Controls.Add(Me.BtnRptGardeshAnbar)
        Me.Panel1.Controls.Add(Me.BtnRptAsnadVorood)
        Me.Panel1.Controls.Add(Me.BtnRptAsnadKhorooj)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.CmbUser)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.CmbAnbar)
        Me.Panel1.Controls.Add(Me.CmbKala)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtDateSabtEnd)
        Me.Panel1.Controls.Add(Me.txtFactorDateEnd)
        Me.Panel1.Controls.Add(Me.txtDateSabtSt)
        Me.Panel1.Controls.Add(Me.txtFactorDateSt)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.CmbCustomer)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Panel1.Location = New System.Drawing.Point(687, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(205, 616)
        Me.Panel1.TabIndex = 0
        '
        'BtnRptGardeshKala
        '
        Me.BtnRptGardeshKala.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnRptGardeshKala.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnRptGardeshKala.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BtnRptGardeshKala.Font_OnMove = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnRptGardeshKala.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnRptGardeshKala.Location = New System.Drawing.Point(0, 286)
        Me.BtnRptGardeshKala.Name = "BtnRptGardeshKala"
        Me.BtnRptGardeshKala.Size = New System.Drawing.Size(205, 34)
        Me.BtnRptGardeshKala.TabIndex = 17
        Me.BtnRptGardeshKala.Text = "گزارش گردش کالا"
        Me.BtnRptGardeshKala.ToolTipText = ""
        '
        'BtnRptMovjoodiAllAnbar
        '
        Me.BtnRptMovjoodiAllAnbar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnRptMovjoodiAllAnbar.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnRptMovjoodiAllAnbar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BtnRptMovjoodiAllAnbar.Font_OnMove = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnRptMovjoodiAllAnbar.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnRptMovjoodiAllAnbar.Location = New System.Drawing.Point(0, 320)
        Me.BtnRptMovjoodiAllAnbar.Name = "BtnRptMovjoodiAllAnbar"
        Me.BtnRptMovjoodiAllAnbar.Size = New System.Drawing.Size(205, 37)
        Me.BtnRptMovjoodiAllAnbar.TabIndex = 16
        Me.BtnRptMovjoodiAllAnbar.Text = "گزارش موجودی کلی انبارها"
        Me.BtnRptMovjoodiAllAnbar.ToolTipText = ""
        '
        'BtnKardexInOne
        '
        Me.BtnKardexInOne.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnKardexInOne.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnKardexInOne.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BtnKardexInOne.Font_OnMove = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnKardexInOne.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnKardexInOne.Location = New System.Drawing.Point(0, 357)
        Me.BtnKardexInOne.Name = "BtnKardexInOne"
        Me.BtnKardexInOne.Size = New System.Drawing.Size(205, 37)
        Me.BtnKardexInOne.TabIndex = 15
        Me.BtnKardexInOne.Text = "گردش و موجودی کالا"
        Me.BtnKardexInOne.ToolTipText = ""
        '
        'BtnSoodAnbar
        '
        Me.BtnSoodAnbar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnSoodAnbar.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnSoodAnbar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BtnSoodAnbar.Font_OnMove = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnSoodAnbar.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnSoodAnbar.Location = New System.Drawing.Point(0, 394)
        Me.BtnSoodAnbar.Name = "BtnSoodAnbar"
        Me.BtnSoodAnbar.Size = New System.Drawing.Size(205, 37)
        Me.BtnSoodAnbar.TabIndex = 14
        Me.BtnSoodAnbar.Text = "سود گردش انبار"
        Me.BtnSoodAnbar.ToolTipText = ""
        '
        'btnAmalkardOnOneView
        '
        Me.btnAmalkardOnOneView.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnAmalkardOnOneView.BackColor_OnMove = System.Drawing.Color.Empty
        Me.btnAmalkardOnOneView.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnAmalkardOnOneView.Font_OnMove = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnAmalkardOnOneView.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.btnAmalkardOnOneView.Location = New System.Drawing.Point(0, 431)
        Me.btnAmalkardOnOneView.Name = "btnAmalkardOnOneView"
        Me.btnAmalkardOnOneView.Size = New System.Drawing.Size(205, 43)
        Me.btnAmalkardOnOneView.TabIndex = 13
        Me.btnAmalkardOnOneView.Text = "گزارش حساب مشتریان در یک نگاه"
        Me.btnAmalkardOnOneView.ToolTipText = ""
        Me.btnAmalkardOnOneView.Visible = False
        '
        'BtnRptMovjoodiAnbar
        '
        Me.BtnRptMovjoodiAnbar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnRptMovjoodiAnbar.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnRptMovjoodiAnbar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BtnRptMovjoodiAnbar.Font_OnMove = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnRptMovjoodiAnbar.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnRptMovjoodiAnbar.Location = New System.Drawing.Point(0, 474)
        Me.BtnRptMovjoodiAnbar.Name = "BtnRptMovjoodiAnbar"
        Me.BtnRptMovjoodiAnbar.Size = New System.Drawing.Size(205, 37)
        Me.BtnRptMovjoodiAnbar.TabIndex = 12
        Me.BtnRptMovjoodiAnbar.Text = "گزارش موجودی انبار"
        Me.BtnRptMovjoodiAnbar.ToolTipText = ""
        '
        'BtnRptGardeshAnbar
        '
        Me.BtnRptGardeshAnbar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnRptGardeshAnbar.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnRptGardeshAnbar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BtnRptGardeshAnbar.Font_OnMove = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnRptGardeshAnbar.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnRptGardeshAnbar.Location = New System.Drawing.Point(0, 511)
        Me.BtnRptGardeshAnbar.Name = "BtnRptGardeshAnbar"
        Me.BtnRptGardeshAnbar.Size = New System.Drawing.Size(205, 31)
        Me.BtnRptGardeshAnbar.TabIndex = 11
        Me.BtnRptGardeshAnbar.Text = "گزارش گردش انبار"
        Me.BtnRptGardeshAnbar.ToolTipText = ""
        Me.BtnRptGardeshAnbar.Visible = False
        '
        'BtnRptAsnadVorood
        '
        Me.BtnRptAsnadVorood.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnRptAsnadVorood.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnRptAsnadVorood.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BtnRptAsnadVorood.Font_OnMove = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnRptAsnadVorood.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnRptAsnadVorood.Location = New System.Drawing.Point(0, 542)
        Me.BtnRptAsnadVorood.Name = "BtnRptAsnadVorood"
        Me.BtnRptAsnadVorood.Size = New System.Drawing.Size(205, 37)
        Me.BtnRptAsnadVorood.TabIndex = 10
        Me.BtnRptAsnadVorood.Text = "گزارش اسناد ورود کالا"
        Me.BtnRptAsnadVorood.ToolTipText = ""
        '
        'BtnRptAsnadKhorooj
        '
        Me.BtnRptAsnadKhorooj.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnRptAsnadKhorooj.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnRptAsnadKhorooj.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BtnRptAsnadKhorooj.Font_OnMove = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnRptAsnadKhorooj.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnRptAsnadKhorooj.Location = New System.Drawing.Point(0, 579)
        Me.BtnRptAsnadKhorooj.Name = "BtnRptAsnadKhorooj"
        Me.BtnRptAsnadKhorooj.Size = New System.Drawing.Size(205, 37)
        Me.BtnRptAsnadKhorooj.TabIndex = 9
        Me.BtnRptAsnadKhorooj.Text = "گزارش اسناد خروج کالا"
        Me.BtnRptAsnadKhorooj.ToolTipText = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(125, 203)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 16)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "کاربر:"
        '
        'CmbUser
        '
        Me.CmbUser.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbUser.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbUser.BackColor = System.Drawing.SystemColors.Window
        Me.CmbUser.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbUser.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbUser.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.English
        Me.CmbUser.FormattingEnabled = True
        Me.CmbUser.IsReadOnly = False
        Me.CmbUser.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbUser.LimitToList = True
        Me.CmbUser.Location = New System.Drawing.Point(3, 200)
        Me.CmbUser.Name = "CmbUser"
        Me.CmbUser.NotSoundOnEnter = True
        Me.CmbUser.Size = New System.Drawing.Size(121, 24)
        Me.CmbUser.TabIndex = 7
        Me.CmbUser.ToolTipText = ""
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(125, 109)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 16)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "انبار:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(124, 173)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 16)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "کالا:"
        '
        'CmbAnbar
        '
        Me.CmbAnbar.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbAnbar.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbAnbar.BackColor = System.Drawing.SystemColors.Window
        Me.CmbAnbar.BackColorNotReadOnly = System.Drawing.SystemColors.Window
        Me.CmbAnbar.BackColorReadOnly = System.Drawing.Color.Gainsboro
        Me.CmbAnbar.DefaultLanguage = BaseComponent.TorlaliaCombo.DefaultLan.English
        Me.CmbAnbar.FormattingEnabled = True
        Me.CmbAnbar.IsReadOnly = False
        Me.CmbAnbar.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.CmbAnbar.LimitToList = True
        Me.CmbAnbar.Location = New System.Drawing.Point(3, 106)
        Me.CmbAnbar.Name = "CmbAnbar"
        Me.CmbAnbar.NotSoundOnEnter = True
        Me.CmbAnbar.Size = New System.Drawing.Size(121, 24)
        Me.CmbAnbar.TabIndex = 4
        Me.CmbAnbar.ToolTipText = ""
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
        Me.CmbKala.Location = New System.Drawing.Point(3, 170)
        Me.CmbKala.Name = "CmbKala"
        Me.CmbKala.NotSoundOnEnter = True
        Me.CmbKala.Size = New System.Drawing.Size(121, 24)
        Me.CmbKala.TabIndex = 6
        Me.CmbKala.ToolTipText = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 16)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "تا تاریخ"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "تا تاریخ"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(119, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 16)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "تاریخ ثبت از"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(112, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "تاریخ فاکتور از"
        '
        'txtDateSabtEnd
        '
        Me.txtDateSabtEnd.DefaultLanguage = BaseComponent.TorlaliaCalendar.DefaultLan.English
        Me.txtDateSabtEnd.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtDateSabtEnd.Location = New System.Drawing.Point(3, 73)
        Me.txtDateSabtEnd.Name = "txtDateSabtEnd"
        Me.txtDateSabtEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDateSabtEnd.Size = New System.Drawing.Size(83, 23)
        Me.txtDateSabtEnd.TabIndex = 3
        Me.txtDateSabtEnd.ToolTipText = ""
        '
        'txtFactorDateEnd
        '
        Me.txtFactorDateEnd.DefaultLanguage = BaseComponent.TorlaliaCalendar.DefaultLan.English
        Me.txtFactorDateEnd.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtFactorDateEnd.Location = New System.Drawing.Point(3, 33)
        Me.txtFactorDateEnd.Name = "txtFactorDateEnd"
        Me.txtFactorDateEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFactorDateEnd.Size = New System.Drawing.Size(83, 23)
        Me.txtFactorDateEnd.TabIndex = 1
        Me.txtFactorDateEnd.ToolTipText = ""
        '
        'txtDateSabtSt
        '
        Me.txtDateSabtSt.DefaultLanguage = BaseComponent.TorlaliaCalendar.DefaultLan.English
        Me.txtDateSabtSt.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtDateSabtSt.Location = New System.Drawing.Point(112, 73)
        Me.txtDateSabtSt.Name = "txtDateSabtSt"
        Me.txtDateSabtSt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDateSabtSt.Size = New System.Drawing.Size(82, 23)
        Me.txtDateSabtSt.TabIndex = 2
        Me.txtDateSabtSt.ToolTipText = ""
        '
        'txtFactorDateSt
        '
        Me.txtFactorDateSt.DefaultLanguage = BaseComponent.TorlaliaCalendar.DefaultLan.English
        Me.txtFactorDateSt.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtFactorDateSt.Location = New System.Drawing.Point(112, 33)
        Me.txtFactorDateSt.Name = "txtFactorDateSt"
        Me.txtFactorDateSt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFactorDateSt.Size = New System.Drawing.Size(82, 23)
        Me.txtFactorDateSt.TabIndex = 0
        Me.txtFactorDateSt.ToolTipText = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label1.Location = New System.Drawing.Point(125, 139)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "طرف حساب:"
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
        Me.CmbCustomer.Location = New System.Drawing.Point(3, 134)
        Me.CmbCustomer.Name = "CmbCustomer"
        Me.CmbCustomer.NotSoundOnEnter = True
        Me.CmbCustomer.Size = New System.Drawing.Size(121, 24)
        Me.CmbCustomer.TabIndex = 5
        Me.CmbCustomer.ToolTipText = ""
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.CrvAnbar)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(687, 616)
        Me.Panel2.TabIndex = 1
        '
        'CrvAnbar
        '
        Me.CrvAnbar.ActiveViewIndex = -1
        Me.CrvAnbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrvAnbar.DisplayGroupTree = False
        Me.CrvAnbar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrvAnbar.Location = New System.Drawing.Point(0, 0)
        Me.CrvAnbar.Name = "CrvAnbar"
        Me.CrvAnbar.SelectionFormula = ""
        Me.CrvAnbar.Size = New System.Drawing.Size(687, 616)
        Me.CrvAnbar.TabIndex = 0
        Me.CrvAnbar.ViewTimeSelectionFormula = ""
        '
        'BtnRptMojoodiAlarm
        '
        Me.BtnRptMojoodiAlarm.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnRptMojoodiAlarm.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnRptMojoodiAlarm.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BtnRptMojoodiAlarm.Font_OnMove = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnRptMojoodiAlarm.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnRptMojoodiAlarm.Location = New System.Drawing.Point(0, 252)
        Me.BtnRptMojoodiAlarm.Name = "BtnRptMojoodiAlarm"
        Me.BtnRptMojoodiAlarm.Size = New System.Drawing.Size(205, 34)
        Me.BtnRptMojoodiAlarm.TabIndex = 18
        Me.BtnRptMojoodiAlarm.Text = "کنترل سطح موجودی انبار"
        Me.BtnRptMojoodiAlarm.ToolTipText = ""
        '
        'FrmReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 616)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmReport"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گزارشات انبار"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CrvAnbar As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents CmbCustomer As BaseComponent.TorlaliaCombo
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CmbUser As BaseComponent.TorlaliaCombo
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CmbKala As BaseComponent.TorlaliaCombo
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtFactorDateEnd As BaseComponent.TorlaliaCalendar
    Friend WithEvents txtFactorDateSt As BaseComponent.TorlaliaCalendar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtDateSabtEnd As BaseComponent.TorlaliaCalendar
    Friend WithEvents txtDateSabtSt As BaseComponent.TorlaliaCalendar
    Friend WithEvents BtnRptMovjoodiAnbar As BaseComponent.TorlaliaButton
    Friend WithEvents BtnRptGardeshAnbar As BaseComponent.TorlaliaButton
    Friend WithEvents BtnRptAsnadVorood As BaseComponent.TorlaliaButton
    Friend WithEvents BtnRptAsnadKhorooj As BaseComponent.TorlaliaButton
    Friend WithEvents btnAmalkardOnOneView As BaseComponent.TorlaliaButton
    Friend WithEvents BtnSoodAnbar As BaseComponent.TorlaliaButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CmbAnbar As BaseComponent.TorlaliaCombo
    Friend WithEvents BtnKardexInOne As BaseComponent.TorlaliaButton
    Friend WithEvents BtnRptMovjoodiAllAnbar As BaseComponent.TorlaliaButton
    Friend WithEvents BtnRptGardeshKala As BaseComponent.TorlaliaButton
    Friend WithEvents BtnRptMojoodiAlarm As BaseComponent.TorlaliaButton
End Class
