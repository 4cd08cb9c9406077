Partial Class FrmIngInforme
    Inherits System.Windows.Forms.Form

End Class
