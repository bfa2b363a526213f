Partial Class MdiFrmBase
    Inherits System.Windows.Forms.Form

    Public WithEvents BarraStato As System.Windows.Forms.StatusBar
    Public WithEvents BpMessaggio As System.Windows.Forms.StatusBarPanel
    Public WithEvents BpTFS_TFR As System.Windows.Forms.StatusBarPanel
End Class
