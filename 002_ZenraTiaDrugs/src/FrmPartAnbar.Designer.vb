<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPartAnbar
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
        Me.DgvPartAnbar = New System.Windows.Forms.DataGridView()
        Me.PartAnbarId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PartAnbarName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DgvPartAnbar, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TorlaliaToolbar1.Location = New System.Drawing.Point(0, 274)
        Me.TorlaliaToolbar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TorlaliaToolbar1.Name = "TorlaliaToolbar1"
        Me.TorlaliaToolbar1.Navigator_Visible = False
        Me.TorlaliaToolbar1.Size = New System.Drawing.Size(707, 48)
        Me.TorlaliaToolbar1.TabIndex = 0
        Me.TorlaliaToolbar1.ToolbarLanguage = BaseComponent.TorlaliaToolbar.ToolbarLan.Farsi
        Me.TorlaliaToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
        '
        'DgvPartAnbar
        '
        Me.DgvPartAnbar.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgvPartAnbar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvPartAnbar.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PartAnbarId, Me.PartAnbarName})
        Me.DgvPartAnbar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DgvPartAnbar.Location = New System.Drawing.Point(0, 0)
        Me.DgvPartAnbar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DgvPartAnbar.Name = "DgvPartAnbar"
        Me.DgvPartAnbar.Size = New System.Drawing.Size(707, 274)
        Me.DgvPartAnbar.TabIndex = 1
        '
        'PartAnbarId
        '
        Me.PartAnbarId.DataPropertyName = "PartAnbarId"
        Me.PartAnbarId.FillWeight = 110.0!
        Me.PartAnbarId.HeaderText = "کد بخش / اتاق"
        Me.PartAnbarId.Name = "PartAnbarId"
        '
        'PartAnbarName
        '
        Me.PartAnbarName.DataPropertyName = "PartAnbarName"
        Me.PartAnbarName.FillWeight = 400.0!
        Me.PartAnbarName.HeaderText = "نام بخش / اتاق"
        Me.PartAnbarName.Name = "PartAnbarName"
        '
        'FrmPartAnbar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(707, 322)
        Me.Controls.Add(Me.DgvPartAnbar)
        Me.Controls.Add(Me.TorlaliaToolbar1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmPartAnbar"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "معرفی بخش / اتاق"
        CType(Me.DgvPartAnbar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TorlaliaToolbar1 As BaseComponent.TorlaliaToolbar
    Friend WithEvents DgvPartAnbar As System.Windows.Forms.DataGridView
    Friend WithEvents PartAnbarId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PartAnbarName As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
