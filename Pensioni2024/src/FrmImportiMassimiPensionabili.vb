''' <summary>
''' When the form loads, it binds three grids, one per maximum-pensionable-amount table held in
''' VbAvvioPensione.DsArchivi, and the close button shuts the form.
''' </summary>
Public Class FrmImportiMassimiPensionabili

    Private Sub FrmImportiMassimiPensionabili_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dw As New DataView(VbAvvioPensione.DsPensione.Tables("ImportiStipendiMedi"))
        dw.RowFilter = "TipoCalcoloMedia not like 'I'"
        ' With automatic columns off, each grid shows only the columns already defined on it, so a
        ' new table field stays hidden until a matching column is added.
        GrdContributivo.AutoGenerateColumns = False
        GrdContributivo.DataSource = VbAvvioPensione.DsArchivi.ImportoMassimoPensionabileContributivo

        GrdretributivoQuotaA.AutoGenerateColumns = False
        GrdretributivoQuotaA.DataSource = VbAvvioPensione.DsArchivi.ImportoMassimoPensionabileQuotaA
        GrdRetributivoQuotaB.AutoGenerateColumns = False
        GrdRetributivoQuotaB.DataSource = VbAvvioPensione.DsArchivi.ImportoMassimoPensionabileQuotaB
    End Sub

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub


End Class
