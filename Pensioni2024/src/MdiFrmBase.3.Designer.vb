Partial Class MdiFrmBase
    Inherits System.Windows.Forms.Form

End Class
