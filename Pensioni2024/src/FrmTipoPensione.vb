''' <summary>
''' Chooses the type of pension of the employee in memory, from the same list as FrmAnagrafe.
''' </summary>
Public Class FrmTipoPensione

    Private Sub FrmTipoPensione_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LstTipoPensione.DisplayMember = "CausalePensione"
        LstTipoPensione.ValueMember = "CodicePensione"
        LstTipoPensione.DataSource = New DataView(DsArcPensDip.Tables("TipoPensione"), "FlagFornero = TRUE", "Posizione ASC", DataViewRowState.CurrentRows)
        LstTipoPensione.SelectedValue = DatiAnagrafe.CodiceTipoPensione
    End Sub

    Private Sub CmdScegli_Click(sender As Object, e As EventArgs) Handles CmdScegli.Click, LstTipoPensione.DoubleClick
        If LstTipoPensione.SelectedValue Is Nothing Then Exit Sub
        ' Code and name are stored together, as FrmAnagrafe does, and its combo shows the choice.
        DatiAnagrafe.CodiceTipoPensione = LstTipoPensione.SelectedValue
        DatiAnagrafe.NomeTipoPensione = LstTipoPensione.Text
        FrmAnagrafe.CmbTipoPensione.SelectedValue = DatiAnagrafe.CodiceTipoPensione
        Close()
    End Sub

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Close()
    End Sub

End Class
