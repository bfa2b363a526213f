' Sets up bindings and shows a fixed calculation date when the window loads, and closes the window
' when the close button is clicked.
Partial Public Class FrmDSGATemporizzazione_2000
    Inherits System.Windows.Forms.Form

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

    Private Sub FrmInquadroDSGA_Load(ser As Object, e As EventArgs) Handles MyBase.Load

        Call InizializzaBinding()

        Dim data As Date
        data = DateSerial(2000, 9, 1)
        ' Shows the date from DateSerial(2000, 9, 1) as day, then month, then four-digit year.
        EtiDataCalcolo.Text = Format(data, "dd/MM/yyyy")


    End Sub

End Class
