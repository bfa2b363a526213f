' Computes where an employee moving from one job code to another lands in the salary classes of
' the new job, and prints the result. CalcolaTemporizzazione turns the years, months and days in a
' TipoDatiTemporizzazione into 30-day months and days, finds the class reached in the old job,
' carries that class's gain over the old job's starting pay onto the new job's starting pay, and
' writes classes and amounts back into the same structure. TrovaClassePosizioneStipendiale looks
' that adjusted pay up among the new job's salary rows of one table date. The print button wires
' StampaCambioMansione_StampaPagina to the print document and opens a preview, and that handler
' lays out one page from three arrays of print items.
Partial Public Class FrmInquadramentoCambioMansione
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Reads from and writes back into DatiTemporizzazione. Each early exit returns False. Some
	''' fields are written before the salary-table lookups, so an exit there leaves those fields set
	''' while the later fields keep their previous values.
	''' </summary>
	Private Function CalcolaTemporizzazione(ByRef DatiTemporizzazione As TipoDatiTemporizzazione, _
			Optional ByVal Stato As Integer = 0) As Boolean

		' Any runtime error jumps to errore, which reports it and resumes at the statement after
		' the one that failed, so True can still be returned after an error.
		On Error GoTo errore


		Dim TotMesiGiuridiciPrec As Integer
		Dim TotMesiEconomiciPrec As Integer
		Dim TotMesiPrec As Integer
		Dim TotGgPrec As Integer
		Dim TotGgGiorniEcoPrec As Integer
		Dim TotMesiFunzione As Integer
		Dim ClasseAssegnataNuovaMans As Integer
		Dim ClasseSuccNuovaMans As Integer

		Dim Resto As Integer
		Dim ii As Integer
		Dim kk As Integer
		Dim Intervallo As Integer
		Dim Ritorno As Integer
		Dim ClassePrec As Integer
		Dim ClasseSucc As Integer
		Dim NumMensSupEquiparatePrec As Integer
		Dim MesiSupEquiparatePrec As Integer
		Dim GiorniSupEquiparatePrec As Integer
		Dim data1 As Date
		Dim DateStip As Date
		Dim CodiceMansionePrecedente As Integer
		Dim CodiceMansioneSuccessiva As Integer
		Dim ImportoStipendioDaConfrontare As Decimal
		Dim ImportoStipClassePrec As Decimal
		Dim ImportoStipClasseSuccNuovaMans As Decimal
		Dim ImportoStipClasseAssegnataNuovaMans As Decimal
		Dim ImportoStipClasseSupNuovaMans As Decimal
		Dim ImportoStipClasseSucc As Decimal
		Dim ImportoSupStipClasseSucc As Decimal
		Dim FiltroStip As String
		Dim ordine As String

		Dim RowStipendio() As DataRow
		Dim rgStipMaxRicerca As DataRow
		Dim Progressivo As Integer
		Dim DVStipendi As DataView
		Dim ImportoStip As Decimal
		Dim Anno As Integer

		Dim DifferenzaStipClassePrec As Decimal
		Dim TotStipAdeguamento As Decimal
		Dim totImportiOmnicomprensivi As Decimal
		Dim MesiEtaAdeguamento As Integer
		Dim AnniEtaAdeguamento As Integer
		Dim MesiRestantiClasseSuperiore As Integer

		' A period becomes whole months, and more than 15 leftover days round up by one month: 3
		' years, 4 months and 20 days give 41 months.
		TotMesiGiuridiciPrec = DatiTemporizzazione.AnniGiuridici * 12 + DatiTemporizzazione.MesiGiuridici
		If DatiTemporizzazione.GiorniGiuridici > 15 Then
			TotMesiGiuridiciPrec = TotMesiGiuridiciPrec + 1
		End If

		TotMesiEconomiciPrec = DatiTemporizzazione.AnniEconomici * 12 + DatiTemporizzazione.MesiEconomici
		If DatiTemporizzazione.Giornieconomici > 15 Then
			TotMesiEconomiciPrec = TotMesiEconomiciPrec + 1
		End If

		TotMesiPrec = TotMesiGiuridiciPrec + TotMesiEconomiciPrec
		' Months become days at a flat 30 per month, so 41 legal plus 10 economic months give 1530
		' days. The economic part is also kept on its own for the class lookup.
		TotGgPrec = TotMesiPrec * 30

		TotGgGiorniEcoPrec = TotMesiEconomiciPrec * 30

		TotMesiFunzione = DatiTemporizzazione.AnniFunzione * 12 + DatiTemporizzazione.MesiFunzione
		If DatiTemporizzazione.GiorniFunzione > 15 Then
			TotMesiFunzione = TotMesiFunzione + 1
		End If

		data1 = DatiTemporizzazione.DataCalcolo
		CodiceMansionePrecedente = DatiTemporizzazione.CodiceMansionePrecedente
		CodiceMansioneSuccessiva = DatiTemporizzazione.CodiceMansioneSuccessiva

		' A negative legal total ends the run before any field of DatiTemporizzazione has been
		' changed.
		If TotMesiGiuridiciPrec < 0 Then
			Exit Function
		End If

		ClasseAssegnataNuovaMans = 0
		' The same code for both jobs is rejected with a message through MsgBar.
		If CodiceMansionePrecedente = CodiceMansioneSuccessiva Then
			Dim ErrMsg As String = "Errore: le Mansioni sono errate"
			Dim ErrType As Short = CShort(0)
			MsgBar((ErrMsg), (ErrType))
			Stato = -1
			Exit Function
		End If
		If data1 < #9/9/1984# Then
			Dim ErrMsg As String = "Errore: le date sono errate"
			Dim ErrType As Short = CShort(0)
			MsgBar((ErrMsg), (ErrType))
			Stato = -1
			Exit Function
		End If
		' A move from code 7 to code 8 is refused with a dialog, and False is returned.
		If CodiceMansionePrecedente = 7 And CodiceMansioneSuccessiva = 8 Then
			MsgBox("il cambio da media a secondaria non prevede temporizzazione", MsgBoxStyle.Critical, "Attenzione")
			Exit Function
		End If

		ClasseAssegnataNuovaMans = 0

		' Dates before the end of 1995 go through CalcolaPosizStipGiorni and later dates through
		' ClasseStipendioGiorni. Both take the total days, the economic days and the old job code,
		' and the class is shown in EtiClasseIniziale.
		If data1 < #12/31/1995# Then
			CalcolaPosizStipGiorni((data1), (TotGgPrec), (TotGgGiorniEcoPrec), (CodiceMansionePrecedente), Resto, (ClasseAssegnataNuovaMans))
			EtiClasseIniziale.Text = CStr(ClasseAssegnataNuovaMans)
		Else
			ClasseAssegnataNuovaMans = ClasseStipendioGiorni(data1, TotGgPrec, TotGgGiorniEcoPrec, CodiceMansionePrecedente, Intervallo, ClassePrec, ClasseSucc)
			EtiClasseIniziale.Text = CStr(ClasseAssegnataNuovaMans)
		End If

		'questo è il nome dell'etichetta che viene dal file .rpt
		DatiTemporizzazione.ClasseVecchiaMansione = ClasseAssegnataNuovaMans
		'importo della classe di livello posseduto (precedente) maturata alla data del calcolo 
		DatiTemporizzazione.StipMaturatoMansPrecedente = ImpStipendi(ClasseAssegnataNuovaMans, CodiceMansionePrecedente, data1)
		'importo classe iniziale della mansione precedente
		DatiTemporizzazione.StipInizialeMansPrecedente = ImpStipendi(0, CodiceMansionePrecedente, data1)

		' ********************************************************************
		' differenza stipendiale fra classe maturate e classe iniziale precedente
		' ********************************************************************
		ImportoStipClassePrec = ImpStipendi(ClasseAssegnataNuovaMans, CodiceMansionePrecedente, data1)
		' The gap between the reached class and class 0 of the old job is the seniority gain that
		' is carried over.
		ImportoStipClasseSuccNuovaMans = ImpStipendi(0, CodiceMansionePrecedente, data1)
		DifferenzaStipClassePrec = ImportoStipClassePrec - ImportoStipClasseSuccNuovaMans

		' ********************************************************************
		' classe iniziale aaddizionata al  dell'importo precedente della mansionte
		' corrente
		' ********************************************************************
		DatiTemporizzazione.StipInizialeMansSuccessiva = ImpStipendi(0, CodiceMansioneSuccessiva, data1)
		ImportoStipClasseSuccNuovaMans = ImpStipendi(0, CodiceMansioneSuccessiva, data1)
		' The carried gain is added to class 0 of the new job. If the old job pays 1200 at the
		' reached class and 1000 at class 0, and the new job starts at 1300, the target is 1500.
		TotStipAdeguamento = ImportoStipClasseSuccNuovaMans + DifferenzaStipClassePrec


		DateStip = data1
		ordine = "DataInizio ASC"
		' DataTable filter expressions read #...# date literals in month/day/year order, so the
		' date is formatted with the invariant culture whatever the user's locale.
		FiltroStip = "DataInizio <= #" & data1.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"

		' Rows come back in ascending start order, so the last row is the most recent salary table
		' in force on the calculation date. If no table is in force yet, the run ends.
		RowStipendio = DsStipendi.Tables("QDateStipendi").Select(FiltroStip, ordine)
		If RowStipendio.Length <= 0 Then
			Exit Function
		End If

		DateStip = RowStipendio(RowStipendio.Length - 1).Item("DataInizio")

		Dim NumLivello As Integer
		NumLivello = LivelloStipendio(CodiceMansioneSuccessiva)

		' ********************************************************************
		' trova l'importo dello stipendio immediatamento superiore
		' memorizza l'anno di maturazione
		' ********************************************************************
		DVStipendi = New DataView
		DVStipendi.Table = DsStipendi.Tables("Stipendi")
		DVStipendi.RowFilter = Nothing
		' Only the new job's level rows from that one table are kept. Anno acts as the class
		' number, and TrovaClassePosizioneStipendiale re-sorts this view in descending order.
		DVStipendi.RowFilter = "livello = " & NumLivello & " and DataInizio = #" & DateStip.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
		DVStipendi.Sort = "Anno"
		If DVStipendi.Count = 0 Then
			Dim ErrMsg As String = "ERRORE nel calcolo della temporizzazione"
			Dim ErrType As Short = CShort(0)
			MsgBar((ErrMsg), (ErrType))
			Exit Function
		End If
		ImportoStipClasseSupNuovaMans = 0
		' The assigned class becomes the highest class whose amount does not exceed the target.
		' The successive class is the next higher one, or the same class when no higher class pays
		' more.
		TrovaClassePosizioneStipendiale(ClasseAssegnataNuovaMans, ClasseSuccNuovaMans, ImportoStipClasseAssegnataNuovaMans, ImportoStipClasseSupNuovaMans, DVStipendi, TotStipAdeguamento)
		DatiTemporizzazione.ClasseAssegnataNuovaMansione = ClasseAssegnataNuovaMans	'classe d,inquadramento
		DatiTemporizzazione.ClasseSuccessivaNuovamansione = ClasseSuccNuovaMans	'classe superiore a quella d,inquadramento
		DatiTemporizzazione.StipClasseAssegnataMansSuccessiva = ImportoStipClasseAssegnataNuovaMans
		DatiTemporizzazione.StipSupClasseSuccMansSuccessiva = ImportoStipClasseSupNuovaMans

		DifferenzaStipClassePrec = ImportoStipClasseSupNuovaMans - ImportoStipClasseAssegnataNuovaMans
		DifferenzaStipClassePrec = TotStipAdeguamento - ImportoStipClasseAssegnataNuovaMans

		' Days between the two classes, at 360 per class step: classes 2 and 4 give 720.
		kk = (ClasseSuccNuovaMans - ClasseAssegnataNuovaMans) * 360
		DifferenzaStipClassePrec = TotStipAdeguamento - ImportoStipClasseAssegnataNuovaMans

		If ImportoStipClasseSupNuovaMans = ImportoStipClasseAssegnataNuovaMans Then
			MesiEtaAdeguamento = 0
		Else
			' Linear interpolation turns the target's share of the pay step into days. With 1000
			' at class 2, 1200 at class 4 and a target of 1100, 100*720/200 gives 360 days, which
			' leaves 360 days to reach class 4. Equal amounts would divide by zero, so they give
			' 0.
			MesiEtaAdeguamento = CInt(DifferenzaStipClassePrec * kk / (ImportoStipClasseSupNuovaMans - ImportoStipClasseAssegnataNuovaMans))
		End If
		MesiRestantiClasseSuperiore = kk - MesiEtaAdeguamento

		' The days split into whole 360-day years, 30-day months and leftover days. The years
		' added to the assigned class give the class reached, which is 3 in the example.
		AnniEtaAdeguamento = MesiEtaAdeguamento \ 360
		Ritorno = CInt(MesiEtaAdeguamento - AnniEtaAdeguamento * 360) \ 30
		Resto = MesiEtaAdeguamento - AnniEtaAdeguamento * 360 - Ritorno * 30
		ClasseSucc = AnniEtaAdeguamento + ClasseAssegnataNuovaMans

		' Remaining days are rounded to months, and more than 15 leftover days count as a full
		' month: 360 days give 12.
		ii = MesiRestantiClasseSuperiore \ 30
		If CInt(MesiRestantiClasseSuperiore Mod 30) > 15 Then
			ii += 1
		End If

		Return True

		Exit Function
errore:
		' Every error is passed to ShowError and execution resumes after the failing statement.
		Select Case Err.Number
			Case Else
				ShowError()
				Resume Next
		End Select
	End Function

	''' <summary>
	''' Scans the rows from the highest class down and stops at the first amount that is not above
	''' ImportoCorrente. With classes 0, 2 and 4 paying 1000, 1100 and 1200 and a target of 1150,
	''' class 4 is passed over, class 2 is assigned at 1100, and class 4 at 1200 becomes the
	''' successive class. If even the lowest class pays more than the target, the ByRef results stay
	''' as they were and True is still returned.
	''' </summary>
	Private Function TrovaClassePosizioneStipendiale(ByRef ClasseAssegnata As Integer, _
			ByRef ClasseSuccessiva As Integer, _
			ByRef ImportoStipClasse As Decimal, _
			ByRef ImportoStipClasseSup As Decimal, _
			ByRef DVStipendi As DataView, _
			ByVal ImportoCorrente As Decimal) As Boolean

		Dim ImportoSup As Decimal
		Dim ImportoInf As Decimal
		Dim Progressivo As Integer
		Dim AnnoMagg As Integer
		Dim AnnoMin As Integer
		Dim appo As Decimal

		If DVStipendi.Count = 0 Then
			Dim ErrMsg As String = "ERRORE nel calcolo della temporizzazione"
			Dim ErrType As Short = CShort(0)
			MsgBar((ErrMsg), (ErrType))
			Return False
		End If
		ImportoSup = 0
		ImportoInf = 0
		Progressivo = 0
		AnnoMagg = 0
		AnnoMin = 0

		' The sort is applied to the caller's own DataView object, so the caller sees the new
		' order.
		DVStipendi.Sort = "Anno Desc"

		Dim k As Integer

		For k = 0 To DVStipendi.Count - 1
			ImportoInf = DVStipendi.Item(k).Item("importo")
			AnnoMagg = DVStipendi.Item(k).Item("anno")
			If ImportoInf <= ImportoCorrente Then
				ClasseAssegnata = AnnoMagg
				ImportoStipClasse = ImportoInf
				' ImportoSup is still 0 when the very first row matches, so the top class gets
				' itself as the successive class.
				If ImportoSup > ImportoInf Then
					ImportoStipClasseSup = ImportoSup
					ClasseSuccessiva = AnnoMin
				Else
					ImportoStipClasseSup = ImportoInf
					ClasseSuccessiva = ClasseAssegnata
				End If
				Return True
			End If

			' This higher row is kept as the candidate successive class for the next, lower row.
			ImportoSup = ImportoInf
			AnnoMin = AnnoMagg
		Next
		Return True
	End Function

	''' <summary>
	''' Printer and page settings are copied from DocumentoCampione before each preview. The handler
	''' is removed before it is added, so repeated clicks leave one subscription and the page is not
	''' drawn twice.
	''' </summary>
	Private Sub CmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampa.Click
		Try
			Dim mStampa As New ClsPrintPreviewDialogSelectPrinter

			With StampaCambioMansione
				.PrinterSettings = DocumentoCampione.PrinterSettings
				.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
			End With

			RemoveHandler StampaCambioMansione.PrintPage, AddressOf StampaCambioMansione_StampaPagina
			AddHandler StampaCambioMansione.PrintPage, AddressOf StampaCambioMansione_StampaPagina

			mStampa.Document = StampaCambioMansione
			mStampa.ShowDialog()
		Catch eClose As Exception
			MostraErrore(eClose, "Stampa Form", "")
		End Try
	End Sub

	''' <summary>
	''' Draws a single page. RptInizioReport, RptCambioMansione and StampaNotaBene fill the three
	''' arrays, which are then printed in the order body, header, notes. Index 0 of each array is
	''' never printed, and items with an empty Nome are skipped.
	''' </summary>
	Private Sub StampaCambioMansione_StampaPagina(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs)
		Dim DatiDaStampare(25) As TipoDatiStampa
		Dim DatiIntestazione(110) As TipoDatiStampa
		Dim DatiNB(7) As TipoDatiStampa

		Dim conta As Integer
		Dim ss As String
		Dim DatiStampaElemento As TipoDatiStampa

		conta = 0

		ss = "applicazione art. 6 d.p.r. 25.06.1983 n. 345"

		RptInizioReport(DatiDaStampare, "TEMPORIZZAZIONE PASSAGGIO A QUALIFICA O LIVELLO SUPERIORE", (ss))

		RptCambioMansione(DatiIntestazione)

		StampaNotaBene(DatiNB, e)

		' ********************************************************************
		' stampa il corpo della domanda
		' ********************************************************************
		For rDatiStampaCorpo As Integer = 1 To DatiDaStampare.Count - 1
			DatiStampaElemento = DatiDaStampare(rDatiStampaCorpo)
			If DatiStampaElemento.Nome > "" Then
				StampaTestoCor(DatiStampaElemento, e)
			End If
		Next

		' ********************************************************************
		' stampa l'intestazione della domanda
		' ********************************************************************
		For rDatiStampaIntestazione As Integer = 1 To DatiIntestazione.Count - 1
			DatiStampaElemento = DatiIntestazione(rDatiStampaIntestazione)
			If DatiStampaElemento.Nome > "" Then
				StampaTestoCor(DatiStampaElemento, e)
			End If
		Next

		' ********************************************************************
		' stampa nota a bene della domanda
		' ********************************************************************
		For rDatiStampaNB As Integer = 1 To 7
			DatiStampaElemento = DatiNB(rDatiStampaNB)
			If DatiStampaElemento.Nome > "" Then
				StampaTestoCor(DatiStampaElemento, e)
			End If
		Next

		' The content fits on one page, so printing stops after this call.
		e.HasMorePages = False
	End Sub
End Class
