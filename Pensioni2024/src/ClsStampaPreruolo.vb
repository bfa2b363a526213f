' Prints a person's pre-role service table through a print preview dialog. Setting Nometabella
' starts the job at once: StampaTab copies printer and page settings from DocumentoCampione, hooks
' the page handler for the one recognised table name, shows the preview and stores the outcome in
' StampaEffettuata. Each page event draws fixed rules and a page heading, then calls
' StampaCorpoCarrieraPreruolo to draw a column header and data rows from TabellaDati until the
' page's lower limit is passed. Static page and row counters in the handler carry progress from
' one page to the next and are reset once every row has been printed.
Imports System.Drawing
Imports VB = Microsoft.VisualBasic

Public Class ClsStampaPreruolo : Inherits ClsStampaDatiGenerali
  Private _DatoErrore As String = "Stampa: "
  Private _Nometabella As String
  ''' <summary>
  ''' Write-only. Assigning a value prints immediately, so the data the page handler reads from
  ''' TabellaDati must already be in place.
  ''' </summary>
  Friend WriteOnly Property Nometabella As String
    Set(ByVal value As String)
      _Nometabella = value
      StampaEffettuata = StampaTab()

    End Set
  End Property
  ''' <summary>
  ''' Returns False for an unrecognised table name or any exception, and True once the preview
  ''' dialog has closed.
  ''' </summary>
  Private Function StampaTab() As Boolean
    Try
      With StampaTabella
        .PrinterSettings = DocumentoCampione.PrinterSettings
        .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        ' A generic name that the matching Case below replaces.
        .DocumentName = C_Anagrafe.Cognome & " " & C_Anagrafe.Nome & " Stampa"
        Select Case _Nometabella
          Case "CarrieraPreruolo"
            .DocumentName = DatiAnagrafe.Cognome & " " & DatiAnagrafe.Nome & "   " & vbCrLf & " Servizi Preruolo"
            .DefaultPageSettings.Landscape = False
            AddHandler StampaTabella.PrintPage, AddressOf StampaCarrieraPreruolo_StampaPagina
          Case Else
            ' Returns before the preview is shown, so nothing is printed for an unknown name.
            DatoErrore = "NomeTabella errata"
            Return False
        End Select
      End With
      frmAnteprima.Document = StampaTabella
      frmAnteprima.ShowDialog()

    Catch ex As Exception
      Return False
    End Try
    Return True
  End Function
  Private Sub StampaCarrieraPreruolo_StampaPagina(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
    Try
      ' Static locals keep their values between PrintPage calls: Pag is the page being drawn and i
      ' is the next data row to print.
      Static Pag As Integer = 1
      Static i As Integer = 0
      Dim timb As String = ""
      '-------------------------------------------------------------------------------------------------------------------------------------------------------------------------
      'Stabilisce se deve stampare l'intestazione o meno
      '-------------------------------------------------------------------------------------------------------------------------------------------------------------------------
      '-------------------------------------------------------------------------------------------------------------------------------------------------------------------------
      'imposta il margine stampa
      '-------------------------------------------------------------------------------------------------------------------------------------------------------------------------
      StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
      Dim TDS(2) As TipoDatiStampa
      ' Data rows may use only the band from 180 below the sheet's top limit to 100 above its
      ' bottom limit.
      Dim YIN As Integer = VbStampaFunzioni.FoglioStampa.PosiYIn + 180
      Dim YFIN As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin - 100
      Dim TabDati As Data.DataTable = TabellaDati
      Dim NumRig As Integer = TabellaDati.Rows.Count
      StampaLinea(TDS(0), VbStampaFunzioni.FoglioStampa.PosiYIn + 55)
      StampaLinea(TDS(1), VbStampaFunzioni.FoglioStampa.PosiYIn + 180)
      StampaLinea(TDS(2), VbStampaFunzioni.FoglioStampa.PosiYFin - 10)
      timb = "Servizi Preruolo "
      ' The first page gets the full heading from StampaInizioReportPaginaUNO. Later pages get
      ' StampaInizioReportPaginaSucc and a page number.
      If Pag = 1 Then
        'stampo l'intestazione
        StampaInizioReportPaginaUNO(timb, "", e)
        Dim RigaCor As Integer = CInt((TDS(2).PosiY - TDS(1).PosiY) / Altezza9)
        Dim x1 As Integer = YIN + 5
        Try
          ' Exit Sub skips the bookkeeping below. HasMorePages then keeps its default of False, so
          ' no further page is requested.
          If Not StampaCorpoCarrieraPreruolo(TabDati, i, YIN, YFIN, e) Then Exit Sub
          Stampa_NotaBene(e)
        Catch ex As Exception
          ShowError()
        End Try
      ElseIf Pag > 1 Then
        Try
          StampaInizioReportPaginaSucc(timb, "", e)

          Try
            If Not StampaCorpoCarrieraPreruolo(TabDati, i, YIN, YFIN, e) Then Exit Sub
            Stampa_NotaBene(e)
          Catch ex As Exception
            ShowError()
          End Try
          ' Only pages after the first get a page number, placed at fixed converted offsets from
          ' the sheet's top-left limits.
          Dim py As Single = VbStampaFunzioni.FoglioStampa.PosiYIn + TrasformainCentPollici(278)
          Dim pX As Integer = CInt(VbStampaFunzioni.FoglioStampa.PosiXIn + TrasformainCentPollici(160))
          e.Graphics.DrawString("Pagina n." & Pag, Font9B, Brushes.Black, pX, py)
        Catch ex As Exception
          MostraErrore(ex, "Pagina2", "")
          ShowError()
        End Try
      End If
      ' i was advanced ByRef inside the body call. For example, with 30 rows and room for 12 per
      ' page, i ends at 12, 24 and then 30. The third page stops the job and resets both counters,
      ' so a later print from the preview starts again at page 1.
      If i >= NumRig Then
        e.HasMorePages = False
        Pag = 1
        i = 0
      Else
        Pag += 1
        e.HasMorePages = True
      End If
    Catch ex As Exception
      MostraErrore(ex, "Stampa Tabella", "")
    End Try
  End Sub
  ''' <summary>
  ''' Draws one page of the table and advances IndiceCor past each row it handles. Errors in single
  ''' cells are reported and that cell is skipped. It returns False only when an error escapes the
  ''' row loop.
  ''' </summary>
  Friend Function StampaCorpoCarrieraPreruolo(ByVal DatiPreRuolo As Data.DataTable, ByRef IndiceCor As Integer, ByVal YIN As Integer, ByVal YFIN As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
    Dim TDSIntest As TipoDatiStampa
    Dim TDS As TipoDatiStampa

    Dim distIn As Single = 2
    Dim altIn As Integer = Altezza8
    Dim x0 As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
    Dim x1 As Point = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
    Dim x2 As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
    Dim y2 As Integer = YFIN


    ' Intestaz, Campi, Allineamento, Largh and TipoDato are parallel arrays indexed by column, so
    ' they must keep the same length and order.
    Dim Intestaz() As String = {"Mansione", "Data Inizio", "Data Finale", "Ore Fatte", "Ore Mansione", "Tipo Preruolo", "Anni", "Mesi", "Giorni"}
    Dim Campi() As String = {"NomeMansione", "DataInizio", "DataFine", "OrarioSvolto", "Oremansione", "Tipopreruolo", "Anni", "Mesi", "Giorni"}
    'Stringa contenente l'allineamento delle colonne
    Dim Allineamento() As String = {"N", "C", "C", "C", "C", "N", "F", "F", "F"}
    'ATTENZIONE le dimensioni sono espresse in cent di pollice 
    Dim Largh() As Integer = {50, 20, 20, 15, 15, 45, 9, 9, 9}
    ' Widths are converted in place before any position is derived from them.
    For IndCor As Integer = 0 To Largh.Count - 1
      Largh(IndCor) = TrasformainCentPollici(Largh(IndCor))
    Next
    Dim TipoDato() As String = {"S", "D", "D", "I", "I", "S", "N", "N", "N"}
    Dim PosiX(Largh.Count - 1) As Integer
    Dim IndCol As Integer
    ' Each column starts where the previous one ends. If the conversion left values unchanged, the
    ' starts would be 7, 57, 77, 97, 112, 127, 172, 181 and 190.
    PosiX(0) = TrasformainCentPollici(7)
    For IndCol = 1 To Largh.Count - 1
      PosiX(IndCol) = PosiX(IndCol - 1) + Largh(IndCol - 1)
    Next
    Dim IndiR As Integer = 1
    Dim PosiY As Integer = YIN + altIn

    ' Header cells are bordered and centred, and all sit on the same row at YIN plus one line
    ' height.
    For i As Integer = 0 To Intestaz.Count - 1
      With TDSIntest
        .Nome = "Nome"
        .Testo = Intestaz(i)
        .Font = Font8
        .Coloretesto = Brushes.Black
        .PennaRettangolo = PennaCor
        .PennaTesto = PennaCor
        .ColoreRettangolo = Brushes.Black
        .ColoraRettangolo = False
        .DisegnaRettangolo = True
        .RapportoAltezzaRiga = 2.5
        .Larghezza = Largh(i)
        .LarghezzaF = Largh(i)
        .Altezza = TrasformainCentPollici(10)
        .AllineamentoF = StringAlignment.Center
        .PosiX = PosiX(i)
        .PosiY = PosiY
      End With
      StampaTestoCor(TDSIntest, e)
      IndiR += 1
    Next
    'Con la linea viene aggiunta un'ulteriore spazio 
    PosiY = PosiY + altIn * distIn * 1.5


    IndiR += 1

    ' By now PosiY has moved past the header by altIn times 3. With an altIn of 10, that is 30.
    Try
      ' Style fields shared by every data cell are set once. Inside the loop only the text, width,
      ' alignment, format and position change.
      With TDS
        .Font = Font8
        .Coloretesto = Brushes.Black
        .PennaRettangolo = PennaCor
        .PennaTesto = PennaCor
        .ColoreRettangolo = Brushes.Black
        .ColoraRettangolo = False
        .DisegnaRettangolo = True
        .RapportoAltezzaRiga = distIn
      End With



      ' Printing resumes from the caller's row index and stops at the end of the table or when the
      ' next row would start below YFIN.
      While IndiceCor < DatiPreRuolo.Rows.Count

        Dim riga As DataRow
        riga = DatiPreRuolo.Rows(IndiceCor)
        For I = 0 To Intestaz.Count - 1
          ' Controllo il Formato del Campo
          Dim Tip As System.Type = riga(Campi(I)).GetType
          Try
            Select Case TipoDato(I)
              Case "S"
                TDS.Testo = riga.Item(Campi(I)).ToString

              Case "D"
                ' A value that cannot convert to Date, such as DBNull, throws. The catch below
                ' reports it and the cell is left undrawn.
                Dim dat As Date = riga.Item(Campi(I))
                TDS.Testo = dat.ToShortDateString

              Case "I"
                ' Hour values pass through Single and the "N0" format, so 37.6 prints as 38 with
                ' the culture's thousands separator.
                Dim Inte As Single = riga.Item(Campi(I))
                TDS.Testo = Inte.ToString("N0")

              ' Boolean fields print as SI or NO.
              Case "B"
                Dim fl As Boolean = riga.Item(Campi(I))
                Select Case fl
                  Case True
                    TDS.Testo = "SI"
                  Case False
                    TDS.Testo = "NO"
                End Select
              ' The "N" columns Anni, Mesi and Giorni use plain ToString.
              Case Else
                TDS.Testo = riga.Item(Campi(I)).ToString
            End Select
            TDS.Nome = Campi(I)

            TDS.RapportoAltezzaRiga = distIn
            TDS.Larghezza = Largh(I)
            TDS.LarghezzaF = Largh(I)

            ' "C" centres the text, "N" aligns it near, and any other code, here "F", aligns it
            ' far.
            If Allineamento(I) = "C" Then
              TDS.AllineamentoF = StringAlignment.Center
            ElseIf Allineamento(I) = "N" Then
              TDS.AllineamentoF = StringAlignment.Near
            Else
              TDS.AllineamentoF = StringAlignment.Far
            End If
            TDS.FormatoStampa = TipoDato(I)
            TDS.PosiX = PosiX(I)
            TDS.PosiY = PosiY
            StampaTestoCor(TDS, e)
          Catch ex As Exception
            MostraErrore(ex, "", "")
          End Try
        Next
        IndiR += 1
        ' IndiceCor is ByRef, so this advance is what moves the handler's static row counter.
        IndiceCor += 1
        'Con la linea viene aggiunta un'ulteriore spazio 
        PosiY = PosiY + altIn * distIn
        ' The check comes after the advance, so a row is drawn only if it starts at or above YFIN.
        If PosiY > YFIN Then Exit While

      End While

    Catch ex As Exception
      MostraErrore(ex, "", "")
      Return False
    End Try
    Return True
  End Function

End Class
