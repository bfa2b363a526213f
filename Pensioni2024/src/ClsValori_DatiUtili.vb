' Holds one set of pension date and duration results as plain fields, with sentinel values marking
' what has not been computed yet. Dates start at DataErrata (1 January 1900), and
' AzzeraValoriCalcolati sets most of the year, month and percentage fields to ValoreErrato
' (-2000), so a reader can tell an uncomputed value from a real zero.
Option Explicit On
Public Class ClsValori_DatiUtili

    Friend TabellaDatiUtili As New DataTable

    Dim RigaDatiUtiliPensione As DataRow
    Friend PercentualeContributivo As Single = 0
    Friend MesiConvenzionaliBuon As Integer = 0

    Friend Spiega As String = ""


    ''' <summary>
    ''' Must stay declared above the date fields: instance initializers run in textual order, so a
    ''' field placed above it would take Date's default instead of 1 January 1900.
    ''' </summary>
    Friend DataErrata As Date = DateSerial(1900, 1, 1)
    ''' <summary>
    ''' The Single percentage fields receive this value as -2000.0.
    ''' </summary>
    Friend ValoreErrato As Integer = -2000
    Friend DataPensioneAnticipata_Fornero As Date = DataErrata
    Friend DataPensioneQuota100 As Date = DataErrata
    Friend DataPensioneQuota102 As Date = DataErrata
    Friend DataPensioneQuota103 As Date = DataErrata
    Friend DataPensioneAnticipata As Date = DataErrata
    Friend DataPensioneAnticipata_Q100 As Date = DataErrata
    Friend DataCompimento65Anni As Date = DataErrata
    Friend DataCompimento62Anni As Date = DataErrata
    Friend EtaAnniFineAnno As Integer
    Friend EtaMesiFineAnno As Integer
    Friend EtaAnniPensionamento As Integer
    Friend EtaMesiPensionamento As Integer
    Friend TotaleUtileAnni As Integer
    Friend TotaleUtileMesi As Integer
    Friend PartTimeAnni As Integer
    Friend PartTimeMesi As Integer
    Friend FinaleAnni As Integer
    Friend FinaleMesi As Integer
    Friend InizioRuoloAnni As Integer
    Friend InizioRuoloMesi As Integer
    Friend InizioRuoloPerc As Single
    Friend Fine92Anni As Integer
    Friend Fine92Mesi As Integer
    Friend Fine92Perc As Single
    Friend Fine94Anni As Integer
    Friend Fine94Mesi As Integer
    Friend Fine94Perc As Single
    Friend Fine95Anni As Integer
    Friend Fine95Mesi As Integer
    Friend Fine95Perc As Single
    Friend Fine97Anni As Integer
    Friend Fine97Mesi As Integer
    Friend Fine97Perc As Single
    Friend Fine2011Anni As Integer
    Friend Fine2011Mesi As Integer
    Friend Fine2011Perc As Single
    Friend DataCessazioneAnni As Integer
    Friend DataCessazioneMesi As Integer
    Friend DataCessazionePerc As Single
    Friend DataPensioneAnni As Integer
    Friend DataPensioneMesi As Integer
    Friend DataPensionePerc As Single


    ''' <summary>
    ''' Sets PercentualeContributivo, MesiConvenzionaliBuon and Spiega to empty values, and the age,
    ''' service and cut-off fields to ValoreErrato. The pension dates and the DataCessazione and
    ''' DataPensione counters keep their current values.
    ''' </summary>
    Friend Sub AzzeraValoriCalcolati()
        PercentualeContributivo = 0
        MesiConvenzionaliBuon = 0
        Spiega = ""
        EtaAnniFineAnno = ValoreErrato
        EtaMesiFineAnno = ValoreErrato
        EtaAnniPensionamento = ValoreErrato
        EtaMesiPensionamento = ValoreErrato
        TotaleUtileAnni = ValoreErrato
        TotaleUtileMesi = ValoreErrato
        PartTimeAnni = ValoreErrato
        PartTimeMesi = ValoreErrato
        FinaleAnni = ValoreErrato
        FinaleMesi = ValoreErrato
        InizioRuoloAnni = ValoreErrato
        InizioRuoloMesi = ValoreErrato
        InizioRuoloPerc = ValoreErrato
        Fine92Anni = ValoreErrato
        Fine92Mesi = ValoreErrato
        Fine92Perc = ValoreErrato
        Fine94Anni = ValoreErrato
        Fine94Mesi = ValoreErrato
        Fine94Perc = ValoreErrato
        Fine95Anni = ValoreErrato
        Fine95Mesi = ValoreErrato
        Fine95Perc = ValoreErrato
        Fine97Anni = ValoreErrato
        Fine97Mesi = ValoreErrato
        Fine97Perc = ValoreErrato
        Fine2011Anni = ValoreErrato
        Fine2011Mesi = ValoreErrato
        Fine2011Perc = ValoreErrato

    End Sub

End Class
