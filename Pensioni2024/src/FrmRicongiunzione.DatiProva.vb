' Loads a fixed sample case into the form when its button is clicked. The handler first writes the
' test values into the shared C_Ricongiunzione object, then copies each one back out into its text
' box, and finally calls Ricalcola.
Imports CalcoloPensioni

Partial Public Class FrmRicongiunzione
    Inherits System.Windows.Forms.Form

    Private Sub CmdDatiProva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDatiProva.Click
        ' Each period is split into separate years, months and days fields: here 18 years, 7
        ' months and 29 days held.
        C_Ricongiunzione.AnniTotaliPosseduti = 18
        C_Ricongiunzione.MesiTotaliPosseduti = 7
        C_Ricongiunzione.GiorniTotaliPosseduti = 29
        C_Ricongiunzione.DataPresentazioneDomandaP = "01/09/1999"
        C_Ricongiunzione.AnniRiscattoRichiesti_Fine92 = 12
        C_Ricongiunzione.MesiRiscattoRichiesti_Fine92 = 2
        C_Ricongiunzione.GiorniRiscattoRichiesti_Fine92 = 16
        C_Ricongiunzione.StipLordoDataDomanda = 23352720D
        C_Ricongiunzione.NumeroRate = 120
        C_Ricongiunzione.ContributiVersati = 47000000D
        CkLire.Checked = True

        ' The text boxes are filled from the object rather than from literals, so each shown value
        ' matches what was stored.
        MtxtDataPresentazioneDomanda.Text = C_Ricongiunzione.DataPresentazioneDomandaP
        MTxtStipLordoDataDomanda.Text = C_Ricongiunzione.StipLordoDataDomanda.ToString
        MTxtContributiVersati.Text = CStr(C_Ricongiunzione.ContributiVersati)
        TxtAnniRiscattoRichiesti.Text = C_Ricongiunzione.AnniRiscattoRichiesti_Fine92.ToString
        TxtMesiRiscattoRichiesti.Text = C_Ricongiunzione.MesiRiscattoRichiesti_Fine92.ToString
        TxtGiorniRiscattoRichiesti.Text = C_Ricongiunzione.GiorniRiscattoRichiesti_Fine92.ToString
        TxtAnniTotaliPosseduti.Text = C_Ricongiunzione.AnniTotaliPosseduti.ToString
        TxtMesiTotaliPosseduti.Text = C_Ricongiunzione.MesiTotaliPosseduti.ToString
        TxtGiorniTotaliPosseduti.Text = C_Ricongiunzione.GiorniTotaliPosseduti.ToString
        TxtNumeroRate.Text = C_Ricongiunzione.NumeroRate.ToString

        ' Called last, once the object and the text boxes hold the same sample values.
        Ricalcola()
    End Sub

End Class
