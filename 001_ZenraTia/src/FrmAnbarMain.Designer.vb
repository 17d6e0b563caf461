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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAnbarMain))
        Me.ImageListVorood = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBoxVorood = New System.Windows.Forms.PictureBox
        Me.PictureBoxKhorooj = New System.Windows.Forms.PictureBox
        Me.PictureBoxDefKala = New System.Windows.Forms.PictureBox
        Me.PictureBoxCustomers = New System.Windows.Forms.PictureBox
        Me.PictureBoxReport = New System.Windows.Forms.PictureBox
        Me.PictureBoxExit = New System.Windows.Forms.PictureBox
        Me.ImageListKorooj = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListKala = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListCust = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListReport = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListExit = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.PictureBoxVorood, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxKhorooj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDefKala, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxExit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageListVorood
        '
        Me.ImageListVorood.ImageStream = CType(resources.GetObject("ImageListVorood.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListVorood.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListVorood.Images.SetKeyName(0, "Vorood1.gif")
        Me.ImageListVorood.Images.SetKeyName(1, "vorood2.gif")
        '
        'PictureBoxVorood
        '
        Me.PictureBoxVorood.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxVorood.Location = New System.Drawing.Point(715, 12)
        Me.PictureBoxVorood.Name = "PictureBoxVorood"
        Me.PictureBoxVorood.Size = New System.Drawing.Size(147, 136)
        Me.PictureBoxVorood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxVorood.TabIndex = 5
        Me.PictureBoxVorood.TabStop = False
        '
        'PictureBoxKhorooj
        '
        Me.PictureBoxKhorooj.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxKhorooj.Location = New System.Drawing.Point(682, 141)
        Me.PictureBoxKhorooj.Name = "PictureBoxKhorooj"
        Me.PictureBoxKhorooj.Size = New System.Drawing.Size(147, 136)
        Me.PictureBoxKhorooj.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxKhorooj.TabIndex = 6
        Me.PictureBoxKhorooj.TabStop = False
        '
        'PictureBoxDefKala
        '
        Me.PictureBoxDefKala.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxDefKala.Location = New System.Drawing.Point(636, 272)
        Me.PictureBoxDefKala.Name = "PictureBoxDefKala"
        Me.PictureBoxDefKala.Size = New System.Drawing.Size(125, 125)
        Me.PictureBoxDefKala.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxDefKala.TabIndex = 7
        Me.PictureBoxDefKala.TabStop = False
        '
        'PictureBoxCustomers
        '
        Me.PictureBoxCustomers.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxCustomers.Location = New System.Drawing.Point(528, 395)
        Me.PictureBoxCustomers.Name = "PictureBoxCustomers"
        Me.PictureBoxCustomers.Size = New System.Drawing.Size(147, 136)
        Me.PictureBoxCustomers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxCustomers.TabIndex = 8
        Me.PictureBoxCustomers.TabStop = False
        '
        'PictureBoxReport
        '
        Me.PictureBoxReport.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxReport.Location = New System.Drawing.Point(393, 518)
        Me.PictureBoxReport.Name = "PictureBoxReport"
        Me.PictureBoxReport.Size = New System.Drawing.Size(147, 136)
        Me.PictureBoxReport.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxReport.TabIndex = 9
        Me.PictureBoxReport.TabStop = False
        '
        'PictureBoxExit
        '
        Me.PictureBoxExit.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxExit.Location = New System.Drawing.Point(34, 518)
        Me.PictureBoxExit.Name = "PictureBoxExit"
        Me.PictureBoxExit.Size = New System.Drawing.Size(147, 136)
        Me.PictureBoxExit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxExit.TabIndex = 10
        Me.PictureBoxExit.TabStop = False
        '
        'ImageListKorooj
        '
        Me.ImageListKorooj.ImageStream = CType(resources.GetObject("ImageListKorooj.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListKorooj.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListKorooj.Images.SetKeyName(0, "Khorooj1.gif")
        Me.ImageListKorooj.Images.SetKeyName(1, "khorooj2.gif")
        '
        'ImageListKala
        '
        Me.ImageListKala.ImageStream = CType(resources.GetObject("ImageListKala.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListKala.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListKala.Images.SetKeyName(0, "DarkhastKalaSmall.gif")
        Me.ImageListKala.Images.SetKeyName(1, "DarkhastKala.gif")
        '
        'ImageListCust
        '
        Me.ImageListCust.ImageStream = CType(resources.GetObject("ImageListCust.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListCust.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListCust.Images.SetKeyName(0, "Customer.gif")
        Me.ImageListCust.Images.SetKeyName(1, "Customer2.gif")
        '
        'ImageListReport
        '
        Me.ImageListReport.ImageStream = CType(resources.GetObject("ImageListReport.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListReport.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListReport.Images.SetKeyName(0, "Report1.gif")
        Me.ImageListReport.Images.SetKeyName(1, "Report2.gif")
        '
        'ImageListExit
        '
        Me.ImageListExit.ImageStream = CType(resources.GetObject("ImageListExit.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListExit.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListExit.Images.SetKeyName(0, "Exit.gif")
        Me.ImageListExit.Images.SetKeyName(1, "Exit2.gif")
        '
        'FrmAnbarMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(892, 666)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBoxExit)
        Me.Controls.Add(Me.PictureBoxReport)
        Me.Controls.Add(Me.PictureBoxCustomers)
        Me.Controls.Add(Me.PictureBoxDefKala)
        Me.Controls.Add(Me.PictureBoxKhorooj)
        Me.Controls.Add(Me.PictureBoxVorood)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmAnbarMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TransparencyKey = System.Drawing.SystemColors.Control
        CType(Me.PictureBoxVorood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhorooj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDefKala, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxExit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageListVorood As System.Windows.Forms.ImageList
    Friend WithEvents PictureBoxVorood As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxKhorooj As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxDefKala As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxCustomers As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxReport As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxExit As System.Windows.Forms.PictureBox
    Friend WithEvents ImageListKorooj As System.Windows.Forms.ImageList
    Friend WithEvents ImageListKala As System.Windows.Forms.ImageList
    Friend WithEvents ImageListCust As System.Windows.Forms.ImageList
    Friend WithEvents ImageListReport As System.Windows.Forms.ImageList
    Friend WithEvents ImageListExit As System.Windows.Forms.ImageList
End Class
