' Stand-in for Jet's Excel 97-2003 driver, which does not exist on this platform: NPOI
' reads and writes the .xls workbooks; a sheet is a table whose first row holds the
' column names.
Imports System.IO
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class OleDbExcel

        Friend Shared Function Leggi(percorso As String) As IWorkbook
            Using f As New FileStream(percorso, FileMode.Open, FileAccess.Read)
                Return New HSSFWorkbook(f)
            End Using
        End Function

        ' SELECT * INTO [Excel 8.0;Database=file].[t]: table t becomes a new sheet of the
        ' workbook, which is made when missing.
        Friend Shared Sub Scrivi(percorso As String, tabella As DataTable)
            Dim libro As IWorkbook = If(File.Exists(percorso), Leggi(percorso), New HSSFWorkbook())
            If libro.GetSheet(tabella.TableName) IsNot Nothing Then
                Throw New OleDbException("Table '" & tabella.TableName & "' already exists.", Nothing)
            End If
            Dim foglio As ISheet = libro.CreateSheet(tabella.TableName)
            Dim stileData As ICellStyle = libro.CreateCellStyle()
            stileData.DataFormat = libro.CreateDataFormat().GetFormat("dd/mm/yyyy")
            Dim testata As IRow = foglio.CreateRow(0)
            For c As Integer = 0 To tabella.Columns.Count - 1
                testata.CreateCell(c).SetCellValue(tabella.Columns(c).ColumnName)
            Next
            For r As Integer = 0 To tabella.Rows.Count - 1
                Dim riga As IRow = foglio.CreateRow(r + 1)
                For c As Integer = 0 To tabella.Columns.Count - 1
                    Dim v As Object = tabella.Rows(r)(c)
                    If IsDBNull(v) Then Continue For
                    Dim cella As ICell = riga.CreateCell(c)
                    If TypeOf v Is String Then
                        cella.SetCellValue(CStr(v))
                    ElseIf TypeOf v Is Boolean Then
                        cella.SetCellValue(CBool(v))
                    ElseIf TypeOf v Is DateTime Then
                        cella.SetCellValue(CDate(v))
                        cella.CellStyle = stileData
                    Else
                        cella.SetCellValue(Convert.ToDouble(v))
                    End If
                Next
            Next
            Using f As New FileStream(percorso, FileMode.Create)
                libro.Write(f)
            End Using
        End Sub

        ' SELECT * FROM [Name$]: the sheet as a table; a column takes the type its cells
        ' share (text when they differ), blank cells are null.
        Friend Shared Function Foglio(libro As IWorkbook, nome As String) As DataTable
            Dim sh As ISheet = libro.GetSheet(nome)
            If sh Is Nothing Then Throw New OleDbException("The sheet '" & nome & "$' does not exist.", Nothing)
            Dim tabella As New DataTable(nome)
            ' The first row always gives the names, as HDR=No is not read here, while Jet then
            ' names the columns F1, F2 and so on and returns that row as data.
            Dim testata As IRow = sh.GetRow(sh.FirstRowNum)
            If testata Is Nothing Then Return tabella
            Dim n As Integer = testata.LastCellNum
            Dim valori As New Generic.List(Of Object())
            For r As Integer = sh.FirstRowNum + 1 To sh.LastRowNum
                Dim riga As IRow = sh.GetRow(r)
                If riga Is Nothing Then Continue For
                Dim v(n - 1) As Object
                For c As Integer = 0 To n - 1
                    v(c) = Valore(riga.GetCell(c))
                Next
                valori.Add(v)
            Next
            ' Every row is scanned, and mixed types give text; the Jet driver guesses from the
            ' first rows it samples (eight by default) and gives null for values of the losing
            ' type.
            For c As Integer = 0 To n - 1
                Dim tipo As Type = Nothing
                For Each v As Object() In valori
                    If IsDBNull(v(c)) Then Continue For
                    If tipo Is Nothing Then
                        tipo = v(c).GetType()
                    ElseIf tipo IsNot v(c).GetType() Then
                        tipo = GetType(String)
                    End If
                Next
                Dim nomeColonna As String = If(testata.GetCell(c) Is Nothing, "", testata.GetCell(c).ToString())
                tabella.Columns.Add(If(nomeColonna = "", "F" & (c + 1), nomeColonna), If(tipo, GetType(String)))
            Next
            For Each v As Object() In valori
                tabella.Rows.Add(v)
            Next
            Return tabella
        End Function

        Private Shared Function Valore(cella As ICell) As Object
            If cella Is Nothing Then Return DBNull.Value
            Dim tipo As CellType = If(cella.CellType = CellType.Formula, cella.CachedFormulaResultType, cella.CellType)
            Select Case tipo
                Case CellType.String
                    Return cella.StringCellValue
                Case CellType.Boolean
                    Return cella.BooleanCellValue
                Case CellType.Numeric
                    If DateUtil.IsCellDateFormatted(cella) Then Return cella.DateCellValue
                    Return cella.NumericCellValue
            End Select
            Return DBNull.Value
        End Function

    End Class

End Namespace
