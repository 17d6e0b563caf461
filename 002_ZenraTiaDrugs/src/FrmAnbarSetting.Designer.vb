<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAnbarSetting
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
        Me.TorlaliaToolbar1 = New BaseComponent.TorlaliaToolbar()
        Me.TorlaliaLabel1 = New BaseComponent.TorlaliaLabel()
        Me.txtAnbarAddress = New BaseComponent.TorlaliaTextBox()
        Me.TorlaliaLabel2 = New BaseComponent.TorlaliaLabel()
        Me.txtAnbarMobile = New BaseComponent.TorlaliaTextBox()
        Me.TorlaliaLabel3 = New BaseComponent.TorlaliaLabel()
        Me.txtAnbarFax = New BaseComponent.TorlaliaTextBox()
        Me.TorlaliaLabel4 = New BaseComponent.TorlaliaLabel()
        Me.txtAnbarTel = New BaseComponent.TorlaliaTextBox()
        Me.TorlaliaLabel5 = New BaseComponent.TorlaliaLabel()
        Me.txtAnbarName = New BaseComponent.TorlaliaTextBox()
        Me.txtPercent = New BaseComponent.TorlaliaTextBox()
        Me.TorlaliaLabel6 = New BaseComponent.TorlaliaLabel()
        Me.ChkWithoutPrice = New System.Windows.Forms.CheckBox()
        Me.ChkDontShowCodeAmval = New System.Windows.Forms.CheckBox()
        Me.ChkDontShowCntOnUnit = New System.Windows.Forms.CheckBox()
        Me.ChkPrintCodeAndNameInAnbar = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RbAvgPrice = New System.Windows.Forms.RadioButton()
        Me.RbLastPrice = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.TorlaliaToolbar1.Location = New System.Drawing.Point(0, 362)
        Me.TorlaliaToolbar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TorlaliaToolbar1.Name = "TorlaliaToolbar1"
        Me.TorlaliaToolbar1.Navigator_Visible = False
        Me.TorlaliaToolbar1.Size = New System.Drawing.Size(723, 48)
        Me.TorlaliaToolbar1.TabIndex = 0
        Me.TorlaliaToolbar1.ToolbarLanguage = BaseComponent.TorlaliaToolbar.ToolbarLan.Farsi
        Me.TorlaliaToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
        '
        'TorlaliaLabel1
        '
        Me.TorlaliaLabel1.ArabicText = Nothing
        Me.TorlaliaLabel1.AutoSize = True
        Me.TorlaliaLabel1.DefaultLanguage = BaseComponent.TorlaliaLabel.DefaultLan.Farsi
        Me.TorlaliaLabel1.EnglishText = Nothing
        Me.TorlaliaLabel1.FarsiText = Nothing
        Me.TorlaliaLabel1.Location = New System.Drawing.Point(602, 150)
        Me.TorlaliaLabel1.Name = "TorlaliaLabel1"
        Me.TorlaliaLabel1.Size = New System.Drawing.Size(43, 16)
        Me.TorlaliaLabel1.TabIndex = 9
        Me.TorlaliaLabel1.Text = "آدرس:"
        '
        'txtAnbarAddress
        '
        Me.txtAnbarAddress.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Farsi
        Me.txtAnbarAddress.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtAnbarAddress.Location = New System.Drawing.Point(28, 147)
        Me.txtAnbarAddress.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAnbarAddress.Multiline = True
        Me.txtAnbarAddress.Name = "txtAnbarAddress"
        Me.txtAnbarAddress.OnlyNumber = False
        Me.txtAnbarAddress.Size = New System.Drawing.Size(568, 37)
        Me.txtAnbarAddress.TabIndex = 8
        Me.txtAnbarAddress.ToolTipText = ""
        '
        'TorlaliaLabel2
        '
        Me.TorlaliaLabel2.ArabicText = Nothing
        Me.TorlaliaLabel2.AutoSize = True
        Me.TorlaliaLabel2.DefaultLanguage = BaseComponent.TorlaliaLabel.DefaultLan.Farsi
        Me.TorlaliaLabel2.EnglishText = Nothing
        Me.TorlaliaLabel2.FarsiText = Nothing
        Me.TorlaliaLabel2.Location = New System.Drawing.Point(602, 113)
        Me.TorlaliaLabel2.Name = "TorlaliaLabel2"
        Me.TorlaliaLabel2.Size = New System.Drawing.Size(47, 16)
        Me.TorlaliaLabel2.TabIndex = 11
        Me.TorlaliaLabel2.Text = "موبایل:"
        '
        'txtAnbarMobile
        '
        Me.txtAnbarMobile.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Farsi
        Me.txtAnbarMobile.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtAnbarMobile.Location = New System.Drawing.Point(362, 113)
        Me.txtAnbarMobile.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAnbarMobile.Name = "txtAnbarMobile"
        Me.txtAnbarMobile.OnlyNumber = False
        Me.txtAnbarMobile.Size = New System.Drawing.Size(234, 23)
        Me.txtAnbarMobile.TabIndex = 10
        Me.txtAnbarMobile.ToolTipText = ""
        '
        'TorlaliaLabel3
        '
        Me.TorlaliaLabel3.ArabicText = Nothing
        Me.TorlaliaLabel3.AutoSize = True
        Me.TorlaliaLabel3.DefaultLanguage = BaseComponent.TorlaliaLabel.DefaultLan.Farsi
        Me.TorlaliaLabel3.EnglishText = Nothing
        Me.TorlaliaLabel3.FarsiText = Nothing
        Me.TorlaliaLabel3.Location = New System.Drawing.Point(602, 81)
        Me.TorlaliaLabel3.Name = "TorlaliaLabel3"
        Me.TorlaliaLabel3.Size = New System.Drawing.Size(42, 16)
        Me.TorlaliaLabel3.TabIndex = 13
        Me.TorlaliaLabel3.Text = "فکس:"
        '
        'txtAnbarFax
        '
        Me.txtAnbarFax.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Farsi
        Me.txtAnbarFax.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtAnbarFax.Location = New System.Drawing.Point(362, 78)
        Me.txtAnbarFax.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAnbarFax.Name = "txtAnbarFax"
        Me.txtAnbarFax.OnlyNumber = False
        Me.txtAnbarFax.Size = New System.Drawing.Size(234, 23)
        Me.txtAnbarFax.TabIndex = 12
        Me.txtAnbarFax.ToolTipText = ""
        '
        'TorlaliaLabel4
        '
        Me.TorlaliaLabel4.ArabicText = Nothing
        Me.TorlaliaLabel4.AutoSize = True
        Me.TorlaliaLabel4.DefaultLanguage = BaseComponent.TorlaliaLabel.DefaultLan.Farsi
        Me.TorlaliaLabel4.EnglishText = Nothing
        Me.TorlaliaLabel4.FarsiText = Nothing
        Me.TorlaliaLabel4.Location = New System.Drawing.Point(602, 50)
        Me.TorlaliaLabel4.Name = "TorlaliaLabel4"
        Me.TorlaliaLabel4.Size = New System.Drawing.Size(39, 16)
        Me.TorlaliaLabel4.TabIndex = 15
        Me.TorlaliaLabel4.Text = "تلفن:"
        '
        'txtAnbarTel
        '
        Me.txtAnbarTel.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Farsi
        Me.txtAnbarTel.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtAnbarTel.Location = New System.Drawing.Point(362, 47)
        Me.txtAnbarTel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAnbarTel.Name = "txtAnbarTel"
        Me.txtAnbarTel.OnlyNumber = False
        Me.txtAnbarTel.Size = New System.Drawing.Size(234, 23)
        Me.txtAnbarTel.TabIndex = 14
        Me.txtAnbarTel.ToolTipText = ""
        '
        'TorlaliaLabel5
        '
        Me.TorlaliaLabel5.ArabicText = Nothing
        Me.TorlaliaLabel5.AutoSize = True
        Me.TorlaliaLabel5.DefaultLanguage = BaseComponent.TorlaliaLabel.DefaultLan.Farsi
        Me.TorlaliaLabel5.EnglishText = Nothing
        Me.TorlaliaLabel5.FarsiText = Nothing
        Me.TorlaliaLabel5.Location = New System.Drawing.Point(602, 16)
        Me.TorlaliaLabel5.Name = "TorlaliaLabel5"
        Me.TorlaliaLabel5.Size = New System.Drawing.Size(54, 16)
        Me.TorlaliaLabel5.TabIndex = 17
        Me.TorlaliaLabel5.Text = "نام انبار:"
        '
        'txtAnbarName
        '
        Me.txtAnbarName.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Farsi
        Me.txtAnbarName.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtAnbarName.Location = New System.Drawing.Point(362, 13)
        Me.txtAnbarName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAnbarName.Name = "txtAnbarName"
        Me.txtAnbarName.OnlyNumber = False
        Me.txtAnbarName.Size = New System.Drawing.Size(234, 23)
        Me.txtAnbarName.TabIndex = 16
        Me.txtAnbarName.ToolTipText = ""
        '
        'txtPercent
        '
        Me.txtPercent.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Farsi
        Me.txtPercent.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.txtPercent.Location = New System.Drawing.Point(509, 192)
        Me.txtPercent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPercent.Name = "txtPercent"
        Me.txtPercent.OnlyNumber = False
        Me.txtPercent.Size = New System.Drawing.Size(87, 23)
        Me.txtPercent.TabIndex = 10
        Me.txtPercent.ToolTipText = ""
        '
        'TorlaliaLabel6
        '
        Me.TorlaliaLabel6.ArabicText = Nothing
        Me.TorlaliaLabel6.AutoSize = True
        Me.TorlaliaLabel6.DefaultLanguage = BaseComponent.TorlaliaLabel.DefaultLan.Farsi
        Me.TorlaliaLabel6.EnglishText = Nothing
        Me.TorlaliaLabel6.FarsiText = Nothing
        Me.TorlaliaLabel6.Location = New System.Drawing.Point(602, 192)
        Me.TorlaliaLabel6.Name = "TorlaliaLabel6"
        Me.TorlaliaLabel6.Size = New System.Drawing.Size(109, 16)
        Me.TorlaliaLabel6.TabIndex = 11
        Me.TorlaliaLabel6.Text = "درصد اضافه فروش:"
        '
        'ChkWithoutPrice
        '
        Me.ChkWithoutPrice.AutoSize = True
        Me.ChkWithoutPrice.Location = New System.Drawing.Point(460, 222)
        Me.ChkWithoutPrice.Name = "ChkWithoutPrice"
        Me.ChkWithoutPrice.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ChkWithoutPrice.Size = New System.Drawing.Size(136, 20)
        Me.ChkWithoutPrice.TabIndex = 18
        Me.ChkWithoutPrice.Text = "انبارداری بدون قیمت"
        Me.ChkWithoutPrice.UseVisualStyleBackColor = True
        '
        'ChkDontShowCodeAmval
        '
        Me.ChkDontShowCodeAmval.AutoSize = True
        Me.ChkDontShowCodeAmval.Location = New System.Drawing.Point(457, 248)
        Me.ChkDontShowCodeAmval.Name = "ChkDontShowCodeAmval"
        Me.ChkDontShowCodeAmval.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ChkDontShowCodeAmval.Size = New System.Drawing.Size(139, 20)
        Me.ChkDontShowCodeAmval.TabIndex = 19
        Me.ChkDontShowCodeAmval.Text = "عدم نمایش کد اموال"
        Me.ChkDontShowCodeAmval.UseVisualStyleBackColor = True
        '
        'ChkDontShowCntOnUnit
        '
        Me.ChkDontShowCntOnUnit.AutoSize = True
        Me.ChkDontShowCntOnUnit.Location = New System.Drawing.Point(432, 274)
        Me.ChkDontShowCntOnUnit.Name = "ChkDontShowCntOnUnit"
        Me.ChkDontShowCntOnUnit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ChkDontShowCntOnUnit.Size = New System.Drawing.Size(164, 20)
        Me.ChkDontShowCntOnUnit.TabIndex = 20
        Me.ChkDontShowCntOnUnit.Text = "عدم نمایش تعداد در واحد"
        Me.ChkDontShowCntOnUnit.UseVisualStyleBackColor = True
        '
        'ChkPrintCodeAndNameInAnbar
        '
        Me.ChkPrintCodeAndNameInAnbar.AutoSize = True
        Me.ChkPrintCodeAndNameInAnbar.Location = New System.Drawing.Point(28, 222)
        Me.ChkPrintCodeAndNameInAnbar.Name = "ChkPrintCodeAndNameInAnbar"
        Me.ChkPrintCodeAndNameInAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ChkPrintCodeAndNameInAnbar.Size = New System.Drawing.Size(300, 20)
        Me.ChkPrintCodeAndNameInAnbar.TabIndex = 21
        Me.ChkPrintCodeAndNameInAnbar.Text = "نمایش کد کالا در کنار نام کالا در رسید و حواله انبار"
        Me.ChkPrintCodeAndNameInAnbar.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RbLastPrice)
        Me.GroupBox1.Controls.Add(Me.RbAvgPrice)
        Me.GroupBox1.Location = New System.Drawing.Point(28, 301)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(569, 54)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "قیمت واحد فروش بر اساس:"
        '
        'RbAvgPrice
        '
        Me.RbAvgPrice.AutoSize = True
        Me.RbAvgPrice.Location = New System.Drawing.Point(429, 22)
        Me.RbAvgPrice.Name = "RbAvgPrice"
        Me.RbAvgPrice.Size = New System.Drawing.Size(131, 20)
        Me.RbAvgPrice.TabIndex = 0
        Me.RbAvgPrice.TabStop = True
        Me.RbAvgPrice.Text = "میانگین قیمت خرید"
        Me.RbAvgPrice.UseVisualStyleBackColor = True
        '
        'RbLastPrice
        '
        Me.RbLastPrice.AutoSize = True
        Me.RbLastPrice.Location = New System.Drawing.Point(268, 22)
        Me.RbLastPrice.Name = "RbLastPrice"
        Me.RbLastPrice.Size = New System.Drawing.Size(120, 20)
        Me.RbLastPrice.TabIndex = 0
        Me.RbLastPrice.TabStop = True
        Me.RbLastPrice.Text = "قیمت آخرین خرید"
        Me.RbLastPrice.UseVisualStyleBackColor = True
        '
        'FrmAnbarSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(723, 410)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ChkPrintCodeAndNameInAnbar)
        Me.Controls.Add(Me.ChkDontShowCntOnUnit)
        Me.Controls.Add(Me.ChkDontShowCodeAmval)
        Me.Controls.Add(Me.ChkWithoutPrice)
        Me.Controls.Add(Me.TorlaliaLabel5)
        Me.Controls.Add(Me.txtAnbarName)
        Me.Controls.Add(Me.TorlaliaLabel4)
        Me.Controls.Add(Me.txtAnbarTel)
        Me.Controls.Add(Me.TorlaliaLabel3)
        Me.Controls.Add(Me.txtAnbarFax)
        Me.Controls.Add(Me.TorlaliaLabel6)
        Me.Controls.Add(Me.TorlaliaLabel2)
        Me.Controls.Add(Me.txtPercent)
        Me.Controls.Add(Me.txtAnbarMobile)
        Me.Controls.Add(Me.TorlaliaLabel1)
        Me.Controls.Add(Me.txtAnbarAddress)
        Me.Controls.Add(Me.TorlaliaToolbar1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmAnbarSetting"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تنظیمات"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TorlaliaToolbar1 As BaseComponent.TorlaliaToolbar
    Friend WithEvents TorlaliaLabel1 As BaseComponent.TorlaliaLabel
    Friend WithEvents txtAnbarAddress As BaseComponent.TorlaliaTextBox
    Friend WithEvents TorlaliaLabel2 As BaseComponent.TorlaliaLabel
    Friend WithEvents txtAnbarMobile As BaseComponent.TorlaliaTextBox
    Friend WithEvents TorlaliaLabel3 As BaseComponent.TorlaliaLabel
    Friend WithEvents txtAnbarFax As BaseComponent.TorlaliaTextBox
    Friend WithEvents TorlaliaLabel4 As BaseComponent.TorlaliaLabel
    Friend WithEvents txtAnbarTel As BaseComponent.TorlaliaTextBox
    Friend WithEvents TorlaliaLabel5 As BaseComponent.TorlaliaLabel
    Friend WithEvents txtAnbarName As BaseComponent.TorlaliaTextBox
    Friend WithEvents txtPercent As BaseComponent.TorlaliaTextBox
    Friend WithEvents TorlaliaLabel6 As BaseComponent.TorlaliaLabel
    Friend WithEvents ChkWithoutPrice As System.Windows.Forms.CheckBox
    Friend WithEvents ChkDontShowCodeAmval As System.Windows.Forms.CheckBox
    Friend WithEvents ChkDontShowCntOnUnit As System.Windows.Forms.CheckBox
    Friend WithEvents ChkPrintCodeAndNameInAnbar As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RbAvgPrice As System.Windows.Forms.RadioButton
    Friend WithEvents RbLastPrice As System.Windows.Forms.RadioButton
End Class
