' Shows, for each birth month from January 1950 to December 1987, the old-age pension date that
' ClsDatePensionamento computes. The result is a table with one row per birth year and one date
' column per month. On Load the DataTable is built first, then grid columns are bound to its
' fields by name, then the rows are filled; the grid and the loader both depend on the table's
' column layout. The sex used in the computation is read from the status bar panel "Sesso", and
' clicking the status bar flips it and refills the same table in place.
Imports System.Data.SqlTypes
Public Class FrmDatePensionamento
    ''' <summary>
    ''' The data table shared by all three Load steps and by the status bar click handler;
    ''' CreaTabellaDatePensionamento replaces it with a new instance on every Load.
    ''' </summary>
    Dim TbTipoDatePensioneVecchiaia As DataTable

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The steps run in this order because each relies on the one before: the grid binds to the
    ''' table's field names, and the loader writes into its columns by position.
    ''' </summary>
    Private Sub FrmDatePensionamento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CreaTabellaDatePensionamento()
        CreaDataGidView()

        CaricadatiInTabella()


    End Sub
    ''' <summary>
    ''' Builds 13 columns: position 0 is Anno and positions 1 to 12 are the months from Gennaio to
    ''' Dicembre, as DateTime. The loader writes row(Mese) by position, so the months must stay in
    ''' calendar order straight after Anno; inserting a column before Dicembre would shift every
    ''' month's date into the wrong column.
    ''' </summary>
    Private Sub CreaTabellaDatePensionamento()

        ' A new table on each call means columns are not added twice when Load runs again; adding
        ' a column name that already exists would throw DuplicateNameException.
        TbTipoDatePensioneVecchiaia = New DataTable("DatePensioneVecchiaia")

        Try


            Dim Campo As New DataColumn("Anno")
            ' Int16 holds every year the loader produces (1950 to 1987); the Integer loop value is
            ' converted when it is assigned to the row.
            Campo.DataType = System.Type.GetType("System.Int16")
            TbTipoDatePensioneVecchiaia.Columns.Add(Campo)

            Dim Campo1 As New DataColumn("Gennaio")
            Campo1.DataType = System.Type.GetType("System.DateTime")
            TbTipoDatePensioneVecchiaia.Columns.Add(Campo1)

            Dim Campo2 As New DataColumn("Febbraio")
            Campo2.DataType = System.Type.GetType("System.DateTime")
            TbTipoDatePensioneVecchiaia.Columns.Add(Campo2)

            Dim Campo3 As New DataColumn("Marzo")
            Campo3.DataType = System.Type.GetType("System.DateTime")
            TbTipoDatePensioneVecchiaia.Columns.Add(Campo3)

            Dim Campo4 As New DataColumn("Aprile")
            Campo4.DataType = System.Type.GetType("System.DateTime")
            TbTipoDatePensioneVecchiaia.Columns.Add(Campo4)

            Dim Campo5 As New DataColumn("Maggio")
            Campo5.DataType = System.Type.GetType("System.DateTime")
            TbTipoDatePensioneVecchiaia.Columns.Add(Campo5)

            Dim Campo6 As New DataColumn("Giugno")
            Campo6.DataType = System.Type.GetType("System.DateTime")
            TbTipoDatePensioneVecchiaia.Columns.Add(Campo6)

            Dim Campo7 As New DataColumn("Luglio")
            Campo7.DataType = System.Type.GetType("System.DateTime")
            TbTipoDatePensioneVecchiaia.Columns.Add(Campo7)


            Dim Campo8 As New DataColumn("Agosto")
            Campo8.DataType = System.Type.GetType("System.DateTime")
            TbTipoDatePensioneVecchiaia.Columns.Add(Campo8)
            ' Same effect as the four-line blocks above, using the Columns.Add(name, type)
            ' overload.
            TbTipoDatePensioneVecchiaia.Columns.Add("Settembre", System.Type.GetType("System.DateTime"))
            TbTipoDatePensioneVecchiaia.Columns.Add("Ottobre", System.Type.GetType("System.DateTime"))
            TbTipoDatePensioneVecchiaia.Columns.Add("Novembre", System.Type.GetType("System.DateTime"))
            TbTipoDatePensioneVecchiaia.Columns.Add("Dicembre", System.Type.GetType("System.DateTime"))

        Catch EX As Exception
            ' Any failure is shown and swallowed, so Load goes on with a table that may lack the
            ' later columns.
            MostraErrore(EX, "CreaTabella DateNascita", "")
        End Try


    End Sub
    ''' <summary>
    ''' Builds the 13 grid columns by hand so that widths, centring and date formatting can be set
    ''' for each one.
    ''' </summary>
    Private Sub CreaDataGidView()

        Try

            Try

                Dim NomeFont As New Drawing.Font("Arial", 9, FontStyle.Regular)
                ' With automatic generation off, only the columns added below appear; otherwise
                ' the grid would also create its own column for each table field.
                GrdDateNascita.AutoGenerateColumns = False
                ' Load runs again each time the dialog is shown: the columns of the last time go.
                GrdDateNascita.Columns.Clear()
                ' Binding before the columns exist works, because each column finds its field
                ' through DataPropertyName when it is added.
                GrdDateNascita.DataSource = TbTipoDatePensioneVecchiaia
                GrdDateNascita.DefaultCellStyle.Font = NomeFont

                Dim ColonnaTesto As New DataGridViewTextBoxColumn
                ' Set the column's data field and column header.
                ColonnaTesto.DataPropertyName = "Anno"
                ColonnaTesto.HeaderText = "Anno"
                ColonnaTesto.Name = "Anno"
                ColonnaTesto.Width = 50
                ColonnaTesto.Visible = True
                ColonnaTesto.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                GrdDateNascita.Columns.Add(ColonnaTesto)

                Dim ColonnaTesto1 As New DataGridViewTextBoxColumn
                ' Set the column's data field and column header.
                ColonnaTesto1.DataPropertyName = "Gennaio"
                ColonnaTesto1.HeaderText = "Gennaio"
                ColonnaTesto1.Name = "Gennaio"
                ColonnaTesto1.Width = 90
                ColonnaTesto1.Visible = True
                ' "d" is the current culture's short date pattern, so only the date part of the
                ' stored DateTime is displayed.
                ColonnaTesto1.DefaultCellStyle.Format = "d"
                ColonnaTesto1.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                GrdDateNascita.Columns.Add(ColonnaTesto1)

                Dim ColonnaTesto2 As New DataGridViewTextBoxColumn
                ' Set the column's data field and column header.
                ColonnaTesto2.DataPropertyName = "Febbraio"
                ColonnaTesto2.HeaderText = "Febbraio"
                ColonnaTesto2.Name = "Febbraio"
                ColonnaTesto2.Width = 90
                ColonnaTesto2.Visible = True
                ColonnaTesto2.DefaultCellStyle.Format = "d"
                ColonnaTesto2.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                GrdDateNascita.Columns.Add(ColonnaTesto2)

                ' From here on one variable holds the month name, so that the data field, header
                ' and Name of each column stay identical.
                Dim CampoColonna As String
                CampoColonna = "Marzo"
                Dim ColonnaTesto3 As New DataGridViewTextBoxColumn
                ' Set the column's data field and column header.
                ColonnaTesto3.DataPropertyName = CampoColonna
                ColonnaTesto3.HeaderText = CampoColonna
                ColonnaTesto3.Name = CampoColonna
                ColonnaTesto3.Width = 90
                ColonnaTesto3.Visible = True
                ColonnaTesto3.DefaultCellStyle.Format = "d"
                ColonnaTesto3.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                GrdDateNascita.Columns.Add(ColonnaTesto3)

                CampoColonna = "Aprile"
                Dim ColonnaTesto4 As New DataGridViewTextBoxColumn
                ' Set the column's data field and column header.
                ColonnaTesto4.DataPropertyName = CampoColonna
                ColonnaTesto4.HeaderText = CampoColonna
                ColonnaTesto4.Name = CampoColonna
                ColonnaTesto4.Width = 90
                ColonnaTesto4.Visible = True
                ColonnaTesto4.DefaultCellStyle.Format = "d"
                ColonnaTesto4.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                GrdDateNascita.Columns.Add(ColonnaTesto4)

                CampoColonna = "Maggio"
                Dim ColonnaTesto5 As New DataGridViewTextBoxColumn
                ' Set the column's data field and column header.
                ColonnaTesto5.DataPropertyName = CampoColonna
                ColonnaTesto5.HeaderText = CampoColonna
                ColonnaTesto5.Name = CampoColonna
                ColonnaTesto5.Width = 90
                ColonnaTesto5.Visible = True
                ColonnaTesto5.DefaultCellStyle.Format = "d"
                ColonnaTesto5.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                GrdDateNascita.Columns.Add(ColonnaTesto5)

                CampoColonna = "Giugno"
                Dim ColonnaTesto6 As New DataGridViewTextBoxColumn
                ' Set the column's data field and column header.
                ColonnaTesto6.DataPropertyName = CampoColonna
                ColonnaTesto6.HeaderText = CampoColonna
                ColonnaTesto6.Name = CampoColonna
                ColonnaTesto6.Width = 90
                ColonnaTesto6.Visible = True
                ColonnaTesto6.DefaultCellStyle.Format = "d"
                ColonnaTesto6.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                GrdDateNascita.Columns.Add(ColonnaTesto6)

                CampoColonna = "Luglio"
                Dim ColonnaTesto7 As New DataGridViewTextBoxColumn
                ' Set the column's data field and column header.
                ColonnaTesto7.DataPropertyName = CampoColonna
                ColonnaTesto7.HeaderText = CampoColonna
                ColonnaTesto7.Name = CampoColonna
                ColonnaTesto7.Width = 90
                ColonnaTesto7.Visible = True
                ColonnaTesto7.DefaultCellStyle.Format = "d"
                ColonnaTesto7.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                GrdDateNascita.Columns.Add(ColonnaTesto7)

                CampoColonna = "Agosto"
                Dim ColonnaTesto8 As New DataGridViewTextBoxColumn
                ' Set the column's data field and column header.
                ColonnaTesto8.DataPropertyName = CampoColonna
                ColonnaTesto8.HeaderText = CampoColonna
                ColonnaTesto8.Name = CampoColonna
                ColonnaTesto8.Width = 90
                ColonnaTesto8.Visible = True
                ColonnaTesto8.DefaultCellStyle.Format = "d"
                ColonnaTesto8.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                GrdDateNascita.Columns.Add(ColonnaTesto8)

                CampoColonna = "Settembre"
                Dim ColonnaTesto9 As New DataGridViewTextBoxColumn
                ' Set the column's data field and column header.
                ColonnaTesto9.DataPropertyName = CampoColonna
                ColonnaTesto9.HeaderText = CampoColonna
                ColonnaTesto9.Name = CampoColonna
                ColonnaTesto9.Width = 90
                ColonnaTesto9.Visible = True
                ColonnaTesto9.DefaultCellStyle.Format = "d"
                ColonnaTesto9.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                GrdDateNascita.Columns.Add(ColonnaTesto9)

                CampoColonna = "Ottobre"
                Dim ColonnaTesto10 As New DataGridViewTextBoxColumn
                ' Set the column's data field and column header.
                ColonnaTesto10.DataPropertyName = CampoColonna
                ColonnaTesto10.HeaderText = CampoColonna
                ColonnaTesto10.Name = CampoColonna
                ColonnaTesto10.Width = 90
                ColonnaTesto10.Visible = True
                ColonnaTesto10.DefaultCellStyle.Format = "d"
                ColonnaTesto10.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                GrdDateNascita.Columns.Add(ColonnaTesto10)

                CampoColonna = "Novembre"
                Dim ColonnaTesto11 As New DataGridViewTextBoxColumn
                ' Set the column's data field and column header.
                ColonnaTesto11.DataPropertyName = CampoColonna
                ColonnaTesto11.HeaderText = CampoColonna
                ColonnaTesto11.Name = CampoColonna
                ColonnaTesto11.Width = 90
                ColonnaTesto11.Visible = True
                ColonnaTesto11.DefaultCellStyle.Format = "d"
                ColonnaTesto11.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                GrdDateNascita.Columns.Add(ColonnaTesto11)

                CampoColonna = "Dicembre"
                Dim ColonnaTesto12 As New DataGridViewTextBoxColumn
                ' Set the column's data field and column header.
                ColonnaTesto12.DataPropertyName = CampoColonna
                ColonnaTesto12.HeaderText = CampoColonna
                ColonnaTesto12.Name = CampoColonna
                ColonnaTesto12.Width = 90
                ColonnaTesto12.Visible = True
                ColonnaTesto12.DefaultCellStyle.Format = "d"
                ColonnaTesto12.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                GrdDateNascita.Columns.Add(ColonnaTesto12)
            Catch ex As Exception
                ' Errors are shown and the rest of the column setup is skipped, but Load still
                ' goes on to fill the table.
                MostraErrore(ex, "CreaDataGridView DateNascita", "")
            End Try

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Fills one row per birth year. Worked example: Anno = 1960 and Mese = 3 give DataNascita =
    ''' DateSerial(1960, 3, 1), and the computed date is written to row(3), which is the Marzo
    ''' column of the 1960 row.
    ''' </summary>
    Private Sub CaricadatiInTabella()
        ' One instance serves all 38 × 12 = 456 computations. Only DataNascita changes between
        ' them, so RicalcolaDatePensione must run after each change and before
        ' DataPensioneVecchiaia is read.
        Dim Pensionamento As New ClsDatePensionamento
        ' The requirement table and the entry date, as ClsAnagrafe and AggiornaCarriera give them
        ' to CAV_DatePensionamento: without them no date is computed.
        Pensionamento.C_RequisitiPensioneVecchiaia = DsArchivi.RequisitiPensioneVecchiaia
        Pensionamento.DataImmissioneEconomica(False) = DatiAnagrafe.DataImmissioneEconomica
        Dim AnnoInizio As Integer
        Dim AnnoFine As Integer

        AnnoInizio = 1950
        ' 1950 + 37 = 1987, and For … To includes the end value, so the table gets 38 rows, from
        ' 1950 through 1987.
        AnnoFine = AnnoInizio + 37

        ' The sex is read once for the whole fill. It comes from the panel text, which the click
        ' handler sets to "M" or "F".
        Pensionamento.SESSO = BarraStato.Panels("Sesso").Text
        ' Clear removes the rows but keeps the columns and the grid binding, so a refill after a
        ' sex change replaces the rows instead of appending to them.
        Me.TbTipoDatePensioneVecchiaia.Clear()
        For Anno As Integer = AnnoInizio To AnnoFine
            ' The Try covers one year at a time. If any month throws, Rows.Add at the end of the
            ' block is never reached, so that year's row is missing, and the loop continues with
            ' the next year; each failing year shows its own message.
            Try
                Dim row As DataRow = TbTipoDatePensioneVecchiaia.NewRow
                '- se la clas è pronta ...
                row("Anno") = Anno
                For Mese As Integer = 1 To 12
                    Pensionamento.C_Eta.DataNascita = DateSerial(Anno, Mese, 1)
                    Pensionamento.RicalcolaDatePensione()
                    'se le infromazioni sono corrette
                    If Pensionamento.DataPensioneVecchiaia > Pensionamento.DataErrata Then
                        Dim CampoData As Date = Pensionamento.DataPensioneVecchiaia
                        ' The index is the column position, not a name: Mese 1 lands in Gennaio
                        ' and Mese 12 in Dicembre, because Anno occupies position 0.
                        row(Mese) = CampoData

                    End If
                Next
                TbTipoDatePensioneVecchiaia.Rows.Add(row)

            Catch ex As Exception
                MostraErrore(ex, "Attenzione", "")
            End Try

        Next Anno

    End Sub

    ''' <summary>
    ''' A click on any panel, not only "Sesso", toggles the sex. Any text other than "M", including
    ''' empty text, becomes "M". The whole table is then recomputed with the new value.
    ''' </summary>
    Private Sub BarraStato_PanelClick(sender As Object, e As StatusBarPanelClickEventArgs) Handles BarraStato.PanelClick
        'cambiamo il sesso
        If BarraStato.Panels("Sesso").Text = "M" Then
            BarraStato.Panels("Sesso").Text = "F"
        Else

            BarraStato.Panels("Sesso").Text = "M"
        End If
        Me.CaricadatiInTabella()
    End Sub
End Class
