<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCustomers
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
        Me.TorlaliaToolbar1 = New BaseComponent.TorlaliaToolbar
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.DgvCustomers = New System.Windows.Forms.DataGridView
        Me.CustomerId = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustTel = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustAddress = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IsKharidar = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.IsForooshande = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.IsTahvilGirande = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.IsAnbarDar = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.IsBuilderFactory = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DgvCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TorlaliaToolbar1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 502)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(952, 47)
        Me.Panel1.TabIndex = 0
        '
        'TorlaliaToolbar1
        '
        Me.TorlaliaToolbar1.BackingTo = Nothing
        Me.TorlaliaToolbar1.BindingSource = Nothing
        Me.TorlaliaToolbar1.ButtonAdd_Visible = False
        Me.TorlaliaToolbar1.ButtonDelete_Visible = False
        Me.TorlaliaToolbar1.ButtonEdit_Visible = True
        Me.TorlaliaToolbar1.ButtonPrint_Visible = True
        Me.TorlaliaToolbar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TorlaliaToolbar1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TorlaliaToolbar1.Location = New System.Drawing.Point(0, 0)
        Me.TorlaliaToolbar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TorlaliaToolbar1.Name = "TorlaliaToolbar1"
        Me.TorlaliaToolbar1.Navigator_Visible = False
        Me.TorlaliaToolbar1.Size = New System.Drawing.Size(952, 47)
        Me.TorlaliaToolbar1.TabIndex = 0
        Me.TorlaliaToolbar1.ToolbarLanguage = BaseComponent.TorlaliaToolbar.ToolbarLan.Farsi
        Me.TorlaliaToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.DgvCustomers)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(952, 502)
        Me.Panel2.TabIndex = 1
        '
        'DgvCustomers
        '
        Me.DgvCustomers.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgvCustomers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvCustomers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomerId, Me.CustomerName, Me.CustTel, Me.CustAddress, Me.IsKharidar, Me.IsForooshande, Me.IsTahvilGirande, Me.IsAnbarDar, Me.IsBuilderFactory})
        Me.DgvCustomers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DgvCustomers.Location = New System.Drawing.Point(0, 0)
        Me.DgvCustomers.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DgvCustomers.Name = "DgvCustomers"
        Me.DgvCustomers.Size = New System.Drawing.Size(952, 502)
        Me.DgvCustomers.TabIndex = 0
        '
        'CustomerId
        '
        Me.CustomerId.DataPropertyName = "CustomerId"
        Me.CustomerId.HeaderText = "CustomerId"
        Me.CustomerId.Name = "CustomerId"
        Me.CustomerId.Visible = False
        '
        'CustomerName
        '
        Me.CustomerName.DataPropertyName = "CustomerName"
        Me.CustomerName.FillWeight = 200.0!
        Me.CustomerName.HeaderText = "نام "
        Me.CustomerName.Name = "CustomerName"
        '
        'CustTel
        '
        Me.CustTel.DataPropertyName = "CustTel"
        Me.CustTel.FillWeight = 300.0!
        Me.CustTel.HeaderText = "تلفن"
        Me.CustTel.Name = "CustTel"
        '
        'CustAddress
        '
        Me.CustAddress.DataPropertyName = "CustAddress"
        Me.CustAddress.FillWeight = 500.0!
        Me.CustAddress.HeaderText = "آدرس"
        Me.CustAddress.Name = "CustAddress"
        '
        'IsKharidar
        '
        Me.IsKharidar.DataPropertyName = "IsKharidar"
        Me.IsKharidar.HeaderText = "خریدار"
        Me.IsKharidar.Name = "IsKharidar"
        Me.IsKharidar.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IsKharidar.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'IsForooshande
        '
        Me.IsForooshande.DataPropertyName = "IsForooshande"
        Me.IsForooshande.HeaderText = "فروشنده"
        Me.IsForooshande.Name = "IsForooshande"
        Me.IsForooshande.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IsForooshande.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'IsTahvilGirande
        '
        Me.IsTahvilGirande.DataPropertyName = "IsTahvilGirande"
        Me.IsTahvilGirande.HeaderText = "تحویل گیرنده"
        Me.IsTahvilGirande.Name = "IsTahvilGirande"
        Me.IsTahvilGirande.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IsTahvilGirande.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'IsAnbarDar
        '
        Me.IsAnbarDar.DataPropertyName = "IsAnbarDar"
        Me.IsAnbarDar.HeaderText = "انباردار"
        Me.IsAnbarDar.Name = "IsAnbarDar"
        Me.IsAnbarDar.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IsAnbarDar.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'IsBuilderFactory
        '
        Me.IsBuilderFactory.DataPropertyName = "IsBuilderFactory"
        Me.IsBuilderFactory.HeaderText = "کارخانه سازنده است"
        Me.IsBuilderFactory.Name = "IsBuilderFactory"
        '
        'FrmCustomers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(952, 549)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmCustomers"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "مشتریان"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.DgvCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DgvCustomers As System.Windows.Forms.DataGridView
    Friend WithEvents TorlaliaToolbar1 As BaseComponent.TorlaliaToolbar
    Friend WithEvents CustomerId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustTel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustAddress As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IsKharidar As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IsForooshande As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IsTahvilGirande As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IsAnbarDar As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IsBuilderFactory As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
