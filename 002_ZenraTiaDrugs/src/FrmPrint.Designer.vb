<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrint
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
        Me.CrvAnbar = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.reportDocument1 = New CrystalDecisions.CrystalReports.Engine.ReportDocument()
        Me.SuspendLayout()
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
        Me.CrvAnbar.Size = New System.Drawing.Size(692, 447)
        Me.CrvAnbar.TabIndex = 1
        Me.CrvAnbar.ViewTimeSelectionFormula = ""
        '
        'FrmPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(692, 447)
        Me.Controls.Add(Me.CrvAnbar)
        Me.Name = "FrmPrint"
        Me.Text = "FrmPrint"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents reportDocument1 As CrystalDecisions.CrystalReports.Engine.ReportDocument
    Public WithEvents CrvAnbar As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
