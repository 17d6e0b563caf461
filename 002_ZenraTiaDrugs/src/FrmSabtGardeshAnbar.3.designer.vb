Partial Class FrmSabtGardeshAnbar
    Inherits System.Windows.Forms.Form

End Class
