' Form part whose close-button handler closes the form and then explicitly disposes it through the
' base Form class.
Partial Public Class FrmArchiviIrpef
    Inherits System.Windows.Forms.Form

#Region "Codice generato da Progettazione Windows Form "
#End Region

    Private Sub CmdChiudi_Click(sender As System.Object, e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

End Class
