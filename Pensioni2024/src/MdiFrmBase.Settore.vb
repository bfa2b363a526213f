' Handles the main window's sector switching between school staff and other public employment,
' plus a few menu and check-box toggles that write into the shared DatiAnagrafe record and
' module-level flags. A sector request from a button, menu combo or internal call goes through
' CambiaSettore, which offers to save the current employee, calls CreaNuovoDipende and then shows
' or hides TlpScuola. That visibility change fires TlpScuola_VisibleChanged, which swaps the two
' sector panels, shows or hides school-only controls and writes FlagSettoreLavoro. Several
' handlers act only when the sender has focus, so changes made by code do not re-trigger them.
Imports Pensioni_2024.basmodulofunzioni
Imports System.Data.OleDb
Imports Pensioni_2024.VB
Imports System.Drawing.Printing

Partial Public Class MdiFrmBase
    Inherits System.Windows.Forms.Form

#Region "Menu -> StatusBar"
    ''' <summary>
    ''' Owner-draw routine for a status bar panel: fills the panel rectangle with a light
    ''' background, then draws the panel's own text centred both ways in the status bar's font.
    ''' </summary>
    Private Sub DrawCustomStatusBarPanel(sender As Object, e As StatusBarDrawItemEventArgs)
        e.Graphics.FillRectangle(Brushes.AliceBlue, e.Bounds)

        Dim sf As StringFormat = New StringFormat()
        sf.LineAlignment = StringAlignment.Center
        sf.Alignment = StringAlignment.Center

        Dim nome_utente As String = e.Panel.Text

        e.Graphics.DrawString(nome_utente, BarraStato.Font, Brushes.DarkBlue, New RectangleF(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height), sf)

    End Sub
#End Region

#Region "Menu -> Tools"

    Private Sub CmdAltroSettore_Click(sender As Object, e As EventArgs) Handles CmdAltroSettore.Click, CmdSettoreScuola.Click

        ' The sender is late-bound, so its control name picks the sector, and both buttons share
        ' one handler.
        Select Case sender.name
            Case "CmdAltroSettore"
                CambiaSettore("Pubblico")
            Case "CmdSettoreScuola"
                CambiaSettore("Scuola")
        End Select

    End Sub

#End Region



    Private Sub MnuCmbSettore_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MnuCmbSettore.SelectedIndexChanged
        ' The focus test means only a user's choice reacts, not an index set by code. Index 0 is
        ' school and any other index is the public sector.
        If sender.focused = False Then Exit Sub

        If MnuCmbSettore.SelectedIndex = 0 Then
            CambiaSettore("Scuola")
        Else
            CambiaSettore("Pubblico")
        End If

    End Sub


    Private Sub ImportiMassimiPensionabiliToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportiMassimiPensionabiliToolStripMenuItem.Click
        FrmImportiMassimiPensionabili.ShowDialog()
    End Sub


    Private Sub MnuImportoRiscattoContributivo_Click(sender As Object, e As EventArgs) Handles MnuImportoRiscattoContributivo.Click, CmdRiscattoUniversità.Click
        FrmTipoRiscatto.ShowDialog()
    End Sub


    Private Sub TlpScuola_VisibleChanged(sender As Object, e As EventArgs) Handles TlpScuola.VisibleChanged
        ' The school panel and the other-administration panel are kept mutually exclusive. The
        ' school panel's visibility also sets the sector flag. While the window itself is not
        ' shown (built, or hidden) the panel reads as hidden whatever was chosen, so nothing
        ' changes then.
        If Not Visible Then Exit Sub
        TlpAltraAmministrazione.Visible = Not TlpScuola.Visible
        ' The job-role combo on the personal data form is shown only for school staff, and the
        ' other-sector label only when the other-administration panel is visible.
        FrmAnagrafe.CmbMansione.Visible = TlpScuola.Visible
        FrmAnagrafe.EtiAltroSettore.Visible = TlpAltraAmministrazione.Visible

        If TlpScuola.Visible = False Then
            CmdUtiliStipendi.Visible = False
            FlagSettoreLavoro = "Pubblico"
        Else
            CmdUtiliStipendi.Visible = True
            FlagSettoreLavoro = "Scuola"
        End If
    End Sub

