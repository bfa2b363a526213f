''' <summary>
''' Shows TFR data by binding two grids to tables of the shared datasets in VbAvvioPensione; the
''' close button disposes the form.
''' </summary>
Public Class FrmRiepilogoTFR

    Private Sub FrmRiepilogoTFR_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the columns defined in the designer are shown, not one per table field.
        GrdStipendiMensili.AutoGenerateColumns = False
        GrdStipendiMensili.DataSource = VbAvvioPensione.DsCalcoli.StipendiMensiliTFR

        GrdDatiTFR.AutoGenerateColumns = False
        GrdDatiTFR.DataSource = VbAvvioPensione.DsResoconti.CalcoloTFR
    End Sub

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
