' Form that takes a previous and a next role, a calculation date, and years, months and days of
' legal and economic service, then shows the class, pay and timing figures that
' CalcolaTemporizzazione produces. On load it binds both role lists to the TabMansione table and
' fills every input with starting values. After that, each edit the user makes recomputes the
' years and months served in the old role. It then reruns the same calculation as the Calcola
' button. That calculation copies the inputs into a TipoDatiTemporizzazione, hands it to
' CalcolaTemporizzazione and spreads the results over many labels, several of which repeat one
' figure.
Partial Public Class FrmInquadramentoCambioMansione
    Inherits System.Windows.Forms.Form


    Private Sub CmdChiudi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Builds a record of starting values and copies it into the controls. Each assignment raises a
    ''' change event here, but Dati_Change ignores them because no field has focus yet.
    ''' </summary>
    Private Sub Form_Load() Handles MyBase.Load

        Dim DatiInizialiTemporizzazione As New TipoDatiTemporizzazione

        With DatiInizialiTemporizzazione
            .CodiceMansionePrecedente = DatiAnagrafe.CodiceMansione()
            .CodiceMansioneSuccessiva = 8
            .DataCalcolo = "01/09/2007"

            .AnniGiuridici = 29
            .MesiGiuridici = 8
            .GiorniGiuridici = 0

            .AnniEconomici = 0
            .MesiEconomici = 0
            .Giornieconomici = 0

        End With
        ' The lists must be bound before their SelectedValue is set below, otherwise there is no
        ' row to select and the assignment has no effect.
        InizializzaBinding()

        ' SelectedValue picks the row whose CodiceMansione equals this value, and boxed values of
        ' different numeric types are not equal, so the type here must agree with the column's
        ' type for a match.
        CmbMansionePrecedente.SelectedValue = CShort(DatiInizialiTemporizzazione.CodiceMansionePrecedente)
        CmbMansioneSuccessiva.SelectedValue = CShort(DatiInizialiTemporizzazione.CodiceMansioneSuccessiva)
        TDataCalcolo.Text = DatiInizialiTemporizzazione.DataCalcolo.ToShortDateString
        TxtAnniGiuridici.Text = DatiInizialiTemporizzazione.AnniGiuridici
        TxtMesiGiuridici.Text = DatiInizialiTemporizzazione.MesiGiuridici
        TxtGiorniGiuridici.Text = DatiInizialiTemporizzazione.GiorniGiuridici
        TxtAnniEconomici.Text = DatiInizialiTemporizzazione.AnniEconomici
        TxtMesiEconomici.Text = DatiInizialiTemporizzazione.MesiEconomici
        TxtGiorniEconomici.Text = DatiInizialiTemporizzazione.Giornieconomici

        ' Whole years come from integer division and leftover months from Mod, e.g. 356 months
        ' gives 29 and 8.
        EtiAnniVecchiaMansione.Text = CStr(DatiInizialiTemporizzazione.MesiTotaliIniziali \ 12)
        EtiMesiVecchiaMansione.Text = CStr(DatiInizialiTemporizzazione.MesiTotaliIniziali Mod 12)
        ' The old-role total is kept only in whole months, so there is never a days figure to
        ' show.
        EtiGiorniVecchiaMansione.Text = ""

        DatiInizialiTemporizzazione.DatoMansionePrecedente = CmbMansionePrecedente.Text
        DatiInizialiTemporizzazione.DatoMansioneSuccessiva = CmbMansioneSuccessiva.Text

    End Sub

    Private Sub InizializzaBinding()

        ' Each list gets its own DataView over the same table. Sharing one data source would give
        ' both lists the same current position, so picking a role in one would change the other.
        Dim VistaMansionePrecedente As New DataView(DsArcPensDip.Tables("TabMansione"))
        Dim VistaMansioneSuccessiva As New DataView(DsArcPensDip.Tables("TabMansione"))

        With CmbMansionePrecedente
            .DisplayMember = "NomeMansione"
            .ValueMember = "CodiceMansione"
            .DataSource = VistaMansionePrecedente
        End With

        With CmbMansioneSuccessiva
            .DisplayMember = "NomeMansione"
            .ValueMember = "CodiceMansione"
            .DataSource = VistaMansioneSuccessiva
        End With

    End Sub


    Private Sub Tasto_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbMansionePrecedente.KeyDown, CmbMansioneSuccessiva.KeyDown, TxtAnniEconomici.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' With forward set to True, Enter moves focus to the next control in tab
                ' order and wraps around at the end.
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            Case Keys.Down

        End Select
    End Sub

    ''' <summary>
    ''' Enter on the last economic field jumps back to the date field instead of following tab
    ''' order.
    ''' </summary>
    Private Sub Tgiorni_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtGiorniEconomici.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                TDataCalcolo.Focus()
            Case Keys.Down

        End Select

    End Sub

    Private Sub Dati_Change(sender As Object, e As System.EventArgs) _
        Handles CmbMansionePrecedente.SelectedIndexChanged,
                CmbMansioneSuccessiva.SelectedIndexChanged, TDataCalcolo.TextChanged,
                TxtAnniGiuridici.TextChanged, TxtAnniEconomici.TextChanged,
                TxtMesiGiuridici.TextChanged, TxtMesiEconomici.TextChanged,
                TxtGiorniGiuridici.TextChanged, TxtGiorniEconomici.TextChanged

        ' These events also fire while Form_Load fills the fields, so the recalculation runs only
        ' for the control the user is on.
        If sender.focused = False Then Exit Sub

        '*********************************************************************************************************
        '*                           calcola i totali dei dati iniziali
        '*
        AggiornaDatiInizialiTotali()

        ' The button handler is called directly, so every accepted edit refreshes all result
        ' labels without a click.
        CmdCalcola_Click()

    End Sub

    Private Sub AggiornaDatiInizialiTotali()

        ' With errors resumed, a failing CInt (empty or non-numeric text) skips its assignment and
        ' that local stays 0, so a bad field counts as zero.
        On Error Resume Next
        Dim AnniGiuridici As Integer
        Dim MesiGiuridici As Integer
        Dim GiorniGiuridici As Integer

        Dim AnniEconomici As Integer
        Dim MesiEconomici As Integer
        Dim GiorniEconomici As Integer

        Dim GiorniTotaliIniziali As Integer
        Dim MesiTotaliIniziali As Integer


        AnniGiuridici = CInt(TxtAnniGiuridici.Text)
        MesiGiuridici = CInt(TxtMesiGiuridici.Text)
        GiorniGiuridici = CInt(TxtGiorniGiuridici.Text)

        AnniEconomici = CInt(TxtAnniEconomici.Text)
        MesiEconomici = CInt(TxtMesiEconomici.Text)
        GiorniEconomici = CInt(TxtGiorniEconomici.Text)


        ' Uses 360-day years and 30-day months and adds legal and economic time together, e.g. 29
        ' years 8 months legal and nothing economic gives 29*360 + 8*30 = 10,680 days.
        GiorniTotaliIniziali = (AnniEconomici + AnniGiuridici) * 360 +
            (MesiEconomici + MesiGiuridici) * 30 + GiorniGiuridici + GiorniEconomici
        ' Continuing the example, 10,680 \ 30 = 356 months with remainder 0, shown as 29 years 8
        ' months.
        MesiTotaliIniziali = GiorniTotaliIniziali \ 30

        ' A leftover above 15 days counts as one more month. Exactly 15 does not, so 15 days is
        ' dropped and 16 days rounds up.
        If GiorniTotaliIniziali Mod 30 > 15 Then
            MesiTotaliIniziali += 1
        End If

        EtiAnniVecchiaMansione.Text = CStr(MesiTotaliIniziali \ 12)
        EtiMesiVecchiaMansione.Text = CStr(MesiTotaliIniziali Mod 12)

    End Sub

    ''' <summary>
    ''' Runs both from the button and from Dati_Change. With errors resumed, a step that fails is
    ''' skipped and the rest still run, so some labels may keep their earlier text.
    ''' </summary>
    Private Sub CmdCalcola_Click() Handles CmdCalcola.Click
        On Error Resume Next

        Dim DatiInizialiTemporizzazione As New TipoDatiTemporizzazione

        With DatiInizialiTemporizzazione
            ' The text is converted to a date implicitly. If it cannot be parsed, the assignment
            ' is skipped and DataCalcolo keeps its default.
            .DataCalcolo = TDataCalcolo.Text
            .CodiceMansionePrecedente = CmbMansionePrecedente.SelectedValue
            .CodiceMansioneSuccessiva = Val(CmbMansioneSuccessiva.SelectedValue)
            ' Val reads only a leading number and gives 0 for empty text, so "12x" counts as 12
            ' here while AggiornaDatiInizialiTotali would treat the same field as 0.
            .AnniGiuridici = Val(TxtAnniGiuridici.Text)
            .MesiGiuridici = Val(TxtMesiGiuridici.Text)
            .GiorniGiuridici = Val(TxtGiorniGiuridici.Text)

            .AnniEconomici = Val(TxtAnniEconomici.Text)
            .MesiEconomici = Val(TxtMesiEconomici.Text)
            .Giornieconomici = Val(TxtGiorniEconomici.Text)
        End With

        ' The results are read back from this same object afterwards, so the call must fill them
        ' in place.
        CalcolaTemporizzazione(DatiInizialiTemporizzazione, 0)

        EtiClasseIniziale.Text = DatiInizialiTemporizzazione.ClasseVecchiaMansione
        ' With only # placeholders, a zero value formats as an empty string and the label appears
        ' blank. Group separators follow the current culture.
        Etistipmat.Text = Format(DatiInizialiTemporizzazione.StipMaturatoMansPrecedente, "###,###,###,###")
        ' The same figure is shown in more than one place on the form, so each copy must be
        ' refreshed whenever its source label changes.
        Etistipmat01.Text = Etistipmat.Text
        Etistipin.Text = Format(DatiInizialiTemporizzazione.StipInizialeMansPrecedente, "###,###,###,###")
        EtistipIn01.Text = Etistipin.Text
        EtiDiffStip.Text = Format(DatiInizialiTemporizzazione.DiffStipMansprecedente, "###,###,###,###")
        EtiDiffStip01.Text = EtiDiffStip.Text
        EtiStipInNuovo.Text = Format(DatiInizialiTemporizzazione.StipInizialeMansSuccessiva, "###,###,###,###")
        EtiStipInNuovo01.Text = EtiStipInNuovo.Text
        EtiStipMatNuovo.Text = Format(DatiInizialiTemporizzazione.StipMaturatoMansSuccessiva, "###,###,###,###")
        EtiStipMatNuovo01.Text = EtiStipMatNuovo.Text
        EtiClasseAssegnata.Text = DatiInizialiTemporizzazione.ClasseAssegnataNuovaMansione
        EtiStipInf.Text = Format(DatiInizialiTemporizzazione.StipClasseAssegnataMansSuccessiva, "###,###,###,###")
        EtiStipInf01.Text = EtiStipInf.Text
        EtiStipInf02.Text = EtiStipInf.Text
        EtiStipSup.Text = Format(DatiInizialiTemporizzazione.StipSupClasseSuccMansSuccessiva, "###,###,###,###")
        EtiAdPersonam.Text = Format(DatiInizialiTemporizzazione.AdPersonam, "###,###,###,###")
        EtiAdPersonam01.Text = EtiAdPersonam.Text
        EtiAdPersonam02.Text = EtiAdPersonam.Text
        EtiClassesuccessiva.Text = DatiInizialiTemporizzazione.ClasseSuccessivaNuovamansione.ToString
        EtiClasseAssegnata01.Text = EtiClasseAssegnata.Text

        EtiDifStipClassi.Text = Format(DatiInizialiTemporizzazione.DifStipClasseSuccessiva, "###,###,###,###")
        EtiDifStipClassi01.Text = EtiDifStipClassi.Text
        ' Day and year counts use a shorter pattern, since they fit in two digit groups.
        EtiGiorniTotaliClasse.Text = Format(DatiInizialiTemporizzazione.GiorniTotaliClasse, "###,###")
        EtiGiorniTotaliClasse01.Text = EtiGiorniTotaliClasse.Text
        EtigiorniTotalimaturati.Text = Format(DatiInizialiTemporizzazione.GiorniPassati, "###,###")
        EtiAnniMaturati.Text = Format(DatiInizialiTemporizzazione.AnniNellaClasse, "###,###")
        EtiAnniMaturati01.Text = EtiAnniMaturati.Text
        EtiMesiMaturati.Text = Format(DatiInizialiTemporizzazione.MesiNellaClasse, "###,###")
        EtiMesiMaturati01.Text = EtiMesiMaturati.Text
        EtiGiorniMaturati.Text = Format(DatiInizialiTemporizzazione.GiorniNellaClasse, "###,###")
        EtiGiorniMaturati01.Text = EtiGiorniMaturati.Text
        EtiAnniAssegnati.Text = DatiInizialiTemporizzazione.ClasseAssegnataNuovaMansione
        ' The next change date is shown in the current culture's short date format.
        EtiDataProssimoCambio.Text = DatiInizialiTemporizzazione.DataProssimoCambio.ToShortDateString
        EtiAnzAnni.Text = Format(DatiInizialiTemporizzazione.AnniRuoloAssegnatiMansSucc, "###,###")
        EtiAnzMesi.Text = Format(DatiInizialiTemporizzazione.MesiRuoloAssegnatiMansSucc, "###,###")
        EtiAnzGiorni.Text = Format(DatiInizialiTemporizzazione.GiorniRuoloAssegnatiMansSucc, "###,###")


    End Sub

End Class
