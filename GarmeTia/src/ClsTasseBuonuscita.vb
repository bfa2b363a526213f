' Computes the tax on a severance payment and the net amount left. Callers set DataCalcolo and the
' amount fields, call Calcola, then read ImportoIrpefTFS, PercMed and ImportoTFSNetto. The rate
' comes from Importo_Irpef applied to ImportoRiferimento.
Imports System.Data.OleDb
Partial Public Class ClsTasseBuonuscita
    Inherits ClsTabelleDati
    Public RegApplicazione As String = "Classi_Tasse"
    Public MessaggioErrore As String = ""

    Public DataErrata As Date = Nothing
    Public ValoreErrato As Integer = -1

    Public DatabaseIrpef As String = ""
    Public StringaConIrpef As String = ""
    Public CnIrpef As New OleDbConnection
    Public Ds_Irpef As New DataSet

    Public DataCalcolo As Date

    Public ImportoRiferimento As Decimal = -1
    Public ImportoBuonuscita As Decimal = -1
    Public DebitoOpera As Decimal = 0
    Public ImponibileIrpefBuonuscita As Decimal = -1

    Public ImportoIrpefTFS As Decimal = -1
    Public PercMed As Single = -1
    Public PercMax As Single = -1


    Public ImportoTFSNetto As Decimal = -1

    Public Function Calcola() As Object
        Try
            Dim ImportoIrpef As Decimal = VbFunzioni_Tasse.Importo_Irpef(DataCalcolo, ImportoRiferimento, TabDateIrpef, TabAliquoteIrpef, PercMax, MessaggioErrore, ValoreErrato)
            ImportoIrpefTFS = Math.Round(ImportoIrpef, 2)
            ' Average rate as a percentage: tax 4800 on a reference of 20000 gives 0.24, so
            ' PercMed is 24. A zero reference makes this Decimal division throw, and Calcola then
            ' returns False.
            PercMed = Math.Round(ImportoIrpefTFS / ImportoRiferimento, 4) * 100

            ImportoIrpefTFS = ImponibileIrpefBuonuscita * PercMed / 100

            If ImportoIrpefTFS < 0 Then
                ImportoIrpefTFS = 0
            End If
            ' Rounded to cents: 50000 taxed at 24% with no DebitoOpera nets 38000.
            ImportoTFSNetto = Math.Round(ImportoBuonuscita - ImportoIrpefTFS - DebitoOpera, 2)

        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' The rate comes back through _PercMed; the return value is always 0.
    ''' </summary>
    Public Function CalcolaPerMaxSuIrpef(_Importo As Decimal, _DataCalcolo As Date, ByRef _PercMed As Single) As Single
        VbFunzioni_Tasse.PercMaxsuIrpef(_DataCalcolo, _Importo, TabDateIrpef, TabAliquoteIrpef, _PercMed, MessaggioErrore, ValoreErrato)
        Return 0


    End Function

End Class
