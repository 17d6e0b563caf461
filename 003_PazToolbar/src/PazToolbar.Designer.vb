<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PazToolbar
  Inherits System.Windows.Forms.UserControl

  'UserControl overrides dispose to clean up the component list.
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PazToolbar))
    Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
    Me.BtnTaeedieh = New DevComponents.DotNetBar.ButtonX()
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.BtnChek = New DevComponents.DotNetBar.ButtonX()
    Me.BtnPatiantReport = New DevComponents.DotNetBar.ButtonX()
    Me.BtnSearch = New DevComponents.DotNetBar.ButtonX()
    Me.BtnLabErjae = New DevComponents.DotNetBar.ButtonX()
    Me.ShiftF3 = New System.Windows.Forms.Label()
    Me.BtnPOS = New DevComponents.DotNetBar.ButtonX()
    Me.ShiftF4 = New System.Windows.Forms.Label()
    Me.RadifNavigator = New DevComponents.DotNetBar.PanelEx()
    Me.BtnRadifNext = New DevComponents.DotNetBar.ButtonX()
    Me.LbRadif = New System.Windows.Forms.Label()
    Me.LbROF = New System.Windows.Forms.Label()
    Me.BtnRadefPer = New DevComponents.DotNetBar.ButtonX()
    Me.NRadifCnt = New System.Windows.Forms.Label()
    Me.TxtRadifNo = New System.Windows.Forms.TextBox()
    Me.btnPrint = New DevComponents.DotNetBar.ButtonX()
    Me.btnDelPaz = New DevComponents.DotNetBar.ButtonX()
    Me.btnCancel = New DevComponents.DotNetBar.ButtonX()
    Me.btnEdit = New DevComponents.DotNetBar.ButtonX()
    Me.btnOk = New DevComponents.DotNetBar.ButtonX()
    Me.btnNewPaz = New DevComponents.DotNetBar.ButtonX()
    Me.F6 = New System.Windows.Forms.Label()
    Me.F7 = New System.Windows.Forms.Label()
    Me.F5 = New System.Windows.Forms.Label()
    Me.F8 = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Navigator = New DevComponents.DotNetBar.PanelEx()
    Me.Nnext = New DevComponents.DotNetBar.ButtonX()
    Me.LbOF = New System.Windows.Forms.Label()
    Me.NRecCnt = New System.Windows.Forms.Label()
    Me.TxtNrecPos = New System.Windows.Forms.TextBox()
    Me.Nlast = New DevComponents.DotNetBar.ButtonX()
    Me.Nprev = New DevComponents.DotNetBar.ButtonX()
    Me.Nfirst = New DevComponents.DotNetBar.ButtonX()
    Me.BtnLabResults = New DevComponents.DotNetBar.ButtonX()
    Me.BtnDelRadif = New DevComponents.DotNetBar.ButtonX()
    Me.BtnFranshiz = New DevComponents.DotNetBar.ButtonX()
    Me.BtnNewRadif = New DevComponents.DotNetBar.ButtonX()
    Me.BtnBargasht = New DevComponents.DotNetBar.ButtonX()
    Me.BtnFree = New DevComponents.DotNetBar.ButtonX()
    Me.F10 = New System.Windows.Forms.Label()
    Me.F11 = New System.Windows.Forms.Label()
    Me.F9 = New System.Windows.Forms.Label()
    Me.CtrlF12 = New System.Windows.Forms.Label()
    Me.F4 = New System.Windows.Forms.Label()
    Me.F3 = New System.Windows.Forms.Label()
    Me.ShiftF6 = New System.Windows.Forms.Label()
    Me.F12 = New System.Windows.Forms.Label()
    Me.ShiftF7 = New System.Windows.Forms.Label()
    Me.PanelEx1.SuspendLayout()
    Me.RadifNavigator.SuspendLayout()
    Me.Navigator.SuspendLayout()
    Me.SuspendLayout()
    '
    'PanelEx1
    '
    Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
    Me.PanelEx1.Controls.Add(Me.BtnTaeedieh)
    Me.PanelEx1.Controls.Add(Me.Panel1)
    Me.PanelEx1.Controls.Add(Me.BtnChek)
    Me.PanelEx1.Controls.Add(Me.BtnPatiantReport)
    Me.PanelEx1.Controls.Add(Me.BtnSearch)
    Me.PanelEx1.Controls.Add(Me.BtnLabErjae)
    Me.PanelEx1.Controls.Add(Me.ShiftF3)
    Me.PanelEx1.Controls.Add(Me.BtnPOS)
    Me.PanelEx1.Controls.Add(Me.ShiftF4)
    Me.PanelEx1.Controls.Add(Me.RadifNavigator)
    Me.PanelEx1.Controls.Add(Me.btnPrint)
    Me.PanelEx1.Controls.Add(Me.btnDelPaz)
    Me.PanelEx1.Controls.Add(Me.btnCancel)
    Me.PanelEx1.Controls.Add(Me.btnEdit)
    Me.PanelEx1.Controls.Add(Me.btnOk)
    Me.PanelEx1.Controls.Add(Me.btnNewPaz)
    Me.PanelEx1.Controls.Add(Me.F6)
    Me.PanelEx1.Controls.Add(Me.F7)
    Me.PanelEx1.Controls.Add(Me.F5)
    Me.PanelEx1.Controls.Add(Me.F8)
    Me.PanelEx1.Controls.Add(Me.Label4)
    Me.PanelEx1.Controls.Add(Me.Label3)
    Me.PanelEx1.Controls.Add(Me.Navigator)
    Me.PanelEx1.Controls.Add(Me.BtnLabResults)
    Me.PanelEx1.Controls.Add(Me.BtnDelRadif)
    Me.PanelEx1.Controls.Add(Me.BtnFranshiz)
    Me.PanelEx1.Controls.Add(Me.BtnNewRadif)
    Me.PanelEx1.Controls.Add(Me.BtnBargasht)
    Me.PanelEx1.Controls.Add(Me.BtnFree)
    Me.PanelEx1.Controls.Add(Me.F10)
    Me.PanelEx1.Controls.Add(Me.F11)
    Me.PanelEx1.Controls.Add(Me.F9)
    Me.PanelEx1.Controls.Add(Me.CtrlF12)
    Me.PanelEx1.Controls.Add(Me.F4)
    Me.PanelEx1.Controls.Add(Me.F3)
    Me.PanelEx1.Controls.Add(Me.ShiftF6)
    Me.PanelEx1.Controls.Add(Me.F12)
    Me.PanelEx1.Controls.Add(Me.ShiftF7)
    Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
    Me.PanelEx1.Name = "PanelEx1"
    Me.PanelEx1.Size = New System.Drawing.Size(1024, 80)
    Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
    Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
    Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.PanelEx1.Style.GradientAngle = 90
    Me.PanelEx1.TabIndex = 0
    '
    'BtnTaeedieh
    '
    Me.BtnTaeedieh.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnTaeedieh.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.BtnTaeedieh.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.BtnTaeedieh.Location = New System.Drawing.Point(515, 14)
    Me.BtnTaeedieh.Name = "BtnTaeedieh"
    Me.BtnTaeedieh.Size = New System.Drawing.Size(65, 23)
    Me.BtnTaeedieh.TabIndex = 49
    Me.BtnTaeedieh.Text = "Taeedieh"
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.DimGray
    Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel1.Location = New System.Drawing.Point(367, 0)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(2, 79)
    Me.Panel1.TabIndex = 48
    '
    'BtnChek
    '
    Me.BtnChek.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnChek.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.BtnChek.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.BtnChek.Location = New System.Drawing.Point(515, 51)
    Me.BtnChek.Name = "BtnChek"
    Me.BtnChek.Size = New System.Drawing.Size(65, 23)
    Me.BtnChek.TabIndex = 45
    Me.BtnChek.Text = "Check"
    '
    'BtnPatiantReport
    '
    Me.BtnPatiantReport.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnPatiantReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.BtnPatiantReport.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.BtnPatiantReport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.BtnPatiantReport.Location = New System.Drawing.Point(849, 14)
    Me.BtnPatiantReport.Name = "BtnPatiantReport"
    Me.BtnPatiantReport.Size = New System.Drawing.Size(72, 61)
    Me.BtnPatiantReport.TabIndex = 44
    Me.BtnPatiantReport.Text = "Patiant Report"
    '
    'BtnSearch
    '
    Me.BtnSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.BtnSearch.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.BtnSearch.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.BtnSearch.Image = CType(resources.GetObject("BtnSearch.Image"), System.Drawing.Image)
    Me.BtnSearch.Location = New System.Drawing.Point(927, 14)
    Me.BtnSearch.Name = "BtnSearch"
    Me.BtnSearch.Size = New System.Drawing.Size(94, 61)
    Me.BtnSearch.TabIndex = 43
    Me.BtnSearch.Text = "Search"
    '
    'BtnLabErjae
    '
    Me.BtnLabErjae.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnLabErjae.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.BtnLabErjae.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.BtnLabErjae.Location = New System.Drawing.Point(373, 51)
    Me.BtnLabErjae.Name = "BtnLabErjae"
    Me.BtnLabErjae.Size = New System.Drawing.Size(65, 23)
    Me.BtnLabErjae.TabIndex = 41
    Me.BtnLabErjae.Text = "LabErjae"
    '
    'ShiftF3
    '
    Me.ShiftF3.AutoSize = True
    Me.ShiftF3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.ShiftF3.Location = New System.Drawing.Point(383, 39)
    Me.ShiftF3.Name = "ShiftF3"
    Me.ShiftF3.Size = New System.Drawing.Size(42, 11)
    Me.ShiftF3.TabIndex = 42
    Me.ShiftF3.Text = "Shift+F3"
    '
    'BtnPOS
    '
    Me.BtnPOS.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnPOS.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.BtnPOS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.BtnPOS.Location = New System.Drawing.Point(444, 51)
    Me.BtnPOS.Name = "BtnPOS"
    Me.BtnPOS.Size = New System.Drawing.Size(65, 23)
    Me.BtnPOS.TabIndex = 39
    Me.BtnPOS.Text = "POS"
    '
    'ShiftF4
    '
    Me.ShiftF4.AutoSize = True
    Me.ShiftF4.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.ShiftF4.Location = New System.Drawing.Point(455, 39)
    Me.ShiftF4.Name = "ShiftF4"
    Me.ShiftF4.Size = New System.Drawing.Size(42, 11)
    Me.ShiftF4.TabIndex = 40
    Me.ShiftF4.Text = "Shift+F4"
    '
    'RadifNavigator
    '
    Me.RadifNavigator.CanvasColor = System.Drawing.SystemColors.Control
    Me.RadifNavigator.Controls.Add(Me.BtnRadifNext)
    Me.RadifNavigator.Controls.Add(Me.LbRadif)
    Me.RadifNavigator.Controls.Add(Me.LbROF)
    Me.RadifNavigator.Controls.Add(Me.BtnRadefPer)
    Me.RadifNavigator.Controls.Add(Me.NRadifCnt)
    Me.RadifNavigator.Controls.Add(Me.TxtRadifNo)
    Me.RadifNavigator.Location = New System.Drawing.Point(639, 21)
    Me.RadifNavigator.Name = "RadifNavigator"
    Me.RadifNavigator.Size = New System.Drawing.Size(154, 26)
    Me.RadifNavigator.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.RadifNavigator.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
    Me.RadifNavigator.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
    Me.RadifNavigator.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.RadifNavigator.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.RadifNavigator.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.RadifNavigator.Style.GradientAngle = 90
    Me.RadifNavigator.TabIndex = 13
    '
    'BtnRadifNext
    '
    Me.BtnRadifNext.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnRadifNext.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.BtnRadifNext.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.BtnRadifNext.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.BtnRadifNext.Image = My.Resources.Resources.Back
    Me.BtnRadifNext.Location = New System.Drawing.Point(49, 1)
    Me.BtnRadifNext.Name = "BtnRadifNext"
    Me.BtnRadifNext.Size = New System.Drawing.Size(17, 25)
    Me.BtnRadifNext.TabIndex = 2
    '
    'LbRadif
    '
    Me.LbRadif.AutoSize = True
    Me.LbRadif.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.LbRadif.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.LbRadif.Location = New System.Drawing.Point(114, 6)
    Me.LbRadif.Name = "LbRadif"
    Me.LbRadif.Size = New System.Drawing.Size(31, 14)
    Me.LbRadif.TabIndex = 25
    Me.LbRadif.Text = "ردیف"
    '
    'LbROF
    '
    Me.LbROF.AutoSize = True
    Me.LbROF.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.LbROF.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.LbROF.Location = New System.Drawing.Point(70, 8)
    Me.LbROF.Name = "LbROF"
    Me.LbROF.Size = New System.Drawing.Size(10, 11)
    Me.LbROF.TabIndex = 25
    Me.LbROF.Text = "از"
    '
    'BtnRadefPer
    '
    Me.BtnRadefPer.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnRadefPer.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.BtnRadefPer.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.BtnRadefPer.Image = My.Resources.Resources._Next
    Me.BtnRadefPer.Location = New System.Drawing.Point(3, 2)
    Me.BtnRadefPer.Name = "BtnRadefPer"
    Me.BtnRadefPer.Size = New System.Drawing.Size(17, 25)
    Me.BtnRadefPer.TabIndex = 1
    '
    'NRadifCnt
    '
    Me.NRadifCnt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.NRadifCnt.Location = New System.Drawing.Point(83, 2)
    Me.NRadifCnt.Name = "NRadifCnt"
    Me.NRadifCnt.Size = New System.Drawing.Size(26, 23)
    Me.NRadifCnt.TabIndex = 10
    Me.NRadifCnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TxtRadifNo
    '
    Me.TxtRadifNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.TxtRadifNo.Location = New System.Drawing.Point(21, 2)
    Me.TxtRadifNo.Name = "TxtRadifNo"
    Me.TxtRadifNo.Size = New System.Drawing.Size(25, 23)
    Me.TxtRadifNo.TabIndex = 0
    Me.TxtRadifNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'btnPrint
    '
    Me.btnPrint.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.btnPrint.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.btnPrint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.btnPrint.Location = New System.Drawing.Point(444, 14)
    Me.btnPrint.Name = "btnPrint"
    Me.btnPrint.Size = New System.Drawing.Size(65, 23)
    Me.btnPrint.TabIndex = 9
    Me.btnPrint.Text = "Print"
    '
    'btnDelPaz
    '
    Me.btnDelPaz.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.btnDelPaz.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.btnDelPaz.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.btnDelPaz.Location = New System.Drawing.Point(164, 14)
    Me.btnDelPaz.Name = "btnDelPaz"
    Me.btnDelPaz.Size = New System.Drawing.Size(65, 23)
    Me.btnDelPaz.TabIndex = 4
    Me.btnDelPaz.Text = "Del"
    '
    'btnCancel
    '
    Me.btnCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.btnCancel.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.btnCancel.Location = New System.Drawing.Point(3, 14)
    Me.btnCancel.Name = "btnCancel"
    Me.btnCancel.Size = New System.Drawing.Size(65, 23)
    Me.btnCancel.TabIndex = 1
    Me.btnCancel.Text = "Cancel"
    '
    'btnEdit
    '
    Me.btnEdit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.btnEdit.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.btnEdit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.btnEdit.Location = New System.Drawing.Point(231, 14)
    Me.btnEdit.Name = "btnEdit"
    Me.btnEdit.Size = New System.Drawing.Size(65, 23)
    Me.btnEdit.TabIndex = 3
    Me.btnEdit.Text = "Edit"
    '
    'btnOk
    '
    Me.btnOk.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.btnOk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    Me.btnOk.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.btnOk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.btnOk.Location = New System.Drawing.Point(70, 14)
    Me.btnOk.Name = "btnOk"
    Me.btnOk.Size = New System.Drawing.Size(65, 23)
    Me.btnOk.TabIndex = 0
    Me.btnOk.Text = "Save"
    Me.btnOk.Tooltip = "با نگه داشتن دکمه کنترل از کیبورد و زدن این دکمه ثبت بدون پرینت انجام میشود"
    '
    'btnNewPaz
    '
    Me.btnNewPaz.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.btnNewPaz.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.btnNewPaz.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.btnNewPaz.Location = New System.Drawing.Point(299, 14)
    Me.btnNewPaz.Name = "btnNewPaz"
    Me.btnNewPaz.Size = New System.Drawing.Size(65, 23)
    Me.btnNewPaz.TabIndex = 2
    Me.btnNewPaz.Text = "NewPaz"
    '
    'F6
    '
    Me.F6.AutoSize = True
    Me.F6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.F6.Location = New System.Drawing.Point(323, 2)
    Me.F6.Name = "F6"
    Me.F6.Size = New System.Drawing.Size(16, 11)
    Me.F6.TabIndex = 38
    Me.F6.Text = "F6"
    '
    'F7
    '
    Me.F7.AutoSize = True
    Me.F7.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.F7.Location = New System.Drawing.Point(255, 1)
    Me.F7.Name = "F7"
    Me.F7.Size = New System.Drawing.Size(16, 11)
    Me.F7.TabIndex = 37
    Me.F7.Text = "F7"
    '
    'F5
    '
    Me.F5.AutoSize = True
    Me.F5.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.F5.Location = New System.Drawing.Point(466, 2)
    Me.F5.Name = "F5"
    Me.F5.Size = New System.Drawing.Size(16, 11)
    Me.F5.TabIndex = 35
    Me.F5.Text = "F5"
    '
    'F8
    '
    Me.F8.AutoSize = True
    Me.F8.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.F8.Location = New System.Drawing.Point(184, 2)
    Me.F8.Name = "F8"
    Me.F8.Size = New System.Drawing.Size(16, 11)
    Me.F8.TabIndex = 36
    Me.F8.Text = "F8"
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.Label4.Location = New System.Drawing.Point(21, 2)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(19, 11)
    Me.Label4.TabIndex = 34
    Me.Label4.Text = "Esc"
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.Label3.Location = New System.Drawing.Point(93, 2)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(16, 11)
    Me.Label3.TabIndex = 33
    Me.Label3.Text = "F2"
    '
    'Navigator
    '
    Me.Navigator.CanvasColor = System.Drawing.SystemColors.Control
    Me.Navigator.Controls.Add(Me.Nnext)
    Me.Navigator.Controls.Add(Me.LbOF)
    Me.Navigator.Controls.Add(Me.NRecCnt)
    Me.Navigator.Controls.Add(Me.TxtNrecPos)
    Me.Navigator.Controls.Add(Me.Nlast)
    Me.Navigator.Controls.Add(Me.Nprev)
    Me.Navigator.Controls.Add(Me.Nfirst)
    Me.Navigator.Location = New System.Drawing.Point(584, 48)
    Me.Navigator.Name = "Navigator"
    Me.Navigator.Size = New System.Drawing.Size(259, 28)
    Me.Navigator.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.Navigator.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
    Me.Navigator.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
    Me.Navigator.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.Navigator.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.Navigator.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.Navigator.Style.GradientAngle = 90
    Me.Navigator.TabIndex = 12
    '
    'Nnext
    '
    Me.Nnext.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.Nnext.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Nnext.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.Nnext.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.Nnext.Image = My.Resources.Resources.Back
    Me.Nnext.Location = New System.Drawing.Point(122, 2)
    Me.Nnext.Name = "Nnext"
    Me.Nnext.Size = New System.Drawing.Size(17, 25)
    Me.Nnext.TabIndex = 4
    '
    'LbOF
    '
    Me.LbOF.AutoSize = True
    Me.LbOF.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.LbOF.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.LbOF.Location = New System.Drawing.Point(173, 10)
    Me.LbOF.Name = "LbOF"
    Me.LbOF.Size = New System.Drawing.Size(10, 11)
    Me.LbOF.TabIndex = 25
    Me.LbOF.Text = "از"
    '
    'NRecCnt
    '
    Me.NRecCnt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.NRecCnt.Location = New System.Drawing.Point(192, 3)
    Me.NRecCnt.Name = "NRecCnt"
    Me.NRecCnt.Size = New System.Drawing.Size(60, 23)
    Me.NRecCnt.TabIndex = 10
    Me.NRecCnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TxtNrecPos
    '
    Me.TxtNrecPos.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.TxtNrecPos.Location = New System.Drawing.Point(52, 3)
    Me.TxtNrecPos.Name = "TxtNrecPos"
    Me.TxtNrecPos.Size = New System.Drawing.Size(69, 23)
    Me.TxtNrecPos.TabIndex = 0
    Me.TxtNrecPos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Nlast
    '
    Me.Nlast.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.Nlast.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.Nlast.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.Nlast.Image = My.Resources.Resources.skipover
    Me.Nlast.Location = New System.Drawing.Point(141, 2)
    Me.Nlast.Name = "Nlast"
    Me.Nlast.Size = New System.Drawing.Size(25, 25)
    Me.Nlast.TabIndex = 5
    '
    'Nprev
    '
    Me.Nprev.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.Nprev.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.Nprev.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.Nprev.Image = My.Resources.Resources._Next
    Me.Nprev.Location = New System.Drawing.Point(34, 2)
    Me.Nprev.Name = "Nprev"
    Me.Nprev.Size = New System.Drawing.Size(17, 25)
    Me.Nprev.TabIndex = 1
    '
    'Nfirst
    '
    Me.Nfirst.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.Nfirst.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.Nfirst.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.Nfirst.Image = My.Resources.Resources.skipPrev
    Me.Nfirst.Location = New System.Drawing.Point(7, 2)
    Me.Nfirst.Name = "Nfirst"
    Me.Nfirst.Size = New System.Drawing.Size(25, 25)
    Me.Nfirst.TabIndex = 3
    '
    'BtnLabResults
    '
    Me.BtnLabResults.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnLabResults.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.BtnLabResults.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.BtnLabResults.Location = New System.Drawing.Point(373, 14)
    Me.BtnLabResults.Name = "BtnLabResults"
    Me.BtnLabResults.Size = New System.Drawing.Size(65, 23)
    Me.BtnLabResults.TabIndex = 8
    Me.BtnLabResults.Text = "LabResult"
    '
    'BtnDelRadif
    '
    Me.BtnDelRadif.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnDelRadif.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.BtnDelRadif.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.BtnDelRadif.Location = New System.Drawing.Point(164, 51)
    Me.BtnDelRadif.Name = "BtnDelRadif"
    Me.BtnDelRadif.Size = New System.Drawing.Size(65, 23)
    Me.BtnDelRadif.TabIndex = 5
    Me.BtnDelRadif.Text = "RadifDel"
    '
    'BtnFranshiz
    '
    Me.BtnFranshiz.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnFranshiz.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.BtnFranshiz.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.BtnFranshiz.Location = New System.Drawing.Point(3, 51)
    Me.BtnFranshiz.Name = "BtnFranshiz"
    Me.BtnFranshiz.Size = New System.Drawing.Size(65, 23)
    Me.BtnFranshiz.TabIndex = 11
    Me.BtnFranshiz.Text = "Franshiz"
    '
    'BtnNewRadif
    '
    Me.BtnNewRadif.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnNewRadif.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.BtnNewRadif.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.BtnNewRadif.Location = New System.Drawing.Point(231, 51)
    Me.BtnNewRadif.Name = "BtnNewRadif"
    Me.BtnNewRadif.Size = New System.Drawing.Size(65, 23)
    Me.BtnNewRadif.TabIndex = 6
    Me.BtnNewRadif.Text = "NewRadif"
    '
    'BtnBargasht
    '
    Me.BtnBargasht.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnBargasht.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.BtnBargasht.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.BtnBargasht.Location = New System.Drawing.Point(70, 51)
    Me.BtnBargasht.Name = "BtnBargasht"
    Me.BtnBargasht.Size = New System.Drawing.Size(65, 23)
    Me.BtnBargasht.TabIndex = 10
    Me.BtnBargasht.Text = "Bargasht"
    '
    'BtnFree
    '
    Me.BtnFree.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BtnFree.ColorScheme.DockSiteBackColorGradientAngle = 0
    Me.BtnFree.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.BtnFree.Location = New System.Drawing.Point(299, 51)
    Me.BtnFree.Name = "BtnFree"
    Me.BtnFree.Size = New System.Drawing.Size(65, 23)
    Me.BtnFree.TabIndex = 7
    Me.BtnFree.Text = "Free"
    '
    'F10
    '
    Me.F10.AutoSize = True
    Me.F10.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.F10.Location = New System.Drawing.Point(320, 39)
    Me.F10.Name = "F10"
    Me.F10.Size = New System.Drawing.Size(21, 11)
    Me.F10.TabIndex = 38
    Me.F10.Text = "F10"
    '
    'F11
    '
    Me.F11.AutoSize = True
    Me.F11.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.F11.Location = New System.Drawing.Point(253, 38)
    Me.F11.Name = "F11"
    Me.F11.Size = New System.Drawing.Size(21, 11)
    Me.F11.TabIndex = 37
    Me.F11.Text = "F11"
    '
    'F9
    '
    Me.F9.AutoSize = True
    Me.F9.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.F9.Location = New System.Drawing.Point(395, 2)
    Me.F9.Name = "F9"
    Me.F9.Size = New System.Drawing.Size(16, 11)
    Me.F9.TabIndex = 35
    Me.F9.Text = "F9"
    '
    'CtrlF12
    '
    Me.CtrlF12.AutoSize = True
    Me.CtrlF12.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.CtrlF12.Location = New System.Drawing.Point(177, 39)
    Me.CtrlF12.Name = "CtrlF12"
    Me.CtrlF12.Size = New System.Drawing.Size(38, 11)
    Me.CtrlF12.TabIndex = 36
    Me.CtrlF12.Text = "Ctrl+F8"
    '
    'F4
    '
    Me.F4.AutoSize = True
    Me.F4.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.F4.Location = New System.Drawing.Point(21, 39)
    Me.F4.Name = "F4"
    Me.F4.Size = New System.Drawing.Size(16, 11)
    Me.F4.TabIndex = 34
    Me.F4.Text = "F4"
    '
    'F3
    '
    Me.F3.AutoSize = True
    Me.F3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.F3.Location = New System.Drawing.Point(93, 39)
    Me.F3.Name = "F3"
    Me.F3.Size = New System.Drawing.Size(16, 11)
    Me.F3.TabIndex = 33
    Me.F3.Text = "F3"
    '
    'ShiftF6
    '
    Me.ShiftF6.AutoSize = True
    Me.ShiftF6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.ShiftF6.Location = New System.Drawing.Point(526, 38)
    Me.ShiftF6.Name = "ShiftF6"
    Me.ShiftF6.Size = New System.Drawing.Size(42, 11)
    Me.ShiftF6.TabIndex = 46
    Me.ShiftF6.Text = "Shift+F6"
    '
    'F12
    '
    Me.F12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.F12.AutoSize = True
    Me.F12.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.F12.Location = New System.Drawing.Point(966, 2)
    Me.F12.Name = "F12"
    Me.F12.Size = New System.Drawing.Size(21, 11)
    Me.F12.TabIndex = 47
    Me.F12.Text = "F12"
    '
    'ShiftF7
    '
    Me.ShiftF7.AutoSize = True
    Me.ShiftF7.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.ShiftF7.Location = New System.Drawing.Point(526, 2)
    Me.ShiftF7.Name = "ShiftF7"
    Me.ShiftF7.Size = New System.Drawing.Size(42, 11)
    Me.ShiftF7.TabIndex = 50
    Me.ShiftF7.Text = "Shift+F7"
    '
    'PazToolbar
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Controls.Add(Me.PanelEx1)
    Me.Name = "PazToolbar"
    Me.Size = New System.Drawing.Size(1024, 80)
    Me.PanelEx1.ResumeLayout(False)
    Me.PanelEx1.PerformLayout()
    Me.RadifNavigator.ResumeLayout(False)
    Me.RadifNavigator.PerformLayout()
    Me.Navigator.ResumeLayout(False)
    Me.Navigator.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
  Friend WithEvents F6 As System.Windows.Forms.Label
  Friend WithEvents F7 As System.Windows.Forms.Label
  Friend WithEvents F5 As System.Windows.Forms.Label
  Friend WithEvents F8 As System.Windows.Forms.Label
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents Navigator As DevComponents.DotNetBar.PanelEx
  Friend WithEvents LbOF As System.Windows.Forms.Label
  Friend WithEvents NRecCnt As System.Windows.Forms.Label
  Friend WithEvents TxtNrecPos As System.Windows.Forms.TextBox
  Friend WithEvents Nlast As DevComponents.DotNetBar.ButtonX
  Friend WithEvents Nnext As DevComponents.DotNetBar.ButtonX
  Friend WithEvents Nprev As DevComponents.DotNetBar.ButtonX
  Friend WithEvents Nfirst As DevComponents.DotNetBar.ButtonX
  Friend WithEvents btnPrint As DevComponents.DotNetBar.ButtonX
  Friend WithEvents btnDelPaz As DevComponents.DotNetBar.ButtonX
  Friend WithEvents btnCancel As DevComponents.DotNetBar.ButtonX
  Friend WithEvents btnEdit As DevComponents.DotNetBar.ButtonX
  Friend WithEvents btnOk As DevComponents.DotNetBar.ButtonX
  Friend WithEvents btnNewPaz As DevComponents.DotNetBar.ButtonX
  Friend WithEvents BtnLabResults As DevComponents.DotNetBar.ButtonX
  Friend WithEvents BtnDelRadif As DevComponents.DotNetBar.ButtonX
  Friend WithEvents BtnFranshiz As DevComponents.DotNetBar.ButtonX
  Friend WithEvents BtnNewRadif As DevComponents.DotNetBar.ButtonX
  Friend WithEvents BtnBargasht As DevComponents.DotNetBar.ButtonX
  Friend WithEvents BtnFree As DevComponents.DotNetBar.ButtonX
  Friend WithEvents F10 As System.Windows.Forms.Label
  Friend WithEvents F11 As System.Windows.Forms.Label
  Friend WithEvents F9 As System.Windows.Forms.Label
  Friend WithEvents CtrlF12 As System.Windows.Forms.Label
  Friend WithEvents F4 As System.Windows.Forms.Label
  Friend WithEvents F3 As System.Windows.Forms.Label
  Friend WithEvents RadifNavigator As DevComponents.DotNetBar.PanelEx
  Friend WithEvents BtnRadifNext As DevComponents.DotNetBar.ButtonX
  Friend WithEvents LbROF As System.Windows.Forms.Label
  Friend WithEvents BtnRadefPer As DevComponents.DotNetBar.ButtonX
  Friend WithEvents NRadifCnt As System.Windows.Forms.Label
  Friend WithEvents TxtRadifNo As System.Windows.Forms.TextBox
  Friend WithEvents LbRadif As System.Windows.Forms.Label
  Friend WithEvents BtnPOS As DevComponents.DotNetBar.ButtonX
  Friend WithEvents ShiftF4 As System.Windows.Forms.Label
  Friend WithEvents BtnLabErjae As DevComponents.DotNetBar.ButtonX
  Friend WithEvents ShiftF3 As System.Windows.Forms.Label
  Friend WithEvents BtnChek As DevComponents.DotNetBar.ButtonX
  Friend WithEvents BtnPatiantReport As DevComponents.DotNetBar.ButtonX
  Friend WithEvents BtnSearch As DevComponents.DotNetBar.ButtonX
  Friend WithEvents ShiftF6 As System.Windows.Forms.Label
  Friend WithEvents F12 As System.Windows.Forms.Label
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents BtnTaeedieh As DevComponents.DotNetBar.ButtonX
  Friend WithEvents ShiftF7 As System.Windows.Forms.Label
End Class
