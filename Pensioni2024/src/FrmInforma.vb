' Fills the about box from the assembly's metadata, with ProPro.Informa as the description and
' DataSca as the expiry date, and closes it on OK.
Imports System.IO
Public NotInheritable Class FrmInforma

    Private Sub FrmInforma_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Impostare il titolo della finestra di dialogo, ottenere automaticamente dal titolo dell'applicazione.
        Dim ApplicationTitle As String
        ' If the assembly has no title, the caption falls back to the assembly name with any
        ' extension removed.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("Informazioni su {0}", ApplicationTitle)
        ' Inizializzare il testo della finestra di dialogo.
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = String.Format("Versione {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        Me.TextBoxDescription.Text = ProPro.Informa
        ' ToShortDateString follows the current culture, so the expiry date's format depends on
        ' the machine's regional settings.
        EtiDataScadenza.Text = "Data Scadenza: " & DataSca.ToShortDateString
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
