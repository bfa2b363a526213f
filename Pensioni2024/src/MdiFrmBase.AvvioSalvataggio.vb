' The main MDI window of the program. On load it applies the global flags to menus and panels,
' docks the FrmAnagrafe, FrmTabellaSup and FrmResoconti child forms into TlpAnagrafe, centres that
' panel and runs a first recalculation. Its handlers save the current employee under a
' seven-character code, toggle save-on-exit, start a new record, run the calculation and quit.
' Saving and the save-on-exit toggle first check ProPro.UtenteRegistrato and write settings
' through ScrivePensSET. Quitting with save-on-exit unchecked deletes the record stored under
' "NESSUNO" before the process ends.
Partial Public Class MdiFrmBase
    Inherits System.Windows.Forms.Form

    Private StampaCarriera As New System.Drawing.Printing.PrintDocument
    Private StampaPensioneBuonuscita As New System.Drawing.Printing.PrintDocument

    Public Sub New()
        InitializeComponent()
    End Sub


    Private Sub MdiFrmBase_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        CmdPosizioniEconomicheATA.Enabled = True

        ' In test mode the APE button and FrmVaria are shown, with FrmVaria placed 600 pixels from
        ' the top.
        If FlagProva = True Then
            CmdAPE.Visible = True
            FrmVaria.Show()
            FrmVaria.Top = 600
        End If


        ' FlagSalvaAlluscita is the same "S"/"N" flag that mnuSalvaInChiusura_Click writes, so the
        ' menu check mark matches the saved setting.
        If FlagSalvaAlluscita = "S" Then
            mnuSalvaInChiusura.Checked = True
        Else
            mnuSalvaInChiusura.Checked = False
        End If



        ' cambia colore di BackColor
        For Each c As Control In Me.Controls

            ' The cast throws for every control that is not the MdiClient, and the empty Catch
            ' skips it, so only the MDI client area takes the form's background colour.
            Try
                Dim MDI As MdiClient
                MDI = CType(c, MdiClient)
                MDI.BackColor = Me.BackColor

            Catch ax As Exception
            End Try

        Next

        Me.Text = My.Application.Info.ProductName.ToString

        AddHandler BarraStato.DrawItem, AddressOf DrawCustomStatusBarPanel

        If FlagSettoreLavoro = "Scuola" Then
            TlpScuola.Visible = True
        Else
            TlpScuola.Visible = False
        End If

        ' This panel is visible exactly when TlpScuola is hidden.
        TlpAltraAmministrazione.Visible = Not (FlagSettoreLavoro = "Scuola")

        ' This replaces the title set a few lines above with the registered name and the assembly
        ' version.
        Me.Text = RegApplicazione & "  - Versione  n:  " & My.Application.Info.Version.ToString

        FrmAnagrafe.MdiParent = Me
        FrmTabellaSup.MdiParent = Me
        FrmResoconti.MdiParent = Me
        FrmVaria.MdiParent = Me


        TlpAnagrafe.Controls.Add(FrmAnagrafe, 0, 0)
        TlpAnagrafe.RowStyles(0).SizeType = SizeType.AutoSize

        TlpAnagrafe.Controls.Add(FrmTabellaSup, 1, 0)
        TlpAnagrafe.RowStyles(0).SizeType = SizeType.AutoSize
        TlpAnagrafe.ColumnStyles(0).SizeType = SizeType.AutoSize
        TlpAnagrafe.ColumnStyles(1).SizeType = SizeType.AutoSize

        TlpAnagrafe.Controls.Add(FrmResoconti, 0, 1)
        TlpAnagrafe.RowStyles(1).SizeType = SizeType.AutoSize
        TlpAnagrafe.SetColumnSpan(FrmResoconti, 2)

        Dim XX, LL1, LL2, LL As Integer

        XX = Me.Width
        LL1 = TlpAnagrafe.Width
        LL2 = TlpScuola.Width

        ' Centres TlpAnagrafe in the width left to the right of TlpScuola. Example: form 1200,
        ' TlpAnagrafe 600, TlpScuola 200 gives 200 + (1200 - 800) / 2 = 400. The "/" yields a
        ' Double, which is rounded when stored in the Integer.
        LL = LL2 + (XX - (LL2 + LL1)) / 2
        TlpAnagrafe.Left = LL

        Try
            FrmAnagrafe.Show()
            FrmTabellaSup.Show()
            FrmResoconti.Show()
        Catch ex As Exception
            MostraErrore(ex, "Errore in apertura quadro", "")
        End Try

        ' Derived data is recalculated after the child forms are shown, before the cursor goes to
        ' the surname box.
        DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Ricalcola_InDatiUtili()

        FrmAnagrafe.TxtCognome.Focus()

        BarraStato.Panels("BpDataCorrente").Text = Trim(Today.ToShortDateString)

        BarraStato.Panels(2).Text = DatiAnagrafe.CodiceDipende

        ' The menus are disabled for unregistered users, and the save handlers also check this
        ' flag.
        If ProPro.UtenteRegistrato = False Then
            mnuSalva.Enabled = False
            MnuSalvaConNome.Enabled = False
            MnuEsportaTabelle.Enabled = False
            MnuRipristinaArchivi.Enabled = False ' Serve in emergenza
            MnuAzzeraArchivi.Enabled = False ' Solo Per prova
            MnuEsportaCopia.Enabled = False ' Solo Per prova
        End If
    End Sub


    ''' <summary>
    ''' Serves both Save and Save As, which are told apart by the sender's name.
    ''' </summary>
    Private Sub mnuSalva_Click(sender As Object, e As EventArgs) Handles mnuSalva.Click, MnuSalvaConNome.Click
        If ProPro.UtenteRegistrato = False Then
            MsgBox("Funzione non attivata, necessario registrarsi", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        Dim Cancella As Integer

        If ControllaSePossibileMemorizza(Cancella) = False Then
            MsgBox("Dati Mancanti, impossibile memorizzare", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If

        Dim Tipodiscriminante As Integer = 0
        Dim CodDip, CodiceDefault, ValoreDefault As String
        Tipodiscriminante = 0
        CodiceDefault = ""
        ' Mode 1 (Save As) applies only when a real code is already loaded. CodiceDefault keeps
        ' that code, so saving again under the same code does not delete the record first.
        If sender.name = "MnuSalvaConNome" Then
            CodiceDefault = DatiAnagrafe.CodiceDipende
            Tipodiscriminante = 1
            If DatiAnagrafe.CodiceDipende = "NESSUNO" Or DatiAnagrafe.CodiceDipende = "" Then Tipodiscriminante = 0
        End If

        ValoreDefault = DatiAnagrafe.CodiceDipende
        CodDip = DatiAnagrafe.CodiceDipende
        ' With no code yet, DefinisciCodiceSalvataggio receives CodDip and ValoreDefault, and
        ' CodiceDefault is marked "NESSUNO".
        If Microsoft.VisualBasic.UCase(CodDip) = "NESSUNO" Or CodDip = "" Then
            DefinisciCodiceSalvataggio(CodDip, ValoreDefault)
            CodiceDefault = "NESSUNO"
        End If

        ' The code prompt appears when there is still no usable code or when Save As was chosen.
        If Microsoft.VisualBasic.UCase(ValoreDefault) = "NESSUNO" Or ValoreDefault = "" Or Tipodiscriminante = 1 Then

            Dim msg As String = "Immettere il codice,  deve essere di 7 caratteri"
            Dim title As String = "Immissione codice"
            Dim defaultResponse As String
            Do
                defaultResponse = UCase(InputBox(msg, title, CodDip))

                ' An empty answer, which is also what the Cancel button returns, abandons the
                ' save.
                If defaultResponse = "" Then Exit Sub
                ' "NESSUNO" is blanked, so it then falls to the too-short branch and the prompt
                ' repeats with an empty default.
                If defaultResponse = "NESSUNO" Then
                    MsgBar("Valore non consentito", 0)
                    defaultResponse = ""
                End If
                If Len(defaultResponse) = 7 Then
                    ' A code not already stored is accepted at once. A stored code needs
                    ' confirmation to overwrite.
                    If ControllaMemorizzazioneCodice(defaultResponse) = False Then Exit Do
                    msg = "  Codice in memoria  " + Chr(13) + Chr(13) + "  Sovrascrivere ?   "
                    title = "Attenzione"
                    Dim Risposta As MsgBoxResult
                    Risposta = MsgBox(msg, MsgBoxStyle.YesNo, title)
                    Select Case Risposta
                        Case MsgBoxResult.No
                            MsgBox("Dato non memorizzato", MsgBoxStyle.Critical, "Attenzione")
                            Exit Sub
                    End Select
                    ' The existing record under this code is deleted before SalvaDipende writes
                    ' the new one; under its own code ("Salva con nome") the record keeps its rows.
                    If defaultResponse <> UCase(CodiceDefault) Then CancellaDipende(defaultResponse)
                    Exit Do
                Else
                    ' A long entry is cut and offered again as the next default. For example,
                    ' "ABCDEFGHI" comes back as "ABCDEFG" for the user to confirm.
                    If Len(defaultResponse) > 7 Then
                        MsgBar("ERRORE: Codice troppo lungo", 0)
                        defaultResponse = defaultResponse.Substring(0, 7)
                    ElseIf Len(defaultResponse) < 7 Then
                        MsgBar("ERRORE: Codice troppo corto", 0)
                    End If
                End If

                CodDip = defaultResponse
            Loop
            ' The loop is left only by Exit Do with a seven-character code, so that code becomes
            ' the save key here.
            If defaultResponse > "" And Len(defaultResponse) = 7 Then ValoreDefault = defaultResponse

        End If
        ' On success, ScrivePensSET persists the program settings along with the employee data.
        If SalvaDipende(ValoreDefault, CodiceDefault, Tipodiscriminante) = True Then
            ScrivePensSET()
        Else
            MsgBox("Errore: Dati non salvati", MsgBoxStyle.Critical, "Salva dati")
        End If

        ' Save As is enabled from the code that DatiAnagrafe holds after the save attempt.
        If DatiAnagrafe.CodiceDipende.ToUpper <> "NESSUNO" Then
            MnuSalvaConNome.Enabled = True
        Else
            MnuSalvaConNome.Enabled = False
        End If

    End Sub


    Private Sub mnuSalvaInChiusura_Click(sender As Object, e As EventArgs) Handles mnuSalvaInChiusura.Click
        Try
            If ProPro.UtenteRegistrato = False Then
                MsgBox("Funzione non attivata, necessario registrarsi", MsgBoxStyle.Critical, "Attenzione")
                Exit Sub
            End If

            ' The check mark is flipped by hand and mirrored into FlagSalvaAlluscita, which
            ' ScrivePensSET then writes so the choice is read back on the next load.
            If mnuSalvaInChiusura.Checked = True Then
                mnuSalvaInChiusura.Checked = False
                FlagSalvaAlluscita = "N"
            Else
                mnuSalvaInChiusura.Checked = True
                FlagSalvaAlluscita = "S"
            End If
            ScrivePensSET()

        Catch ex As Exception
            MostraErrore(ex, "Attenzione", "")
        End Try
    End Sub


    Private Sub mnuNuovo_Click(sender As Object, e As EventArgs) Handles mnuNuovo.Click
        CreaNuovoDipende()
    End Sub


    ''' <summary>
    ''' One handler for several buttons and menus. It dispatches on the late-bound sender name, so a
    ''' control with an unlisted name does nothing.
    ''' </summary>
    Private Sub ApriFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdCalcola.Click, CmdChiudi.Click, mnuChiudi.Click, mnuScegli.Click, MnuCalcola.Click, MnuStampante.Click
        Select Case sender.name

            Case "mnuScegli"
                FrmScegliDipende.ShowDialog()
            Case "MnuCalcola", "CmdCalcola"

                Me.Cursor = Cursors.WaitCursor
                CalcolaStipPensTFR()
                ' The pension labels are refreshed only after CalcolaStipPensTFR has produced new
                ' figures.
                FrmResoconti.AggiornaEtichettePensione()
                Me.Cursor = Cursors.Arrow

            Case "CmdChiudi", "mnuChiudi"

                Dim Risposta As Integer
                Risposta = MsgBox("Sicuro di voler uscire ", MsgBoxStyle.OkCancel, "ATTENZIONE")

                If Risposta = MsgBoxResult.Cancel Then
                    Exit Sub
                End If

                ' When save-on-exit is off, the record under "NESSUNO" is deleted. The following
                ' End then stops the process at once, without the usual form-closing events.
                If mnuSalvaInChiusura.Checked = False Then
                    CancellaDipende("NESSUNO")
                End If

                End

            Case "MnuStampante"
                StampaDialogoBase.ShowDialog()
        End Select
    End Sub

End Class
