''' <summary>
''' Lets the user set the start date of the current employee's executive career, kept as the
''' ServiziRuolo row whose CodiceMansione is 13. On load, a single matching row fills the masked
''' box, while several matching rows are all marked deleted. Inserting parses the date, then either
''' updates the single row or adds a new one. It then runs the save routine, which asks for
''' confirmation before sending ServiziRuolo changes to the database, and refreshes the career. The
''' form closes after an insert attempt whether it succeeded or failed.
''' </summary>
Public Class FrmDirigente_DataIniziale

    Private Sub CmdChiudi_Click(sender As System.Object, e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub

    Private Sub FrmDirigente_DataIniziale_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim CodiceDipe As String

        CodiceDipe = VbAvvioPensione.DatiAnagrafe.CodiceDipende
        Dim CodMans As Integer = 13
        Dim ParRic As String = "CodiceLavoratore = '" & CodiceDipe & "' and CodiceMansione =  '" & CodMans & "'"

        Dim RwsServiziRuolo As DataRow() = VbAvvioPensione.DsArcPensDip.ServiziRuolo.Select(ParRic)
        ' With no matching row the box stays empty, so the user types a fresh date.
        If RwsServiziRuolo.Length = 1 Then
            Dim DataInizio As Date = CDate(RwsServiziRuolo(0)("DataInizio"))
            '
            MtxtDataInizioCarrieraDirigente.Text = DataInizio.ToShortDateString
        ElseIf RwsServiziRuolo.Length > 1 Then
            '
            ' ci sono due periodi (un errore, elimina il preruolo)
            '
            For i = 0 To RwsServiziRuolo.Length - 1
                ' Delete only marks the rows in the DataSet; the database loses them only when a
                ' later adapter Update runs, as in SalvaDatiRuolo.
                RwsServiziRuolo(i).Delete()
            Next
        End If
        MtxtDataInizioCarrieraDirigente.Focus()

    End Sub

    Private Sub CmdInserisci_Click(sender As System.Object, e As System.EventArgs) Handles CmdInserisci.Click
        Try
            Dim CodiceDipe As String = VbAvvioPensione.DatiAnagrafe.CodiceDipende
            ' When the employee code is not yet stored, SalvaDipende runs with the code, an empty
            ' string and 0 before any role row is touched.
            If Not ControllaMemorizzazioneCodice(CodiceDipe) Then
                SalvaDipende(CodiceDipe, "", 0)
            End If
            '
            Dim DataInizioCarriera As Date = Convert.ToDateTime(MtxtDataInizioCarrieraDirigente.Text)
            '
            Dim CodiceDipe1 As String = VbAvvioPensione.DatiAnagrafe.CodiceDipende
            Dim CodMans As Integer = 13
            Dim ParRic As String = "CodiceLavoratore = '" & CodiceDipe & "' and CodiceMansione =  '" & CodMans & "'"
            '
            Dim RwsServiziRuolo() As DataRow = VbAvvioPensione.DsArcPensDip.ServiziRuolo.Select(ParRic)
            ' This path saves and updates the career before returning; Finally still closes
            ' the form.
            If RwsServiziRuolo.Length = 1 Then
                ' Only DataInizio changes: a row holding 01/01/2010 edited to 15/03/2012 keeps
                ' every other column.
                RwsServiziRuolo(0)("DataInizio") = DataInizioCarriera
                '
                ' ha comunque raggiunto la anzianità di servizio
                '
                ControllaMemorizzazioneDirigente(CodiceDipe)
                SalvaDatiRuolo()
                AggiornaCarriera()
                '
                Exit Sub
            ElseIf RwsServiziRuolo.Length > 1 Then
                '
                ' ci sono due periodi (un errore, elimina il preruolo)
                '
                Dim RwsServiziPreRuolo() As DataRow = VbAvvioPensione.DsArcPensDip.ServiziPreruolo.Select(ParRic)
                ' Preruolo and ruolo rows matching the same filter are removed, then a new ruolo
                ' row is added below.
                For Each RwsServiziZ In RwsServiziPreRuolo
                    RwsServiziZ.Delete()
                Next
                For Each RwsServiziR In RwsServiziRuolo
                    RwsServiziR.Delete()
                Next
            End If
            '
            ' Inserisce nuovo record --------------------------------
            '
            Dim TbServiziRuolo As DataRow = VbAvvioPensione.DsArcPensDip.ServiziRuolo.NewRow()
            '
            With TbServiziRuolo
                .Item("CodiceLavoratore") = CodiceDipe
                .Item("DataInizio") = DataInizioCarriera
                ' These fixed values give CodiceMansione 13, so the next load's filter finds this
                ' row.
                .Item("CodiceMotivazione") = 130
                .Item("CodiceMansione") = 13
                .Item("OrarioSvolto") = 0
                .Item("ImportoAdpersonam") = 0
            End With

            ' The row stays pending as Added until the user confirms the save.
            VbAvvioPensione.DsArcPensDip.ServiziRuolo.Rows.Add(TbServiziRuolo)

            ControllaMemorizzazioneDirigente(CodiceDipe)

            SalvaDatiRuolo()
            AggiornaCarriera()

        Catch ex As Exception
            MostraErrore(ex, "Inserisce data", "")
        Finally
            Me.Close()
        End Try

    End Sub
    Private Sub SalvaDatiRuolo()
        Dim Msg As String = "  Salvo i dati? "
        Dim Titolo As String = "Attenzione"
        Dim Risp As MsgBoxStyle = MsgBox(Msg, MsgBoxStyle.YesNo, Titolo)
        ' Answering No leaves pending edits in DsArcPensDip unsaved, yet the caller still runs
        ' AggiornaCarriera afterwards.
        If Risp <> vbYes Then
            MsgBar("Nessun nalvataggio effettuato", 0)
            Exit Sub
        End If
        Try
            CnPensDip.Open()

            ' Sends every pending insert, update and deletion of ServiziRuolo over the connection
            ' opened just above, which Finally closes.
            DaServiziRuolo.Update(DsArcPensDip, "ServiziRuolo")
        Catch ex As DuplicateNameException
            ' Both handlers report the error here, so no exception reaches CmdInserisci_Click.
            MostraErrore(ex, "", "")

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")

        Finally
            CnPensDip.Close()
        End Try
    End Sub
End Class
