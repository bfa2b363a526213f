Imports CNPens_FVL
Imports CNPens_FVL.ClsDate
Imports CNPens_FVL.ClsEstensioni

''' <summary>
''' Every setter reruns the calculation, so the derived dates always follow the latest inputs and
''' the properties can be set in any order.
''' </summary>
Public Class ClsDateTFS_TFR

    Private _DatoErrore As String = "TFS_TFR"
    Friend Messaggio As String = ""
    ''' <summary>
    ''' 1/1/1900 marks a date as not set. Any date on or before it counts as missing.
    ''' </summary>
    Friend DataErrata As Date = #1/1/1900#

    Private _DataCessazioneLavoro As Date = DataErrata
    Private _DataImmissioneInruoloGiuridica As Date = DataErrata
    Private _DataInizioTFR_Fornita As Date = DataErrata
    Private _DataInizioTFR_Calcolata As Date = DataErrata
    Private _DataInizioTFR As Date = DataErrata
    Private _DataCalcoloTFS As Date = DataErrata
    Private _DataCalcoloTFR As Date = DataErrata

    Private _NomeTipoCalcoloTFS_TFR As String = ""
    Private _CodiceTipoCalcoloTFS_TFR As String = "AUT"
    Private _TipoCalcoloTFR As String = "0"
    Const DataInizioTFR_Legge As Date = #1/1/2001#

    Private _Spiega As String = ""

    Public Property DataImmissioneInruoloGiuridica As Date
        Get
            Return _DataImmissioneInruoloGiuridica
        End Get
        Set(ByVal value As Date)
            _DataImmissioneInruoloGiuridica = value
            CalcolaDataTFS_TFR()
        End Set
    End Property

    Public Property DataCessazioneLavoro As Date
        Get
            Return _DataCessazioneLavoro
        End Get
        Set(ByVal value As Date)
            _DataCessazioneLavoro = value
            CalcolaDataTFS_TFR()
        End Set
    End Property

    Public Property CodiceTipoCalcoloTFS_TFR As String
        Get
            Return _CodiceTipoCalcoloTFS_TFR
        End Get
        Set(ByVal value As String)
            _CodiceTipoCalcoloTFS_TFR = value
            CalcolaDataTFS_TFR()
        End Set
    End Property

    Friend Property DataInizioTFR_Fornita As Date
        Get
            Return _DataInizioTFR_Fornita
        End Get
        Set(ByVal value As Date)
            _DataInizioTFR_Fornita = value
            CalcolaDataTFS_TFR()
        End Set
    End Property

    Friend ReadOnly Property DataCalcoloTFS As Date
        Get
            Return _DataCalcoloTFS
        End Get
    End Property

    Friend ReadOnly Property DataCalcoloTFR As Date
        Get
            Return _DataCalcoloTFR
        End Get
    End Property

    Friend ReadOnly Property Spiega As String
        Get
            Return _Spiega
        End Get
    End Property

    Public ReadOnly Property TipoCalcoloTFR As String
        Get
            Return _TipoCalcoloTFR
        End Get
    End Property

    Public ReadOnly Property DataInizioTFR As Date
        Get
            Return _DataInizioTFR
        End Get
    End Property

    Friend ReadOnly Property NomeTipoCalcoloTFS_TFR As String
        Get
            Dim NomeTemp = "Automatico"

            If _CodiceTipoCalcoloTFS_TFR = "TFS" Then
                NomeTemp = "DataTFR"""
            ElseIf _CodiceTipoCalcoloTFS_TFR = "TFR" Then
                NomeTemp = "TuttoTFS"
            End If

            Return NomeTemp
        End Get
    End Property

    ''' <summary>
    ''' Clears the derived dates and the explanation first. Returns False, with them still cleared,
    ''' when either date is missing or hiring is not strictly before leaving. An unknown mode code
    ''' also leaves them cleared but returns True.
    ''' </summary>
    Private Function CalcolaDataTFS_TFR() As Boolean
        _DataInizioTFR_Calcolata = DataErrata
        _DataCalcoloTFR = DataErrata
        _DataCalcoloTFS = DataErrata

        _Spiega = ""
        ' DataInizioTFR_Calcolata serve esclusivamente per essere riportata nella stringa _Spiega e il suo contenuto va verificato dopo il calcolo Del TFR/TFS
        If _DataImmissioneInruoloGiuridica <= DataErrata Or _DataCessazioneLavoro <= DataErrata Then
            Return False
        End If

        If Not _DataImmissioneInruoloGiuridica < _DataCessazioneLavoro Then
            Return False
        End If

        ' Hires on or after 1/1/2001 get a computed TFR start equal to the hiring date. Earlier
        ' hires get none.
        If _DataImmissioneInruoloGiuridica >= DateSerial(2001, 1, 1) Then
            _DataInizioTFR_Calcolata = _DataImmissioneInruoloGiuridica
        Else
            ' In questo caso si calcola solo il TFS
            _DataInizioTFR_Calcolata = DataErrata
        End If

        ' In automatic mode only one of TFS or TFR is computed, and the other date stays at
        ' DataErrata.
        If _CodiceTipoCalcoloTFS_TFR = "AUT" Then
            ' Questo modo di calcolare TFS e TFR e' automatico e va costruito in base alle date che vengono fornite
            _Spiega = "Aut. "
            If _DataImmissioneInruoloGiuridica >= DateSerial(2001, 1, 1) Then
                ' Data immssione in ruolo Giuridica Maggiore o uguale al 1/1/2001
                _DataInizioTFR = _DataInizioTFR_Calcolata
                _DataCalcoloTFR = _DataCessazioneLavoro

                _Spiega &= "TFR " & _DataCalcoloTFR.ToShortDateString
                _TipoCalcoloTFR = "0"
            Else
                ' ATTENZIONE il TFS  CONTINUA a calcolarsi fino alla data di cessazione perchè ci sono i Sanitari Medici e non Medici
                ' Data immissione inruolo giuridica inferiore al 1/1/2001
                ' Si calcola SEMPRE il TFS 
                _DataCalcoloTFS = _DataCessazioneLavoro

                _Spiega &= "TFS " & _DataCalcoloTFS.ToShortDateString
            End If

        ElseIf _CodiceTipoCalcoloTFS_TFR = "TFS" Then
            ' Si calcola SEMPRE il TFS, Si suppone che questa opzione esista SOLO per la Sanita' Medici e Non Medici 
            ' USATA ESCLUSIVAMENTE PER CALCOLARE IL TFS FERMO RESTANDO IL REST DEL CODICE RELATIVO AL TFR

            _DataCalcoloTFS = _DataCessazioneLavoro
            _Spiega = "Solo TFS "

        ElseIf _CodiceTipoCalcoloTFS_TFR = "TFR" Then
            ' se è stata fornita una data di TFR si calcola il TFR dalla data fornita e il TFS fino al giorno precedente
            ' altrimenti si calcola il TFR dalla data calcolata
            If _DataInizioTFR_Fornita > DataErrata Then
                _DataCalcoloTFR = _DataCessazioneLavoro
                ' "1" is set only when a given start date is used, and "0" in every other case.
                _TipoCalcoloTFR = "1"
                ' Questa ottica e' ancora valida solo nel giorno del passaggio tra precedente legge e quella corrente'
                _DataCalcoloTFS = _DataInizioTFR_Fornita.AddDays(-1)
                _DataInizioTFR = _DataInizioTFR_Fornita
            Else
                ' For hiring before 2001 with no given date, DataInizioTFR ends up as DataErrata.
                _DataCalcoloTFR = _DataCessazioneLavoro
                _DataInizioTFR = _DataInizioTFR_Calcolata
                _TipoCalcoloTFR = "0"
            End If

            _Spiega = "TFR dal " & _DataInizioTFR_Calcolata.ToShortDateString()
        End If

        Return True
    End Function

End Class
