' Holds one service period as years, months and days and turns it into a day count on the 360-day
' calendar for pension and severance (buonuscita) totals. Each setter stores its part and, unless
' called with EffettuaRicalcolo False, recomputes the total and records success in
' CalcoloEffettuato. The two read-only totals return the same day count, or zero when the period
' is flagged as not valid for that purpose.
Imports System.Runtime.InteropServices

Public Class ClsValoriTabellaDatiUtiliPensione
    Friend ValoreErrato As Integer = -2000
    Friend DatoErrore As String = ""
    Friend CalcoloEffettuato As Boolean = False     'in caso di errore
    Private _Anni As Integer = 0   'Valore non letto
    Private _Mesi As Integer = 0   'Valore non letto
    Private _Giorni As Integer = 0     'Valore non letto
    ''' <summary>
    ''' Refreshed only by CalcolaGiorniTotali, so after parts are set with EffettuaRicalcolo False
    ''' it keeps its previous value until a later setter recalculates.
    ''' </summary>
    Private _GiorniTotali As Integer = 0 'assegnato con data calcolo
    Friend ValidoPensione As Boolean = True
    Friend ValidoBuonuscita As Boolean = True


    Friend Indice As Integer = -1    'Indice da usare negli array
    Friend TipoServizi As String = ""    'Indice da usare negli array

    ''' <summary>
    ''' Passing False as the index argument, e.g. obj.Anni(False) = 3, lets several parts be loaded
    ''' before a single recalculation.
    ''' </summary>
    Friend Property Anni(Optional EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _Anni
        End Get

        Set(ByVal value As Integer)
            _Anni = value

            If EffettuaRicalcolo Then
                CalcoloEffettuato = CalcolaGiorniTotali()

            End If

        End Set
    End Property

    Friend Property Mesi(Optional EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _Mesi
        End Get

        Set(ByVal value As Integer)
            _Mesi = value

            If EffettuaRicalcolo Then
                CalcoloEffettuato = CalcolaGiorniTotali()

            End If

        End Set
    End Property

    Friend Property Giorni(Optional EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _Giorni
        End Get

        Set(ByVal value As Integer)
            _Giorni = value

            If EffettuaRicalcolo Then
                CalcoloEffettuato = CalcolaGiorniTotali()

            End If

        End Set
    End Property

    Public ReadOnly Property GiorniTotaliPensione() As Integer
        Get
            If ValidoPensione Then
                Return _GiorniTotali
            Else
                Return 0
            End If

        End Get

    End Property

    Public ReadOnly Property GiorniTotaliBuonuscita() As Integer
        Get
            If ValidoBuonuscita Then
                Return _GiorniTotali
            Else
                Return 0
            End If

        End Get

    End Property

    Private Function CalcolaGiorniTotali() As Boolean
        _GiorniTotali = 0
        Try
            ' E.g. 1 year 2 months 5 days gives 360 + 60 + 5 = 425; if the arithmetic throws, the
            ' Catch sets DatoErrore and returns False, leaving the total at the zero set above.
            _GiorniTotali = _Anni * 360 + _Mesi * 30 + _Giorni

        Catch ex As Exception
            DatoErrore = "Errore nel calcolo dei giorni:" & ex.ToString
            Return False
        End Try

        Return True

    End Function

End Class
