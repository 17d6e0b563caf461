<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBaseInformation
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
        Me.lstType = New System.Windows.Forms.ListBox()
        Me.TblTypeBasicInfoBind = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_BasicInfo = New ZenraTiaDrugs.DS_BasicInfo()
        Me.lstInfo = New System.Windows.Forms.ListBox()
        Me.TblInfoBasicBind = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbNewDesc = New BaseComponent.TorlaliaTextBox()
        Me.TblTypeBasicInfoTA = New ZenraTiaDrugs.DS_BasicInfoTableAdapters.TblAnbarTypeBasicInfoTableAdapter()
        Me.TblInfoBasicTA = New ZenraTiaDrugs.DS_BasicInfoTableAdapters.TblAnbarInfoBasicTableAdapter()
        Me.AliToolbar1 = New BaseComponent.TorlaliaToolbar()
        Me.PanelControl1 = New System.Windows.Forms.Panel()
        Me.PanelControl6 = New System.Windows.Forms.Panel()
        Me.PanelControl5 = New System.Windows.Forms.Panel()
        Me.PanelControl2 = New System.Windows.Forms.Panel()
        Me.PanelControl4 = New System.Windows.Forms.Panel()
        Me.PanelControl9 = New System.Windows.Forms.Panel()
        Me.PanelControl8 = New System.Windows.Forms.Panel()
        Me.PanelControl7 = New System.Windows.Forms.Panel()
        Me.PanelControl3 = New System.Windows.Forms.Panel()
        CType(Me.TblTypeBasicInfoBind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_BasicInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblInfoBasicBind, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.PanelControl6.SuspendLayout()
        Me.PanelControl5.SuspendLayout()
        Me.PanelControl2.SuspendLayout()
        Me.PanelControl4.SuspendLayout()
        Me.PanelControl9.SuspendLayout()
        Me.PanelControl8.SuspendLayout()
        Me.PanelControl7.SuspendLayout()
        Me.PanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstType
        '
        Me.lstType.DataSource = Me.TblTypeBasicInfoBind
        Me.lstType.DisplayMember = "Desc"
        Me.lstType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstType.Font = New System.Drawing.Font("B Nazanin", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lstType.FormattingEnabled = True
        Me.lstType.ItemHeight = 28
        Me.lstType.Location = New System.Drawing.Point(0, 0)
        Me.lstType.Name = "lstType"
        Me.lstType.Size = New System.Drawing.Size(273, 396)
        Me.lstType.TabIndex = 2
        Me.lstType.ValueMember = "TypeID"
        '
        'TblTypeBasicInfoBind
        '
        Me.TblTypeBasicInfoBind.DataMember = "TblAnbarTypeBasicInfo"
        Me.TblTypeBasicInfoBind.DataSource = Me.DS_BasicInfo
        '
        'DS_BasicInfo
        '
        Me.DS_BasicInfo.DataSetName = "DS_BasicInfo"
        Me.DS_BasicInfo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lstInfo
        '
        Me.lstInfo.DataSource = Me.TblInfoBasicBind
        Me.lstInfo.DisplayMember = "Desc"
        Me.lstInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstInfo.Font = New System.Drawing.Font("B Nazanin", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lstInfo.FormattingEnabled = True
        Me.lstInfo.ItemHeight = 24
        Me.lstInfo.Location = New System.Drawing.Point(0, 0)
        Me.lstInfo.Name = "lstInfo"
        Me.lstInfo.Size = New System.Drawing.Size(394, 364)
        Me.lstInfo.TabIndex = 2
        Me.lstInfo.ValueMember = "Id"
        '
        'TblInfoBasicBind
        '
        Me.TblInfoBasicBind.DataMember = "TblAnbarInfoBasic"
        Me.TblInfoBasicBind.DataSource = Me.DS_BasicInfo
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 50.0!)
        Me.Label1.Location = New System.Drawing.Point(1, 196)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 76)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "{"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("B Nazanin", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(110, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 26)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "موضوع اطلاعات پایه:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("B Nazanin", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(304, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(77, 26)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "زیرمجموعه:"
        '
        'tbNewDesc
        '
        Me.tbNewDesc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInfoBasicBind, "Desc", True))
        Me.tbNewDesc.DefaultLanguage = BaseComponent.TorlaliaTextBox.DefaultLan.Persian
        Me.tbNewDesc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbNewDesc.Font = New System.Drawing.Font("B Nazanin", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.tbNewDesc.LanguageChangeKey = System.Windows.Forms.Keys.F12
        Me.tbNewDesc.Location = New System.Drawing.Point(0, 0)
        Me.tbNewDesc.Name = "tbNewDesc"
        Me.tbNewDesc.OnlyNumber = False
        Me.tbNewDesc.Size = New System.Drawing.Size(394, 33)
        Me.tbNewDesc.TabIndex = 6
        Me.tbNewDesc.ToolTipText = ""
        '
        'TblTypeBasicInfoTA
        '
        Me.TblTypeBasicInfoTA.ClearBeforeFill = True
        '
        'TblInfoBasicTA
        '
        Me.TblInfoBasicTA.ClearBeforeFill = True
        '
        'AliToolbar1
        '
        Me.AliToolbar1.BackingTo = Nothing
        Me.AliToolbar1.BindingSource = Nothing
        Me.AliToolbar1.ButtonAdd_Visible = True
        Me.AliToolbar1.ButtonDelete_Visible = True
        Me.AliToolbar1.ButtonEdit_Visible = True
        Me.AliToolbar1.ButtonPrint_Visible = True
        Me.AliToolbar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.AliToolbar1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AliToolbar1.Location = New System.Drawing.Point(0, 453)
        Me.AliToolbar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AliToolbar1.Name = "AliToolbar1"
        Me.AliToolbar1.Navigator_Visible = False
        Me.AliToolbar1.Size = New System.Drawing.Size(726, 46)
        Me.AliToolbar1.TabIndex = 7
        Me.AliToolbar1.ToolbarLanguage = BaseComponent.TorlaliaToolbar.ToolbarLan.Farsi
        Me.AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PanelControl6)
        Me.PanelControl1.Controls.Add(Me.PanelControl5)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl1.Location = New System.Drawing.Point(453, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(273, 453)
        Me.PanelControl1.TabIndex = 8
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.lstType)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl6.Location = New System.Drawing.Point(0, 38)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(273, 415)
        Me.PanelControl6.TabIndex = 6
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.Label2)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(273, 38)
        Me.PanelControl5.TabIndex = 5
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.PanelControl4)
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(453, 453)
        Me.PanelControl2.TabIndex = 9
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.PanelControl9)
        Me.PanelControl4.Controls.Add(Me.PanelControl8)
        Me.PanelControl4.Controls.Add(Me.PanelControl7)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(394, 453)
        Me.PanelControl4.TabIndex = 8
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.lstInfo)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl9.Location = New System.Drawing.Point(0, 39)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(394, 371)
        Me.PanelControl9.TabIndex = 9
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.tbNewDesc)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl8.Location = New System.Drawing.Point(0, 410)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(394, 43)
        Me.PanelControl8.TabIndex = 8
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.Label3)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(394, 39)
        Me.PanelControl7.TabIndex = 7
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.Label1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl3.Location = New System.Drawing.Point(394, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(59, 453)
        Me.PanelControl3.TabIndex = 7
        '
        'frmBaseInformation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(726, 499)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.AliToolbar1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.KeyPreview = True
        Me.Name = "frmBaseInformation"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "اطلاعات پایه"
        CType(Me.TblTypeBasicInfoBind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_BasicInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblInfoBasicBind, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl6.ResumeLayout(False)
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl9.ResumeLayout(False)
        Me.PanelControl8.ResumeLayout(False)
        Me.PanelControl8.PerformLayout()
        Me.PanelControl7.ResumeLayout(False)
        Me.PanelControl7.PerformLayout()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstType As System.Windows.Forms.ListBox
    Friend WithEvents lstInfo As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DS_BasicInfo As ZenraTiaDrugs.DS_BasicInfo
    Friend WithEvents TblTypeBasicInfoBind As System.Windows.Forms.BindingSource
    Friend WithEvents TblTypeBasicInfoTA As ZenraTiaDrugs.DS_BasicInfoTableAdapters.TblAnbarTypeBasicInfoTableAdapter
    Friend WithEvents TblInfoBasicBind As System.Windows.Forms.BindingSource
    Friend WithEvents TblInfoBasicTA As ZenraTiaDrugs.DS_BasicInfoTableAdapters.TblAnbarInfoBasicTableAdapter
    Friend WithEvents tbNewDesc As BaseComponent.TorlaliaTextBox
    Friend WithEvents AliToolbar1 As BaseComponent.TorlaliaToolbar
    Friend WithEvents PanelControl1 As System.Windows.Forms.Panel
    Friend WithEvents PanelControl2 As System.Windows.Forms.Panel
    Friend WithEvents PanelControl3 As System.Windows.Forms.Panel
    Friend WithEvents PanelControl6 As System.Windows.Forms.Panel
    Friend WithEvents PanelControl5 As System.Windows.Forms.Panel
    Friend WithEvents PanelControl4 As System.Windows.Forms.Panel
    Friend WithEvents PanelControl9 As System.Windows.Forms.Panel
    Friend WithEvents PanelControl8 As System.Windows.Forms.Panel
    Friend WithEvents PanelControl7 As System.Windows.Forms.Panel
End Class
