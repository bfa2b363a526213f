' Two printing routines for a salary report. The partial-class method fills the two-dimensional
' DatiStampa matrix with a 12-column salary-summary table and draws nothing itself: first a
' double-height header row, then one row for each DataRow of DatiPreRuolo, with amounts shown to
' two decimals. It stops once the vertical position passes YFIN and reports through IndiceCor how
' many rows it used. StampaDataGridView draws a DataGridView straight onto a PrintPageEventArgs
' page. Draw reads the margins into Origin, measures how many rows fit from RigaIniziale, draws
' the column headers and then the rows, and stores the end of the printed range in RigaFinale.
' CurrentOrigin is the shared drawing cursor: drawing the header leaves it below the header line,
' and the row methods move it cell by cell and reset it to Origin when they finish.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Drawing.Printing
Imports CNPensST.VBStampaFunzioni

Partial Public Class ClsStampaCorpoReporter


    ''' <summary>
    ''' Lays out one page of the salary summary into DatiStampa, indexed (column, row). It returns
    ''' False only when an error gets past the per-cell handling. IndiceCor comes back as the number
    ''' of DataRows used, including the one after which the page filled. YIN and e are only read
    ''' here.
    ''' </summary>
    Friend Function BakStampaCorpoRiepilogoImportiStipendi_StampaPagina( _
            ByRef DatiStampa(,) As TipoDatiStampa, ByVal DatiPreRuolo As DataTable, _
            ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer, _
            ByVal e As PrintPageEventArgs) As Boolean
        Dim Altezza As Integer = Altezza8
        Dim larghezza As Integer = FoglioStampa.BaseAreaStampa
        Dim pos As New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim PosXFin As Integer = FoglioStampa.PosiXFIn
        Dim PosYFin As Integer = FoglioStampa.PosiYFin


        '-----------------------------------------------------
        ' Codice della sezione
        '-----------------------------------------------------
        Dim inizio As Integer = pos.X
        ' Only twelve columns are filled. Index 13 has no title, field name or width, so it adds
        ' zero to LargCol. Its data cells get only layout properties, because no Case below
        ' matches 13. Index 0 of each array is never used.
        Dim NumeroColonne As Integer = 12 + 1
        Dim TestoColonna(NumeroColonne) As String
        Dim NomeCampoColonna(NumeroColonne) As String
        Dim CampoColonna(NumeroColonne) As TipoDatiStampa
        Dim CoordinateColonna(NumeroColonne) As Integer
        Dim LargheColonna(NumeroColonne) As Integer

        'Dati
        'Testo Colonna
        TestoColonna(1) = "Data Corrente"
        TestoColonna(2) = "Motivazione"
        TestoColonna(3) = "Classe Stip"
        TestoColonna(4) = "Scatti Stip"
        TestoColonna(5) = "Stipendio"
        TestoColonna(6) = "Contingenza"
        TestoColonna(7) = "Retribuz Profess."
        TestoColonna(8) = "Vacanza"
        TestoColonna(9) = "AdPersonam"
        TestoColonna(10) = "Importo Scatti Stip"
        TestoColonna(11) = "Aumento"
        TestoColonna(12) = "Totale"

        'Nome generico della colonna
        'Dati
        NomeCampoColonna(1) = "DataCorrente"
        NomeCampoColonna(2) = "C_Motivazione"
        NomeCampoColonna(3) = "NomeClasseStip"
        NomeCampoColonna(4) = "PosizioneStipendio"
        NomeCampoColonna(5) = "Stipendio"
        NomeCampoColonna(6) = "Contingenza"
        NomeCampoColonna(7) = "Funzione"
        NomeCampoColonna(8) = "Vacanza"
        NomeCampoColonna(9) = "AdPersonam"
        NomeCampoColonna(10) = "ImportoScattostip"
        NomeCampoColonna(11) = "Aumento"
        NomeCampoColonna(12) = "Totale"

        'Larghezza delle colonne del corpo
        LargheColonna(1) = TrasformainCentPollici(25)
        LargheColonna(2) = TrasformainCentPollici(45)
        LargheColonna(3) = TrasformainCentPollici(15)
        LargheColonna(4) = TrasformainCentPollici(15)
        LargheColonna(5) = TrasformainCentPollici(20)
        LargheColonna(6) = TrasformainCentPollici(20)
        LargheColonna(7) = TrasformainCentPollici(20)
        LargheColonna(8) = TrasformainCentPollici(20)
        LargheColonna(9) = TrasformainCentPollici(20)
        LargheColonna(10) = TrasformainCentPollici(20)
        LargheColonna(11) = TrasformainCentPollici(20)
        LargheColonna(12) = TrasformainCentPollici(25)

        Dim LargCol As Integer = 0
        For J As Integer = 1 To NumeroColonne
            LargCol += LargheColonna(J)
        Next

        ' Centres the table in the printable width. With inizio 20, larghezza 801 and LargCol 700,
        ' the offset is 50.5 and the sum is 70.5; CInt rounds half to even, so the result is 70. A
        ' table wider than the area gives a smaller start, and only a negative result is replaced
        ' by 10.
        CoordinateColonna(1) = CInt(inizio + (larghezza - LargCol) / 2)
        If CoordinateColonna(1) < 0 Then CoordinateColonna(1) = 10
        ' Each column starts where the previous one ends, so columns touch with no gap and the
        ' right edge is CoordinateColonna(1) + LargCol.
        For J As Integer = 2 To NumeroColonne
            CoordinateColonna(J) = CoordinateColonna(J - 1) + LargheColonna(J - 1)
        Next


        ' X is the row index into DatiStampa. y is the top of the next line and starts one line
        ' below YIN.
        Dim X As Integer = 1
        Dim y As Integer = YIN + Altezza
        Dim RapportoRighe As Integer = 2

        ' X moves forward with every column here, so header cells are stored at (1,1), (2,2) up to
        ' (13,13). X leaves the loop at 14, and the increment after it makes 15 the first data
        ' row.
        For J As Integer = 1 To NumeroColonne
            With DatiStampa(J, X)
                .Nome = "Nome"
                .Testo = TestoColonna(J)
                .Font = Font8
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                ' A ratio of 2 marks header cells as double height, which matches the Altezza *
                ' RapportoRighe advance after the loop.
                .RapportoAltezzaRiga = RapportoRighe
                .Larghezza = LargheColonna(J)
                .LarghezzaF = LargheColonna(J)
                .AllineamentoF = StringAlignment.Center
                .PosiX = CoordinateColonna(J)
                .PosiY = y

            End With
            X = X + 1
        Next

        ' Data starts below the double-height header. For example, with YIN 100 and Altezza 15,
        ' the header sits at 115 and the first data row at 145.
        y = y + (Altezza * RapportoRighe)
        X = X + 1


        ' Reset here so the ByRef count covers only the rows used for this page.
        IndiceCor = 0

        Try
            ' A carries over between columns and rows. It is Far at the start and after every
            ' column from 5 to 12, so column 1, which never sets it, is always right-aligned, and
            ' column 13 also inherits Far.
            Dim A As StringAlignment = Drawing.StringAlignment.Far
            For Each RigaPrel As DataRow In DatiPreRuolo.Rows
                IndiceCor = IndiceCor + 1
                For J As Integer = 1 To NumeroColonne
                    Try
                        Select Case J
                            Case 1
                                ' The DataRow value is assigned through implicit conversion. A
                                ' DBNull here fails, and the inner Catch skips the cell.
                                DatiStampa(J, X).Testo = RigaPrel(NomeCampoColonna(J))
                            Case 2
                                DatiStampa(J, X).Testo = RigaPrel(NomeCampoColonna(J))
                                A = StringAlignment.Near
                            Case 3
                                DatiStampa(J, X).Testo = RigaPrel(NomeCampoColonna(J))
                                A = StringAlignment.Center
                            Case 4
                                DatiStampa(J, X).Testo = RigaPrel(NomeCampoColonna(J))
                                A = StringAlignment.Center
                            Case 5 To 12
                                ' This is an implicit conversion to Decimal. A null or non-numeric
                                ' value throws, and the whole cell is left as it was, layout
                                ' properties included.
                                Dim Valore As Decimal = RigaPrel(NomeCampoColonna(J))
                                ' N2 follows the current culture: 1234.5 prints as 1,234.50 under
                                ' en-US and as 1.234,50 under it-IT.
                                DatiStampa(J, X).Testo = Valore.ToString("N2")
                                A = StringAlignment.Far

                        End Select

                        ' This block follows the Select inside the same Try, so a failed read
                        ' skips both. Nome holds the column title here, while header cells get the
                        ' literal "Nome".
                        With DatiStampa(J, X)
                            .Nome = TestoColonna(J)
                            .Font = Font8
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = PennaCor
                            .PennaTesto = PennaCor
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1
                            .Larghezza = LargheColonna(J)
                            .LarghezzaF = LargheColonna(J)
                            .AllineamentoF = A
                            .PosiX = CoordinateColonna(J)
                            .PosiY = y
                        End With

                    Catch ex As Exception
                    End Try

                Next
                ' The page check runs after a row is placed, and the first data row is placed
                ' without any check. A row is placed while its top is within YFIN, so its bottom
                ' may pass YFIN. For example, with YFIN 1000 and Altezza 15, a row at 990 is
                ' placed, y becomes 1005, and the loop ends with IndiceCor counting that row.
                X = X + 1
                y = y + Altezza
                If y > YFIN Then Exit For
            Next

        Catch ex As Exception
            ' Reached for errors outside single-cell handling, such as DatiPreRuolo being Nothing.
            ' The error is shown, False is returned, and IndiceCor holds the rows counted so far.
            MostraErrore(ex, "", "")
            Return False
        End Try


        Return True

    End Function

