' Builds a cross-tab of percentages for ages 20 to 65 from DsRiscatto.Percentuali_Riscatto_Laurea
' and shows it in a grid. On load, CreaTabella first sets up the columns, then one row is added
' per age. Each row is then filled from the matching source rows, and the table is bound to
' GrdTabellaRiscatto.
Imports GarmeTia

Public Class FrmTabellaRiscattoLaurea

    Friend TabellaPerc As DataTable

    Private Sub FrmTabella_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        CreaTabella()
        Dim I As Integer
        ' Adds 46 rows; every column except Eta stays DBNull until a matching source row fills it.
        For I = 20 To 65
            Dim RowDest As DataRow = TabellaPerc.NewRow
            RowDest.Item("Eta") = I
            TabellaPerc.Rows.Add(RowDest)
        Next

        Dim rowsDieci As DataRow
        For Each rowsDieci In TabellaPerc.Rows
            Dim Eta As Single
            Eta = rowsDieci.Item("Eta")

            Dim Dato As String
            ' Builds the Select filter, e.g. age 30 gives "Eta = '30'".
            Dato = "Eta = '" & Eta & "'"
            Dim rowsRiscatto() As DataRow
            rowsRiscatto = DsRiscatto.Percentuali_Riscatto_Laurea.Select(Dato)

            Dim rowsPerc As DataRow
            For Each rowsPerc In rowsRiscatto
                Dim Anni As String
                Dim Percentuale As Single
                Anni = rowsPerc.Item("Anniutilipensione").ToString
                Percentuale = rowsPerc.Item("Percentuale")
                ' Anniutilipensione, as text, picks the column, so its value must be one of the
                ' names "0" to "43" made by CreaTabella.
                rowsDieci.Item(Anni) = Percentuale
            Next
        Next
        GrdTabellaRiscatto.DataSource = TabellaPerc

    End Sub

    Private Sub CreaTabella()

        TabellaPerc = New DataTable

        Try
            Dim DatiCol As DataColumn
            DatiCol = New DataColumn("Eta")
            DatiCol.DataType = System.Type.GetType("System.Int16")
            TabellaPerc.Columns.Add(DatiCol)

            Dim K As Integer
            Dim ColumnName As String
            ' Adds 44 Single columns named "0" to "43", one per count of years.
            For K = 0 To 43
                ColumnName = K.ToString
                DatiCol = New DataColumn(ColumnName)
                DatiCol.DataType = System.Type.GetType("System.Single")
                TabellaPerc.Columns.Add(DatiCol)
            Next K

        Catch myEx As Exception
            MostraErrore(myEx, "Creazione tabella", "")
        End Try

    End Sub
    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
