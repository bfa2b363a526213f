' Computes the figures for moving from a previous role (mansione) to the next one. A private
' structure holds the legal and economic service periods, the old class data and the salaries, and
' its functions derive the ad personam amount, the time already counted in the new class and the
' date of the next class change. All durations use a 360-day year of twelve 30-day months. The
' functions cache nothing and recompute from the fields on every call, so each salary and class
' field must be set before any of them is read. The handlers copy stipend labels into duplicate
' labels.
Imports CNPensST.CPers
Imports System.Data.SqlClient
Imports GarmeTia.QueryClass
Partial Public Class FrmInquadramentoCambioMansione
    Inherits System.Windows.Forms.Form

    Private Structure TipoDatiTemporizzazione
        ''' <summary>
        ''' Base date to which DataProssimoCambio adds the remaining months.
        ''' </summary>
        Dim DataCalcolo As Date
        Dim CodiceMansionePrecedente As Integer 'mi serve per vedere se la mansione precedente è presidenza o direzione
        Dim DatoMansionePrecedente As String
        Dim CodiceMansioneSuccessiva As Integer
        Dim DatoMansioneSuccessiva As String
        Dim AnniGiuridici As Integer
        Dim MesiGiuridici As Integer
        Dim GiorniGiuridici As Integer
        Dim AnniEconomici As Integer
        Dim MesiEconomici As Integer
        Dim Giornieconomici As Integer
        Dim AnniFunzione As Integer
        Dim MesiFunzione As Integer
        Dim GiorniFunzione As Integer
        Dim ClasseVecchiaMansione As Integer
        Dim AnnoClasseVecchiaMansione As Integer
        'da calcolare:
        Dim StipMaturatoMansPrecedente As Decimal
        Dim StipInizialeMansPrecedente As Decimal
        Dim StipInizialeMansSuccessiva As Decimal
        Dim ClasseAssegnataNuovaMansione As Integer
        Dim ClasseSuccessivaNuovamansione As Integer
        Dim StipClasseAssegnataMansSuccessiva As Decimal
        Dim StipSupClasseSuccMansSuccessiva As Decimal
        ''' <summary>
        ''' Converts legal service to months on the 360/30 calendar, rounding up when the leftover
        ''' days exceed 15: 2 years, 3 months and 20 days give 830 days, which is 27 months with 20
        ''' days left over, so the result is 28.
        ''' </summary>
        Function MesiGiuridiciTotali() As Integer
            Dim tempgiorni As Integer
            'Anni di Servizio
            tempgiorni = GiorniGiuridici + MesiGiuridici * 30 + AnniGiuridici * 360
            MesiGiuridiciTotali = tempgiorni \ 30
            If (tempgiorni Mod 30) > 15 Then
                MesiGiuridiciTotali = MesiGiuridiciTotali + 1
            End If
        End Function
        Function MesiEconomiciTotali() As Integer
            Dim tempgiorni As Integer
            'Anni di Servizio
            tempgiorni = AnniEconomici * 360 + MesiEconomici * 30 + Giornieconomici
            MesiEconomiciTotali = tempgiorni \ 30
            If (tempgiorni Mod 30) > 15 Then
                MesiEconomiciTotali = MesiEconomiciTotali + 1
            End If
        End Function
        ''' <summary>
        ''' Sums the legal and economic periods before rounding, so the result can differ from the
        ''' sum of the two separate totals: 16 days in each gives 1 + 1 separately but 32 days,
        ''' which is only 1 month, here.
        ''' </summary>
        Function MesiTotaliIniziali() As Integer
            Dim tempgiorni As Integer
            'Anni di Servizio
            tempgiorni = (AnniEconomici + AnniGiuridici) * 360 + (MesiEconomici + MesiGiuridici) * 30 + GiorniGiuridici + Giornieconomici
            MesiTotaliiniziali = tempgiorni \ 30
            If (tempgiorni Mod 30) > 15 Then
                MesiTotaliiniziali = MesiTotaliiniziali + 1
            End If
        End Function
        Function DiffStipMansprecedente() As Decimal
            DiffStipMansprecedente = StipMaturatoMansPrecedente - StipInizialeMansPrecedente
        End Function
        ''' <summary>
        ''' Carries the salary progress made in the old role onto the starting salary of the new
        ''' role.
        ''' </summary>
        Function StipMaturatoMansSuccessiva() As Decimal
            StipMaturatoMansSuccessiva = StipInizialeMansSuccessiva + DiffStipMansprecedente()
        End Function
        ''' <summary>
        ''' Each class step between the assigned class and the next class counts as 360 days.
        ''' </summary>
        Function GiorniTotaliClasse() As Integer
            GiorniTotaliClasse = (ClasseSuccessivaNuovamansione - ClasseAssegnataNuovaMansione) * 360
        End Function
        Function DifStipClasseSuccessiva() As Decimal
            DifStipClasseSuccessiva = StipSupClasseSuccMansSuccessiva - StipClasseAssegnataMansSuccessiva
        End Function
        Function AdPersonam() As Decimal
            AdPersonam = StipMaturatoMansSuccessiva() - StipClasseAssegnataMansSuccessiva
        End Function
        ''' <summary>
        ''' Gives the share of the salary gap between the assigned class and the next class that the
        ''' ad personam amount already covers, as days: 50 out of 200 over 360 days gives 90. If the
        ''' two class salaries are equal, Decimal division throws DivideByZeroException. CInt rounds
        ''' an exact half to the even number.
        ''' </summary>
        Function GiorniPassati() As Integer
            GiorniPassati = CInt((AdPersonam() * GiorniTotaliClasse()) / DifStipClasseSuccessiva())
        End Function
        Function GiorniMancanti() As Integer
            GiorniMancanti = GiorniTotaliClasse() - GiorniPassati()
        End Function
        ''' <summary>
        ''' This function and the next two split the days passed into years, months and days: 400
        ''' days give 1 year, 1 month and 10 days.
        ''' </summary>
        Function AnniNellaClasse() As Integer
            AnniNellaClasse = GiorniPassati() \ 360
        End Function
        Function MesiNellaClasse() As Integer
            MesiNellaClasse = (GiorniPassati() - AnniNellaClasse() * 360) \ 30
        End Function
        Function GiorniNellaClasse() As Integer
            GiorniNellaClasse = GiorniPassati() - AnniNellaClasse() * 360 - MesiNellaClasse() * 30
        End Function
        Function AnniruoloMansioneSuccessiva() As Integer
            AnniruoloMansioneSuccessiva = AnniNellaClasse() + ClasseAssegnataNuovaMansione
        End Function
        ''' <summary>
        ''' Rounds the remaining days to months the same way as MesiGiuridiciTotali. With 270
        ''' remaining days, the next change falls 9 months after DataCalcolo.
        ''' </summary>
        Function DataProssimoCambio() As Date
            Dim mesimancanti As Integer
            mesimancanti = GiorniMancanti() \ 30
            If (GiorniMancanti() Mod 30) > 15 Then
                mesimancanti = mesimancanti + 1
            End If
            DataProssimoCambio = DateAdd("m", mesimancanti, DataCalcolo)
        End Function
        ''' <summary>
        ''' Adds the full years of the assigned class to the days passed: class 2 with 90 days
        ''' passed gives 810 days, which the next functions split into 2 years, 3 months and 0 days.
        ''' </summary>
        Function GiorniTotaliAssegnatiMansSucc() As Integer
            GiorniTotaliAssegnatiMansSucc = GiorniPassati() + ClasseAssegnataNuovaMansione * 360
        End Function
        Function AnniRuoloAssegnatiMansSucc() As Integer
            AnniRuoloAssegnatiMansSucc = GiorniTotaliAssegnatiMansSucc() \ 360
        End Function
        Function MesiRuoloAssegnatiMansSucc() As Integer
            MesiRuoloAssegnatiMansSucc = (GiorniTotaliAssegnatiMansSucc() - AnniRuoloAssegnatiMansSucc() * 360) \ 30
        End Function
        Function GiorniRuoloAssegnatiMansSucc() As Integer
            GiorniRuoloAssegnatiMansSucc = GiorniTotaliAssegnatiMansSucc() - AnniRuoloAssegnatiMansSucc() * 360 - MesiRuoloAssegnatiMansSucc() * 30
        End Function


    End Structure

    Private Sub EtiAdPersonam_Change() Handles EtiAdPersonam.TextChanged
    End Sub

    Private Sub EtiAnniMaturati_Change()
    End Sub

    Private Sub EtiClasseAssegnata_Change()
    End Sub

    Private Sub EtiDiffStip_Change()
    End Sub

    Private Sub Etidiffstipnuovo_Change()
    End Sub

    Private Sub EtiDifStipClassi_Change()
    End Sub

    Private Sub EtiGiorniMaturati_Change()
    End Sub

    Private Sub EtigiornitotaliClasse_Change()
    End Sub

    Private Sub EtiMesiMaturati_Change()
    End Sub

    Private Sub Etistipin_Change()
    End Sub

    'campi inquadramento precedente
    Private Sub EtiStipInf_Change()
        ' Keeps both mirror labels showing the same text as EtiStipInf.
        EtiStipInf01.Text = EtiStipInf.Text
        EtiStipInf02.Text = EtiStipInf.Text
    End Sub

    Private Sub EtiStipInNuovo_Change()
    End Sub

    Private Sub Etistipmat_Change()
        ' Keeps the mirror label showing the same text as Etistipmat.
        Etistipmat01.Text = Etistipmat.Text
    End Sub

    Private Sub Etistipmatnuovo_Change()
    End Sub
End Class
