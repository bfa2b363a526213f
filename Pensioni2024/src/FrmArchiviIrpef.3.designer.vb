Partial Class FrmArchiviIrpef
    Inherits System.Windows.Forms.Form


End Class
