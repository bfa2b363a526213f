' Computes pension percentages from months of seniority. ClsPercentualiPensione recalculates in
' every property setter: assigning DataCalcolo, AnniDataCalcolo, MesiDataCalcolo or
' GiorniDataCalcolo calls CalcolaPercentuali and stores its result in CalcoloEffettuato. The
' resulting percentage is read through PercentualeDataCalcolo. PercentualeRetributivo holds the
' piecewise formula, which combines per-month rates of 1/6, 7/36 and 0.15 and switches at 180
' months. At that point 7/36 per month and 0.15 per month plus 8 both give 35.
Imports CNPENSST

Module Vb_Classi_Pensione

    '=========
    Friend Class ClsPercentualiPensione
        Friend CalcoloEffettuato As Boolean = False
        Friend PercentualiPrima95 As DataTable
        Friend PercentualiDopo95 As DataTable
        Private _DataCalcolo As Date
        Friend Property DataCalcolo As Date
            Get
                Return _DataCalcolo
            End Get
            Set(value As Date)
                _DataCalcolo = value
                ' Each assignment runs the calculation again, using the other fields as they stand
                ' at that moment, so a series of assignments recalculates once per assignment.
                CalcoloEffettuato = CalcolaPercentuali()
            End Set
        End Property

        Private _AnniDataCalcolo As Integer = 0
        Friend Property AnniDataCalcolo As Integer
            Get
                Return _AnniDataCalcolo
            End Get
            Set(value As Integer)
                _AnniDataCalcolo = value
                CalcoloEffettuato = CalcolaPercentuali()
            End Set
        End Property
        Private _MesiDataCalcolo As Integer = 0
        Friend Property MesiDataCalcolo As Integer
            Get
                Return _MesiDataCalcolo
            End Get
            Set(value As Integer)
                _MesiDataCalcolo = value
                CalcoloEffettuato = CalcolaPercentuali()
            End Set
        End Property
        Private _GiorniDataCalcolo As Integer = 0
        Friend Property GiorniDataCalcolo As Integer
            Get
                Return _GiorniDataCalcolo
            End Get
            Set(value As Integer)
                _GiorniDataCalcolo = value
                CalcoloEffettuato = CalcolaPercentuali()
            End Set
        End Property

        Private _Percentuale As Single
        Friend ReadOnly Property PercentualeDataCalcolo As Single
            Get
                Return _Percentuale
            End Get
        End Property

        Private _MesiAnzianita1992 As Integer
        Private _MesiAnzianita1994 As Integer
        Private _MesiAnzianita1997 As Integer
        Private _MesiAnzianita2011 As Integer
        Private _MesiAnzianitaDataCalcolo As Integer
        Private _MesiAnzianitaA As Integer
        Private _MesiAnzianitaB1 As Integer

        ''' <summary>
        ''' Converts the stored years and months to total months, adding one when the day count
        ''' exceeds 15, so 2 years, 3 months and 16 days give 28. Only a DataCalcolo before 1
        ''' January 1993 sets _Percentuale, through PercentualeRetributivo's pre-1995 branch. For
        ''' later dates _Percentuale keeps its previous value. The function returns True in every
        ''' case.
        ''' </summary>
        Public Function CalcolaPercentuali() As Boolean
            Dim MesiTot As Integer = _MesiAnzianita1994
            Dim AnzianitaTot As Integer = _AnniDataCalcolo * 12 + _MesiDataCalcolo
            If GiorniDataCalcolo > 15 Then AnzianitaTot += 1

            With _DataCalcolo
                If _DataCalcolo < DateSerial(1993, 1, 1) Then
                    _Percentuale = PercentualeRetributivo(_DataCalcolo, 0, AnzianitaTot)
                End If
            End With
            Dim MesiRetributivo As Integer = 24

            Return True
        End Function
        ''' <summary>
        ''' Returns 0 when there are no months. Before 1995 only MesiTotali matters: under 180
        ''' months the rate is 7/36 per month, so 120 months give 23.3333; otherwise it is 0.15 per
        ''' month plus 8, so 240 give 44. From 1995 on, Mesi95 selects the case. Mesi95 = 0 uses 1/6
        ''' per month. For 1 to 180, 7/36 per month applies while MesiTotali does not exceed Mesi95,
        ''' otherwise the smaller of 0.15M + 8 and M/6 + Mesi95/36. Above 180, 0.15M + 8 applies
        ''' once MesiTotali passes 180. A negative Mesi95 matches no case and returns PercTot
        ''' unchanged.
        ''' </summary>
        Public Function PercentualeRetributivo(DataCorrente As Date, Mesi95 As Integer, MesiTotali As Integer, Optional ByRef PercTot As Single = 0) As Single
            If MesiTotali <= 0 Then
                PercTot = 0
                Return PercTot
            End If
            Dim CoeffRetributivoPrescelta As Double = 1 / 6
            Dim CoeffRetributivoDopo95 As Double = 7 / 36
            Dim CoeffContributivoPrescelta As Double = 0.15
            Dim SottrattoContributivo As Double = 35 - (CoeffContributivoPrescelta * 15 * 12)
            Dim AscissaRetributivoPrescelta As Double = CoeffRetributivoPrescelta
            Dim OrdinataRetributivoPrescelta As Double = (CoeffRetributivoDopo95 - CoeffRetributivoPrescelta) * Mesi95
            Dim OrdinataContributivoPrescelta As Double = 0
            Dim AscissaFinaleRetributivoPrescelta As Double = 0
            Dim ConsideraDopo95 As Integer = 0

            Dim PercRetributivo1995 As Single = Math.Round(CoeffRetributivoPrescelta * MesiTotali, 4)
            Dim PercRetributivoPresceltaB As Single = Math.Round(CoeffRetributivoDopo95 * MesiTotali, 4)
            Dim PercContributivoPresceltaFaseB As Single = Math.Round(CoeffContributivoPrescelta * MesiTotali + SottrattoContributivo, 4)
            ' This is M/6 + Mesi95/36, because 7/36 - 1/6 = 1/36. With Mesi95 = 120 and M = 240 it
            ' gives 40 + 3.3333 = 43.3333, which is below the contributory 44, so the 0 To 180
            ' case returns 43.3333.
            Dim Ordinata_Retributivo_PresceltaFaseB As Single = Math.Round(AscissaRetributivoPrescelta * MesiTotali + OrdinataRetributivoPrescelta, 4)
            With DataCorrente
                If .CompareTo(#1/1/1995#) < 0 Then
                    ' These early returns never assign PercTot, so the caller's value is left as
                    ' passed in.
                    If MesiTotali < 180 Then
                        'primo mini :  tutti  retributivo
                        Return Math.Round(CoeffRetributivoDopo95 * MesiTotali, 4)
                    Else
                        'secondo mini :retributivo > al 95
                        Dim RetributivoPrima95 As Single = Math.Round(CoeffContributivoPrescelta * MesiTotali, 4)
                        Return PercContributivoPresceltaFaseB

                    End If

                Else
                    'terzo mini
                End If
            End With
            Select Case Mesi95
                Case 0
                    PercTot = PercRetributivo1995
                Case 0 To 180

                    If MesiTotali <= Mesi95 Then
                        PercTot = PercRetributivoPresceltaB
                    Else
                        If PercContributivoPresceltaFaseB > Ordinata_Retributivo_PresceltaFaseB Then
                            PercTot = Ordinata_Retributivo_PresceltaFaseB
                        Else
                            PercTot = PercContributivoPresceltaFaseB
                        End If
                    End If

                Case Is > 180

                    If MesiTotali > 180 Then

                        PercTot = PercContributivoPresceltaFaseB

                    Else

                        PercTot = PercRetributivoPresceltaB

                    End If

            End Select

            Return PercTot
        End Function
        Private Function QuotaA() As Single
            Dim CoeffRetProfessiona As Single = 19.444445 / 100
            Dim CoeffContriProfessionale As Single = 15 / 100

            ' Up to 180 months the rate is 0.19444445 per month, giving 35 at 180. Above that,
            ' each month beyond 180 adds 0.15: 200 months give 35 + 20 * 0.15 = 38.
            If _MesiAnzianitaA <= 180 Then
                Return CoeffRetProfessiona * _MesiAnzianitaA
            Else
                Return 35 + CoeffContriProfessionale * (_MesiAnzianitaA - 180)
            End If
        End Function
        ''' <summary>
        ''' Applies the same piecewise rule as QuotaA to _MesiAnzianitaB1.
        ''' </summary>
        Private Function QuotaB1() As Single
            Dim CoeffRetProfessiona As Single = 19.444445 / 100
            Dim CoeffContriProfessionale As Single = 15 / 100

            If _MesiAnzianitaB1 <= 180 Then
                Return CoeffRetProfessiona * _MesiAnzianitaB1
            Else
                Return 35 + CoeffContriProfessionale * (_MesiAnzianitaB1 - 180)
            End If
        End Function


        Private Function CalcolaDiffDate(DataIniziale As Date, DataFinale As Date, ByRef Anni As Integer, ByRef Mesi As Integer, ByRef Giorni As Integer) As Boolean
            ' DateDiff with DateInterval.Year counts calendar-year boundaries crossed, so 31
            ' December to 1 January of the next year gives 1.
            Dim AnniTrascorsi As Integer = DateDiff(DateInterval.Year, DataIniziale, DataFinale)
            Return True
        End Function



    End Class

    Public Class ClsOpzioneDonna


    End Class

    Public Class ClsPensioneQuota103

    End Class
End Module
