Public Class FrmSceltaData

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        ' Ends the dialog without disposing the form (shown with ShowDialog). Hide would leave
        ' the main window disabled under Mono.
        Me.Close()
    End Sub

    Private Sub CmdInserisci_Click(sender As Object, e As EventArgs) Handles CmdInserisci.Click

        Try
            ' Parsed with the current culture; incomplete mask text throws, leaving the stored
            ' date unchanged.
            Dim DataA As Date = Date.Parse(Me.MDataScelta.Text)
            DatiAnagrafe.C_DateTFS_TFR.DataInizioTFR_Fornita = DataA
        Catch ex As Exception
            MostraErrore(ex, "Scelta Data", "")
        End Try
    End Sub
End Class