End Class

'Classe Per la stampa dei data grid view
Public Class StampaDataGridView
    ''' <summary>
    ''' Top-left corner inside the page margins, set by Draw. The field is also Public, so it can be
    ''' changed without going through the Origin property.
    ''' </summary>
    Public _Origin As Point

    ''' <summary>
    ''' Drawing cursor shared by the header and row methods. Each cell is drawn at it, then it moves
    ''' right by the cell's width, and at the end of a line it returns to Origin.X one row lower.
    ''' </summary>
    Private _CurrentOrigin As Point
    Private _DataGridView As DataGridView
    Private _FormatoFoglio As Printing.PaperSize
    Private _MarginiStampa As Printing.Margins
    Private _DocumentoStampa As Printing.PrintDocument
    Private _RigaFinale As Integer
    Private _RigaIniziale As Integer
    ''' <summary>
    ''' Page bounds taken from the PageSettings of the last Draw call.
    ''' </summary>
    Private AltezzaPagina As Integer
    Private LarghezzaPagina As Integer
    ''' <summary>
    ''' The default of 10 is replaced by the margins in Draw. CalcolaRigheperPagina reads OrigineY,
    ''' so Draw must set it first.
    ''' </summary>
    Private OrigineX As Integer = 10
    Private OrigineY As Integer = 10

    ''' <summary>
    ''' Draw starts from this grid row index but never changes it.
    ''' </summary>
    Friend Property RigaIniziale() As Integer
        Get
            Return _RigaIniziale
        End Get
        Set(ByVal value As Integer)
            _RigaIniziale = value
        End Set
    End Property

    ''' <summary>
    ''' After Draw, holds RigaIniziale plus the count from CalcolaRigheperPagina. That is the last
    ''' printed row index, or RigaIniziale - 1 when not even one row fits.
    ''' </summary>
    Friend Property RigaFinale() As Integer
        Get
            Return _RigaFinale
        End Get
        Set(ByVal value As Integer)
            _RigaFinale = value
        End Set
    End Property

    ''' <summary>
    ''' MarginiStampa and FormatoFoglio are only stored. Draw takes the margins and page size from
    ''' the event's PageSettings.
    ''' </summary>
    Friend Property MarginiStampa() As Printing.Margins
        Get
            Return _MarginiStampa
        End Get
        Set(ByVal value As Printing.Margins)
            _MarginiStampa = value
        End Set
    End Property

    Friend Property FormatoFoglio() As Printing.PaperSize
        Get
            Return _FormatoFoglio
        End Get
        Set(ByVal value As Printing.PaperSize)
            _FormatoFoglio = value
        End Set
    End Property


    Friend Property DataGridView() As DataGridView
        Get
            Return _DataGridView
        End Get
        Set(ByVal value As DataGridView)
            _DataGridView = value
        End Set
    End Property


    Public Property CurrentOrigin() As Point
        Get
            Return _CurrentOrigin
        End Get
        Set(ByVal value As Point)
            _CurrentOrigin = value
        End Set
    End Property


    Public Property Origin() As Point
        Get
            Return _Origin
        End Get
        Set(ByVal value As Point)
            _Origin = value
        End Set
    End Property

    ''' <summary>
    ''' Keeps the grid by reference, so its rows, columns and styles are read only at print time.
    ''' </summary>
    Public Sub New(ByVal dgv As DataGridView)
        DataGridView = dgv
    End Sub

    ''' <summary>
    ''' The order matters. The margins set OrigineY before CalcolaRigheperPagina uses it, and the
    ''' header is drawn first because it leaves CurrentOrigin below the header line, where
    ''' StampaPagina starts.
    ''' </summary>
    Public Sub Draw(ByVal gr As System.Drawing.Printing.PrintPageEventArgs)
        Dim RigaIniziale As Integer = Me.RigaIniziale
        Dim ImpagineInIntestazione As Integer = 0
        Dim RigheDaStampare As Integer
        Dim NumeroRighe As Integer = DataGridView.Rows.Count
        Dim RigaFinale As Integer = RigaIniziale
        Dim Formato As PageSettings = gr.PageSettings
        ' Bounds cover the whole page including margins, in hundredths of an inch.
        AltezzaPagina = gr.PageSettings.Bounds.Height
        LarghezzaPagina = gr.PageSettings.Bounds.Width
        OrigineX = gr.PageSettings.Margins.Left
        OrigineY = gr.PageSettings.Margins.Top

        Origin = New Point(OrigineX, OrigineY)
        CurrentOrigin = Origin
        Dim Contatore As Integer = 0
        Dim Pagina As Integer = AltezzaPagina + OrigineY

        ' RigheDaStampare is an offset, the last row index minus RigaIniziale, so 0 means one row.
        CalcolaRigheperPagina(RigaIniziale, Formato, RigheDaStampare)

        StampaIntestazioneColonne(gr)
        StampaPagina(gr, RigaIniziale, RigheDaStampare, RigaFinale)
        Me.RigaFinale = RigaFinale
    End Sub

    ''' <summary>
    ''' Draws each column's header box from left to right using the grid's header style colours. No
    ''' column is skipped.
    ''' </summary>
    Public Sub StampaIntestazioneColonne(ByVal gr As System.Drawing.Printing.PrintPageEventArgs)
        Dim SF As StringFormat = CreateStringFormat(DataGridView.ColumnHeadersDefaultCellStyle.Alignment)
        Dim FontIntestazione As Font = DataGridView.ColumnHeadersDefaultCellStyle.Font
        ' Ellipsis trimming and NoWrap keep each caption on one line inside its box and cut long
        ' text with an ellipsis.
        SF.Trimming = StringTrimming.EllipsisCharacter
        SF.FormatFlags = StringFormatFlags.NoWrap Or FormatoTestoStampa
        For Each col As DataGridViewColumn In DataGridView.Columns
            Dim HeaderCell As New Rectangle(CurrentOrigin.X, CurrentOrigin.Y, col.HeaderCell.Size.Width, col.HeaderCell.Size.Height)
            ' The brushes and pen are created for each column and disposed when that iteration
            ' ends.
            Using PennelloSfondo As New SolidBrush(DataGridView.ColumnHeadersDefaultCellStyle.BackColor), PennaGriglia As New Pen(DataGridView.GridColor), PennelloTesto As New SolidBrush(DataGridView.ColumnHeadersDefaultCellStyle.ForeColor)
                gr.Graphics.FillRectangle(PennelloSfondo, HeaderCell)
                gr.Graphics.DrawRectangle(PennaGriglia, HeaderCell)
                Dim str As String = col.HeaderText
                gr.Graphics.DrawString(str, FontIntestazione, PennelloTesto, HeaderCell, SF)
            End Using
            CurrentOrigin = New Point(CurrentOrigin.X + col.HeaderCell.Size.Width, CurrentOrigin.Y)
        Next
        ' The next line starts ColumnHeadersHeight lower, the same header height that
        ' CalcolaRigheperPagina adds before measuring rows.
        CurrentOrigin = New Point(Origin.X, CurrentOrigin.Y + DataGridView.ColumnHeadersHeight)
    End Sub

    ''' <summary>
    ''' Top, Middle and Bottom map to LineAlignment Near, Center and Far; Left, Center and Right map
    ''' to Alignment Near, Center and Far; NotSet gives top-left. Any other value returns the
    ''' StringFormat with its defaults, and each call makes a new one.
    ''' </summary>
    Private Function CreateStringFormat(ByVal alignment As DataGridViewContentAlignment) As StringFormat
        Dim SF As New StringFormat()
        Select Case alignment
            Case DataGridViewContentAlignment.BottomCenter
                SF.LineAlignment = StringAlignment.Far
                SF.Alignment = StringAlignment.Center

                Exit Select
            Case DataGridViewContentAlignment.BottomLeft
                SF.LineAlignment = StringAlignment.Far
                SF.Alignment = StringAlignment.Near
                Exit Select
            Case DataGridViewContentAlignment.BottomRight
                SF.LineAlignment = StringAlignment.Far
                SF.Alignment = StringAlignment.Far
                Exit Select
            Case DataGridViewContentAlignment.MiddleCenter
                SF.LineAlignment = StringAlignment.Center
                SF.Alignment = StringAlignment.Center
                Exit Select
            Case DataGridViewContentAlignment.MiddleLeft
                SF.LineAlignment = StringAlignment.Center
                SF.Alignment = StringAlignment.Near
                Exit Select
            Case DataGridViewContentAlignment.MiddleRight
                SF.LineAlignment = StringAlignment.Center
                SF.Alignment = StringAlignment.Far
                Exit Select
            Case DataGridViewContentAlignment.NotSet
                SF.LineAlignment = StringAlignment.Near
                SF.Alignment = StringAlignment.Near
                Exit Select
            Case DataGridViewContentAlignment.TopCenter
                SF.LineAlignment = StringAlignment.Near
                SF.Alignment = StringAlignment.Center
                Exit Select
            Case DataGridViewContentAlignment.TopLeft
                SF.LineAlignment = StringAlignment.Near
                SF.Alignment = StringAlignment.Near
                Exit Select
            Case DataGridViewContentAlignment.TopRight
                SF.LineAlignment = StringAlignment.Near
                SF.Alignment = StringAlignment.Far
                Exit Select
        End Select
        Return SF
    End Function


    ''' <summary>
    ''' Draws every grid row from CurrentOrigin with no page limit, straight onto a Graphics. It
    ''' ends with CurrentOrigin back at Origin.
    ''' </summary>
    Public Sub StampaCelle(ByVal gr As System.Drawing.Graphics)
        For Each row As DataGridViewRow In DataGridView.Rows
            For Each col As DataGridViewColumn In DataGridView.Columns
                Dim cell As DataGridViewCell = row.Cells(col.Index)
                Dim CellRect As New Rectangle(CurrentOrigin.X, CurrentOrigin.Y, cell.Size.Width, cell.Size.Height)
                ' Background precedence: row parity first (even rows use DefaultCellStyle, odd
                ' rows AlternatingRowsDefaultCellStyle), then the column style, then the cell
                ' style. For example, row 3 with a LightYellow column colour and no cell colour
                ' prints LightYellow.
                Dim CellBackColor As Color = DataGridView.AlternatingRowsDefaultCellStyle.BackColor
                If row.Index Mod 2 = 0 Then
                    CellBackColor = DataGridView.DefaultCellStyle.BackColor
                End If

                ' An ARGB of 0, meaning Color.Empty or transparent black, counts as unset, so that
                ' colour can never be picked on purpose at column or cell level.
                If col.DefaultCellStyle.BackColor.ToArgb <> 0 Then
                    CellBackColor = col.DefaultCellStyle.BackColor
                End If

                If cell.Style.BackColor.ToArgb <> 0 Then
                    CellBackColor = cell.Style.BackColor
                End If

                Using PennelloSfondo As New SolidBrush(CellBackColor), PennaGriglia As New Pen(DataGridView.GridColor)
                    gr.FillRectangle(PennelloSfondo, CellRect)
                    gr.DrawRectangle(PennaGriglia, CellRect)
                End Using

                ' A font of Nothing counts as unset at column and cell level, so the grid default
                ' applies.
                Dim CellFont As Font = DataGridView.DefaultCellStyle.Font
                If col.DefaultCellStyle.Font IsNot Nothing Then
                    CellFont = col.DefaultCellStyle.Font
                End If
                If cell.Style.Font IsNot Nothing Then
                    CellFont = cell.Style.Font
                End If

                Dim CellFore As Color = DataGridView.DefaultCellStyle.ForeColor
                If col.DefaultCellStyle.ForeColor.ToArgb <> 0 Then
                    CellFore = col.DefaultCellStyle.ForeColor
                End If
                If cell.Style.ForeColor.ToArgb <> 0 Then
                    CellFore = cell.Style.ForeColor
                End If


                ' Alignment 0 is NotSet and falls back to the level above.
                Dim SF As StringFormat = CreateStringFormat(DataGridView.DefaultCellStyle.Alignment)
                If col.DefaultCellStyle.Alignment <> 0 Then
                    SF = CreateStringFormat(col.DefaultCellStyle.Alignment)
                End If

                If cell.Style.Alignment <> 0 Then
                    SF = CreateStringFormat(cell.Style.Alignment)
                End If

                SF.Trimming = StringTrimming.EllipsisCharacter
                SF.FormatFlags = StringFormatFlags.NoWrap Or FormatoTestoStampa
                ' FormattedValue is the text after the grid's own formatting, so printed values
                ' match what is shown on screen.
                Dim str As String = cell.FormattedValue.ToString()
                Using PennelloTesto As New SolidBrush(CellFore)
                    gr.DrawString(str, CellFont, PennelloTesto, CellRect, SF)
                End Using
                CurrentOrigin = New Point(CurrentOrigin.X + cell.Size.Width, CurrentOrigin.Y)

            Next
            ' The cursor moves down by the row's height.
            CurrentOrigin = New Point(Origin.X, CurrentOrigin.Y + row.Height)
        Next
        CurrentOrigin = Origin
    End Sub

    ''' <summary>
    ''' Starts below the header at the top margin and adds row heights until a row's bottom reaches
    ''' the limit, which is the page height minus the top margin. Example: with Height 1100, Top
    ''' 100, a header of 25 and rows of 20, the limit is 1000; 43 rows reach 985, the 44th reaches
    ''' 1005, so Numerorighe is 42 and 43 rows print.
    ''' </summary>
    Private Sub CalcolaRigheperPagina(ByVal RigaIniziale As Integer, ByVal Formato As PageSettings, ByRef Numerorighe As Integer)
        Dim P As Integer = 0
        Dim y As Integer = Formato.Margins.Top
        y = OrigineY
        Dim PosYFIn As Integer = Formato.Bounds.Height - OrigineY
        Dim H As Integer = 0
        Dim i = RigaIniziale

        y = y + DataGridView.ColumnHeadersHeight
        ' Every row is measured, the last included. If every row fits, i ends at Rows.Count - 1
        ' and StampaPagina prints up to that last row.
        While i < DataGridView.Rows.Count
            Dim row As DataGridViewRow = DataGridView.Rows(i)
            Dim Altezza As Integer = row.Height
            y = y + Altezza
            ' Because the test is >=, a row ending exactly on the limit is left off.
            If y >= PosYFIn Then

                ' Steps back to the last row that fitted. If the first row already fails, i drops
                ' below RigaIniziale, the result is -1, and StampaPagina prints nothing.
                i = i - 1
                Exit While
            End If

            i = i + 1
        End While
        ' With an empty grid the loop never runs, and this sets i to -1.
        If i >= DataGridView.Rows.Count Then i = DataGridView.Rows.Count - 1
        Numerorighe = i - RigaIniziale
    End Sub

    ''' <summary>
    ''' Draws rows RigaIniziale through RigaIniziale + NumeroRighe inclusive, starting at
    ''' CurrentOrigin, and returns the last index through RigaFinale. The range must stay below
    ''' Rows.Count, since Rows(I) is read for every index.
    ''' </summary>
    Public Sub StampaPagina(ByVal gr As System.Drawing.Printing.PrintPageEventArgs, ByVal RigaIniziale As Integer, ByVal NumeroRighe As Integer, ByRef RigaFinale As Integer)
        Dim Altezza As Integer = gr.PageSettings.Bounds.Height
        Dim P As Integer = CurrentOrigin.Y
        Dim PosY As Integer = Altezza

        RigaFinale = RigaIniziale + NumeroRighe
        ' The bounds are inclusive, so NumeroRighe 0 prints one row and -1 prints none.
        For I As Integer = RigaIniziale To RigaFinale

            Dim row As DataGridViewRow = DataGridView.Rows(I)
            For Each col As DataGridViewColumn In DataGridView.Columns
                Dim cell As DataGridViewCell = row.Cells(col.Index)
                Dim CellRect As New Rectangle(CurrentOrigin.X, CurrentOrigin.Y, cell.Size.Width, cell.Size.Height)
                ' Colour, font and alignment are resolved exactly as in StampaCelle, so a change
                ' to that logic has to be made in both places.
                Dim CellBackColor As Color = DataGridView.AlternatingRowsDefaultCellStyle.BackColor
                If row.Index Mod 2 = 0 Then
                    CellBackColor = DataGridView.DefaultCellStyle.BackColor
                End If

                If col.DefaultCellStyle.BackColor.ToArgb <> 0 Then
                    CellBackColor = col.DefaultCellStyle.BackColor
                End If

                If cell.Style.BackColor.ToArgb <> 0 Then
                    CellBackColor = cell.Style.BackColor
                End If

                Using PennelloSfondo As New SolidBrush(CellBackColor), PennaGriglia As New Pen(DataGridView.GridColor)
                    gr.Graphics.FillRectangle(PennelloSfondo, CellRect)
                    gr.Graphics.DrawRectangle(PennaGriglia, CellRect)
                End Using

                Dim CellFont As Font = DataGridView.DefaultCellStyle.Font
                If col.DefaultCellStyle.Font IsNot Nothing Then
                    CellFont = col.DefaultCellStyle.Font
                End If
                If cell.Style.Font IsNot Nothing Then
                    CellFont = cell.Style.Font
                End If

                Dim CellFore As Color = DataGridView.DefaultCellStyle.ForeColor
                If col.DefaultCellStyle.ForeColor.ToArgb <> 0 Then
                    CellFore = col.DefaultCellStyle.ForeColor
                End If
                If cell.Style.ForeColor.ToArgb <> 0 Then
                    CellFore = cell.Style.ForeColor
                End If


                Dim SF As StringFormat = CreateStringFormat(DataGridView.DefaultCellStyle.Alignment)
                If col.DefaultCellStyle.Alignment <> 0 Then
                    SF = CreateStringFormat(col.DefaultCellStyle.Alignment)
                End If

                If cell.Style.Alignment <> 0 Then
                    SF = CreateStringFormat(cell.Style.Alignment)
                End If

                SF.Trimming = StringTrimming.EllipsisCharacter
                SF.FormatFlags = StringFormatFlags.NoWrap Or FormatoTestoStampa
                Dim str As String = cell.FormattedValue.ToString()
                Using PennelloTesto As New SolidBrush(CellFore)
                    gr.Graphics.DrawString(str, CellFont, PennelloTesto, CellRect, SF)
                End Using
                CurrentOrigin = New Point(CurrentOrigin.X + cell.Size.Width, CurrentOrigin.Y)

            Next
            ' With counts from CalcolaRigheperPagina, RigaFinale stays at or below Rows.Count - 1,
            ' so the loop usually ends at its own bound. Leaving here skips the row advance.
            If RigaFinale >= DataGridView.Rows.Count Then
                Exit For
            End If
            CurrentOrigin = New Point(Origin.X, CurrentOrigin.Y + row.Height)
        Next

        ' Resetting here makes the next page's Draw start again at the margins.
        CurrentOrigin = Origin
    End Sub

End Class
