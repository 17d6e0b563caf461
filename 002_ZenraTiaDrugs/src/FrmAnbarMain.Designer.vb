<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAnbarMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAnbarMain))
        Me.BtnVorood = New BaseComponent.TorlaliaButton()
        Me.BtnKhorooj = New BaseComponent.TorlaliaButton()
        Me.BtnDefKala = New BaseComponent.TorlaliaButton()
        Me.BtnCustomers = New BaseComponent.TorlaliaButton()
        Me.BtnReport = New BaseComponent.TorlaliaButton()
        Me.BtnExit = New BaseComponent.TorlaliaButton()
        Me.BtnUsers = New BaseComponent.TorlaliaButton()
        Me.BtnAnbarDef = New BaseComponent.TorlaliaButton()
        Me.BtnPartAnbar = New BaseComponent.TorlaliaButton()
        Me.BtnBasicInfo = New BaseComponent.TorlaliaButton()
        Me.BtnSettings = New BaseComponent.TorlaliaButton()
        Me.BtnDarkhastKala = New BaseComponent.TorlaliaButton()
        Me.SuspendLayout()
        '
        'BtnVorood
        '
        Me.BtnVorood.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnVorood.BackColor = System.Drawing.Color.Transparent
        Me.BtnVorood.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnVorood.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnVorood.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnVorood.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnVorood.Image = CType(resources.GetObject("BtnVorood.Image"), System.Drawing.Image)
        Me.BtnVorood.Image_OnMove = CType(resources.GetObject("BtnVorood.Image_OnMove"), System.Drawing.Image)
        Me.BtnVorood.Location = New System.Drawing.Point(598, 176)
        Me.BtnVorood.Name = "BtnVorood"
        Me.BtnVorood.Size = New System.Drawing.Size(166, 76)
        Me.BtnVorood.TabIndex = 5
        Me.BtnVorood.TabStop = False
        Me.BtnVorood.ToolTipText = ""
        Me.BtnVorood.UseVisualStyleBackColor = False
        '
        'BtnKhorooj
        '
        Me.BtnKhorooj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnKhorooj.BackColor = System.Drawing.Color.Transparent
        Me.BtnKhorooj.BackColor_OnMove = System.Drawing.Color.Transparent
        Me.BtnKhorooj.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnKhorooj.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnKhorooj.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnKhorooj.Image = CType(resources.GetObject("BtnKhorooj.Image"), System.Drawing.Image)
        Me.BtnKhorooj.Image_OnMove = CType(resources.GetObject("BtnKhorooj.Image_OnMove"), System.Drawing.Image)
        Me.BtnKhorooj.Location = New System.Drawing.Point(598, 254)
        Me.BtnKhorooj.Name = "BtnKhorooj"
        Me.BtnKhorooj.Size = New System.Drawing.Size(166, 76)
        Me.BtnKhorooj.TabIndex = 6
        Me.BtnKhorooj.TabStop = False
        Me.BtnKhorooj.ToolTipText = ""
        Me.BtnKhorooj.UseVisualStyleBackColor = False
        '
        'BtnDefKala
        '
        Me.BtnDefKala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDefKala.BackColor = System.Drawing.Color.Transparent
        Me.BtnDefKala.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnDefKala.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDefKala.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDefKala.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnDefKala.Image = CType(resources.GetObject("BtnDefKala.Image"), System.Drawing.Image)
        Me.BtnDefKala.Image_OnMove = CType(resources.GetObject("BtnDefKala.Image_OnMove"), System.Drawing.Image)
        Me.BtnDefKala.Location = New System.Drawing.Point(830, 189)
        Me.BtnDefKala.Name = "BtnDefKala"
        Me.BtnDefKala.Size = New System.Drawing.Size(166, 76)
        Me.BtnDefKala.TabIndex = 7
        Me.BtnDefKala.TabStop = False
        Me.BtnDefKala.ToolTipText = ""
        Me.BtnDefKala.UseVisualStyleBackColor = False
        '
        'BtnCustomers
        '
        Me.BtnCustomers.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCustomers.BackColor = System.Drawing.Color.Transparent
        Me.BtnCustomers.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnCustomers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCustomers.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnCustomers.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnCustomers.Image = CType(resources.GetObject("BtnCustomers.Image"), System.Drawing.Image)
        Me.BtnCustomers.Image_OnMove = CType(resources.GetObject("BtnCustomers.Image_OnMove"), System.Drawing.Image)
        Me.BtnCustomers.Location = New System.Drawing.Point(830, 271)
        Me.BtnCustomers.Name = "BtnCustomers"
        Me.BtnCustomers.Size = New System.Drawing.Size(166, 76)
        Me.BtnCustomers.TabIndex = 8
        Me.BtnCustomers.TabStop = False
        Me.BtnCustomers.ToolTipText = ""
        Me.BtnCustomers.UseVisualStyleBackColor = False
        '
        'BtnReport
        '
        Me.BtnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnReport.BackColor = System.Drawing.Color.Transparent
        Me.BtnReport.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnReport.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnReport.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnReport.Image = CType(resources.GetObject("BtnReport.Image"), System.Drawing.Image)
        Me.BtnReport.Image_OnMove = CType(resources.GetObject("BtnReport.Image_OnMove"), System.Drawing.Image)
        Me.BtnReport.Location = New System.Drawing.Point(598, 471)
        Me.BtnReport.Name = "BtnReport"
        Me.BtnReport.Size = New System.Drawing.Size(166, 76)
        Me.BtnReport.TabIndex = 9
        Me.BtnReport.TabStop = False
        Me.BtnReport.ToolTipText = ""
        Me.BtnReport.UseVisualStyleBackColor = False
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.Color.Transparent
        Me.BtnExit.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnExit.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnExit.Image = CType(resources.GetObject("BtnExit.Image"), System.Drawing.Image)
        Me.BtnExit.Image_OnMove = CType(resources.GetObject("BtnExit.Image_OnMove"), System.Drawing.Image)
        Me.BtnExit.Location = New System.Drawing.Point(12, 612)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(166, 76)
        Me.BtnExit.TabIndex = 10
        Me.BtnExit.TabStop = False
        Me.BtnExit.ToolTipText = ""
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'BtnUsers
        '
        Me.BtnUsers.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnUsers.BackColor = System.Drawing.Color.Transparent
        Me.BtnUsers.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnUsers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUsers.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnUsers.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnUsers.Image = CType(resources.GetObject("BtnUsers.Image"), System.Drawing.Image)
        Me.BtnUsers.Image_OnMove = CType(resources.GetObject("BtnUsers.Image_OnMove"), System.Drawing.Image)
        Me.BtnUsers.Location = New System.Drawing.Point(830, 353)
        Me.BtnUsers.Name = "BtnUsers"
        Me.BtnUsers.Size = New System.Drawing.Size(166, 76)
        Me.BtnUsers.TabIndex = 11
        Me.BtnUsers.TabStop = False
        Me.BtnUsers.ToolTipText = ""
        Me.BtnUsers.UseVisualStyleBackColor = False
        Me.BtnUsers.Visible = False
        '
        'BtnAnbarDef
        '
        Me.BtnAnbarDef.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAnbarDef.BackColor = System.Drawing.Color.Transparent
        Me.BtnAnbarDef.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnAnbarDef.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAnbarDef.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnAnbarDef.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnAnbarDef.Image = CType(resources.GetObject("BtnAnbarDef.Image"), System.Drawing.Image)
        Me.BtnAnbarDef.Image_OnMove = CType(resources.GetObject("BtnAnbarDef.Image_OnMove"), System.Drawing.Image)
        Me.BtnAnbarDef.Location = New System.Drawing.Point(830, 107)
        Me.BtnAnbarDef.Name = "BtnAnbarDef"
        Me.BtnAnbarDef.Size = New System.Drawing.Size(166, 76)
        Me.BtnAnbarDef.TabIndex = 13
        Me.BtnAnbarDef.TabStop = False
        Me.BtnAnbarDef.ToolTipText = ""
        Me.BtnAnbarDef.UseVisualStyleBackColor = False
        Me.BtnAnbarDef.Visible = False
        '
        'BtnPartAnbar
        '
        Me.BtnPartAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPartAnbar.BackColor = System.Drawing.Color.Transparent
        Me.BtnPartAnbar.BackColor_OnMove = System.Drawing.Color.Transparent
        Me.BtnPartAnbar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPartAnbar.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnPartAnbar.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnPartAnbar.Image = CType(resources.GetObject("BtnPartAnbar.Image"), System.Drawing.Image)
        Me.BtnPartAnbar.Image_OnMove = CType(resources.GetObject("BtnPartAnbar.Image_OnMove"), System.Drawing.Image)
        Me.BtnPartAnbar.Location = New System.Drawing.Point(830, 435)
        Me.BtnPartAnbar.Name = "BtnPartAnbar"
        Me.BtnPartAnbar.Size = New System.Drawing.Size(166, 76)
        Me.BtnPartAnbar.TabIndex = 13
        Me.BtnPartAnbar.TabStop = False
        Me.BtnPartAnbar.ToolTipText = ""
        Me.BtnPartAnbar.UseVisualStyleBackColor = False
        '
        'BtnBasicInfo
        '
        Me.BtnBasicInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnBasicInfo.BackColor = System.Drawing.Color.Transparent
        Me.BtnBasicInfo.BackColor_OnMove = System.Drawing.Color.Empty
        Me.BtnBasicInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBasicInfo.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnBasicInfo.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnBasicInfo.Image = CType(resources.GetObject("BtnBasicInfo.Image"), System.Drawing.Image)
        Me.BtnBasicInfo.Image_OnMove = CType(resources.GetObject("BtnBasicInfo.Image_OnMove"), System.Drawing.Image)
        Me.BtnBasicInfo.Location = New System.Drawing.Point(830, 25)
        Me.BtnBasicInfo.Name = "BtnBasicInfo"
        Me.BtnBasicInfo.Size = New System.Drawing.Size(166, 76)
        Me.BtnBasicInfo.TabIndex = 14
        Me.BtnBasicInfo.TabStop = False
        Me.BtnBasicInfo.ToolTipText = ""
        Me.BtnBasicInfo.UseVisualStyleBackColor = False
        '
        'BtnSettings
        '
        Me.BtnSettings.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSettings.BackColor = System.Drawing.Color.Transparent
        Me.BtnSettings.BackColor_OnMove = System.Drawing.Color.Transparent
        Me.BtnSettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSettings.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnSettings.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnSettings.Image = CType(resources.GetObject("BtnSettings.Image"), System.Drawing.Image)
        Me.BtnSettings.Image_OnMove = CType(resources.GetObject("BtnSettings.Image_OnMove"), System.Drawing.Image)
        Me.BtnSettings.Location = New System.Drawing.Point(830, 522)
        Me.BtnSettings.Name = "BtnSettings"
        Me.BtnSettings.Size = New System.Drawing.Size(166, 76)
        Me.BtnSettings.TabIndex = 15
        Me.BtnSettings.TabStop = False
        Me.BtnSettings.ToolTipText = ""
        Me.BtnSettings.UseVisualStyleBackColor = False
        '
        'BtnDarkhastKala
        '
        Me.BtnDarkhastKala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDarkhastKala.BackColor = System.Drawing.Color.Transparent
        Me.BtnDarkhastKala.BackColor_OnMove = System.Drawing.Color.Transparent
        Me.BtnDarkhastKala.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDarkhastKala.Font_OnMove = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDarkhastKala.ForeColor_OnMove = System.Drawing.Color.Empty
        Me.BtnDarkhastKala.Image = CType(resources.GetObject("BtnDarkhastKala.Image"), System.Drawing.Image)
        Me.BtnDarkhastKala.Location = New System.Drawing.Point(598, 353)
        Me.BtnDarkhastKala.Name = "BtnDarkhastKala"
        Me.BtnDarkhastKala.Size = New System.Drawing.Size(166, 76)
        Me.BtnDarkhastKala.TabIndex = 16
        Me.BtnDarkhastKala.TabStop = False
        Me.BtnDarkhastKala.ToolTipText = ""
        Me.BtnDarkhastKala.UseVisualStyleBackColor = False
        '
        'FrmAnbarMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.ControlBox = False
        Me.Controls.Add(Me.BtnDarkhastKala)
        Me.Controls.Add(Me.BtnSettings)
        Me.Controls.Add(Me.BtnBasicInfo)
        Me.Controls.Add(Me.BtnReport)
        Me.Controls.Add(Me.BtnDefKala)
        Me.Controls.Add(Me.BtnVorood)
        Me.Controls.Add(Me.BtnKhorooj)
        Me.Controls.Add(Me.BtnAnbarDef)
        Me.Controls.Add(Me.BtnPartAnbar)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnCustomers)
        Me.Controls.Add(Me.BtnUsers)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmAnbarMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TransparencyKey = System.Drawing.SystemColors.Control
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnVorood As BaseComponent.TorlaliaButton
    Friend WithEvents BtnKhorooj As BaseComponent.TorlaliaButton
    Friend WithEvents BtnDefKala As BaseComponent.TorlaliaButton
    Friend WithEvents BtnCustomers As BaseComponent.TorlaliaButton
    Friend WithEvents BtnReport As BaseComponent.TorlaliaButton
    Friend WithEvents BtnExit As BaseComponent.TorlaliaButton
    Friend WithEvents BtnUsers As BaseComponent.TorlaliaButton
    Friend WithEvents BtnAnbarDef As BaseComponent.TorlaliaButton
    Friend WithEvents BtnPartAnbar As BaseComponent.TorlaliaButton
    Friend WithEvents BtnBasicInfo As BaseComponent.TorlaliaButton
    Friend WithEvents BtnSettings As BaseComponent.TorlaliaButton
    Friend WithEvents BtnDarkhastKala As BaseComponent.TorlaliaButton
End Class
