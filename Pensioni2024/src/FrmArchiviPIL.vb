''' <summary>
''' Shows the IndicePIL table of the shared DsStipendi dataset in a grid sorted by Anno, so edits
''' land in that DataTable through the view; saving commits pending grid edits and then writes the
''' table back to the database through an OleDb adapter.
''' </summary>
Public Class FrmArchiviPIL
    Dim DvIndice As New DataView

    Private Sub FrmArchiviPIL_Load(sender As Object, e As EventArgs) Handles Me.Load
        DvIndice.Table = DsStipendi.Tables("IndicePIL")
        DvIndice.Sort = "Anno Asc"

        GrdIndiciPIL.AutoGenerateColumns = True
        GrdIndiciPIL.DataSource = DvIndice
    End Sub

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Call Me.Close()
        Call Me.Dispose()
    End Sub

    Private Sub CmdSalva_Click(sender As Object, e As EventArgs) Handles CmdSalva.Click
        Dim strSQL As String, CmbInd As OleDb.OleDbCommand, DaIndice As OleDb.OleDbDataAdapter

        strSQL = "SELECT * FROM IndicePIL"
        CmbInd = New OleDb.OleDbCommand(strSQL, VbAvvioPensione.CnStipendi)
        DaIndice = New OleDb.OleDbDataAdapter(CmbInd)
        ' AddWithKey loads the table's primary key along with the schema.
        DaIndice.MissingSchemaAction = MissingSchemaAction.AddWithKey

        CreaComandi(DaIndice)

        Try
            ' Commit the cell and row being edited first, otherwise Update would miss them.
            GrdIndiciPIL.EndEdit()
            Me.BindingContext(DvIndice).EndCurrentEdit()
            Call VbAvvioPensione.CnStipendi.Open()
            DaIndice.Update(VbAvvioPensione.DsStipendi, "IndicePIL")
            VbAvvioPensione.DsStipendi.Tables("IndicePIL").AcceptChanges()
        Catch excpt As DuplicateNameException
            ' Anno presente 2 volte
        Catch excError As Exception
            MsgBox(excError.Message, vbCritical, "General Error")
        Finally
            ' Runs even after a failed save, so the connection opened above is never left open.
            VbAvvioPensione.CnStipendi.Close()
        End Try
    End Sub
End Class
