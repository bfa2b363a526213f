''' <summary>
''' Startup form that shows licence, version and disclaimer details and gates entry to the program
''' on expiry dates. On load it fills its labels from shared values (DataSca, DataScaProva,
''' FlagProva, RegApplicazione and the ProPro object) and copies the assembled notice back into
''' ProPro.Informa. Pressing Avanti runs the expiry check first and only then closes and disposes
''' the form. If the check fails, or Esci is pressed, End terminates the whole application.
''' </summary>
Public Class FrmAvvioPensione
    Private Sub FrmAvvioStipendi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' With this, any failing statement in Load is skipped and the rest still run, so a bad
        ' value can leave a label unset without stopping the form.
        On Error Resume Next
        LimitaAvvio(2, Me, "Il programma è in Esecuzione - Viene terminato")
        ' DateDiff counts days from today to DataSca, so a date already passed gives a negative
        ' number and also shows the warning. Example: today 1 March and DataSca 20 March gives 19,
        ' so the label is visible.
        If DateDiff(DateInterval.Day, Today, DataSca) < 30 Then
            EtiScadenza.Visible = True
        Else
            EtiScadenza.Visible = False
        End If
        EtiVersione.Text = "Versione  n:  " & My.Application.Info.Version.ToString
        If Not ProPro.UtenteRegistrato Then
            EtiNomeUtente.Text = "Utente Non Registrato"
            CmdRegistra.Visible = True
        Else
            EtiNomeUtente.Text = ProPro.NomeUtente
            CmdRegistra.Visible = False
        End If
        If FlagProva Then
            EtiDataScadenza.Text = DataScaProva.ToShortDateString & vbCrLf & " Prova "
            EtiDataScadenza.BackColor = Color.Red
        Else
            EtiDataScadenza.Text = DataSca.ToShortDateString
        End If
        Label1.Text = String.Format("Programma  {0}", RegApplicazione)
        EtiNotifica.Text = "Questo programma, calcola in modo solo approssimativo gli importi "
        EtiNotifica.Text = EtiNotifica.Text & " dello stipendio, della pensione e della buonuscita maturati per il personale della scuola." & vbCrLf
        EtiNotifica.Text = EtiNotifica.Text & "Basato sulla normativa vigente, consente di ricavare dati solo orientativi." & vbCrLf
        EtiNotifica.Text = EtiNotifica.Text & "L'autore non risponde in alcun caso per gli eventuali danni "
        EtiNotifica.Text = EtiNotifica.Text & "(interruzione dell'attività, perdita di "
        EtiNotifica.Text = EtiNotifica.Text & "informazione o d'altra perdita economica) conseguenti all'uso "
        EtiNotifica.Text = EtiNotifica.Text & "del prodotto." & vbCrLf
        EtiNotifica.Text = EtiNotifica.Text & "Si ricorda che ogni posizione pensionistica differisce da tutte le altre "
        EtiNotifica.Text = EtiNotifica.Text & "e pertanto non può essere definibile in automatico con precisione." & vbCrLf & vbCrLf
        EtiNotifica.Text = EtiNotifica.Text & "Per eventuali segnalazioni di errori riscontrati scrivere a prog.pensione@autore.example"

        ' This runs after the last append, so Informa receives the complete notice.
        ProPro.Informa = EtiNotifica.Text

    End Sub

    ''' <summary>
    ''' End stops the application at once, without the usual closing of forms.
    ''' </summary>
    Private Sub CmdEsci_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdEsci.Click
        End
    End Sub

    Private Sub CmdAvanti_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CmdAvanti.KeyPress
        Const tastoCtrl As Keys = Keys.Control
        Const tastoShift As Keys = Keys.Shift
        Dim t As String
        ' Only when Ctrl and Shift are both held does DataSca move to 1 January 2100, so the first
        ' check in ControllaScadenza passes. The trial check against DataScaProva is unaffected.
        If (Control.ModifierKeys And tastoCtrl) = tastoCtrl And (Control.ModifierKeys And tastoShift) = tastoShift Then
            DataSca = DateSerial(2100, 1, 1)
            t = "Premuto " & Keys.Control.ToString
            MsgBox(t)
        End If
        ' The check must come before Close, because an expired date ends the program before the
        ' form closes.
        ControllaScadenza()
        Close()
        Me.Dispose()

    End Sub
    Private Sub CmdAvanti_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdAvanti.Click
        ControllaScadenza()
        Close()
        Me.Dispose()

    End Sub
    ''' <summary>
    ''' The comparisons use &gt;=, so the expiry day itself already counts as expired. The trial
    ''' date is checked only when FlagProva is set.
    ''' </summary>
    Private Sub ControllaScadenza()
        If Today >= DataSca Then
            MsgBox("Data successiva a quella di scadenza " & vbCrLf & "Il programma viene chiuso", MsgBoxStyle.Exclamation, "Attenzione")
            End
        End If
        If FlagProva And Today >= DataScaProva Then
            MsgBox("Versione di prova, data successiva a quella di scadenza " & vbCrLf & "Il programma viene chiuso", MsgBoxStyle.Exclamation, "Attenzione")
            End
        End If
    End Sub

    Private Sub CmdRegistra_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdRegistra.Click
        ' The registration form opens modally, so this form waits until it is closed.
        FrmCreaPenslic.ShowDialog()
    End Sub
End Class
