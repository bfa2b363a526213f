' Shows the IndiciIstat table of the shared dataset in a grid and saves the edits back through an
' OleDb adapter. Loading binds the grid and then calls RivalutaIstat, while saving opens the
' shared connection, sends the changed rows and closes it again.
Imports System.Data.OleDb

Public Class FrmIndiciIstat

    Private Sub FrmIndicIstat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the columns defined on the grid are shown.
        GrdIndiciIstat.AutoGenerateColumns = False
        GrdIndiciIstat.DataSource = DsStipendi.Tables("IndiciIstat")
        CAV_IndiciIstat.RivalutaIstat(-1)
    End Sub

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub CmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSalva.Click
        Dim strSQL As String = "SELECT * FROM IndiciIstat"
        Dim cmd1 As New OleDbCommand(strSQL, CnIrpef)
        Dim daIstat As New OleDbDataAdapter(cmd1)
        daIstat.MissingSchemaAction = MissingSchemaAction.AddWithKey
        CreaComandi(daIstat)
        Try
            ' Commits the cell still being edited so that Update sends its value.
            GrdIndiciIstat.EndEdit()
            CnIrpef.Open()
            daIstat.Update(dsStipendi, "IndiciIstat")
            dsStipendi.Tables("IndiciIstat").AcceptChanges()
        Catch ex As System.Data.DuplicateNameException

        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Critical, "General Error")
        Finally
            ' The shared connection is closed whether or not the update failed.
            CnIrpef.Close()
        End Try

    End Sub
End Class
