''' <summary>
''' Computes payroll deductions as two chained percentages of salary and contingency amounts, taken
''' from public fields that must be set before any call. Calcolo applies the stipendio pair to
''' salary, thirteenth-month salary and additions, and the contingenza pair to contingency and its
''' thirteenth-month share, then totals them. CalcolaRiduzioni fills five Friend results through the
''' four Imp functions and OprAmount. These share that formula and those fields and differ only in
''' the date ranges outside which they return 0. ENAM is computed only when _Mansione is 1.
''' </summary>
Public Class ClsRiduzione
    Public CodiceRiduzione As String
    Public NomeRiduzione As String
    Public TipoRiduzione As String
    ''' <summary>
    ''' Each amount is multiplied by a Di and a Su percentage and divided by 10000, applying one
    ''' percentage to the other.
    ''' </summary>
    Public PercentDiStipendio As Single
    Public PercentSuStipendio As Single
    Public PercentDiContingenza As Single
    Public PercentSuContingenza As Single
    Public RiduzioneContingenza As Decimal
    Public RiduzioneStipendio As Decimal
    Public RiduzioneAggiunte As Decimal
    Public RiduzioneCont13 As Decimal
    Public RiduzioneStip13 As Decimal
    Public TotaleRiduz As Decimal
    Public TotaleRiduz13 As Decimal
    Public RiduzTesoro As Decimal = 0
    Public PercentDiTesoro As Single = 0
    Public PercentSuTesoro As Single = 0
    Friend RiduzEnam As Decimal
    Friend RiduzINPDAP As Decimal
    Friend RiduzOPR As Decimal
    Friend RiduzFondoCredito As Decimal
    Friend RiduzAssistenzaSanitaria As Decimal

    ''' <summary>
    ''' Example: stipendio 2000 with PercentDiStipendio 100 and PercentSuStipendio 8.8 gives 2000 ×
    ''' 100 × 8.8 / 10000 = 176. Products are evaluated in Single because the percentages are
    ''' Single, then stored as Decimal.
    ''' </summary>
    Public Sub Calcolo(ByVal stipendio As Decimal, ByVal Contingenza As Decimal, ByVal Stip13 As Decimal, _
              ByVal Cont13 As Decimal, ByVal Aggiunte As Decimal)
        RiduzioneContingenza = Contingenza * PercentDiContingenza * PercentSuContingenza / 10000
        RiduzioneStipendio = stipendio * PercentDiStipendio * PercentSuStipendio / 10000
        RiduzioneCont13 = Cont13 * PercentDiContingenza * PercentSuContingenza / 10000
        RiduzioneStip13 = Stip13 * PercentDiStipendio * PercentSuStipendio / 10000
        ' Additions use the stipendio percentages.
        RiduzioneAggiunte = Aggiunte * PercentDiStipendio * PercentSuStipendio / 10000
        ' RiduzioneAggiunte is kept separate and not added to either total.
        TotaleRiduz = RiduzioneContingenza + RiduzioneStipendio
        TotaleRiduz13 = RiduzioneCont13 + RiduzioneStip13
    End Sub


    Public Sub CalcolaRiduzioni(ByVal _Stipendio As Decimal, _
                                ByVal _Contingenza As Decimal, _
                                ByVal _DataCalcolo As Date, _
                                ByVal _Mansione As Integer, _
                                Optional ByVal _FlagContingenza As Boolean = False)
        ' Resetting first means ENAM reads 0, not a previous call's value, when _Mansione is not
        ' 1.
        RiduzINPDAP = 0
        RiduzOPR = 0
        RiduzFondoCredito = 0
        RiduzAssistenzaSanitaria = 0
        RiduzEnam = 0

        If _Mansione = 1 Then
            RiduzEnam = ImpENAM(_Stipendio, _Contingenza, _DataCalcolo)
        End If

        RiduzINPDAP = ImpINPDAP(_Stipendio, _Contingenza, _DataCalcolo)
        RiduzOPR = OprAmount(_Stipendio, _Contingenza, _DataCalcolo)
        RiduzFondoCredito = ImpFondoCredito(_Stipendio, _Contingenza, _DataCalcolo)
        RiduzAssistenzaSanitaria = ImpAssistenzaSanitaria(_Stipendio, _Contingenza, _DataCalcolo)

    End Sub

    Friend Function ImpENAM(ByVal _Stipendio As Decimal, _
                    ByVal _Contingenza As Decimal, _
                    ByVal _DataCalcolo As Date) As Decimal
        ' Returns 0 before 1995 and after the end of 3000.
        Select Case _DataCalcolo
            Case Is < #1/1/1995#, Is > #12/31/3000#
                Return 0
        End Select

        Dim Ris1 As Decimal
        Dim Ris2 As Decimal
        Ris1 = _Contingenza * PercentDiContingenza * PercentSuContingenza / 10000
        Ris2 = _Stipendio * PercentDiStipendio * PercentSuStipendio / 10000

        Return Ris1 + Ris2

    End Function

    Friend Function ImpINPDAP(ByVal _Stipendio As Decimal, _
                              ByVal _Contingenza As Decimal, _
                              ByVal _DataCalcolo As Date) As Decimal


        ' The empty cases let dates from 1995 onward fall through to the calculation; dates are
        ' compared including time, so a moment after midnight on 31 December 1996 or 2006 matches
        ' no case and returns 0.
        Select Case _DataCalcolo
            Case #1/1/1995# To #12/31/1996#
            Case #1/1/1997# To #12/31/2006#
            Case Is >= #1/1/2007#
            Case Else
                Return 0
        End Select

        Dim Ris1 As Decimal
        Dim Ris2 As Decimal
        Ris1 = _Contingenza * PercentDiContingenza * PercentSuContingenza / 10000
        Ris2 = _Stipendio * PercentDiStipendio * PercentSuStipendio / 10000

        Return Ris1 + Ris2

    End Function
    Friend Function OprAmount(ByVal _Stipendio As Decimal, _
                              ByVal _Contingenza As Decimal, _
                              ByVal _DataCalcolo As Date) As Decimal


        ' Returns 0 outside 1995 through the end of 3006.
        Select Case _DataCalcolo
            Case #1/1/1995# To #12/31/2006#
            Case #1/1/2007# To #12/31/3006#
            Case Else
                Return 0
        End Select

        Dim Ris1 As Decimal
        Dim Ris2 As Decimal
        Ris1 = _Contingenza * PercentDiContingenza * PercentSuContingenza / 10000
        Ris2 = _Stipendio * PercentDiStipendio * PercentSuStipendio / 10000

        Return Ris1 + Ris2

    End Function

    Friend Function ImpFondoCredito(ByVal _Stipendio As Decimal, _
                                    ByVal _Contingenza As Decimal, _
                                    ByVal _DataCalcolo As Date) As Decimal


        ' 1997 matches neither range, so this contribution is 0 for that year.
        Select Case _DataCalcolo
            Case #1/1/1995# To #12/31/1996#
            Case #1/1/1998# To #12/31/3006#
            Case Else
                Return 0
        End Select

        Dim Ris1 As Decimal
        Dim Ris2 As Decimal
        Ris1 = _Contingenza * PercentDiContingenza * PercentSuContingenza / 10000
        Ris2 = _Stipendio * PercentDiStipendio * PercentSuStipendio / 10000

        Return Ris1 + Ris2

    End Function
    Friend Function ImpAssistenzaSanitaria(ByVal _Stipendio As Decimal, _
                                           ByVal _Contingenza As Decimal, _
                                           ByVal _DataCalcolo As Date) As Decimal


        ' Applies from 1980, earlier than the other contributions.
        Select Case _DataCalcolo
            Case #1/1/1980# To #12/31/1997#
            Case #1/1/1998# To #12/31/3006#
            Case Else
                Return 0
        End Select

        Dim Ris1 As Decimal
        Dim Ris2 As Decimal
        Ris1 = _Contingenza * PercentDiContingenza * PercentSuContingenza / 10000
        Ris2 = _Stipendio * PercentDiStipendio * PercentSuStipendio / 10000

        Return Ris1 + Ris2

    End Function
End Class