#Region " Dati anagrafici "

    ' *****************************************************************
    '   Questa sub è provvisoria è solo di prova
    '
    Private Sub ValoriDiProva()
        Dim Anno As Short
        Dim Mese As Short

        Dim AnnoPensione As Short
        Dim MesePensione As Short

        DatiAnagrafe.CodiceDipende = "NESSUNO"

        ' Pension month is fixed at 9. The year stays the current one unless the month is already
        ' 9 or later: month 10 of year N gives pension year N+1.
        Mese = Today.Month
        Anno = Today.Year
        MesePensione = 9
        AnnoPensione = Anno

        If Mese >= 9 Then
            AnnoPensione = AnnoPensione + 1
        End If

        DatiAnagrafe.Cognome = "AAAAPROVA"
        DatiAnagrafe.Nome = "BBBBBProva"
        DatiAnagrafe.DataNascitaP = DateSerial(1960, 1, 1).ToShortDateString
        DatiAnagrafe.MesePensione(True) = MesePensione.ToString
        DatiAnagrafe.AnnoPensione(True) = AnnoPensione.ToString

        DatiAnagrafe.MeseCalcoloStipendio = Mese.ToString
        DatiAnagrafe.AnnoCalcoloStipendio = Anno.ToString

        DatiAnagrafe.Sesso = "M"

        DatiAnagrafe.DatoConiuge = 2
        DatiAnagrafe.CodiceTipoPensione = "Ant"
        DatiAnagrafe.DatoIndennita = "1"

        DatiAnagrafe.DataImmissioneEconomicaP = DateSerial(1990, 10, 9).ToShortDateString
        DatiAnagrafe.DataImmissioneGiuridicaP = DateSerial(1989, 1, 1).ToShortDateString

    End Sub
