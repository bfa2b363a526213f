Partial Class FrmDSGATemporizzazione_2000
    Inherits System.Windows.Forms.Form

End Class
