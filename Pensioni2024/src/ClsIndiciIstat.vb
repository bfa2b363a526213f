Public Class ClsIndiciIstat

	'Indici Istat letti dalla tabella TabellaIndiciIstat contenuta nel database di proprieta'
	'della ClsBanche. Tabella letta e assegnata con una query al database
	Friend TabellaIndiciIstat As DataTable

	'Tabella contenente gli Anni e i coefficienti di rivalutazione
	Friend TabellaRaccordi As New DataTable

	'Tabella con gli Indici INPS da usare nelle tavole contributive (tabella Indicizzazioni)
	Friend TabellaIndiciINPS As New DataTable

	'Tabella contenente gli Anni e i Coefficienti di rivalutazione
	Friend TabellaIstatRivalutato As New DataTable

	'Indice PIL annuale
	Friend TabIndicePIL As New DataTable

	'Tabella in cui vengono caricati i coefficienti di rivalutazione/indicizzazione
	'Dalle cartelle fino all'anno di decorrenza
	Friend Tab_Coef_IndiciIstat As New DataTable


	Friend Tab_Coef_QuotaB As New DataTable
	Friend InizializzaPerCoefficenteQuotaB As Boolean = False

	'Anno iniziale per il calcolo degli Indici
	Private _AnnoIniziale As Integer = 1993
	'Anno finale ad esclusione 
	Private _AnnoFinale As Integer = 2050

	Private _AnnoCorrente As Integer = -1
	Private _MeseIniziale As Integer = 0
	Private _MeseFinale As Single = 0
	Private _MeseCorrente As Single = 8

	'Se Vero (True) utilizza per tutte le operazioni gli Indici Indicati nella Tabella INPS
	'altrimenti (False) valore predefinito utilizza gli indici ISTAT ricalcolati tramite le 
	'Medie degli Indici ISTAT e i coefficienti RAACCORDO
	Private _UsaIndiciINPS As Boolean = False

	Friend Indice_Corrente, Indice_CorrenteRivalutato, Indice_Media, Indice_MediaRivalutato As Single

	Public Sub New()
		CreaTabelle()
		CaricaDatiTabelle()

	End Sub

	''' <summary>
	''' Setters only store the value; indices are recomputed only when EffettuaRicalcolo is True,
	''' otherwise CalcolaIndici must be called.
	''' </summary>
	Public Property UsaIndiciINPS(Optional ByVal EffettuaRicalcolo As Boolean = False) As Boolean
		Get
			Return _UsaIndiciINPS
		End Get
		Set(ByVal value As Boolean)
			_UsaIndiciINPS = value
			If EffettuaRicalcolo Then CalcolaIndici()
		End Set
	End Property

	Public Property AnnoIniziale(Optional ByVal EffettuaRicalcolo As Boolean = False) As Integer
		Get
			Return _AnnoIniziale
		End Get
		Set(ByVal value As Integer)
			_AnnoIniziale = value
			If EffettuaRicalcolo Then CalcolaIndici()
		End Set
	End Property

	Public Property MeseIniziale(Optional ByVal EffettuaRicalcolo As Boolean = False) As Integer
		Get
			Return _MeseIniziale
		End Get
		Set(ByVal value As Integer)
			_MeseIniziale = value
			If EffettuaRicalcolo Then CalcolaIndici()
		End Set
	End Property

	Public Property AnnoFinale(Optional ByVal EffettuaRicalcolo As Boolean = False) As Integer
		Get
			Return _AnnoFinale
		End Get
		Set(ByVal value As Integer)
			_AnnoFinale = value
			If EffettuaRicalcolo Then CalcolaIndici()
		End Set
	End Property

	Public Property MeseFinale(Optional ByVal EffettuaRicalcolo As Boolean = False) As Integer
		Get
			Return _MeseFinale
		End Get
		Set(ByVal value As Integer)
			_MeseFinale = value
			If EffettuaRicalcolo Then CalcolaIndici()
		End Set
	End Property

	Public Property AnnoCorrente(Optional ByVal EffettuaRicalcolo As Boolean = False) As Integer
		Get
			Return _AnnoCorrente
		End Get
		Set(ByVal value As Integer)
			_AnnoCorrente = value
			If EffettuaRicalcolo Then CalcolaIndici()
		End Set
	End Property

	Public Property MeseCorrente(Optional ByVal EffettuaRicalcolo As Boolean = False) As Integer
		Get
			Return _MeseCorrente
		End Get
		Set(ByVal value As Integer)
			_MeseCorrente = value
			If EffettuaRicalcolo Then CalcolaIndici()
		End Set
	End Property

	''' <summary>
	''' Ritorna il valore corrente della Tabella Indici calcolato con i valori di AnnoCorrente e MeseCorrente
	''' </summary>
	Friend Function CalcolaIndici() As Boolean

		' While AnnoCorrente is still -1 no row matches and the fallback in Indice_Istat applies.
		Indice_Corrente = Indice_Istat(_AnnoCorrente, _MeseCorrente)

		' Reads TabellaIstatRivalutato, which only RivalutaIstat fills.
		CaricaTab_Coef_IndiciIstat()

		Return True
	End Function

	Private Sub CreaTabelle()
		Dim Tabella As String = ""

		Try
			'-----------------------------------------------------------------------------------------------------
			'Crea Tabella Indici Pil per i vari anni
			Tabella = "IndicePIL"
			With TabIndicePIL
				Dim Colonna As New DataColumn("Anno")
				Colonna.DataType = System.Type.GetType("System.Int32")

				' Lookups by year use Rows.Find, which needs this primary key.
				Colonna.Unique = True
				.Columns.Add(Colonna)

				Dim key(1) As DataColumn
				key(0) = .Columns("Anno") 'Chiave Primaria
				.PrimaryKey = key

				Colonna = New DataColumn("IndicePIL")
				Colonna.DataType = System.Type.GetType("System.Single")
				.Columns.Add(Colonna)
			End With

			'Crea Tabella Raccordo Contenente varie coppie di Anni (Base, Iniziale, Finale)
			'e il coefficiente di rivalutazione per due anni consecutivi

			Tabella = "Tabella Raccordi"
			' No primary key: this table is only queried with Select.
			With TabellaRaccordi
				Dim Colonna As New DataColumn("AnnoBase")
				Colonna.DataType = System.Type.GetType("System.Int32")
				.Columns.Add(Colonna)

				Colonna = New DataColumn("AnnoIniziale")
				Colonna.DataType = System.Type.GetType("System.Int32")
				.Columns.Add(Colonna)

				Colonna = New DataColumn("AnnoFinale")
				Colonna.DataType = System.Type.GetType("System.Int32")
				.Columns.Add(Colonna)

				Colonna = New DataColumn("CoefficienteRaccordo")
				Colonna.DataType = System.Type.GetType("System.Single")
				.Columns.Add(Colonna)
			End With

			'------------------------------------------------------------------------------------------------
			'''Creazione tabella con indice INPS per il calcolo della Tabella dei Coefficienti
			'''contributivi. Ho messo le date e gli Indici per evitare di
			'''mettere in dipendenza il tutto avendo messo anche una Form di Editing.
			Tabella = "Tabella Indici INPS"
			With TabellaIndiciINPS
				Dim Colonna As New DataColumn("AnnoBase")
				Colonna.DataType = System.Type.GetType("System.Int32")
				Colonna.Unique = True
				.Columns.Add(Colonna)
				Dim key(1) As DataColumn
				key(0) = .Columns("AnnoBase") 'Chiave Primaria
				.PrimaryKey = key

				Colonna = New DataColumn("IndiceINPS")
				Colonna.DataType = System.Type.GetType("System.Single")
				.Columns.Add(Colonna)
			End With

			'------------------------------------------------------------------------------------------------
			'''Creazione tabella Rivalutata con rapporto tra ISTAT e INPS e coefficiente
			'''contributivo per la media e l'indice pil del 33% + Coefficiente Raccordato
			Tabella = "Tabella ISTAT Rivalutato"
			With TabellaIstatRivalutato
				Dim Colonna As New DataColumn("Anno")
				Colonna.DataType = System.Type.GetType("System.Int32")
				.Columns.Add(Colonna)

				Colonna = New DataColumn("MediaIstat")
				Colonna.DataType = System.Type.GetType("System.Single")
				.Columns.Add(Colonna)

				Colonna = New DataColumn("MediaRivalutata")
				Colonna.DataType = System.Type.GetType("System.Single")
				.Columns.Add(Colonna)

				Colonna = New DataColumn("IndiceINPS")
				Colonna.DataType = System.Type.GetType("System.Single")
				.Columns.Add(Colonna)

				Colonna = New DataColumn("Differenza")
				Colonna.DataType = System.Type.GetType("System.Single")
				' Expression column, computed by the DataTable and never set by code.
				Colonna.Expression = "IndiceINPS - MediaRivalutata"
				.Columns.Add(Colonna)

				Colonna = New DataColumn("CoefficienteRaccordo")
				Colonna.DataType = System.Type.GetType("System.Single")
				.Columns.Add(Colonna)

				Colonna = New DataColumn("CoefficienteRaccordato")
				Colonna.DataType = System.Type.GetType("System.Single")
				.Columns.Add(Colonna)

				Dim key(1) As DataColumn
				key(0) = .Columns("Anno")	 'Chiave Primaria
				.PrimaryKey = key
			End With

			'------------------------------------------------------------------------------------------------
			''' Tabella indici Raccordo che contiene gli Anni e gli Indici Trovati e INPS.
			Tabella = "Tabella Indici Raccordo"

			Tabella = "Tab_Coef_IndiciIstat"
			With Tab_Coef_IndiciIstat
				Dim Colonna As New DataColumn("Anno")
				Colonna.DataType = System.Type.GetType("System.Int32")
				.Columns.Add(Colonna)

				Colonna = New DataColumn("IndiceTrovato")
				Colonna.DataType = System.Type.GetType("System.Single")
				.Columns.Add(Colonna)

				Colonna = New DataColumn("IndiceFinale")
				Colonna.DataType = System.Type.GetType("System.Single")
				Colonna.DefaultValue = 1
				.Columns.Add(Colonna)

				Colonna = New DataColumn("IndiceAnno")
				Colonna.DataType = System.Type.GetType("System.Single")
				Colonna.DefaultValue = 1
				.Columns.Add(Colonna)

				Colonna = New DataColumn("Coefficiente")
				Colonna.DataType = System.Type.GetType("System.Single")
				Colonna.ReadOnly = True
				' Recomputed by the DataTable whenever either column changes; the defaults of 1
				' keep it at 1 for unset rows. 172.4365 / 104.2 gives about 1.6549.
				Colonna.Expression = "IndiceFinale/IndiceAnno"
				.Columns.Add(Colonna)
			End With

			'------------------------------------------------------------------------------------------------
			''' Tabella indici Quota B
			With Tab_Coef_QuotaB
				Dim Colonna As New DataColumn("Anno")
				Colonna.DataType = System.Type.GetType("System.Int32")
				.Columns.Add(Colonna)

				Colonna = New DataColumn("IstatFinale")
				Colonna.DataType = System.Type.GetType("System.Single")
				Colonna.DefaultValue = 1
				.Columns.Add(Colonna)

				Colonna = New DataColumn("IstatAnno")
				Colonna.DataType = System.Type.GetType("System.Single")
				Colonna.DefaultValue = 0
				.Columns.Add(Colonna)

				Colonna = New DataColumn("RapportoIstat")
				Colonna.DataType = System.Type.GetType("System.Single")
				.Columns.Add(Colonna)

				Colonna = New DataColumn("CoeffAnno")
				Colonna.DataType = System.Type.GetType("System.Single")
				Colonna.DefaultValue = 1
				.Columns.Add(Colonna)

				Colonna = New DataColumn("CoefficienteB")
				Colonna.DataType = System.Type.GetType("System.Single")
				.Columns.Add(Colonna)

				Dim key(1) As DataColumn
				key(0) = .Columns("Anno")	 'Chiave Primaria
				.PrimaryKey = key
			End With

		Catch ex As Exception
			' A failure skips every table not yet built; Tabella names the step that failed.
			MostraErrore(ex, Tabella, "Creazione tabella " & Tabella)
		End Try

	End Sub

	Private Sub CaricaDatiTabelle()
		' Parallel arrays read by the same index, so they must keep the same length; Anni drives
		' the loop.
		Dim Anni() As Integer = {1961, 1966, 1970, 1976, 1980, 1985, 1989, 1992, 1995, 2010, 2015}
		Dim AnniInizio() As Integer = {1947, 1967, 1971, 1977, 1981, 1986, 1990, 1993, 1996, 2011, 2016}
		' The ranges are contiguous, each starting the year after the previous one ends; from the
		' second row on, AnnoBase equals the previous AnnoFinale. 2100 leaves the last range open.
		Dim AnniFine() As Integer = {1966, 1970, 1976, 1980, 1985, 1989, 1992, 1995, 2010, 2015, 2100}
		Dim RapportoRiv() As Single = {1, 1.274, 1.116, 1.996, 1.862, 1.907, 1.242,
		   1.189, 1.141, 1.373, 1.07}

		'Array degli anni della Tabella Istat Definitiva
		Dim AnniTabellaIstat() As Integer = {1993, 1994, 1995, 1996, 1997, 1998, 1999, 2000,
			2001, 2002, 2003, 2004, 2005, 2006, 2007,
			2008, 2009, 2010, 2011, 2012, 2013, 2014,
			2015, 2016, 2017, 2018, 2019}
		' One value per year of AnniTabellaIstat, in the same order.
		Dim IndiceINPS() As Single = {104.2, 108.3, 114.1, 118.5499, 120.6037, 122.7716, 124.7113,
		 127.9061, 131.3295, 134.5239, 137.8326, 140.5712, 142.9673, 145.8198,
		 148.33, 153.1222, 154.1491, 156.6593, 160.881, 165.7074, 167.5302, 167.8653,
		 167.8653, 167.8653, 169.7116, 171.5786, 172.4365}

		Try
			Dim Riga As DataRow
			For i As Integer = 0 To Anni.Count - 1
				Riga = TabellaRaccordi.NewRow
				With Riga
					.Item("AnnoBase") = Anni(i)
					.Item("AnnoIniziale") = AnniInizio(i)
					.Item("AnnoFinale") = AnniFine(i)
					.Item("CoefficienteRaccordo") = RapportoRiv(i)
				End With
				TabellaRaccordi.Rows.Add(Riga)
			Next

			Dim RigaINPS As DataRow
			For i As Integer = 0 To AnniTabellaIstat.Count - 1
				RigaINPS = TabellaIndiciINPS.NewRow
				With RigaINPS
					.Item("AnnoBase") = AnniTabellaIstat(i)
					.Item("IndiceINPS") = IndiceINPS(i)
				End With
				TabellaIndiciINPS.Rows.Add(RigaINPS)
			Next

			Dim AnnoIndicePIL() As Integer = {1987, 1988, 1989, 1990, 1991, 1992, 1993, 1994, 1995,
			   1996, 1997, 1998, 1999, 2000, 2001, 2002, 2003, 2004, 2005, 2006, 2007,
			   2008, 2009, 2010, 2011, 2012, 2013, 2014, 2015, 2016, 2017, 2018, 2019, 2020, 2021}

			' One factor per year of AnnoIndicePIL, in the same order; Anno is the primary key, so
			' a repeated year throws.
			Dim IndiciPIL() As Single = {1.142703, 1.126341, 1.115314, 1.105217, 1.101013,
				1.09775, 1.088611, 1.072991, 1.065726, 1.062054, 1.055871, 1.053597,
				1.056503, 1.051781, 1.047781, 1.043679, 1.041614, 1.039272, 1.040506,
				1.035386, 1.033937, 1.034625, 1.033201, 1.017935, 1.016165, 1.011344,
				1.001643, 1.0, 1.005058, 1.004648, 1.005205, 1.013478, 1.018254, 1.019199, 1.0}

			For i As Integer = 0 To AnnoIndicePIL.Count - 1
				Dim RigaPIL As DataRow = TabIndicePIL.NewRow
				With RigaPIL
					.Item("Anno") = AnnoIndicePIL(i)
					.Item("IndicePIL") = IndiciPIL(i)
				End With
				TabIndicePIL.Rows.Add(RigaPIL)
			Next

		Catch ex As Exception
			MostraErrore(ex, "", "")
		End Try
	End Sub

	'''<summary>
	''' Funzione in cui passando l'Anno ed il Mese in cui si e' verificato l'evento assicurativo
	''' e' possibile calcolare questo in base ad Istat ed alla tabella dei raccordi.
	''' </summary>
	''' <param name="Anno">Anno dell'evento.</param>
	''' <param name="Mese">Mese dell'evento.</param>
	Friend Function Indice_Istat(ByRef Anno As Integer, ByRef Mese As Integer) As Single
		Dim Totale_Record As Integer = TabellaIndiciIstat.Rows.Count
		Dim Indice As Single
		' Rows.Find needs a primary key on TabellaIndiciIstat. That table is assigned from outside
		' and must be set before any call.
		Dim Riga As System.Data.DataRow = TabellaIndiciIstat.Rows.Find(Anno)
		Dim CoefficienteRaccordo As Single = 1
		Dim _Mese As Integer = Mese
		' Month 0 maps to column position 13. Months 1 to 12 are read by column position too, so
		' the column order of TabellaIndiciIstat must match.
		If _Mese = 0 Then _Mese = 13

		If Not IsNothing(Riga) Then	 'Se ho trovato l'anno nella tabella
			'Se invece ho trasformato il mese in 13 e 
			'tramite l'anno io ho trovato il mese la tabella deve essere incompleta
			If Not IsDBNull(Riga(_Mese)) Then 'Se  il mese e'stato valorizzato
				Indice = Riga.Item(_Mese)
				' CoeffRaccordo holds whatever AggiungeRigaTabellaIstatRivalutato last wrote, so
				' the result depends on RivalutaIstat having run first.
				CoefficienteRaccordo = Riga.Item("CoeffRaccordo")

				' A zero or negative value is treated like a missing one and goes to the fallback
				' below.
				If Indice > 0 Then
					Return Indice * CoefficienteRaccordo
				End If
			End If
		End If

		'Se la tabella contiene dati nulli allora salto a Tabella indice astorica INPS
		Dim Indice_Record As Integer = Totale_Record - 1
		' Falls back on the latest row whose column is not null, whatever year was asked for. If
		' every row is null there, or the table is empty, the row index drops to -1 and Rows.Item
		' throws.
		While IsDBNull(TabellaIndiciIstat.Rows.Item(Indice_Record).Item(_Mese))
			Indice_Record = Indice_Record - 1
		End While

		Indice = TabellaIndiciIstat.Rows.Item(Indice_Record).Item(_Mese)
		CoefficienteRaccordo = TabellaIndiciIstat.Rows.Item(Indice_Record).Item("CoeffRaccordo")

		Return Indice * CoefficienteRaccordo
	End Function

	Friend Function Indice_IstatRivalutato(ByRef Anno As Integer, Optional ByVal FlagTabellaINPS As Boolean = False) As Single
		Dim Indice As Single = -1
		Dim Riga As System.Data.DataRow = TabellaIstatRivalutato.Rows.Find(Anno)
		' Reads by position: 2 is MediaRivalutata and 3 is IndiceINPS, following the column order
		' set in CreaTabelle. Returns -1 when the year or value is missing.
		Dim _Colonna As Integer = 2
		If FlagTabellaINPS = True Then _Colonna = 3

		If Not IsNothing(Riga) Then	 'Se ho trovato l'anno nella tabella
			If Not IsDBNull(Riga(_Colonna)) Then 'Se il valore e' stato valorizzato
				Indice = Riga.Item(_Colonna)
			End If
		End If

		Return Indice
	End Function

	''' <summary>
	''' Rivaluta la Tabella Istat utilizzando i Coefficienti del Raccordo
	''' </summary>
	Friend Function RivalutaIstat(Optional ByVal _Annoin As Integer = -1) As Boolean
		Dim AnnoIniziale As Integer = Me._AnnoIniziale
		If _Annoin > -1 Then AnnoIniziale = _Annoin

		' Only links whose AnnoBase is later than the start year are applied; the loop relies on
		' them coming back in the ascending order they were loaded.
		Dim Condizione As String = "AnnoBase > " & AnnoIniziale
		Dim ArrayRighe() As System.Data.DataRow = TabellaRaccordi.Select(Condizione)
		Dim Coefficiente As Single = 1
		' Rebuilt on every call (at start and when the ISTAT form opens), so no year is added twice.
		TabellaIstatRivalutato.Rows.Clear()

		'Rivaluta Indici ISTAT con i coefficienti
		Try
			'Inserisco nella Tabella ISTAT Rivalutata i Coefficienti e medie ISTAT orginali 
			'cosi' da creare una seconda riga con una media non rivalutata
			Dim AnnoInizialeSpec As Integer = ArrayRighe(0).Item("AnnoIniziale")
			' Years from the start year to the one before the first selected range are added
			' unrevalued, with coefficient 1; with 1993 this covers 1993 to 1995. If no link
			' qualifies (start year 2015 or later), ArrayRighe(0) throws and this block adds
			' nothing.
			AnnoInizialeSpec -= 1
			AggiungeRigaTabellaIstatRivalutato(AnnoIniziale, AnnoInizialeSpec, Coefficiente, Coefficiente)

			'Ciclo su tutte le Righe della tabella dei Raccordi
			For i As Integer = 0 To ArrayRighe.Length - 1
				'Prendo dalla Tabella Raccordi gli anni Start e Stop in cui usare il coefficiente
				'Prendo il Coefficiente del Raccordo della Tabella
				Dim Start As Integer = ArrayRighe(i).Item("AnnoIniziale")
				Dim Stop1 As Integer = ArrayRighe(i).Item("AnnoFinale")
				Dim Coeff_Rac As Object = ArrayRighe(i).Item("CoefficienteRaccordo")
				'Aggiorno il coefficiente raccordato totale
				'Con quello appena trovato
				Coefficiente = Math.Round(Coefficiente * Coeff_Rac, 3)
				'Aggiunge la riga contenente i dati rivalutati
				AggiungeRigaTabellaIstatRivalutato(Start, Stop1, Coeff_Rac, Coefficiente)

			Next
		Catch ex As Exception
			MostraErrore(ex, "", "")
		End Try

		Try
			'Creato la Tabella Rivalutata dall'anno iniziale fino a quello finale
			Dim i As Integer = Me._AnnoIniziale
			Dim Indice_Istat As Single = -1

			'Ciclo per inserire tutti gli anni e i relativi valori rivalutati fino all'anno finale
			Do
				Dim Riga As System.Data.DataRow = TabellaIstatRivalutato.Rows.Find(i)
				If Not IsNothing(Riga) Then
					'Se esiste la riga la aggiorno inserendoci l'indice INPS
					Riga.Item("IndiceINPS") = TrovaIndiceINPS(i)

					'Aggiorno l'indice Istat se e' Piu grande o se e' uguale a quello precedente

					If Riga.Item("MediaRivalutata") < Indice_Istat Then
						Riga.Item("MediaRivalutata") = Indice_Istat
					End If
					Indice_Istat = Riga.Item("MediaRivalutata")

				Else
					'Se non esiste la creo e aggiorno solo l'indice INPS
					Dim Riga1 As System.Data.DataRow = TabellaIstatRivalutato.NewRow
					Riga1.Item("Anno") = i
					Riga1.Item("MediaIstat") = -1
					' Years with no ISTAT average get -1 markers and repeat the previous year's
					' revalued mean.
					Riga1.Item("MediaRivalutata") = Indice_Istat
					Riga1.Item("CoefficienteRaccordo") = -1
					Riga1.Item("CoefficienteRaccordato") = -1
					Riga1.Item("IndiceINPS") = TrovaIndiceINPS(i)

					TabellaIstatRivalutato.Rows.Add(Riga1)
				End If

				i += 1

			Loop Until i >= _AnnoFinale

		Catch ex As Exception
		End Try

		Return True
	End Function

	Private Sub AggiungeRigaTabellaIstatRivalutato(ByVal Annoin As Integer, ByVal AnnoFIN As Integer, ByVal Coeff As Single, ByVal Coeff_Rac As Single)
		Dim Condizione As String = "Anno >= " & Annoin & " And Anno <=" & AnnoFIN
		'Seleziono nella tabella degli Indici Istat tutti gli anni contenuti tra l'annoin e l'anno fin
		Dim _Selezione As DataRow() = TabellaIndiciIstat.Select(Condizione)
		'Ciclo tra quelle selezionate
		For Each Riga As DataRow In _Selezione

			Dim Media As Single = 0

			'Creo una riga 
			Dim Riga1 As System.Data.DataRow = TabellaIstatRivalutato.NewRow
			' A year with a null Media adds no row here; the fill loop in RivalutaIstat later
			' creates it with -1 markers.
			If Not IsDBNull(Riga("Media")) Then 'Se la media e' stata valorizzata
				Media = Riga.Item("Media")

				' Coeff_Rac is the cumulative coefficient: a Media of 100 with 1.141 gives 114.1.
				Dim MediaRivalutata As Single = Math.Round(Coeff_Rac * Media, 4)

				'assegno alla riga i valori corrispondenti alle tabelle degli indici Istat
				'Rivalutati e alla Tabella dei Raccordi
				Riga1.Item("Anno") = Riga.Item("Anno")
				Riga1.Item("MediaIstat") = Media
				Riga1.Item("MediaRivalutata") = MediaRivalutata
				Riga1.Item("CoefficienteRaccordo") = Coeff
				Riga1.Item("CoefficienteRaccordato") = Coeff_Rac
				' Anno is the primary key, so a year already in the table makes Rows.Add throw
				' ConstraintException, caught by the caller's Try.
				TabellaIstatRivalutato.Rows.Add(Riga1)

				'aggiorno la tabella Istat con i coefficienti raccordo
				Riga.Item("CoeffRaccordo") = Coeff
			End If

		Next
	End Sub

	''' <summary>
	''' Calcola il Coefficiente Totale dei raccordi dall'anno iniziale a quello finale
	''' </summary>
	''' <returns>Ritorna un singolo contenente il Coefficiente Raccordato tra l'anno Iniziale e quello Finale</returns>
	Friend Function RivalutaCoefficiente() As Single
		Dim AnnoIniziale As Integer = _AnnoIniziale
		Dim AnnoFinale As Integer = _AnnoFinale
		Dim Condizione As String = "AnnoBase > " & AnnoIniziale & " And AnnoBase < " & AnnoFinale
		Dim ArrayRighe() As System.Data.DataRow = TabellaRaccordi.Select(Condizione)
		Dim Coefficiente As Single = 1

		Try
			'Ciclo su tutte le Righe della tabella dei Raccordi
			For i As Integer = 0 To ArrayRighe.Length - 1
				'Prendo il Coefficiente del Raccordo della Tabella
				Dim Coeff_Rac As Object = ArrayRighe(i).Item("CoefficienteRaccordo")
				'Aggiorno il coefficiente raccordo totale
				'Con quello appena trovato
				Coefficiente *= Coeff_Rac

			Next
		Catch ex As Exception
			MostraErrore(ex, "", "")
		End Try
		'Ritorno il Coefficiente del Raccordo Totale
		Return Coefficiente
	End Function

	''' <summary>
	''' Ci cerca nella Tabella Rivalutata l'Indice INPS
	''' Utilizzato al momento per passare dati a Grafici
	''' </summary>
	''' <param name="Anno">Anno per cui cercare l'indice</param>
	''' <returns>Ritorna il Coefficiente utilizzato nell'anno verificato.</returns>
	Friend Function TrovaIndiceINPS(ByRef Anno As Integer) As Single
		Dim Indice As Single = -1
		Dim Riga As System.Data.DataRow = TabellaIndiciINPS.Rows.Find(Anno)
		' Years outside 1993 to 2019 have no INPS row and give -1.
		If Not IsNothing(Riga) Then
			Indice = Riga("IndiceINPS")
		End If

		Return Indice
	End Function

	''' <summary>
	''' Calcola il Coefficiente B per la Quota dal_Annoin a _ANNOFin
	''' </summary>
	''' <param name="_Annoin">Anno iniziale</param>
	''' <param name="_AnnoFin">Anno finale</param>
	''' <returns>Ritorna Falso qualora non termini la funzione
	''' Ritorna Vero qualora vada a buon fine.</returns>
	Friend Function Calcola_Coef_QuotaB(ByVal _Annoin, ByVal _AnnoFin)
		' Esempio: da Annoin = 1990 a AnnoFin 2016
		Tab_Coef_QuotaB.Clear()

		'Carica gli anni nelle cartelle fino all'anno di decorrenza

		Dim _Anno As Integer = _Annoin

		'Ritorna Falso se l'annofin in una data quota B è minore dell'anno 
		'della decorrenza
		If _AnnoFin < _Anno Then
			Return False
		End If

		' Rebuilds the revalued table from _Annoin when it differs from the stored start year; the
		' call at the end goes back to the stored one.
		If _Annoin <> _AnnoIniziale Then
			RivalutaIstat(_Annoin)
		End If

		' Every ratio uses the year before _AnnoFin as numerator; this is -1 if that year has no
		' row.
		Dim Dato_Istat_Finale As Single = TrovaDato_Finale(_AnnoFin - 1)
		Dim _UsaIndice1 As Integer = 2
		If _UsaIndiciINPS = True Then _UsaIndice1 = 1

		'cicla sui vari anni
		While _Anno <= _AnnoFin
			Dim Coeff_anno As Single = 1
			Dim Dato_Istat1, Rapporto_Istat As Single

			Select Case _Anno
				Case _AnnoFin, _AnnoFin - 1	'Anno in mezzo (non cambia)
					Coeff_anno = 1
				Case Else
					' Adds 1% per year before _AnnoFin - 1: with _AnnoFin 2016, year 2010 gets 1 +
					' 5 × 0.01 = 1.05. The last two years get 1.
					Coeff_anno = 1 + (_AnnoFin - 1 - _Anno) * 0.01
			End Select

			'In base all'anno trova il Dato INPS o rivalutato
			Dato_Istat1 = TrovaDati_Rivalutati(_Anno)
			' A year with no row falls back on the final value, which makes its ratio 1.
			If Dato_Istat1 < 0 Then Dato_Istat1 = Dato_Istat_Finale

			'Calcola il Rapporto Istat (Finale / Anno)
			Rapporto_Istat = Math.Round(Dato_Istat_Finale / Dato_Istat1, 4)
			' A -1 marker on one side of the ratio gives a negative result, replaced here by 1.
			If Rapporto_Istat < 0 Then Rapporto_Istat = 1

			Dim Riga As DataRow = Tab_Coef_QuotaB.NewRow
			Riga("Anno") = _Anno
			Riga("CoeffAnno") = Coeff_anno
			Riga("IstatFinale") = Dato_Istat_Finale
			Riga("IstatAnno") = Dato_Istat1
			Riga("RapportoIstat") = Rapporto_Istat

			' A coefficient of 1.05 with a ratio of 1.2 gives 1.26, rounded to 4 decimals.
			Riga("CoefficienteB") = Math.Round(Coeff_anno * Rapporto_Istat, 4)

			Tab_Coef_QuotaB.Rows.Add(Riga)
			_Anno += 1
		End While

		'Effettuo il reset degli Anni Iniziali e Finali
		If _Annoin <> _AnnoIniziale Then
			RivalutaIstat()
		End If

		Return True

	End Function

	Friend Function TrovaDati_Rivalutati(ByRef _Anno As Integer) As Single
		Dim Dato As Single = -1
		Dim Riga As System.Data.DataRow = TabellaIstatRivalutato.Rows.Find(_Anno)
		If Not IsNothing(Riga) Then
			' Unlike TrovaDato_Finale, a -1 INPS marker is returned as is.
			If Not _UsaIndiciINPS Then
				Dato = Riga("MediaRivalutata")
			Else
				Dato = Riga("IndiceINPS")
			End If
		End If

		Return Dato
	End Function

	Friend Function TrovaDato_Finale(ByRef _Anno As Integer) As Single
		Dim Dato As Single = -1
		Dim Riga As System.Data.DataRow = TabellaIstatRivalutato.Rows.Find(_Anno)
		If Not IsNothing(Riga) Then
			If Not _UsaIndiciINPS Then
				Dato = Riga("MediaRivalutata")
			Else
				Dato = Riga("IndiceINPS")

				' A -1 INPS marker (years outside 1993 to 2019) sends the search to earlier years,
				' one at a time, until a value of 1 or more or a year with no row.
				If Dato < 0 Then
					Dim j As Integer = 1
					Do
						Dim RigaPrecedente As System.Data.DataRow = TabellaIstatRivalutato.Rows.Find(_Anno - j)
						If Not IsNothing(RigaPrecedente) Then
							Dato = RigaPrecedente("IndiceINPS")
						Else
							Exit Do
						End If
						j += 1
					Loop Until Dato >= 1
				End If
			End If
		End If

		Return Dato
	End Function

	Friend Function CaricaTab_Coef_IndiciIstat() As Boolean
		Tab_Coef_IndiciIstat.Clear()
		'Carica gli anni nella cartelle fino all'anno di decorrenza

		Dim Anno As Integer = _AnnoIniziale
		Dim Coeff_anno, Coeff_Calc As Single
		Dim Indice_Finale As Single
		Dim _UsaIndice1 As Integer = 2
		If _UsaIndiciINPS = True Then _UsaIndice1 = 3

		If _AnnoFinale < Anno Then Return False
		' Month 0 asks Indice_Istat for column 13 of the year before _AnnoFinale.
		Indice_Finale = Me.Indice_Istat(_AnnoFinale - 1, 0)

		While Anno <= _AnnoFinale
			Dim Indice_Anno As Single = 0, Indice_trovato As Single
			Dim Coeff_ANNO1 As Integer = 1
			Select Case Anno
				Case _AnnoFinale, _AnnoFinale - 1	'Anno in mezzo (non cambia)
					Coeff_ANNO1 = 1
				Case Else
					Coeff_ANNO1 = 1 + (_AnnoFinale - 1 - _AnnoFinale) * 0.01
			End Select

			Dim riga As DataRow = Me.TabellaIstatRivalutato.Rows.Find(Anno)
			' Stops at the first year without a revalued row and still returns True, so the table
			' may end early, and stays empty if RivalutaIstat has not run.
			If IsNothing(riga) Then Exit While
			'ritorna nel caso non esista la riga richiesta
			'allora esce dal ciclo ritornando Vero(True)
			'Altrimenti trova comunque l'indice 1 o 2 (Trovato o INPS)

			Indice_trovato = riga(_UsaIndice1)
			' Any value under 100, including -1 markers, is replaced by 100 as the divisor;
			' IndiceTrovato keeps the raw value.
			If Indice_trovato < 100 Then Indice_Anno = 100
			If Indice_Anno = 0 Then Indice_Anno = Indice_trovato
			Coeff_Calc = Indice_Finale / Indice_Anno

			Dim Riga1 As System.Data.DataRow = Tab_Coef_IndiciIstat.NewRow
			Riga1.Item("Anno") = Anno
			Riga1.Item("IndiceTrovato") = Indice_trovato
			Riga1.Item("IndiceFinale") = Indice_Finale
			Riga1.Item("IndiceAnno") = Indice_Anno
			Tab_Coef_IndiciIstat.Rows.Add(Riga1)
			Anno += 1
		End While
		Return True
	End Function

End Class
