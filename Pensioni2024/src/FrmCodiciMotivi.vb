''' <summary>
''' Shows the motivation-code archive table from the shared career dataset in a grid when the form
''' loads, and closes on the button.
''' </summary>
Public Class FrmCodiciMotivazioni
    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Close()

    End Sub

    Private Sub FrmCodiciMotivazioni_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        ' The grid binds to the shared table itself rather than a copy of its rows.
        GrdCodiciMotivazioni.DataSource = VbAvvioPensione.DsCarriera.TabMotivazione_Archivio

    End Sub
End Class

Public Class ClsImportoRiscattoContributivo

End Class
