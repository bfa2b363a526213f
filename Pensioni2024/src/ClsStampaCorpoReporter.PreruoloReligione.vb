' Builds cell descriptions for three bordered tables of pre-ruolo religion service rows, and
' stores them in the caller's DatiStampa grid instead of drawing them. Each method fills a
' double-height header row first. It then adds one single-height row per DataRow, moving YCor
' down, and stops once YCor passes YFIN. The ByRef IndiceCor tells the caller how many rows were
' consumed. The first method uses 11 columns starting at a fixed left offset, while the other two
' centre 8 and 6 columns within BaseDisegno. All three share the class members Altezza8, Font8 and
' PennaCor for row height, font and pen.
Imports VB = Microsoft.VisualBasic
Partial Public Class ClsStampaCorpoReporter

	''''
	''''TOTALIZZAZIONE RELIGIONE PRE RUOLO
	''''
	Private Function StampaCorpoServiziPreRuoloReligione(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa,
													DatiPreRuolo As DataTable,
													ByRef IndiceCor As Integer, ByRef YIN As Integer, YFIN As Integer, e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
		' AltezzaF is the unit row height. Header cells are drawn at twice this height and data
		' cells at exactly this height, and YCor moves by the same amounts.
		Dim AltezzaF As Integer = Altezza8
		Dim BaseDisegno As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
		Dim PosiF As Point = New System.Drawing.Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
		Dim PosiFX As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
		Dim PosiFY As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin 'posizione finale in Y
		Dim BordoS As Integer = PosiF.X
		Dim PosiX As Single = BordoS
		Dim Posi1 As Integer = PosiX + VbGenerali.TrasformainCentPollici(15)
		Dim Posi2 As Integer = PosiX + VbGenerali.TrasformainCentPollici(105)
		Dim Posi3 As Integer = PosiX + VbGenerali.TrasformainCentPollici(135)
		Dim Posi4 As Integer = PosiX + VbGenerali.TrasformainCentPollici(145)
		Dim Posi5 As Integer = PosiX + VbGenerali.TrasformainCentPollici(155)

		''''
		Const NumColonne As Integer = 11
		' Arrays declared with NumColonne get indexes 0 to 11. Only 1 to 11 are used, so column
		' numbers match the Select Case values below.
		Dim NomeCol(NumColonne) As String
		Dim DatoCol(NumColonne) As VbStampaFunzioni.TipoDatiStampa
		Dim LargCol(NumColonne) As Integer
		Dim PosiCol(11) As Integer
		''''
		NomeCol(1) = "Nomina"
		NomeCol(2) = "Mansione"
		NomeCol(3) = "Data Inizio"
		NomeCol(4) = "Data Fine"
		NomeCol(5) = "Ore Fatte"
		NomeCol(6) = "Scuola"
		NomeCol(7) = "Anni"
		NomeCol(8) = "Mesi"
		NomeCol(9) = "Gior"
		NomeCol(10) = "Pos Tit"
		NomeCol(11) = "Rg. Str"

		LargCol(1) = VbGenerali.TrasformainCentPollici(33)
		LargCol(2) = VbGenerali.TrasformainCentPollici(42)
		LargCol(3) = VbGenerali.TrasformainCentPollici(18)
		LargCol(4) = VbGenerali.TrasformainCentPollici(18)
		LargCol(5) = VbGenerali.TrasformainCentPollici(8)
		LargCol(6) = VbGenerali.TrasformainCentPollici(35)
		LargCol(7) = VbGenerali.TrasformainCentPollici(8)
		LargCol(8) = VbGenerali.TrasformainCentPollici(8)
		LargCol(9) = VbGenerali.TrasformainCentPollici(8)
		LargCol(10) = VbGenerali.TrasformainCentPollici(8)
		LargCol(11) = VbGenerali.TrasformainCentPollici(8)

		' The first column starts at a fixed offset, and each later column starts where the
		' previous one ends, so cells touch without gaps. For example, PosiCol(3) = PosiCol(1) +
		' LargCol(1) + LargCol(2).
		PosiCol(1) = VbGenerali.TrasformainCentPollici(7)
		For i As Integer = 2 To NumColonne
			PosiCol(i) = PosiCol(i - 1) + LargCol(i - 1)
		Next

		' ColCor is the second index into DatiStampa. The header loop raises it once per column,
		' so header cell k is stored at DatiStampa(k, k).
		Dim ColCor As Integer = 1
		' The table begins one row height below YIN.
		Dim YCor As Integer = YIN + AltezzaF
		Dim RigaCor As Integer = 2

		For Col = 1 To NumColonne
			With DatiStampa(Col, ColCor)
				.Nome = "Nome"
				.Testo = NomeCol(Col)
				.Font = Font8
				.Coloretesto = Brushes.Black
				.PennaRettangolo = PennaCor
				.PennaTesto = PennaCor
				.ColoreRettangolo = Brushes.Black
				.ColoraRettangolo = False
				.DisegnaRettangolo = True
				.RapportoAltezzaRiga = RigaCor
				.Larghezza = LargCol(Col)
				.LarghezzaF = LargCol(Col)
				.AllineamentoF = StringAlignment.Center

				.PosiX = PosiCol(Col)
				.PosiY = YCor
			End With
			ColCor = ColCor + 1
		Next

		' The header occupies AltezzaF * 2. For example, with YIN = 100 and AltezzaF = 10, the
		' header sits at 110 and the first data row at 130.
		YCor = YCor + (AltezzaF * RigaCor)

		' After the header loop ColCor is NumColonne + 1 (12 here), and this step makes it 13.
		' Each data row then takes the next slot.
		ColCor = ColCor + 1
		' Reset, then incremented before each row is processed. The caller therefore receives the
		' count of rows handled, including the row that triggers the YFIN stop.
		IndiceCor = 0

		' Only failures outside the per-cell Try arrive here, such as DatiPreRuolo being Nothing.
		' The header loop above sits outside any Try, so exceptions there propagate to the caller.
		Try
			' One align value is shared by all columns. Every Case sets it before the With block
			' reads it, so no column inherits the previous column's alignment.
			Dim align As StringAlignment = StringAlignment.Center

			For Each Riga As DataRow In DatiPreRuolo.Rows
				IndiceCor = IndiceCor + 1

				For Col = 1 To NumColonne
					' If reading, converting or indexing a cell throws (missing column, DBNull
					' passed to CDate, CStr or CBool, or ColCor beyond DatiStampa's bounds), the
					' whole cell is skipped, including its position. The row is still counted and
					' YCor still advances.
					Try
						Select Case Col
							Case 1
								' ToString on a DBNull value yields an empty string, so Nomina and
								' Mansione print blank for null values instead of the cell being
								' skipped.
								DatiStampa(1, ColCor).Testo = Riga("C_Nomina").ToString
								align = StringAlignment.Near
							Case 2
								DatiStampa(2, ColCor).Testo = Riga("C_Mansione").ToString
								align = StringAlignment.Near
							Case 3
								' ToShortDateString formats with the current culture's short date
								' pattern.
								Dim myDataI As Date = CDate(Riga("DataInizio"))
								DatiStampa(3, ColCor).Testo = myDataI.ToShortDateString
								align = StringAlignment.Center
							Case 4
								Dim myDataF As Date = CDate(Riga("DataFine"))
								DatiStampa(4, ColCor).Testo = myDataF.ToShortDateString
								align = StringAlignment.Center
							Case 5
								DatiStampa(5, ColCor).Testo = CStr(Riga("OrarioSvolto"))
								align = StringAlignment.Center
							Case 6
								DatiStampa(6, ColCor).Testo = CStr(Riga("C_scuola"))
								align = StringAlignment.Near

							Case 7
								DatiStampa(7, ColCor).Testo = CStr(Riga("Anni"))
								align = StringAlignment.Center
							Case 8
								DatiStampa(8, ColCor).Testo = CStr(Riga("Mesi"))
								align = StringAlignment.Center
							Case 9
								DatiStampa(9, ColCor).Testo = CStr(Riga("Giorni"))
								align = StringAlignment.Center
							Case 10
								' True prints "SI", and False prints "N".
								Dim PossesoTitolo As Boolean = CBool(Riga("PossessoTitolo"))
								If PossesoTitolo = True Then
									DatiStampa(10, ColCor).Testo = "SI"
								Else
									DatiStampa(10, ColCor).Testo = "N"
								End If

								align = StringAlignment.Center
							Case 11
								Dim PossesoRagStr As Boolean = CBool(Riga("RagioniStrutturali"))
								If PossesoRagStr = True Then
									DatiStampa(11, ColCor).Testo = "SI"
								Else
									DatiStampa(11, ColCor).Testo = "N"
								End If
								align = StringAlignment.Center
						End Select

						With DatiStampa(Col, ColCor)
							' Data cells carry their column heading in Nome, while header cells
							' are all tagged with the constant "Nome".
							.Nome = NomeCol(Col)
							.Font = Font8
							.Coloretesto = Brushes.Black
							.PennaRettangolo = PennaCor
							.PennaTesto = PennaCor
							.ColoreRettangolo = Brushes.Black
							.ColoraRettangolo = False
							.DisegnaRettangolo = True
							.RapportoAltezzaRiga = 1
							.Larghezza = LargCol(Col)
							.LarghezzaF = LargCol(Col)
							.AllineamentoF = align

							.PosiX = PosiCol(Col)
							.PosiY = YCor
						End With
					Catch ex As Exception

					End Try
				Next

				' The row is advanced only after all columns are attempted, so a row with failing
				' cells still takes its slot and height.
				ColCor = ColCor + 1
				YCor = YCor + AltezzaF

				' The check runs after the row is already stored. With AltezzaF = 10 and YFIN =
				' 145, the row at 130 moves YCor to 140 and continues; the row at 140 moves it to
				' 150 and stops. The last stored row therefore ends below YFIN.
				If YCor > YFIN Then
					Exit For
				End If

			Next

		Catch ex As Exception
			VbGenerali.MostraErrore(ex, "", "")
			Return False
		End Try

		' Returns True even when cells were skipped or rows were left over. Leftover rows show
		' only as IndiceCor being less than the row count.
		Return True
	End Function


	''''
	''' NEL GRUPPO
	''''
	Private Function StampaCorpoAnniPreRuoloReligione(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa,
													DatiPreRuolo As DataTable,
													ByRef IndiceCor As Integer, ByRef YIN As Integer, YFIN As Integer, e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
		' Follows the same layout as the service table, but with 8 columns centred horizontally
		' and an added school-year column.
		Dim AltezzaF As Integer = Altezza8
		Dim BaseDisegno As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
		Dim PosiF As Point = New System.Drawing.Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
		Dim PosiFX As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
		Dim PosiFY As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin 'posizione finale in Y
		Dim BordoS As Integer = PosiF.X
		Dim PosiX As Single = BordoS
		Dim Posi1 As Integer = PosiX + VbGenerali.TrasformainCentPollici(15)
		Dim Posi2 As Integer = PosiX + VbGenerali.TrasformainCentPollici(105)
		Dim Posi3 As Integer = PosiX + VbGenerali.TrasformainCentPollici(135)
		Dim Posi4 As Integer = PosiX + VbGenerali.TrasformainCentPollici(145)
		Dim Posi5 As Integer = PosiX + VbGenerali.TrasformainCentPollici(155)

		''''
		Dim NumColonne As Integer = 8
		Dim NomeColS(NumColonne) As String
		Dim NomeCol(NumColonne) As String
		Dim DatoCol(NumColonne) As VbStampaFunzioni.TipoDatiStampa
		Dim LargCol(NumColonne) As Integer
		Dim PosiCol(NumColonne) As Integer
		''''
		NomeCol(1) = "Anno Scolastico"
		NomeCol(2) = "Data Inizio"
		NomeCol(3) = "Data Fine"
		NomeCol(4) = "Giorni"
		NomeCol(5) = "Ore Fatte"
		NomeCol(6) = "Pos Tit"
		NomeCol(7) = "Rg. Str"
		NomeCol(8) = "Mansione"

		' NomeColS holds the DataRow column name for each printed column, and shares its index
		' with NomeCol and LargCol.
		NomeColS(1) = "C_AnnoScolastico"
		NomeColS(2) = "DataInizio"
		NomeColS(3) = "DataFine"
		NomeColS(4) = "Giorni"
		NomeColS(5) = "OrarioSvolto"
		NomeColS(6) = "PossessoTitolo"
		NomeColS(7) = "Ragionistrutturali"
		NomeColS(8) = "C_Mansione"

		LargCol(1) = VbGenerali.TrasformainCentPollici(35)
		LargCol(2) = VbGenerali.TrasformainCentPollici(20)
		LargCol(3) = VbGenerali.TrasformainCentPollici(20)
		LargCol(4) = VbGenerali.TrasformainCentPollici(10)
		LargCol(5) = VbGenerali.TrasformainCentPollici(10)
		LargCol(6) = VbGenerali.TrasformainCentPollici(10)
		LargCol(7) = VbGenerali.TrasformainCentPollici(10)
		LargCol(8) = VbGenerali.TrasformainCentPollici(45)

		' TotaleColonne is the full table width and is used only to centre the table.
		Dim TotaleColonne As Integer = 0
		For i As Integer = 1 To NumColonne
			TotaleColonne = TotaleColonne + LargCol(i)
		Next

		'INIZIO DELLA TABELLA

		PosiCol(1) = (BaseDisegno - TotaleColonne) / 2.0
		' The left margin is half the unused width, rounded to Integer. For example, BaseDisegno
		' 800 and TotaleColonne 600 give PosiCol(1) = 100. A table wider than BaseDisegno would
		' get a negative start, so it is clamped to 0 and overflows on the right instead.
		If PosiCol(1) < 0 Then
			PosiCol(1) = 0
		End If

		' The upper bound 8 equals NumColonne.
		For i As Integer = 2 To 8
			PosiCol(i) = PosiCol(i - 1) + LargCol(i - 1)
		Next

		Dim ColCor As Integer = 1
		Dim YCor As Integer = YIN + AltezzaF
		Dim RigaCor As Integer = 2

		' As in the service table, header cell k lands at DatiStampa(k, k).
		For Col = 1 To NumColonne
			With DatiStampa(Col, ColCor)
				.Nome = "Nome"
				.Testo = NomeCol(Col)
				.Font = Font8
				.Coloretesto = Brushes.Black
				.PennaRettangolo = PennaCor
				.PennaTesto = PennaCor
				.ColoreRettangolo = Brushes.Black
				.ColoraRettangolo = False
				.DisegnaRettangolo = True
				.RapportoAltezzaRiga = RigaCor
				.Larghezza = LargCol(Col)
				.LarghezzaF = LargCol(Col)
				.AllineamentoF = StringAlignment.Center

				.PosiX = PosiCol(Col)
				.PosiY = YCor
			End With
			ColCor = ColCor + 1
		Next

		YCor = YCor + (AltezzaF * RigaCor)
		' ColCor becomes 10 here, and data rows start at that slot.
		ColCor = ColCor + 1
		IndiceCor = 0

		Try
			Dim align As StringAlignment = StringAlignment.Center

			For Each Riga As DataRow In DatiPreRuolo.Rows
				IndiceCor = IndiceCor + 1

				For Col = 1 To NumColonne
					Try
						Select Case Col
							Case 1
								' CStr throws on DBNull, so a null school year leaves this cell
								' unset.
								DatiStampa(Col, ColCor).Testo = CStr(Riga(NomeColS(Col)))
								align = StringAlignment.Center
							Case 2
								Dim myDataI As Date = CDate(Riga(NomeColS(Col)))
								DatiStampa(Col, ColCor).Testo = myDataI.ToShortDateString
								align = StringAlignment.Center
							Case 3
								Dim myDataF As Date = CDate(Riga(NomeColS(Col)))
								DatiStampa(Col, ColCor).Testo = myDataF.ToShortDateString
								align = StringAlignment.Center
							Case 4
								DatiStampa(Col, ColCor).Testo = CStr(Riga(NomeColS(Col)))
								align = StringAlignment.Center
							Case 5
								DatiStampa(Col, ColCor).Testo = CStr(Riga(NomeColS(Col)))
								align = StringAlignment.Center
							Case 6
								' The flag columns read the names given here, not the NomeColS
								' entries.
								Dim PossesoTitolo As Boolean = CBool(Riga("PossessoTitolo"))
								If PossesoTitolo = True Then
									DatiStampa(Col, ColCor).Testo = "SI"
								Else
									DatiStampa(Col, ColCor).Testo = "N"
								End If

								align = StringAlignment.Center
							Case 7
								Dim PossesoRagStr As Boolean = CBool(Riga("RagioniStrutturali"))
								If PossesoRagStr = True Then
									DatiStampa(Col, ColCor).Testo = "SI"
								Else
									DatiStampa(Col, ColCor).Testo = "N"
								End If
								align = StringAlignment.Center
							Case 8
								' Mansione is the only left-aligned column, since it holds free
								' text.
								DatiStampa(Col, ColCor).Testo = CStr(Riga(NomeColS(Col)))
								align = StringAlignment.Near
						End Select

						With DatiStampa(Col, ColCor)
							.Nome = NomeCol(Col)
							.Font = Font8
							.Coloretesto = Brushes.Black
							.PennaRettangolo = PennaCor
							.PennaTesto = PennaCor
							.ColoreRettangolo = Brushes.Black
							.ColoraRettangolo = False
							.DisegnaRettangolo = True
							.RapportoAltezzaRiga = 1
							.Larghezza = LargCol(Col)
							.LarghezzaF = LargCol(Col)
							.AllineamentoF = align

							.PosiX = PosiCol(Col)
							.PosiY = YCor
						End With
					Catch ex As Exception

					End Try
				Next

				ColCor = ColCor + 1
				YCor = YCor + AltezzaF

				' The same stop rule applies: the row that crosses YFIN is kept and the remaining
				' rows are left for the caller.
				If YCor > YFIN Then
					Exit For
				End If

			Next

		Catch ex As Exception
			VbGenerali.MostraErrore(ex, "", "")
			Return False
		End Try

		' True here also does not mean every row fit.
		Return True
	End Function
	''''
	''' NEL TOTALE
	''''
	Private Function StampaCorpoAnniPreRuoloReligioneTotale(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa,
													DatiPreRuolo As DataTable,
													ByRef IndiceCor As Integer, ByRef YIN As Integer, YFIN As Integer, e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
		' Produces the totals table: 6 centred columns with no dates, one row per DataRow.
		Dim AltezzaF As Integer = Altezza8
		Dim BaseDisegno As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
		Dim PosiF As Point = New System.Drawing.Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
		Dim PosiFX As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
		Dim PosiFY As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin 'posizione finale in Y
		Dim BordoS As Integer = PosiF.X
		Dim PosiX As Single = BordoS
		Dim Posi1 As Integer = PosiX + VbGenerali.TrasformainCentPollici(15)
		Dim Posi2 As Integer = PosiX + VbGenerali.TrasformainCentPollici(105)
		Dim Posi3 As Integer = PosiX + VbGenerali.TrasformainCentPollici(135)
		Dim Posi4 As Integer = PosiX + VbGenerali.TrasformainCentPollici(145)
		Dim Posi5 As Integer = PosiX + VbGenerali.TrasformainCentPollici(155)

		''''''''''''''''''
		Dim NumColonne As Integer = 6
		Dim NomeColS(NumColonne) As String
		Dim NomeCol(NumColonne) As String
		Dim DatoCol(NumColonne) As VbStampaFunzioni.TipoDatiStampa
		Dim LargCol(NumColonne) As Integer
		Dim PosiCol(NumColonne) As Integer
		''''
		NomeCol(1) = "Anno Scolastico"
		NomeCol(2) = "Giorni"
		NomeCol(3) = "Ore Fatte"
		NomeCol(4) = "Pos Tit"
		NomeCol(5) = "Rg. Str"
		NomeCol(6) = "Mansione"

		NomeColS(1) = "C_AnnoScolastico"
		NomeColS(2) = "Giorni"
		NomeColS(3) = "OrarioSvolto"
		NomeColS(4) = "PossessoTitolo"
		' A DataRow lookup by name falls back to a case-insensitive match, so "Ragionistrutturali"
		' still finds a column spelled with a capital S.
		NomeColS(5) = "Ragionistrutturali"
		NomeColS(6) = "C_Mansione"

		' Widths are summed below, and the sum decides the centred start.
		LargCol(1) = VbGenerali.TrasformainCentPollici(25)
		LargCol(2) = VbGenerali.TrasformainCentPollici(15)
		LargCol(3) = VbGenerali.TrasformainCentPollici(15)
		LargCol(4) = VbGenerali.TrasformainCentPollici(10)
		LargCol(5) = VbGenerali.TrasformainCentPollici(10)
		LargCol(6) = VbGenerali.TrasformainCentPollici(45)

		Dim TotaleColonne As Integer = 0
		For i As Integer = 1 To NumColonne
			TotaleColonne = TotaleColonne + LargCol(i)
		Next

		'INIZIO DELLA TABELLA

		PosiCol(1) = (BaseDisegno - TotaleColonne) / 2.0
		' Centring and clamping work as in the per-year table. A negative start becomes 0.
		If PosiCol(1) < 0 Then
			PosiCol(1) = 0
		End If

		For i As Integer = 2 To NumColonne
			PosiCol(i) = PosiCol(i - 1) + LargCol(i - 1)
		Next

		Dim ColCor As Integer = 1
		Dim YCor As Integer = YIN + AltezzaF
		Dim RigaCor As Integer = 2

		For Col = 1 To NumColonne
			With DatiStampa(Col, ColCor)
				.Nome = "Nome"
				.Testo = NomeCol(Col)
				.Font = Font8
				.Coloretesto = Brushes.Black
				.PennaRettangolo = PennaCor
				.PennaTesto = PennaCor
				.ColoreRettangolo = Brushes.Black
				.ColoraRettangolo = False
				.DisegnaRettangolo = True

				.RapportoAltezzaRiga = RigaCor
				.Larghezza = LargCol(Col)
				.LarghezzaF = LargCol(Col)
				.AllineamentoF = StringAlignment.Center

				.PosiX = PosiCol(Col)
				.PosiY = YCor
			End With
			ColCor = ColCor + 1
		Next

		YCor = YCor + (AltezzaF * RigaCor)
		' ColCor becomes NumColonne + 2 = 8, the first data slot for this table.
		ColCor = ColCor + 1
		IndiceCor = 0

		Try
			Dim align As StringAlignment = StringAlignment.Center

			For Each Riga As DataRow In DatiPreRuolo.Rows
				IndiceCor = IndiceCor + 1

				For Col = 1 To NumColonne
					Try
						Select Case Col
							Case 1
								' These three text columns all go through CStr, so DBNull in any
								' of them skips only that cell.
								DatiStampa(Col, ColCor).Testo = CStr(Riga(NomeColS(Col)))
								align = StringAlignment.Center
							Case 2
								DatiStampa(Col, ColCor).Testo = CStr(Riga(NomeColS(Col)))
								align = StringAlignment.Center
							Case 3
								DatiStampa(Col, ColCor).Testo = CStr(Riga(NomeColS(Col)))
								align = StringAlignment.Center
							Case 4
								' Unlike the per-year table, the flags are read through NomeColS,
								' so changing those entries changes which columns feed "SI" or
								' "N".
								Dim PossesoTitolo As Boolean = CBool(Riga(NomeColS(Col)))
								If PossesoTitolo = True Then
									DatiStampa(Col, ColCor).Testo = "SI"
								Else
									DatiStampa(Col, ColCor).Testo = "N"
								End If
								align = StringAlignment.Center
							Case 5
								Dim PossesoRagStr As Boolean = CBool(Riga(NomeColS(Col)))
								If PossesoRagStr = True Then
									DatiStampa(Col, ColCor).Testo = "SI"
								Else
									DatiStampa(Col, ColCor).Testo = "N"
								End If
								align = StringAlignment.Center
							Case 6
								DatiStampa(Col, ColCor).Testo = CStr(Riga(NomeColS(Col)))
								' Left alignment applies to Mansione only.
								align = StringAlignment.Near
						End Select

						With DatiStampa(Col, ColCor)
							.Nome = NomeCol(Col)
							.Font = Font8
							.Coloretesto = Brushes.Black
							.PennaRettangolo = PennaCor
							.PennaTesto = PennaCor
							.ColoreRettangolo = Brushes.Black
							.ColoraRettangolo = False
							.DisegnaRettangolo = True
							.RapportoAltezzaRiga = 1
							.Larghezza = LargCol(Col)
							.LarghezzaF = LargCol(Col)
							.AllineamentoF = align

							.PosiX = PosiCol(Col)
							.PosiY = YCor
						End With
					Catch ex As Exception

					End Try
				Next

				ColCor = ColCor + 1
				YCor = YCor + AltezzaF

				' The stop rule is the same as in the other two tables, checked after the row is
				' stored.
				If YCor > YFIN Then
					Exit For
				End If

			Next

		Catch ex As Exception
			VbGenerali.MostraErrore(ex, "", "")
			Return False
		End Try

		' The return value signals only that no exception reached the outer Catch.
		Return True
	End Function

End Class
