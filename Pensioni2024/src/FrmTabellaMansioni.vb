''' <summary>
''' Binds the grid to the shared TabMansione table when the form loads, so the grid reads and edits
''' that table directly, and closes on CmdChiudi.
''' </summary>
Public Class FrmTabellaMansioni

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub

    Private Sub FrmCodiciMotivazioni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set before the data source so that only the columns defined on the grid appear, with
        ' none generated from the table.
        GrdCodiciMansioni.AutoGenerateColumns = False
        GrdCodiciMansioni.DataSource = VbAvvioPensione.DsArcPensDip.TabMansione
    End Sub

End Class
