Option Explicit On
''' <summary>
''' Builds the TFR year by year from monthly salaries and stores the totals in the three fields
''' below. The figures are for information only.
''' </summary>
Public Class ClsTFR
    '---  Classe per la determinaziome dell'importo del TFR
    Friend ImpQuotaAnnoTotale As Decimal
    Friend ImpQuotaInteresseTotale As Decimal
    Friend ImpTFRLordo As Decimal

    Friend Function CalcolaIlTFR() As Boolean
        '---  TFR 
        '--  Calcola il TFR 
        '---  Serve solo a titolo informativo. Non incide sulla buonuscita.
        '---  Calcola l'importo stimato del TFR lordo. per gli iscritti in rubrica
        '---  Il TFR stimato è quello che spetterebbe se si cessasse il servizio alla data
        '---      corrente delle valorizzazioni.
        '---  Questo per meglio valutare l'eventuale opportunità di riscattare o meno
        '---      dei periodi al fine di avere un maggior incremento dellò'iscrizione rubrica.
        VbAvvioPensione.DsCalcoli.StipendiMensiliTFR.Clear()
        ' Clearing first means every early return leaves no rows from a previous run.
        VbAvvioPensione.DsResoconti.CalcoloTFR.Clear()
        VbAvvioPensione.DsResoconti.TFR.Clear()

        '--  se il dipendente prende SOLO TFS;  il TFR non viene calcolato
        If VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.CodiceTipoCalcoloTFS_TFR = "TFS" Then
            VBGenerali.MsgBar("Calcola solo TFS - TFR non calcolato", 0)
            Return False ' NO TFR
        End If

        '--  di solito è sempre TFR
        If VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.CodiceTipoCalcoloTFS_TFR = "AUT" And
            VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica < DateSerial(2001, 1, 1) Then
            VBGenerali.MsgBar("La data di immissione in ruolo è precedente al 2000, calcolo solo TFS", 0)
            Return False ' NO TFR
        End If

        If VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.CodiceTipoCalcoloTFS_TFR = "TFR" And
            VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.DataInizioTFR = VbStampaFunzioni.DataErrata Then
            VBGenerali.MsgBar("Manca la data di inizio calcolo TFR", 0)
            Return False
        End If

        Dim myCodiceDipendente As String = VbAvvioPensione.DatiAnagrafe.CodiceDipende
        Dim MyDataInizio As DateTime = VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.DataInizioTFR
        Dim MyDataFine As DateTime = VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.DataCalcoloTFR
        Dim MyDataImmissione As Date = VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica

        ' If either date is still at the sentinel, the function ends with True and empty tables.
        If MyDataInizio = VbStampaFunzioni.DataErrata Or MyDataFine = VbStampaFunzioni.DataErrata Then Return True

        If VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Rows.Count = 0 Then
            VBGenerali.MsgBar("ERRORE:  mancano stipendi mensili calcolo TFR non effettuato", 0)
            Return False
        End If

        ' Rejects a start date equal to or later than the end date, a start before legal entry,
        ' and a start year before 1970.
        If Date.Compare(MyDataInizio, MyDataFine) >= 0 Then
            VBGenerali.MsgBar("ERRORE:  Date errate, calcolo TFR non effettuato", 0)
            Return False
        End If

        If Date.Compare(MyDataInizio, MyDataImmissione) < 0 Then
            VBGenerali.MsgBar("ERRORE:  Date errate, calcolo TFR non effettuato", 0)
            Return False
        End If

        If MyDataInizio.Year < 1970 Then
            VBGenerali.MsgBar("ERRORE:  Date inizo calcolo:" & MyDataInizio.Year.ToString & "  sembra errata, TFR non effettuato", 0)
            Return False
        End If

        '---  Aliquota del 100% su tutto il TFR 
        Dim AliqPercStipBase_TFR As Integer = 100
        VbAvvioPensione.AliquotaStipendioTFR = 100
        VbAvvioPensione.AliquotaIISTFR = 100.0


        '--  Scrive tutti gli stipendi utili x il calcolo TFR
        '--  facendo la separazione degli stipendi e dell'indennità integrativa speciale,
        '    se prevista.
        Dim riga As Object
        ' Rows are read late-bound. Each row needs Anno, Mese, Totale, Contingenza and
        ' CompensoAggiuntivo, and a DBNull amount fails the Decimal conversion.
        For Each riga In VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Rows
            Dim StipTotale As Decimal = riga("Totale")
            Dim Cont As Decimal = riga("Contingenza")
            Dim StipAgg As Decimal = riga("CompensoAggiuntivo")
            Dim SommaTutto As Decimal = StipTotale + StipAgg + Cont
            Dim SommaSolaStipendio As Decimal = StipTotale + StipAgg
            Dim TfrStipendi As Decimal = SommaSolaStipendio * VbAvvioPensione.AliquotaStipendioTFR * 7.41 / 10000
            Dim TfrIIS As Decimal = Cont * VbAvvioPensione.AliquotaIISTFR * 7.41 / 10000
            Dim TfrTotaleBase As Decimal = TfrStipendi + TfrIIS
            Dim ImponibileTFR As Decimal = TfrStipendi + TfrIIS

            ' Always 0 here, so the net salary equals the full total.
            Dim ImpContingenzaRicongiunta As Decimal = 0
            Dim ImpStipNettoPerTFR As Decimal = SommaTutto - ImpContingenzaRicongiunta
            ' Rivalsa is 0.5% of the full total. A total of 2,500 gives 12.50, and a net TFR of
            ' 185.25 - 12.50 = 172.75.
            Dim ImpRivalsa As Decimal = ImpStipNettoPerTFR * 0.5 / 100
            Dim TFRNetto As Decimal = TfrTotaleBase - ImpRivalsa

            Dim MyRow As DataRow = VbAvvioPensione.DsCalcoli.StipendiMensiliTFR.NewRow
            MyRow("Anno") = riga("Anno")
            MyRow("Mese") = riga("Mese")
            MyRow("Stipendio") = SommaSolaStipendio
            MyRow("Contingenza") = Cont
            MyRow("Totale") = SommaTutto
            MyRow("ContingeDetratta") = ImpContingenzaRicongiunta
            MyRow("StipendioNetto") = ImpStipNettoPerTFR
            MyRow("TfrBase") = TfrTotaleBase
            MyRow("AliquotaIIS") = VbAvvioPensione.AliquotaIISTFR
            MyRow("AliquotaStipendio") = VbAvvioPensione.AliquotaStipendioTFR
            MyRow("Rivalsa") = ImpRivalsa
            MyRow("TfrNetto") = TFRNetto
            VbAvvioPensione.DsCalcoli.StipendiMensiliTFR.Rows.Add(MyRow)
        Next

        Dim MyImportoTFS As Decimal = 0
        ' A missing TFS row leaves the amount at 0.
        Try
            MyImportoTFS = VbAvvioPensione.DsResoconti.TFS.Rows(0)("BuonuscitaLorda")
        Catch ex As Exception
        End Try
        Dim fnTipoCalcoloTfr As String = VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.TipoCalcoloTFR
        Dim fnTfrPrecedente As Decimal = 0
        ' TipoCalcoloTFR is text compared with a number, so it must hold numeric text. A value of
        ' 1 starts from the gross TFS; 0 and any other value start from 0.
        If fnTipoCalcoloTfr = 0 Then
            '--  Secondo me la BASE di partenza per il calcolo del TFR al 31-12-2000 sarebbe da
            '    calcolare in funzione della differenza tra TFS e TFR ora calcolato, differenza che deve
            '    essere compresa tra 3% e 9% . In mancanza di meglio, uso come partenza il TFS
            fnTfrPrecedente = 0
        ElseIf fnTipoCalcoloTfr = 1 Then
            fnTfrPrecedente = MyImportoTFS
        End If

        Dim fnTasso As Single
        Dim fnStipAnno As Decimal
        Dim fnTfrAnno As Decimal
        Dim fnTfrInteresse As Decimal
        Dim fnTfrImportoTotale As Decimal
        Dim DataSelezione As String
        Dim KAnno As Integer
        For KAnno = MyDataInizio.Year To MyDataFine.Year

            Dim PrimoGiorno As Date = DateSerial(KAnno, 1, 1)
            Dim UltimoGiorno As Date = DateSerial(KAnno, 12, 31)
            ' Salaries are selected by month only. The day of the start and end dates matters only
            ' for the interest period.
            DataSelezione = "Anno = " & KAnno & ""
            '---  Primo anno di calcolo
            '--   Usualmente il TFR inizia nel 1982
            If KAnno = MyDataInizio.Year Then
                PrimoGiorno = MyDataInizio
                DataSelezione = "Anno = " & KAnno & " and mese >= " & PrimoGiorno.Month & ""
                If KAnno = MyDataFine.Year Then
                    UltimoGiorno = MyDataFine
                    DataSelezione &= "  and Mese <= " & UltimoGiorno.Month & ""
                End If
            ElseIf KAnno = MyDataFine.Year Then
                UltimoGiorno = MyDataFine
                DataSelezione = "Anno = " & KAnno & "  and Mese <= " & UltimoGiorno.Month & ""
            ElseIf KAnno > MyDataFine.Year Then
                Exit For
            End If

            ' Rate for the year's period, as a percentage.
            fnTasso = VBLeggeArchivi.TassoInteresse(PrimoGiorno, UltimoGiorno)
            ' Each year in the range needs at least one matching row. Sum over no rows gives
            ' DBNull, which cannot convert to Decimal.
            fnStipAnno = VbAvvioPensione.DsCalcoli.StipendiMensiliTFR.Compute("Sum(StipendioNetto)", DataSelezione)
            fnTfrAnno = VbAvvioPensione.DsCalcoli.StipendiMensiliTFR.Compute("Sum(TFRNetto)", DataSelezione)
            ' Revaluation applies to the amount carried from earlier years. 10,000 at 2.5 gives
            ' 250, and with a year quota of 2,000 the carried total becomes 12,250.
            Dim fnTfrRivalutazione As Decimal = fnTfrPrecedente * fnTasso / 100
            fnTfrImportoTotale = Decimal.Add(Decimal.Add(fnTfrAnno, fnTfrRivalutazione), fnTfrPrecedente)

            ' Same figure as the revaluation, stored under Interesse for the totals.
            fnTfrInteresse = fnTfrPrecedente * fnTasso / 100

            Dim MyRigaTfr As Data.DataRow = VbAvvioPensione.DsResoconti.CalcoloTFR.NewRow
            MyRigaTfr("CodiceDipende") = myCodiceDipendente
            MyRigaTfr("Anno") = KAnno
            MyRigaTfr("CompensiAnno") = fnStipAnno
            MyRigaTfr("TfrPrecedente") = fnTfrPrecedente
            MyRigaTfr("Tasso") = fnTasso
            MyRigaTfr("Interesse") = fnTfrInteresse
            MyRigaTfr("QuotaAnno") = fnTfrAnno
            MyRigaTfr("TFRAnno") = Decimal.Add(fnTfrRivalutazione, fnTfrAnno)
            MyRigaTfr("TfrSomma") = fnTfrImportoTotale
            VbAvvioPensione.DsResoconti.CalcoloTFR.Rows.Add(MyRigaTfr)
            ' Updated only after the row is written, so TfrPrecedente shows each year's opening
            ' amount.
            fnTfrPrecedente = fnTfrImportoTotale

        Next KAnno

        ' The gross is the year quotas plus interest only. A starting amount taken from the TFS
        ' earns interest but is not itself added.
        ImpQuotaAnnoTotale = VbAvvioPensione.DsResoconti.CalcoloTFR.Compute("Sum(QuotaAnno)", "")
        ImpQuotaInteresseTotale = VbAvvioPensione.DsResoconti.CalcoloTFR.Compute("Sum(Interesse)", "")
        ImpTFRLordo = Decimal.Add(ImpQuotaAnnoTotale, ImpQuotaInteresseTotale)
        Return True

    End Function

End Class
