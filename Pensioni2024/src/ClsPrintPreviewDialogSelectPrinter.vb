Imports System.DirectoryServices.ActiveDirectory
Imports System.Windows.Forms
Imports System.Drawing.Printing
Public Class ClsPrintPreviewDialogSelectPrinter : Inherits System.Windows.Forms.PrintPreviewDialog

    Sub New()
        InitializeComponent()
    End Sub

    Private Sub myPrintPreview_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Under Mono the dialog's toolbar is a ToolBar whose first button is Print: it goes to MyPrintItemClicked too.
        Dim BarraMono As ToolBar = Me.Controls.OfType(Of ToolBar)().FirstOrDefault()
        If BarraMono IsNot Nothing Then
            AddHandler BarraMono.ButtonClick, Sub(s As Object, a As ToolBarButtonClickEventArgs) If a.Button Is BarraMono.Buttons(0) Then MyPrintItemClicked(s, a)
            Return
        End If
        ' The designer puts CkStampa at child index 0, so the built-in toolstrip is expected at
        ' index 1; a different control order makes this cast fail.
        Dim myToolStrip As ToolStrip = CType(Me.Controls(1), ToolStrip) ' convertiamo this in uno strumento Toolstrip.
        ' The lookup uses the built-in item name; if no item has it, oldButton is Nothing and the
        ' block below throws.
        Dim oldButton As ToolStripItem = myToolStrip.Items("printToolStripButton") ' Salviamo un riferimento al pulsante Stampa standard methre è selezionato Stampa.
        With oldButton
            Dim myButton As ToolStripItem = myToolStrip.Items.Add(.Text, .Image, AddressOf MyPrintItemClicked) 'Aggiungiamo lo strumento principale nuova e impostiamo il nuovo handler
            myButton.DisplayStyle = ToolStripItemDisplayStyle.Image
            myToolStrip.Items.Insert(0, myButton) ' Sposta il pulsante all'inizio della barra degli strumenti e lo facciamo visualizzare solo immagine
        End With
        ' Removing the original button drops the default print path, which would skip both the
        ' registration check and printer selection.
        myToolStrip.Items.Remove(oldButton) ' Removed old handler and button
    End Sub

    Private Sub MyPrintItemClicked(ByVal sender As Object, ByVal e As System.EventArgs) 'Personalizziamo il gestore di eventi di stampa per il vostro utente che ha desiderato di selezionare la stampante.
        ' Printing needs only one of the two flags to be true.
        If ProPro.UtenteRegistrato = False And ProPro.Stampa = False Then
            MsgBox("Per la stampa è necessario  la registrazione ", MsgBoxStyle.Information, "Attenzione")
            Return
        End If
        Dim myDialog As New PrintDialog() ' Crea una nuova stampa di dialogo box
        Try 'Imposta la casella di dialogo di impostazione predefinita e creare uno all'interno cerchi try catch
            With myDialog
                .AllowSelection = True
                .ShowNetwork = True
                .Document = Me.Document
            End With
            ' Visualizza la finestra di Dialogo e controlla il risultato
            If myDialog.ShowDialog() = DialogResult.OK Then
                ' The dialog writes the chosen printer into this same document, so Print goes to
                ' that printer.
                Me.Document.Print() ' Esegue la stampa del caso d'uso di un OK
            End If
        Catch ex As Exception 'Measures personalizzati di errore qui poiché possa occorrere fornite dal clic del pulsante di stampa in più
            MsgBox("Print Error: " & ex.Message)
        End Try
    End Sub

End Class
