''' <summary>
''' Years and months of seniority at DatiInserimento.DataRiferimento: legal and economic, and
''' economic only. The callers set the reference date and say who they are in EtiChiamante (1 =
''' inquadramento 1996, 2 = DSGA 2000), then read DatiInserimento back after ShowDialog; Inserisci
''' is what writes it.
''' </summary>
Public Class FrmDatiInizialiInput

    Private Sub FrmDatiInizialiInput_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With DatiInserimento
            EtiDataRiferimento.Text = If(.DataRiferimento = Nothing, "", .DataRiferimento.ToShortDateString)
            TxtAnniGiuridici.Text = .AnniGiur.ToString
            TxtMesiGiuridici.Text = .MesiGiur.ToString
            TxtAnniEconomici.Text = .AnniEcon.ToString
            TxtMesiEconomici.Text = .MesiEcon.ToString
        End With
    End Sub

    Private Sub CmdInserisci_Click(sender As Object, e As EventArgs) Handles CmdInserisci.Click
        Dim Caselle() As TextBox = {TxtAnniGiuridici, TxtMesiGiuridici, TxtAnniEconomici, TxtMesiEconomici}
        Dim Valori(3) As Integer
        For i As Integer = 0 To 3
            If Not Integer.TryParse(Caselle(i).Text, Valori(i)) OrElse Valori(i) < 0 Then
                MsgBox("Il dato inserito è errato", MsgBoxStyle.Critical, "Attenzione")
                Caselle(i).Focus()
                Exit Sub
            End If
        Next
        With DatiInserimento
            .AnniGiur = Valori(0) : .MesiGiur = Valori(1)
            .AnniEcon = Valori(2) : .MesiEcon = Valori(3)
            ' The totals are normalised as in Clscarriera.SalvaCarrieraRuolo: 3 years 8 months plus
            ' 1 year 7 months give 5 years 3 months.
            .MesiTot = .MesiGiur + .MesiEcon + (.AnniGiur + .AnniEcon) * 12
            .AnniTot = .MesiTot \ 12
            .MesiTot = .MesiTot Mod 12
        End With
        Close()
    End Sub

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Close()
    End Sub

    ''' <summary>
    ''' The default instance is reused, so the next caller finds the insert button that the
    ''' menu hides visible again and no caller mark.
    ''' </summary>
    Private Sub FrmDatiInizialiInput_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        CmdInserisci.Visible = True
        EtiChiamante.Text = ""
    End Sub

End Class