#End Region

    Private Sub CambiaSettore(Optional ByRef Nome As String = "Scuola")

        ' These two lines run even when the requested sector is already active and the method
        ' exits next.
        FlagProva = True
        MNUStampaTFS.Enabled = True

        If Nome = FlagSettoreLavoro Then Exit Sub
        FlagSettoreLavoro = Nome

        ' A code of "NESSUNO" (compared case-insensitively) marks a record not yet saved under its
        ' own code. Saving is offered only if both surname and first name are non-blank.
        If UCase(DatiAnagrafe.CodiceDipende) = UCase("Nessuno") Then

            If DatiAnagrafe.Cognome.Trim > "" And DatiAnagrafe.Nome.Trim > "" Then
                Dim messaggio As String = "  Dati non salvati  " & ControlChars.Cr & ControlChars.Cr & "  Salvo Adesso ?   "
                Dim risp As MsgBoxResult = MsgBox(messaggio, vbYesNo, "Attenzione")
                If risp = MsgBoxResult.Yes Then
                    Dim CodiceNuovo As String = ""

                    ' An unsaved record passes an empty new code, while a saved one passes its
                    ' existing code twice. ScrivePensSET runs only after a successful save.
                    If SalvaDipende(CodiceNuovo, DatiAnagrafe.CodiceDipende, 0) Then
                        Call ScrivePensSET()
                    Else
                        MsgBox("Errore: Dati non salvati", MsgBoxStyle.Critical, "Salva dati")
                    End If
                End If
            End If
        Else
            Dim messaggio As String = "  Salvo i dati ?   "
            Dim risp As MsgBoxResult = MsgBox(messaggio, vbYesNo, "Attenzione")
            If risp = MsgBoxResult.Yes Then
                If SalvaDipende(DatiAnagrafe.CodiceDipende, DatiAnagrafe.CodiceDipende, 0) Then
                    Call ScrivePensSET()
                Else
                    MsgBox("Errore: Dati non salvati", MsgBoxStyle.Critical, "Salva dati")
                End If
            End If
        End If

        ' CreaNuovoDipende runs whether or not the user agreed to save.
        CreaNuovoDipende()

        If FlagSettoreLavoro <> "Scuola" Then
            ' Hiding the panel fires TlpScuola_VisibleChanged only if it was visible, and that
            ' handler then writes FlagSettoreLavoro again.
            TlpScuola.Visible = False

            If FlagSettoreLavoro = "Privato" Then
                CkSettorePrivato.Checked = True
            ElseIf FlagSettoreLavoro = "Pubblico" Then
                CkSettorePubblico.Checked = True
            ElseIf FlagSettoreLavoro = "Autonomo" Then
                CkSettoreAutonomo.Checked = True
            End If

            ' Non-school sectors get role code 14, while school staff take the code selected in
            ' the role combo.
            DatiAnagrafe.CodiceMansione(True) = 14
        Else
            TlpScuola.Visible = True
            FlagSettoreLavoro = "Scuola"
            DatiAnagrafe.CodiceMansione(True) = FrmAnagrafe.CmbMansione.SelectedValue
        End If

    End Sub

    Private Sub CkSettorePubblico_CheckedChanged(sender As Object, e As EventArgs) Handles CkSettorePubblico.CheckedChanged, CkSettorePrivato.CheckedChanged, CkSettoreAutonomo.CheckedChanged
        If sender.focused = False Then Exit Sub

        ' The first checked box in the order public, private, self-employed sets role codes 30, 31
        ' or 32 and its name. If none is checked, nothing changes.
        If CkSettorePubblico.Checked Then
            DatiAnagrafe.CodiceMansione(True) = 30
            DatiAnagrafe.NomeMansione = "Settore Pubblico"
        ElseIf CkSettorePrivato.Checked Then
            DatiAnagrafe.CodiceMansione(True) = 31
            DatiAnagrafe.NomeMansione = "Settore Privato"
        ElseIf CkSettoreAutonomo.Checked Then
            DatiAnagrafe.CodiceMansione(True) = 32
            DatiAnagrafe.NomeMansione = "Settore Autonomo"
        End If

    End Sub


    Private Sub EtiSettore_TextChanged(sender As Object, e As EventArgs) Handles EtiSettore.TextChanged
        ' The label text "DIP. SCUOLA" enables the school-only commands. CmdInquadro96 is enabled
        ' only when the legal hire date lies strictly between DataErrata and 31 December 1995.
        If EtiSettore.Text = "DIP. SCUOLA" Then
            If DatiAnagrafe.DataImmissioneGiuridica > DataErrata And DatiAnagrafe.DataImmissioneGiuridica < #12/31/1995# Then
                CmdInquadro96.Enabled = True
            End If

            CmdTemporizzazione.Enabled = True
            CmdRicostruzioneCarriera.Enabled = True

            CmdUtiliStipendi.Enabled = True
        Else
            CmdInquadro96.Enabled = False
            CmdUtiliStipendi.Enabled = False
            CmdTemporizzazione.Enabled = False
            CmdRicostruzioneCarriera.Enabled = False
        End If

    End Sub


    Private Sub CkEmolumento_CheckedChanged(sender As Object, e As EventArgs) Handles CkEmolumenti.CheckedChanged
        If sender.focused = False Then Exit Sub


        ' Unchecking restores the default back colour by copying it from CmdRicostruzioneCarriera.
        ' Checking marks the box green.
        If sender.Checked = False Then
            DatiAnagrafe.FlagUsaEmolumenti = False
            CkEmolumenti.BackColor = CmdRicostruzioneCarriera.BackColor
        ElseIf sender.Checked = True Then
            DatiAnagrafe.FlagUsaEmolumenti = True
            CkEmolumenti.BackColor = Color.LightGreen
        End If
    End Sub


    Private Function ControllaPresenzaEmulomenti() As Boolean
        Dim dvCompensimMensiliTotali As DataView
        Dim dvDatiMensiliTotali As DataView

        dvCompensimMensiliTotali = New DataView(DsArcPensDip.Tables("CompensiMensiliTotali"))
        dvDatiMensiliTotali = New DataView(DsArcPensDip.Tables("DatiMesi"))

        ' Single quotes in the code are doubled so the filter string stays valid: AB'C becomes
        ' 'AB''C'. The result is True when at least one monthly-compensation row matches the
        ' employee's code.
        dvCompensimMensiliTotali.RowFilter = "Codicelavoratore like '" & Replace(DatiAnagrafe.CodiceDipende, "'", "''") & "'"
        dvCompensimMensiliTotali.Sort = "Codicelavoratore, Anno, numeroMese ASC"

        If dvCompensimMensiliTotali.Count = 0 Then
            Return False
        Else
            Return True
        End If
    End Function


    Private Sub MnuCancellaDatiNessuno_Click(sender As Object, e As EventArgs) Handles MnuCancellaDatiNessuno.Click
        If MsgBox("Cancello dati?", vbYesNo, "Attenzione") = MsgBoxResult.Yes Then
            CancellaDipende("NESSUNO")
            ' AcceptChanges commits the DataSet's pending edits, so the deleted rows no longer
            ' count as pending changes.
            DsArcPensDip.AcceptChanges()
        End If
    End Sub


    Private Sub MnuAutomaticoTFS_TFR_Click(sender As Object, e As EventArgs) Handles MnuTuttoTFS.Click, MnuDataTFS_TFR.Click, MnuAutomaticoTFS_TFR.Click
        ' The clicked item flips first, and then the other two are set to the opposite of it.
        ' Clicking an unchecked item therefore leaves it as the only checked one. Clicking a
        ' checked one unchecks it and checks both others.
        sender.Checked = Not sender.Checked
        Select Case sender.name

            Case "MnuAutomaticoTFS_TFR"
                MnuTuttoTFS.Checked = Not MnuAutomaticoTFS_TFR.Checked
                MnuDataTFS_TFR.Checked = Not MnuAutomaticoTFS_TFR.Checked
            Case "MnuTuttoTFS"
                MnuAutomaticoTFS_TFR.Checked = Not MnuTuttoTFS.Checked
                MnuDataTFS_TFR.Checked = Not MnuTuttoTFS.Checked
            Case "MnuDataTFS_TFR"
                MnuAutomaticoTFS_TFR.Checked = Not MnuDataTFS_TFR.Checked
                MnuTuttoTFS.Checked = Not MnuDataTFS_TFR.Checked
                ' The date-choice dialog opens on every click of this item, whichever way it
                ' flipped.
                FrmSceltaData.ShowDialog()
            Case "mnuSalvaInChiusura"
                If mnuSalvaInChiusura.Checked Then
                    mnuSalvaInChiusura.Checked = False
                    FlagSalvaAlluscita = "N"
                Else
                    mnuSalvaInChiusura.Checked = True
                    FlagSalvaAlluscita = "S"
                End If
        End Select

        ' The checked items are read in the order date, full TFS, automatic. After clicking a
        ' checked "full TFS" item, both other items are checked, so the code becomes "TFR".
        If MnuDataTFS_TFR.Checked = True Then
            DatiAnagrafe.C_DateTFS_TFR.CodiceTipoCalcoloTFS_TFR = "TFR"
        ElseIf MnuTuttoTFS.Checked = True Then
            DatiAnagrafe.C_DateTFS_TFR.CodiceTipoCalcoloTFS_TFR = "TFS"
        Else
            DatiAnagrafe.C_DateTFS_TFR.CodiceTipoCalcoloTFS_TFR = "AUT"
        End If

        AggiornaBarraStato()
    End Sub

    Private Sub EldazaCKQuota96_CheckedChanged(sender As Object, e As EventArgs)

        ' Sets the quota 96 flag and its explanation text, then calls AggiornaCarriera and MsgBar
        ' with an empty text so the change takes effect.
        If CKQuota96.Checked = True Then
            FlagQuota96 = True
            EtiSpiega96.Text = "Nei calcoli si tiene conto di quota 96 A FINE AGOSTO 2012"
        Else
            FlagQuota96 = False
            EtiSpiega96.Text = "Nei calcoli NON si tiene conto di quota 96"
        End If

        AggiornaCarriera()
        Call MsgBar("", 1)
    End Sub

    Private Sub MnuStampe_Click_1(sender As Object, e As EventArgs) Handles MnuStampe.Click

    End Sub


End Class
