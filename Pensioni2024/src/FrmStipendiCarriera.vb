''' <summary>
''' Shows, by date, the salary rows that Clscarriera.CalcolaStipendiCarriera wrote for the career
''' of FrmImmissioneRuolo.
''' </summary>
Public Class FrmStipendiCarriera

    Private Sub FrmStipendiCarriera_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GrdStipendiCarriera.DataSource = New DataView(DsCarriera.RiepilogoImportiStipendi, "", "DataCorrente ASC", DataViewRowState.CurrentRows)
    End Sub

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Close()
    End Sub

End Class
