' Shared helpers for the pension program: period arithmetic on a 360-day year of twelve 30-day
' months, lira-to-euro factors and print formats, number formatting for labels, status-bar and
' message-label feedback, error dialogs, and lookups in data sets held by VbAvvioPensione. Most
' helpers report problems through MsgBar, which writes to the first panel of MdiFrmBase's status
' bar, or through MostraErrore, which shows a message box titled with
' VbAvvioPensione.RegApplicazione. The period routines work in pairs: CalcDiffDate or BakDiffDate
' split the span between two dates into years, months and days, SommaGiorni folds such a triple
' into a day count, and DividiGiorni splits a count back. The lookup helpers need their tables
' loaded into VbAvvioPensione's data sets before they are called.
Option Explicit On

Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Math



Module VBGenerali

    ''' <summary>
    ''' Divides by 3.9 and is the inverse of TrasformainCentPollici, so 39 becomes 10; the ByRef
    ''' argument itself is not changed.
    ''' </summary>
    Friend Function TrasformainMillimetri(ByRef Numero As Single) As Single
        TrasformainMillimetri = Numero / 3.9
    End Function
    ''' <summary>
    ''' Multiplies by 3.9, so 10 becomes 39, and TrasformainMillimetri(39) returns 10.
    ''' </summary>
    Friend Function TrasformainCentPollici(ByRef Numero As Single) As Single
        TrasformainCentPollici = Numero * 3.9
    End Function
    ''' <summary>
    ''' Returns the lira-to-euro factor (1 over 1936.27 lire per euro) for dates before the cutoff
    ''' in the code when Valido is True, otherwise 1, so later amounts pass unchanged; 1,936,270
    ''' times the factor gives 1,000. TipoValita is not read.
    ''' </summary>
    Friend Function Flag_Euro(ByVal DataCor As Date, Optional ByVal TipoValita As String = "L", Optional ByVal Valido As Boolean = True) As Single
        If DataCor < #12/31/2001# And Valido = True Then
            Flag_Euro = 1 / 1936.27
        Else
            Flag_Euro = 1
        End If
    End Function
    ''' <summary>
    ''' Picks VbAvvioPensione.DatoFormat from FlagImportiInEuro: modes 0 and 3 depend on the date,
    ''' mode 1 always prints whole numbers, mode 2 always two decimals, and any other flag value
    ''' leaves the previous format in place.
    ''' </summary>
    Friend Sub AggiornaFormatoStampa(ByVal DataCalcoli As Date)
        Select Case VbAvvioPensione.FlagImportiInEuro
            Case 0, 3
                ' The cutoff date itself takes the no-decimal format here, while Flag_Euro, which
                ' uses a strict less-than, does not convert that same date.
                If #12/31/2001# >= DataCalcoli Then
                    VbAvvioPensione.DatoFormat = "###,###,###,###"
                Else
                    VbAvvioPensione.DatoFormat = "###,###,###.#0"
                End If
            Case 1
                VbAvvioPensione.DatoFormat = "###,###,###,###"
            Case 2    'Euro
                VbAvvioPensione.DatoFormat = "###,###,###.#0"
        End Select
    End Sub
    ''' <summary>
    ''' Shows the VB Err object in a message box, adding the error text only when Err.Number is
    ''' positive and always the number; the cursor is reset first so a wait cursor is not left on
    ''' while the box is open.
    ''' </summary>
    Friend Sub ShowError()
        Dim Testo As String
        Dim Titolo As String
        Cursor.Current = Cursors.Default
        Testo = "Si è verificato il seguente errore:" & Chr(9) & Chr(13) & Chr(13)
        If Err.Number > 0 Then
            Testo = Testo & ErrorToString() & Chr(13)
        End If
        Testo = Testo & "Numero: " & Err.Number
        MsgBox(Testo)
    End Sub
    ''' <summary>
    ''' Like MsgBar but writes to the status bar of the form passed in, through late binding, so
    ''' FormAttivo must expose BarraStato with at least one panel; here the ', attendere...' suffix
    ''' is added when rPauseFlag is -1, whereas MsgBar uses 1.
    ''' </summary>
    Friend Sub MsgBarra(ByRef rsMsg As String, ByRef rPauseFlag As Short, ByVal FormAttivo As Object)
        '------------------------------------------------------------
        ' Purpose   : Display info in browser and optionally
        '             indicate to user that there will be a
        '             delay before the message is updated
        ' Parms     : rsMsg---------Message text
        '             rPauseFlag----tells if this is
        '                           a long message
        ' Returns   : N/A
        '------------------------------------------------------------
        ' Set the message text

        If Len(rsMsg) = 0 Then
            ' An empty message restores the idle text "Pronto".
            FormAttivo.BarraStato.Panels(0).Text = "Pronto"
        Else
            If rPauseFlag = -1 Then
                FormAttivo.BarraStato.Panels(0).Text = rsMsg & ", attendere..."
            Else
                FormAttivo.BarraStato.Panels(0).Text = rsMsg
            End If
        End If
    End Sub
    ''' <summary>
    ''' Writes to the first panel of the main MDI form's status bar; this is where the calculation
    ''' helpers in this module post their errors, always with rPauseFlag 0. Passing 1 marks a long
    ''' operation with ', attendere...'.
    ''' </summary>
    Friend Sub MsgBar(Optional ByRef rsMsg As String = "", Optional ByRef rPauseFlag As Short = 0)
        '------------------------------------------------------------
        ' Purpose   : Display info in browser and optionally
        '             indicate to user that there will be a
        '             delay before the message is updated
        ' Parms     : rsMsg---------Message text
        '             rPauseFlag----tells if this is
        '                           a long message
        ' Returns   : N/A
        '------------------------------------------------------------
        ' Set the message text

        If rsMsg.Length = 0 Then
            ' rsMsg.Length throws on Nothing, unlike the Len used by MsgBarra and EtiMsg, which
            ' treats Nothing as empty.
            MdiFrmBase.BarraStato.Panels(0).Text = "Pronto"
        Else
            If rPauseFlag = 1 Then
                MdiFrmBase.BarraStato.Panels(0).Text = rsMsg & ", attendere..."
            Else
                MdiFrmBase.BarraStato.Panels(0).Text = rsMsg
            End If
        End If
    End Sub
    ''' <summary>
    ''' Writes Valore into the label with fewer decimals as the magnitude grows, unless
    ''' NumeroDecimali from 0 to 10 fixes the format. Values of -200 or less, the default sentinel
    ''' included, clear the label. Returns False after showing a dialog if formatting throws.
    ''' </summary>
    Friend Function AggiornaEtichetta(ByVal Valore As Decimal, ByRef Nome As Label, Optional ByVal NumeroDecimali As Integer = -1000) As Boolean
        Try


            ' -200 and below work as the 'no value' marker, so genuine amounts that low cannot be
            ' displayed through this function.
            If Valore <= -200 Then
                Nome.Text = ""

            Else
                ' NumeroDecimali 2 builds the format "N2", so 1234.5 shows as 1,234.50 with the
                ' current culture's separators.
                If NumeroDecimali >= 0 And NumeroDecimali <= 10 Then
                    Dim Numdec As String
                    Numdec = "N" & NumeroDecimali.ToString.Trim
                    Nome.Text = Valore.ToString(Numdec)
                Else
                    ' Select Case takes the first range that matches, so shared endpoints go to
                    ' the earlier case: exactly 1 gets three decimals, 100 gets two and 999 one.
                    ' Examples: 0.00005 shows five decimals, 0.5 three, 250 one, 5000 none.
                    Select Case Abs(Valore)
                        Case Is = 0
                            Nome.Text = Valore.ToString("N0")
                        Case 0 To 0.0001D
                            Nome.Text = Valore.ToString("N5")
                        Case 0.0001D To 0.001D
                            Nome.Text = Valore.ToString("N4")
                        Case 0.001D To 1
                            Nome.Text = Valore.ToString("N3")
                        Case 1 To 100
                            Nome.Text = Valore.ToString("N2")
                        Case 100 To 999
                            Nome.Text = Valore.ToString("N1")
                        Case 999 To 100000
                            Nome.Text = Valore.ToString("N0")
                        ' Any magnitude above 100000 has at least six characters in its default
                        ' string, so it always shows "INF".
                        Case Else
                            If Valore.ToString.Length > 5 Then
                                Nome.Text = "INF"
                            End If

                    End Select

                End If

            End If
        Catch ex As Exception
            MostraErrore(ex, "Aggiorna Etichetta")  'errore generico
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' The digits typed in a masked box, without prompt or literals. Under Mono the box's Text
    ''' still holds both while its TextChanged runs, so it is read from the box's mask provider.
    ''' </summary>
    Friend Function CifreDigitate(ByVal Casella As MaskedTextBox) As String
        ' Without a mask provider there is nothing to strip, so the raw text is returned.
        If Casella.MaskedTextProvider Is Nothing Then Return Casella.Text
        ' ToString(False, False) leaves out both prompt characters and literals, keeping only what
        ' was typed.
        Return Casella.MaskedTextProvider.ToString(False, False)
    End Function
    ''' <summary>
    ''' Shows a message in the main form's EtiMessaggio label and colours it by kind: empty means
    ''' idle ("Pronto", black on azure), rPauseFlag -1 means a long operation (blue on aqua with ',
    ''' attendere...'), anything else is an alert in yellow on red. FormAttivo is not read.
    ''' </summary>
    Friend Sub EtiMsg(ByRef rsMsg As String, Optional ByRef rPauseFlag As Short = 0, Optional ByVal FormAttivo As Object = Nothing)

        If Len(rsMsg) = 0 Then


            MdiFrmBase.EtiMessaggio.Text = "Pronto"
            MdiFrmBase.EtiMessaggio.BackColor = Color.Azure
            MdiFrmBase.EtiMessaggio.ForeColor = Color.Black
        Else
            If rPauseFlag = -1 Then
                MdiFrmBase.EtiMessaggio.Text = rsMsg & ", attendere..."
                MdiFrmBase.EtiMessaggio.BackColor = Color.Aqua
                MdiFrmBase.EtiMessaggio.ForeColor = Color.Blue
            Else
                MdiFrmBase.EtiMessaggio.Text = rsMsg
                MdiFrmBase.EtiMessaggio.BackColor = Color.Red
                MdiFrmBase.EtiMessaggio.ForeColor = Color.Yellow
            End If
        End If
    End Sub
    ''' <summary>
    ''' Rileva e segnala , se ci sono degli errori riferiti al codice
    ''' </summary>
    ''' <param name="numErr">Numero dell'errore in esecuzione</param>
    ''' <param name="NomeFunzione">Nome della funziona che ha generato l'errore</param>
    ''' <remarks></remarks>
    Public Sub GestErrNelCodice(ByVal numErr As Integer, ByVal NomeFunzione As String)
        ' Error 2094 is dropped without a message, as is 2501, which the comment below marks as a
        ' report cancelled by the operator.
        If numErr = 2094 Then
            Exit Sub
        End If
        If numErr = 2501 Then  ' Openreport cancellato dall'operatore
            Exit Sub
        End If

        ' Zero or negative numbers count as no error and show nothing.
        If numErr > 0 Then
            Dim Msg As String

            Msg = "Errore verificatosi in: " & NomeFunzione & vbCr
            Msg = Msg & "Tipo Errore: " & numErr.ToString & vbCr
            Msg = Msg & " L'Applicazione può comportarsi non adeguatamente."

            ' OkOnly is 0, so adding it to itself still gives a box with only an OK button.
            MsgBox(Msg, MsgBoxStyle.OkOnly + MsgBoxStyle.OkOnly, "Errore in esecuzione")
        End If
    End Sub
    ''' <summary>
    ''' Shows the exception message between Posizione and NomeFunzione in a warning box titled with
    ''' the application name; the first line is Posizione exactly as passed, which may be empty.
    ''' </summary>
    Public Sub MostraErrore(ByVal ex As Exception, Optional ByVal Posizione As String = "", Optional ByVal NomeFunzione As String = "")
        Dim Testo As String = ""
        Dim titolo As String = ""
        If Posizione = "" Then
            Testo = "Errore Generico "
        Else
            Testo = Posizione
        End If

        MessageBox.Show(Posizione & vbCr & vbLf & " ERRORE: " & ex.Message & "  " & vbCr & vbLf & NomeFunzione, VbAvvioPensione.RegApplicazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub
    ''' <summary>
    ''' Splits the span between two dates into years, months and days counting every month as 30
    ''' days; the dates are swapped if given in reverse, and CompresoGiorni counts the end day too
    ''' by moving the end one day on. Always returns True.
    ''' </summary>
    Friend Function CalcDiffDate(ByVal Data1 As Date, ByVal Data2 As Date, ByRef Anni As Integer, ByRef Mesi As Integer, ByRef Giorni As Integer, Optional ByVal CompresoGiorni As Boolean = False) As Boolean
        Dim DataInizio As Date
        Dim DataFine As Date

        Anni = 0
        Mesi = 0
        Giorni = 0

        DataInizio = Data1
        DataFine = Data2
        If Data2 < Data1 Then
            DataInizio = Data2
            DataFine = Data1
        End If
        If CompresoGiorni = True Then
            DataFine = DataFine.AddDays(1)

        End If

        '-----------> Calcolo Mesi e Anni
        Dim Dif As Long
        Dim DifMesi As Long
        Dim DataInizioAppoggio As Date

        ' Both dates are moved back by the start day minus one so the start lands on the first of
        ' its month, and the month difference then counts whole months without being skewed by day
        ' numbers. Example: 15 Jan to 10 Apr shifts to 1 Jan and 27 Mar, giving 2.
        Dif = DateDiff("m", DataInizio.AddDays(-DataInizio.Day + 1), DataFine.AddDays(-DataInizio.Day + 1))

        ' The start is advanced by the whole months found so that what remains can be measured in
        ' days; in the example it becomes 15 Mar.
        DataInizioAppoggio = DataInizio.AddMonths(Dif)

        ' Days left after the whole months, using the same shift: 15 Mar to 10 Apr becomes 1 Mar
        ' to 27 Mar, which is 26 days.
        DifMesi = DateDiff("d", DataInizioAppoggio.AddDays(-DataInizioAppoggio.Day + 1), DataFine.AddDays(-DataInizioAppoggio.Day + 1))

        ' Leftover days of 30 or more become extra months, which is what makes every month count
        ' as 30 days.
        Dif = Dif + (DifMesi \ 30)
        Anni = Dif \ 12
        Mesi = Dif Mod 12

        ' In the example the result is 0 years, 2 months and 26 days.
        Giorni = DifMesi Mod 30

        Return True
    End Function
    ''' <summary>
    ''' Adds a years-months-days period to Data1 with 30-day months and returns the resulting date
    ''' through Data2, the reverse direction of CalcDiffDate; always returns True.
    ''' </summary>
    Friend Function CalcDataDaDiffGiorni(ByVal Data1 As Date, ByVal Anni As Integer, ByVal Mesi As Integer, ByVal Giorni As Integer, ByRef Data2 As Date, Optional ByVal CompresoGiorni As Boolean = False) As Boolean

        Dim DtAmm As Date

        DtAmm = Data1
        Dim AnAppoggio As Integer = DtAmm.Year
        Dim MeAppogio As Integer = DtAmm.Month
        Dim GiAppoggio As Integer = DtAmm.Day

        Dim GiArr As Integer
        Dim MeArr As Integer
        Dim AnArr As Integer
        Dim MeFin As Integer
        '-------------------> Calcolo Giorni
        GiArr = (GiAppoggio + Giorni) Mod 30
        MeArr = (GiAppoggio + Giorni) \ 30
        '--------------------> Calcolo Mesi
        MeFin = (MeAppogio + Mesi + MeArr) Mod 12
        AnArr = (MeAppogio + Mesi + MeArr) \ 12
        ' 
        '----------------------> Calcolo Anni

        AnArr = AnAppoggio + Anni + AnArr

        ' Example: 20 Mar plus 0 years, 1 month, 15 days gives day 5 with one carried month,
        ' months 3 + 1 + 1 = 5, so Data2 is 5 May.
        Data2 = DateSerial(AnArr, MeFin, GiArr)
        If CompresoGiorni = True Then  ' I giorni sono Compresi        Data1 dal 01/01
            Data2 = Data2.AddDays(1)     ' Su Data2 va il 31/01         Data2 dal 31/03
        End If                        ' I giorni sono 90
        Return True

    End Function
    ''' <summary>
    ''' Folds a period into a day count with a 360-day year and 30-day months, the inverse of
    ''' DividiGiorni; 1 year, 2 months and 5 days give 360 + 60 + 5 = 425. If no part is positive
    ''' the count stays 0 and an error is posted.
    ''' </summary>
    Public Sub SommaGiorni(ByRef GiorniTotali As Integer, ByVal Anni As Integer, ByVal Mesi As Integer, ByVal Giorni As Integer, Optional ByVal Stato As Integer = 0)

        GiorniTotali = 0
        ' A period passes as soon as one part is positive, even if another part is negative.
        If Anni <= 0 And Mesi <= 0 And Giorni <= 0 Then
            Dim Messaggio As String
            Messaggio = "Errore nel calcolo del periodo  GT"
            MsgBar(Messaggio, 0)
            Exit Sub
        End If

        GiorniTotali = Anni * 360 + (Mesi * 30) + Giorni

        Stato = 1

    End Sub
    ''' <summary>
    ''' Splits a day count on the same 360/30 basis as SommaGiorni; counts below 0 or above 18000
    ''' (fifty such years) leave all three outputs at 0 and post a status-bar message.
    ''' </summary>
    Public Sub DividiGiorni(ByVal GiorniTotali As Integer, ByRef Anni As Integer, ByRef Mesi As Integer, ByRef Giorni As Integer, Optional ByVal Stato As Integer = 0)
        'dà come risultato errato per i servizi inferiori a 12 giorni
        ' In questo caso (qtg) viene da prendere il numero intero
        ' e quindi 11 giorni
        Anni = 0
        Mesi = 0
        Giorni = 0
        If GiorniTotali < 0 Or GiorniTotali > 18000 Then
            Dim Messaggio As String
            Messaggio = "Errore nel calcolo dei Mesi - Giorni totali = " & _
                    GiorniTotali.ToString
            MsgBar(Messaggio, 0)
            Exit Sub

        Else
            Try
                ' Example: 425 gives 1 year, then 65 \ 30 = 2 months, and 425 - 420 = 5 days.
                Anni = GiorniTotali \ 360
                Mesi = (GiorniTotali Mod 360) \ 30
                Giorni = GiorniTotali - (Anni * 360 + Mesi * 30)
                Stato = 1
                Exit Sub
            Catch e As Exception
                Anni = 0
                Mesi = 0
                Giorni = 0
                Dim Messaggio As String
                Messaggio = "Errore nella divisione dei giorni"
                MsgBar(Messaggio, 0)
                Exit Sub
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Splits a month count into years and months; a zero or negative count posts a message and is
    ''' treated as 0, so both outputs come out 0.
    ''' </summary>
    Public Sub DividiMesi(ByVal MesiTotali As Integer, ByRef Anni As Integer, ByRef Mesi As Integer, Optional ByVal Stato As Integer = 0)
        ' In questo caso (qtm) viene da prendere il numero intero
        ' e quindi 11 mesi

        If MesiTotali <= 0 Then
            Dim Messaggio As String
            Messaggio = "Errore nel calcolo, mesi=0  DM"
            MsgBar(Messaggio, 0)
            MesiTotali = 0

        End If
        Try
            ' Example: 27 months give 2 years and 3 months.
            Anni = MesiTotali \ 12
            Mesi = MesiTotali Mod 12
            Stato = 1
            Exit Sub
        Catch e As Exception
            Anni = 0
            Mesi = 0

            Dim Messaggio As String
            Messaggio = "Errore nella divisione dei mesi DM"
            MsgBar(Messaggio, 0)
        End Try

    End Sub
    ''' <summary>
    ''' Reacts to another running copy of the program, found by process name: Tipo 0 does nothing,
    ''' Tipo 1 shows Messaggio and ends the program, Tipo 2 retitles the form Mio and activates the
    ''' window that has the form's old title. Any exception also ends the program.
    ''' </summary>
    Public Sub LimitaAvvio(ByVal Tipo As Integer, ByVal Mio As Object, ByVal Messaggio As String)
        ' Mio è il form appena attivato
        Try
            If Tipo = 0 Then Exit Sub

            If Tipo = 1 Then
                ' GetProcessesByName includes the current process, so an upper bound above 0 means
                ' at least two processes with that name.
                If UBound(System.Diagnostics.Process.GetProcessesByName _
                      (Process.GetCurrentProcess.ProcessName)) > 0 Then

                    MsgBox(Messaggio)
                    End
                End If
                Exit Sub

            ElseIf Tipo = 2 Then
                If UBound(System.Diagnostics.Process.GetProcessesByName _
                  (Process.GetCurrentProcess.ProcessName)) > 0 Then
                    Dim NomeApp As String = ""
                    NomeApp = Mio.Text
                    ' Retitling this form first leaves the other instance as the window with the
                    ' original title for AppActivate to find.
                    Mio.text = Mio.handle.ToString()
                    AppActivate(NomeApp)
                End If
                Exit Sub
            End If


        Catch ex As Exception
            End
        End Try

    End Sub
    ''' <summary>
    ''' Divides Importo by the lira rate for flag modes 0 and 2, leaves it as is for mode 1, and
    ''' returns False.
    ''' </summary>
    Friend Function CambiaLireEuro(ByVal Importo As Decimal, ByVal Data As Date) As Boolean
        Dim DtCorrete As Date = Data
        Select Case VbAvvioPensione.FlagImportiInEuro
            Case 0
                Importo = CDbl(Importo / 1936.27)  '- senza decimali
            Case 1
                ' niente
            Case 2
                Importo = CDbl(Importo / 1936.27)
        End Select
        Return False
    End Function
    ''' <summary>
    ''' An OleDbCommandBuilder derives update, delete and insert commands from the adapter's select
    ''' command, which must return a key column for this to work; on failure a dialog is shown and
    ''' the adapter's commands stay as they were.
    ''' </summary>
    Friend Sub CreaComandi(ByVal da As OleDbDataAdapter)
        Try
            Dim cmd As New OleDbCommandBuilder(da)
            da.UpdateCommand = cmd.GetUpdateCommand()
            da.DeleteCommand = cmd.GetDeleteCommand()
            da.InsertCommand = cmd.GetInsertCommand()
        Catch ex As Exception
            MostraErrore(ex, "Crea Comando Salvataggio", "")
        End Try

    End Sub
    ''' <summary>
    ''' Posts "Nessun Errore" when the data set has no row errors; otherwise writes each failing
    ''' row's error text to the console.
    ''' </summary>
    Friend Sub CheckForErrors(ByVal dS As DataSet)

        If Not dS.HasErrors Then
            Dim Messaggio As String
            Messaggio = "Nessun Errore"
            MsgBar(Messaggio, 0)
        Else
            PrintRowErrs(dS)
        End If
    End Sub
    Private Sub PrintRowErrs(ByVal dataSet As DataSet)
        Dim Myrow As DataRow

        Dim table As DataTable
        ' Every row of every table is scanned, and only rows with HasErrors set are printed.
        For Each table In dataSet.Tables
            For Each Myrow In table.Rows
                If Myrow.HasErrors Then
                    Console.WriteLine(Myrow.RowError)
                End If
            Next Myrow
        Next table

    End Sub

    ''' <summary>
    ''' Stores the current culture's decimal separator as a character code in VbAvvioPensione.Sep
    ''' and the other one of point and comma in SepC; only the first character is read, and for any
    ''' other separator SepC keeps its previous value.
    ''' </summary>
    Friend Sub Separatore_Decimale()
        VbAvvioPensione.Sep = Asc(NumberFormatInfo.CurrentInfo.NumberDecimalSeparator)

        If VbAvvioPensione.Sep = 46 Then     '. Punto
            VbAvvioPensione.SepC = 44 '  , virgola
        ElseIf VbAvvioPensione.Sep = 44 Then
            VbAvvioPensione.SepC = 46
        End If
    End Sub
    Friend Sub OnRowUpdating(ByVal sender As Object, _
    ByVal args As OleDbRowUpdatingEventArgs)

        If args.StatementType = StatementType.Delete Then
            Dim sw As System.IO.TextWriter = System.IO.File.AppendText("Deletes.log")

            ' A row about to be deleted is read through its Original version, and the table must
            ' have a CustomerID column; each delete appends one line to Deletes.log in the working
            ' directory.
            sw.WriteLine("{0}: Customer {1} Deleted.", DateTime.Now, args.Row("CustomerID", DataRowVersion.Original))
            sw.Close()
        End If
    End Sub
    Friend Sub OnRowUpdated(ByVal sender As Object, _
       ByVal args As OleDbRowUpdatedEventArgs)

        ' Copies the update error onto the row's RowError, which sets HasErrors so CheckForErrors
        ' and PrintRowErrs can report it later.
        If args.Status = UpdateStatus.ErrorsOccurred Then
            args.Row.RowError = args.Errors.Message
        End If

    End Sub
    ''' <summary>
    ''' Lets the user pick a folder, starting from VbAvvioPensione.CartellaArchivi, and returns it
    ''' through Cartella; cancelling reports that nothing was saved and returns False with Cartella
    ''' unchanged.
    ''' </summary>
    Friend Function TrovaCartellaPerArchivi(ByRef Cartella As String, ByVal Archivioest As String) As Boolean

        Dim CercaCartella As New FolderBrowserDialog

        CercaCartella.Description = "Scegliere la cartella di memorizzazione, file: " & Archivioest
        CercaCartella.SelectedPath = VbAvvioPensione.CartellaArchivi

        'non è stata selezionata la cartella
        If CercaCartella.ShowDialog <> DialogResult.OK Then
            MsgBox("Salvataggio NON effettuato")
            Return False
        End If
        Cartella = CercaCartella.SelectedPath

        Return True
    End Function
    ''' <summary>
    ''' Finds a job name by code with Rows.Find, which needs a primary key on TabMansione; an
    ''' unknown code posts a status-bar message and returns an empty string.
    ''' </summary>
    Public Function TrovaNomeMansione(ByVal Codice As Integer) As String
        Dim NomeMans As String
        Dim Curr As DataRow

        'Cercare la riga nella tabella attraverso al chiave primaria
        Curr = VbAvvioPensione.DsArcPensDip.Tables("TabMansione").Rows.Find(Codice)
        'controlla il risultato della ricerca
        If Not Curr Is Nothing Then
            NomeMans = Curr.Item("NomeMansione").ToString
            Return NomeMans
        Else
            Dim Messaggio As String
            Messaggio = "Errore nel codice della Mansione"
            MsgBar(Messaggio, 0)
            Return ""
        End If
    End Function
    Public Function TrovaNomeMotivazione(ByVal Codice As Integer) As String
        Dim NomeMotivazione As String
        ' Code 100 returns the fixed text "DatoFornito" without a lookup.
        If Codice = 100 Then
            NomeMotivazione = "DatoFornito"
        Else
            Try
                Dim Curr As DataRow

                'Cercare la riga nella tabella attraverso al chiave primaria
                Curr = VbAvvioPensione.DsArchivi.Tables("TabMotivazione").Rows.Find(Codice)
                'controlla il risultato della ricerca
                NomeMotivazione = Curr.Item("NomeMotivazione").ToString
            Catch ex As Exception
                ' An unknown code leaves Curr as Nothing, so reading its item throws and lands
                ' here, giving a dialog and an empty string.
                MostraErrore(ex, "Tabella Motivazione", "")  'errore generico
                Return ""
            End Try

        End If
        Return NomeMotivazione
    End Function
    Friend Function TrovaDatiMansione(ByVal CodiceMansione As Integer, Optional ByRef NomeMansione As String = "", Optional ByRef OrarioMansione As Integer = 0,
                           Optional ByRef LivelloStipendio As Integer = 0) As Boolean

        'cerco la posizione "posizionamento"
        Try
            ' DataView.Find needs the view sorted on the searched column, so the sort is set
            ' first; this also reorders the default view for anything else bound to it.
            VbAvvioPensione.DsArcPensDip.Tables("TabMansione").DefaultView.Sort = "codicemansione"
            ' Find returns -1 for a missing code; indexing the view with -1 throws and the Catch
            ' returns False, so an unknown code and a real error look the same to the caller.
            Dim pos As Integer = VbAvvioPensione.DsArcPensDip.Tables("TabMansione").DefaultView.Find(CodiceMansione)

            NomeMansione = VbAvvioPensione.DsArcPensDip.Tables("TabMansione").DefaultView(pos).Item("nomemansione")
            OrarioMansione = VbAvvioPensione.DsArcPensDip.Tables("TabMansione").DefaultView(pos).Item("oremansione")
            LivelloStipendio = VbAvvioPensione.DsArcPensDip.Tables("TabMansione").DefaultView(pos).Item("LivelloStipendio")

        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Finds the school year whose start and end dates enclose DataCor and returns its code, dates
    ''' and name through the ByRef arguments; with several matches the first is used, and the result
    ''' is True only when a row matches with a non-zero code.
    ''' </summary>
    Friend Function TrovaAnnoPerData(ByVal DataCor As Date, Optional ByRef Datainizio As Date = #12:00:00 AM#, Optional ByRef DataFine As Date = #12:00:00 AM#,
                                     Optional ByRef CodiceAnno As Integer = 0, Optional ByRef AnnoScolastico As String = "") As Boolean
        Dim StringaDiOrdinamento As String
        Dim Record() As DataRow
        Try
            ' DataTable.Select reads date literals between # in month/day/year order, so the dates
            ' are formatted with the invariant culture whatever the user's settings; both bounds
            ' are inclusive.
            StringaDiOrdinamento = " DataInizio <= #" & DataCor.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "# and DataFine >= #" & DataCor.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#"

            Record = VbAvvioPensione.DsStipendi.Tables("AnniScolastici").Select(StringaDiOrdinamento)
            If Record.Length > 0 Then
                CodiceAnno = Record(0).Item("CodiceAnno")
                Datainizio = Record(0).Item("Datainizio")
                DataFine = Record(0).Item("DataFine")
                AnnoScolastico = Record(0).Item("Annoscolastico")
                Return CodiceAnno <> 0
            End If
        Catch ex As Exception
            MostraErrore(ex, "Trova dati anno scolastico ")
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Appends a row with the routine name and error text to the DatoErrore table; a constraint
    ''' violation such as a duplicate key returns False without a message, other failures show a
    ''' dialog first.
    ''' </summary>
    Friend Function AggiungiDatoErrore(ByVal Errore As String, ByVal Routine As String) As Boolean
        Try
            Dim Myrow As DataRow
            Myrow = VbAvvioPensione.DsCalcoli.DatoErrore.NewRow()
            Myrow("Routine") = Routine
            Myrow("Errore") = Errore
            VbAvvioPensione.DsCalcoli.DatoErrore.Rows.Add(Myrow)
        Catch myex As ConstraintException
            Return False
        Catch ex As Exception
            MostraErrore(ex, "Memorizza Punto")  'errore generico
            Return False
        End Try


        Return True
    End Function
    ''' <summary>
    ''' Copies an edited text box into the matching member of ClasseCorrente, chosen through late
    ''' binding by the sender's name; unlisted names show a warning, and EffettuaCalcolo is not
    ''' read.
    ''' </summary>
    Friend Sub AggiornaValore_CaselleTesto_Trasformazioni_Punto(ByVal sender As Object, ByRef ClasseCorrente As Object, Optional ByVal EffettuaCalcolo As Boolean = True)
        '  Leggo il valore della casella
        Try
            Select Case sender.name
                Case Is = "TxtEtichetta1"
                    ClasseCorrente.Punto1.Etichetta = sender.text
                Case "TxtTemperatura1"
                    ' Single.Parse follows the current culture, so the text must use its decimal
                    ' separator or a FormatException follows.
                    ClasseCorrente.TemperaturaP1 = Single.Parse(sender.Text)
                Case Else
                    MsgBox("Manca controllo " & sender.name, MsgBoxStyle.OkCancel, "Attenzione")
            End Select
        Catch FormE As FormatException
            ' A format error shows a dialog only when the text is longer than two characters, and
            ' a cast error below only when it is longer than one.
            If sender.text.Length > 2 Then
                MostraErrore(FormE, "Inserimento Dati", "")
            End If
        Catch Dataex As System.Data.ConstraintException
            MostraErrore(Dataex, "Calcola Valori Punto", "")

        Catch exp As InvalidCastException
            If sender.text.Length > 1 Then
                ShowError()
            End If
        Catch ex As Exception
            MostraErrore(ex, "Calcola Valori Punto", "")
        End Try
    End Sub
    ''' <summary>
    ''' Single-precision overload with the same -200 sentinel and magnitude ranges, except that
    ''' explicit decimals apply only from 1 to 9, so 0 or 10 fall back to the automatic ranges;
    ''' DataValore is not read.
    ''' </summary>
    Friend Function AggiornaEtichetta(ByRef Nome As Label, Optional ByVal Valore As Single = -1000.0, Optional ByVal DataValore As Date = #1/1/1900#, Optional ByVal NumeroDecimali As Integer = -1000) As Boolean
        Try

            If Valore <= -200 Then
                Nome.Text = ""

            Else
                If NumeroDecimali > 0 And NumeroDecimali < 10 Then
                    Dim Numdec As String
                    Numdec = "N" & NumeroDecimali.ToString.Trim
                    Nome.Text = Valore.ToString(Numdec)
                Else
                    Select Case Abs(Valore)
                        Case Is = 0
                            Nome.Text = Valore.ToString("N0")
                        Case 0 To 0.0001F
                            Nome.Text = Valore.ToString("N5")
                        Case 0.0001F To 0.001F
                            Nome.Text = Valore.ToString("N4")
                        Case 0.001F To 1
                            Nome.Text = Valore.ToString("N3")
                        Case 1 To 100
                            Nome.Text = Valore.ToString("N2")
                        Case 100 To 999
                            Nome.Text = Valore.ToString("N1")
                        Case 999 To 100000
                            Nome.Text = Valore.ToString("N0")
                        Case Else
                            If Valore.ToString.Length > 5 Then
                                Nome.Text = "INF"
                            End If

                    End Select

                End If

            End If
        Catch ex As Exception
            MostraErrore(ex, "Aggiorna Etichetta")  'errore generico
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Checks a date string: it must convert to a date and its third slash-separated part must be a
    ''' year of at least 1000. Returns False on any failure, posting "Anno Mancante" when the year
    ''' is short; the two range arguments are not read.
    ''' </summary>
    Friend Function EldazaControllaData(ByRef DataCorrente As String, Optional ByVal DataPrecedente As Date = #1/1/1900#, Optional ByVal DataSuccessiva As Date = #1/1/1900#) As Boolean

        Dim Anno As Integer = 0
        Dim Mese As Integer = 0
        Dim Giorno As Integer = 0

        Dim DatStr As DateTime

        Try
            ' verifica che la data sia corretta
            DatStr = DataCorrente
            Dim Data() As String
            ' Text with fewer than two slashes makes Data(2) throw, which also returns False.
            Data = Split(DataCorrente, "/")

            Dim GgStr As String = Data(2).ToString
            Anno = CInt(GgStr)
            ' Example: "12/3/24" converts to a date, but its year part 24 is below 1000, so the
            ' check fails.
            If Anno < 1000 Then
                Dim Testo As String
                Dim Titolo As String
                Dim NumeroTasto As Short
                Testo = "Anno Mancante"
                NumeroTasto = 0
                MsgBar(Testo, NumeroTasto)
                Return False
            End If
            Return True
        Catch e As Exception

            Return False
        End Try
    End Function
    ''' <summary>
    ''' Splits the span between two dates into years, months and days using calendar months,
    ''' counting both end days, and gives all three the sign of the direction, negative when
    ''' DataFine comes first. Equal dates give one day. Errors jump to GestioneErrore, which posts a
    ''' status message and shows the Err details.
    ''' </summary>
    Friend Sub BakDiffDate(ByVal DataInizio As Date, ByVal DataFine As Date, ByRef Anno As Integer, ByRef Mese As Integer, ByRef Giorno As Integer, Optional ByVal Stato As Integer = 0)
        On Error GoTo GestioneErrore
        Dim GiornoInizio, MeseInizio, AnnoInizio As Integer
        Dim GiornoFine, MeseFine, AnnoFine As Integer
        Dim DifAnni, DifMesi As Integer
        Dim DataInterna, DataFineint As Date
        Dim Messaggio As String

        Anno = 0
        Mese = 0
        Giorno = 0

        Dim Segno As Integer
        If DataFine < DataInizio Then
            DataInterna = DataFine
            DataFineint = DataInizio
            Segno = -1
        ElseIf DataFine = DataInizio Then
            Giorno = 1
            Exit Sub
        Else
            DataInterna = DataInizio
            DataFineint = DataFine
            Segno = 1
        End If

        '-----------> Calcolo Anni
        DataFineint = DataFineint.AddDays(1)

        ' The end has already been moved one day on, so both end days are counted.
        GiornoInizio = DataInterna.Day
        MeseInizio = DataInterna.Month
        AnnoInizio = DataInterna.Year
        GiornoFine = DataFineint.Day
        MeseFine = DataFineint.Month
        AnnoFine = DataFineint.Year
        If (GiornoInizio = 0 Or MeseInizio = 0 Or AnnoInizio < 10) Or (GiornoFine = 0 Or MeseFine = 0 Or AnnoFine < 10) Then
            Messaggio = "Errore nelle date"
            MsgBar(Messaggio, 0)

            Stato = -1
            Exit Sub

        End If
        ' DateDiff in months counts month boundaries crossed, so it can overshoot by one; the loop
        ' below steps it back.
        DifAnni = DateDiff(DateInterval.Year, DataInterna, DataFineint)
        DifMesi = DateDiff(DateInterval.Month, DataInterna, DataFineint)

        ' DateSerial rolls months above 12 into later years. Example: 15 Jan to 10 Apr, end moved
        ' to 11 Apr: DifMesi is 3, 15 Apr is past 11 Apr, so the loop steps back to 15 Mar with
        ' DifMesi 2, leaving 27 days.
        Dim appogg As Date = DateSerial(AnnoInizio, MeseInizio + DifMesi, GiornoInizio)
        Do While appogg > DataFineint
            appogg = appogg.AddMonths(-1)
            DifMesi = DifMesi - 1
        Loop
        ' Landing exactly on the moved end means whole months only, so days are set to 0.
        If appogg = DataFineint Then  '--se è uguale il -1 non lo segna e risulterà mancante
            Anno = DifMesi \ 12
            Mese = DifMesi Mod 12

            Anno = Anno * Segno
            Mese = Mese * Segno
            Giorno = 0
            Stato = 0
            Exit Sub
        Else
            Giorno = DateDiff("d", appogg, DataFineint)

        End If
        ' Anno is still 0 at this point, so the addition simply takes the whole years out of the
        ' month count.
        If DifMesi >= 12 Then
            Anno = Anno + DifMesi \ 12
            DifMesi = DifMesi Mod 12
        Else
            Anno = 0
        End If
        Anno = Anno * Segno
        Mese = DifMesi * Segno
        Giorno = Giorno * Segno
        Stato = 0

        Exit Sub
GestioneErrore:
        Messaggio = "Calcola periodi tra due date"
        MsgBar(Messaggio, 1)
        ShowError()
    End Sub
    ''' <summary>
    ''' Removes spaces, apostrophes and dots, changing the caller's variable too because it is
    ''' ByRef, and returns the result: "dell'anno 2. b" gives "dellanno2b". An exception, for
    ''' instance on Nothing, shows a dialog and returns an empty string.
    ''' </summary>
    Friend Function EliminaApostrofoDaNome(ByRef _DatoCorrente As String) As String
        Dim Appo As String
        Appo = _DatoCorrente
        Try


            _DatoCorrente = _DatoCorrente.Replace(" ", "")
            _DatoCorrente = _DatoCorrente.Replace("'", "")
            _DatoCorrente = _DatoCorrente.Replace(".", "")
        Catch ex As Exception
            MostraErrore(ex, "Elimina Apostrofo")
            Return ""
        End Try
        Return _DatoCorrente
    End Function
    ''' <summary>
    ''' Turns shell-style error codes of 32 or less into texts; code 31 asks whether to install a
    ''' PDF reader, and any other code shows its number and text.
    ''' </summary>
    Public Sub AprireFilePdf()
        '----------------------------------------------

        Dim CodiceErr As Long
        Dim MsgErr As String
        Dim Risp As Long
        Select Case CodiceErr   '--------> gestione degli errori
            Case Is <= 32
                ' The following are valid error codes:
                Select Case CodiceErr
                    Case 2
                        MsgErr = "File not found"
                    Case 3
                        MsgErr = "Path not found"
                    Case 5
                        MsgErr = "Access denied"
                    Case 8
                        MsgErr = "Out of memory"
                    Case 11
                        MsgErr = "Invalid EXE file or error in EXE image"
                    Case 32
                        MsgErr = "DLL not found"
                    Case 26
                        MsgErr = "A sharing violation occurred"
                    Case 27
                        MsgErr = "Incomplete or invalid file association"
                    Case 28
                        MsgErr = "DDE Time out"
                    Case 29
                        MsgErr = "DDE transaction failed"
                    Case 30
                        MsgErr = "DDE busy"
                    Case 31
                        MsgErr = "No association for file extension"
                    Case Else
                        MsgErr = "Unknown error"
                End Select
                Select Case CodiceErr
                    Case 31
                        Risp = MsgBox("ATTENZIONE: in questo sistema " & _
                                        "non è installato Acrobat " & _
                                        "Reader, necessario per visualizzare " & _
                                        "documenti PDF." & vbCrLf & vbCrLf & _
                                        "Per installare Acrobat Reader " & _
                                        "(vers. 5.1 italiana): premere SI" & _
                                        vbCrLf & _
                                        "Per annullare l'apertura del " & _
                                        "documento PDF: premere NO", _
                                        vbYesNo + vbCritical, "Installare " & _
                                        "Acrobat Reader?")
                        ' Yes does nothing further here; No reports that opening the PDF was
                        ' cancelled.
                        If Risp = vbYes Then
                        Else
                            MsgBox("Apertura documento PDF annullata.", _
                                vbInformation)
                        End If
                        Exit Sub
                    Case Else
                        ' Unknown error
                        CodiceErr = MsgBox("ERRORE: n. " & CodiceErr & " - " & _
                                    MsgErr, vbCritical, "ApriPDF")
                        Exit Sub
                End Select
        End Select
    End Sub
End Module
