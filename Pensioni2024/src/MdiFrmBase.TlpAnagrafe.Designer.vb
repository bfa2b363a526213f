Partial Class MdiFrmBase
    Inherits System.Windows.Forms.Form

    Private WithEvents TlpAnagrafe As System.Windows.Forms.TableLayoutPanel
End Class
