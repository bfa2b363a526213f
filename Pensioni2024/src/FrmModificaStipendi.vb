''' <summary>
''' Lets the user browse and edit one salary table at a time, picked in DbcTabelle, and within it
''' one start date at a time, picked in DbcDate. Nometabella turns the picked description into a
''' DsStipendi table name, and the grid is bound to DvImportiVariaTabelle over that table.
''' AggiornaDate reloads the distinct start dates from the database into DbcDate, then
''' AggiornaImporti filters the grid to one date. Both change handlers skip changes made from code,
''' so Load and the table handler call AggiornaDate and then AggiornaImporti themselves. Edits and
''' deletes stay in DsStipendi until CmdSalva writes the table back through an adapter on
''' CnStipendi.
''' </summary>
Public Class FrmModificaStipendi

    ''' <summary>
    ''' View over DateTabella in DataSetImporti; it is the data source of DbcDate.
    ''' </summary>
    Private DvDateTabelle As New System.Data.DataView
    Private DvImportiTabelle As New System.Data.DataView
    ''' <summary>
    ''' View over the picked DsStipendi table: it is bound to the grid, filtered by date in
    ''' AggiornaImporti, and supplies the table for CmdSalva and the rows for CmdElimina.
    ''' </summary>
    Private DvImportiVariaTabelle As New System.Data.DataView
    ''' <summary>
    ''' Holds the local DateTabella that AggiornaDate refills; the editable rows live in DsStipendi
    ''' instead.
    ''' </summary>
    Private DataSetImporti As New System.Data.DataSet

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click

        Me.Close()

    End Sub

    Private Sub FrmArchiviStipendi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim NomeCorrente As String
        Dim DataInizioTabella As Date

        Call CreaDataset()
        Call InizializzaBinding()
        ' SelectedIndexChanged fires here but exits because the combo has no focus, so the dates
        ' and rows are loaded by the calls below.
        DbcTabelle.SelectedIndex = 0
        NomeCorrente = DbcTabelle.Text
        Call AggiornaDate(NomeCorrente)
        DataInizioTabella = Convert.ToDateTime(DbcDate.Text)
        Call AggiornaImporti(NomeCorrente, DataInizioTabella)
    End Sub
    ''' <summary>
    ''' The view starts on the first table of the list, so the grid bound to it below gets its
    ''' columns.
    ''' </summary>
    Private Sub CreaDataset()
        DvImportiVariaTabelle.Table = VbAvvioPensione.DsStipendi.Tables(Nometabella(DbcTabelle.Items(0).ToString))
    End Sub
    Private Sub InizializzaBinding()

        DvImportiTabelle.Table = Me.DataSetImporti.Tables("ImportiSet")
        Me.GrdVariaImporti.DataSource = DvImportiVariaTabelle

    End Sub
    Private Sub CmdChiudi_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub DbcTabelle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DbcTabelle.SelectedIndexChanged
        Dim CodiceTabella As String
        Dim NomeCorrente As String
        Dim DataInizioTabella As Date

        ' Ignores changes made from code rather than by the user.
        If sender.focused = False Then Exit Sub

        CodiceTabella = DbcTabelle.Text

        NomeCorrente = Nometabella(CodiceTabella)

        DvImportiVariaTabelle.Table = VbAvvioPensione.DsStipendi.Tables(NomeCorrente)
        Me.GrdVariaImporti.DataSource = DvImportiVariaTabelle


        ' AggiornaDate sets DbcDate's index while DbcDate has no focus, so its own handler exits
        ' and the rows must be filtered here for the first date.
        Call AggiornaDate(NomeCorrente)
        DataInizioTabella = Convert.ToDateTime(DbcDate.Text)
        Call AggiornaImporti(NomeCorrente, DataInizioTabella)
    End Sub
    Function AggiornaDate(ByRef CodiceTabella As String) As Boolean
        Dim Cmd As OleDb.OleDbCommand
        Dim CmdText As String
        Dim Da As OleDb.OleDbDataAdapter

        ' Returns False without touching DbcDate when the name is empty or holds anything but
        ' letters, digits and underscores, because the name is joined into the SQL text; "Compenso
        ' Aggiuntivo" would stop here for its space.
        If CodiceTabella = "" Then
            AggiornaDate = False
            Exit Function
        End If
        If CodiceTabella Like "*[!A-Za-z0-9_]*" Then
            AggiornaDate = False
            Exit Function
        End If
        CmdText = "SELECT DISTINCT datainizio From " & CodiceTabella &
            " ORDER BY datainizio"
        Cmd = New OleDb.OleDbCommand(CmdText, VbAvvioPensione.CnStipendi)
        Da = New OleDb.OleDbDataAdapter(Cmd)


        Try
            ' On the first call DateTabella does not exist, so the lookup fails and the exception
            ' is swallowed; Fill then creates the table. Later calls clear it so the previous
            ' table's dates do not mix in.
            DataSetImporti.Tables("DateTabella").Rows.Clear()
        Catch Exp As Exception
        End Try

        Try
            VbAvvioPensione.CnStipendi.Open()

            Da.Fill(DataSetImporti, "DateTabella")


        Catch Exp As Exception
            AggiornaDate = False
            ' Finally still closes the connection, and DbcDate keeps its previous list.
            Exit Function
        Finally
            ' The connection is opened by hand above, and an adapter leaves an already open
            ' connection open, so it is closed here.
            VbAvvioPensione.CnStipendi.Close()

        End Try

        DvDateTabelle.Table = DataSetImporti.Tables("DateTabella")
        DbcDate.DataSource = DvDateTabelle

        DbcDate.DisplayMember = "DataInizio"
        DbcDate.ValueMember = "DataInizio"
        ' Picks the earliest date, because the query sorts by datainizio.
        DbcDate.SelectedIndex = 0


        AggiornaDate = True
    End Function


    Private Sub CmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSalva.Click
        ' The DsStipendi table shown is named as its table in Stipendi.mdb.
        Dim Da As New OleDb.OleDbDataAdapter(New OleDb.OleDbCommand("SELECT * FROM " & DvImportiVariaTabelle.Table.TableName, VbAvvioPensione.CnStipendi))
        Da.MissingSchemaAction = MissingSchemaAction.AddWithKey
        Call VBGenerali.CreaComandi(Da)

        Try
            ' The cell and the row still being edited reach the table before Update reads it.
            GrdVariaImporti.EndEdit()
            Me.BindingContext(DvImportiVariaTabelle).EndCurrentEdit()
            VbAvvioPensione.CnStipendi.Open()
            ' Update writes every added, changed or deleted row of the whole table, including rows
            ' hidden by the date filter.
            Da.Update(DvImportiVariaTabelle.Table)

        Catch ex As Exception
            Call VBGenerali.MostraErrore(ex, "Errore in salvataggio", "")
        Finally
            VbAvvioPensione.CnStipendi.Close()

        End Try
    End Sub

    Private Sub DbcDate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DbcDate.SelectedIndexChanged
        Dim NomeCorrente As String
        Dim CodiceTabella As String
        Dim DataInizioTabella As Date

        If sender.focused = False Then Exit Sub
        ' Text that is not a date, such as an empty box, is ignored instead of converted.
        If IsNothing(DbcDate.Text) Then Exit Sub
        If IsDate(DbcDate.Text) Then
            DataInizioTabella = Convert.ToDateTime(DbcDate.Text)
        Else
            Exit Sub
        End If

        CodiceTabella = DbcTabelle.Text

        NomeCorrente = Nometabella(CodiceTabella)

        Call AggiornaImporti(NomeCorrente, DataInizioTabella)

    End Sub
    Private Sub AggiornaImporti(ByRef NomeCorrente As String, ByVal DataCorrente As Date)
        Dim KTab As Integer
        Dim Necessario As String

        On Error GoTo Errore
        KTab = 0
        Necessario = ""

        ' Dates from 1 January 2002 on are labelled EURO and earlier ones LIRE; 31 December 2001
        ' gives LIRE. The label is set even when the table name is empty.
        If DataCorrente >= #1/1/2002# Then
            EtiTipoImporto.Text = "EURO"
        Else
            EtiTipoImporto.Text = "LIRE"

        End If


        If NomeCorrente = "" Then
            Exit Sub
        End If

        If NomeCorrente = "VacaAumentiInLire" Then
            KTab = 2
        Else
            KTab = 1
        End If
        DvImportiVariaTabelle.RowFilter = Nothing
        ' Dates between # in a DataView filter are read in the invariant culture, so the date is
        ' written month first whatever the system culture: 1 March 2003 becomes DataInizio =
        ' #3/01/2003#.
        DvImportiVariaTabelle.RowFilter = "DataInizio = #" & DataCorrente.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        DvImportiVariaTabelle.Sort = "Livello asc"

        Exit Sub
Errore:
        ' Errors 5, 9, 13 and 91 resume at the statement after the failing one, with 5 and 91
        ' calling ShowError first; every other code only logs or calls ShowError and then leaves
        ' the routine.
        Select Case Err.Number
            Case 5 ' illegal function call
                Call ShowError()
                Resume Next

            Case 9 ' subscript out of range

                Resume Next


            Case 13  ' Data type mismatch.

                Resume Next

            Case 52  'Bad file name or number.
                Console.WriteLine("File Name Exception")

            Case 53 ' File Not Found
                Console.WriteLine("File cannot be found")

            Case 54  'An error occurred trying to read the file.
                Console.WriteLine("File Mode Exception")

            Case 55  'File is already open or opened for another purpose.
                Console.WriteLine("File is aleady open")

            Case 58  ' File already exists.
                Console.WriteLine("File exists")

            Case 68  'Device unavailable.
                Console.WriteLine("Device is not available")

            Case 75  'Path/File access error
                Console.WriteLine("Path Exception")

            Case 76  'An error occurred trying to find the path.
                Console.WriteLine("Path cannot be found")

            Case 91
                Console.WriteLine("Path cannot be found")
                Call ShowError()
                Resume Next

            Case Else  'An unknown error occured
                Call ShowError()
                Console.WriteLine("Other")

        End Select

    End Sub
    Private Function Nometabella(ByVal Dato As String) As String

        ' Maps the three descriptions shown in DbcTabelle to table names; any other text, such as
        ' "VacaAumentiInLire", is returned unchanged.
        If Dato = "Aumenti e Vacanze Contrattuali" Then
            Nometabella = "VacaAumenti"
        ElseIf Dato = "Indennità di funzione" Then
            Nometabella = "Funzione"
        ElseIf Dato = "Compenso Aggiuntivo" Then
            Nometabella = "CompensoAggiuntivo"
        Else

            Nometabella = Dato
        End If

    End Function


    Private Sub CmdElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdElimina.Click
        Dim k As Integer

        ' The grid is bound to the view, so the grid row index is the row's index in the filtered,
        ' sorted view.
        k = GrdVariaImporti.CurrentRow.Index

        ' Only marks the row Deleted in the DsStipendi table; the database row is removed when
        ' CmdSalva runs Update.
        DvImportiVariaTabelle.Delete(k)

    End Sub
End Class
