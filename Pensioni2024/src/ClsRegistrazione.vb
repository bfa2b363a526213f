Imports System.IO

''' <summary>
''' Holds the registration data (user name, location, organization) and turns it into a 15-character
''' registration code. It also checks those fields and saves, reads and deletes them in PensLic.dat.
''' </summary>
Public Class ClsRegistrazione

 Inherits ClsTabelleRegistrazione

    Friend UtenteRegistrato As Boolean = False
    Friend NomeProgramma As String = My.Application.Info.ProductName.ToString
    Friend Versione As String = My.Application.Info.Version.ToString
    ''' <summary>
    ''' XOR key for the user key in Generacodice; changing it changes every code that Generacodice
    ''' produces.
    ''' </summary>
    Friend ChiaveProtezione As String = "Cx56Vt87AnMb62024"
    Friend CodiceSalvato As String = ""

    ''' <summary>
    ''' ScrivePenslic writes this value as the code line, but LeggePensLic reads that line into
    ''' CodiceSalvato, not back into this field.
    ''' </summary>
    Friend CodiceRegistrazione As String = "N"
    Friend Data As Date = Date.Now
    Friend AnnoRiferimento As String = "2024"
    Friend AnnoLetto As String = ""
    Friend Informa As String = ""
    Friend GiorniTotali As String
    Friend GiorniUtilizzo As String
    Friend DatoCripTato As String
    Friend Stampa As Boolean = False

    Private _NomeUtente As String = "XXX"
    Private _Organizzazione As String = "YYY"
    Private _Localita As String = "Z"
    Private _Registrazione As Boolean = False
    Private _Dimostrativo As Boolean = True
    Private _Segreto As String
    ''' <summary>
    ''' Used only by the Segreto setter as the XOR key for the secret.
    ''' </summary>
    Private _Password As String = "ProvaPassword"

    Sub New()


        ' AnnoLetto starts equal to the reference year, so it can only differ after LeggePensLic
        ' reads another year from the file.
        AnnoLetto = AnnoRiferimento
    End Sub
    Friend Property NomeUtente As String
        Get
            Return _NomeUtente
        End Get
        Set(ByVal value As String)
            _NomeUtente = value
        End Set
    End Property
    Friend Property Organizzazione As String
        Get
            Return _Organizzazione
        End Get
        Set(ByVal value As String)
            _Organizzazione = value
        End Set
    End Property
    Friend Property Localita As String
        Get
            Return _Localita
        End Get
        Set(ByVal value As String)
            _Localita = value
        End Set
    End Property

    Friend Property Registrazione As Boolean
        Get
            Return _Registrazione
        End Get
        Set(ByVal value As Boolean)
            _Registrazione = value
        End Set
    End Property

  
    Friend Property Segreto As String
        Get
            Return _Segreto
        End Get
        Set(ByVal value As String)
            _Segreto = value
            ' Every assignment recomputes DatoCripTato as a 15-character alphanumeric string. It
            ' becomes empty when the secret is empty or yields fewer than 15 usable characters.
            DatoCripTato = CriptaDato(_Segreto, _Password, 15)
        End Set
    End Property

    ''' <summary>
    ''' The code is built in three steps: a user key of 3-character chunks from the fields, then an
    ''' XOR with ChiaveProtezione, then a 15-character check string. Run ControllaEsattezzaDati
    ''' first. If the user key comes back empty, CriptaDato returns empty, and GeneraValoreControllo
    ''' then divides by a zero length.
    ''' </summary>
    Friend Function Generacodice() As String
        Dim ChiaveUtente = Me.GeneraChiaveUtente(3)
        ' The output length counts the fields with their spaces, while the user key does not. With
        ' 10 + 3 + 7 characters and no spaces, the length is 20.
        Dim DatoCriptato As String = Me.CriptaDato(ChiaveUtente, Me.ChiaveProtezione, Me._NomeUtente.Length + Me._Localita.Length + Me._Organizzazione.Length)
        Dim NumeroControllo = Me.GeneraValoreControllo(DatoCriptato, 15)
        Return NumeroControllo
    End Function
    ''' <summary>
    ''' Joins the space-free fields in rounds of Lung characters each. The result is as long as all
    ''' three stripped fields together, or empty when that total is under 15.
    ''' </summary>
    Private Function GeneraChiaveUtente(ByVal Lung As Integer) As String

        Dim _Nome As String
        Dim _Localita As String
        Dim _Socio As String
        Dim _Stringatrovata As String
        Dim _nomeOrig As String
        Dim _LocalitaOrig As String
        Dim _SocioOrig As String

        _nomeOrig = Me._NomeUtente.Replace(" ", "")
        _LocalitaOrig = Me._Localita.Replace(" ", "")
        _SocioOrig = Me._Organizzazione.Replace(" ", "")
        'Elimina eventuali numeri
        _Nome = ""
        ' Digits are shifted to letters only in name and location; the organization keeps its
        ' digits.
        Me.EliminaNumero(_nomeOrig, _Nome)
        _nomeOrig = _Nome
        _Localita = ""
        Me.EliminaNumero(_LocalitaOrig, _Localita)
        _LocalitaOrig = _Localita
        Dim CodUtente As String = ""
        ' Example with Lung 3, a 10-character name N, location L of 3 and organization O of 7. The
        ' rounds give N1-3 L1-3 O1-3, then N4-6 O4-6, then N7-9 O7, then N10. The total length is
        ' 20.
        Do
            _Stringatrovata = ""
            Me.RiduciParola(_nomeOrig, _Stringatrovata, Lung)
            CodUtente = CodUtente & _Stringatrovata
            Me.RiduciParola(_LocalitaOrig, _Stringatrovata, Lung)
            CodUtente = CodUtente & _Stringatrovata
            Me.RiduciParola(_SocioOrig, _Stringatrovata, Lung)
            CodUtente = CodUtente & _Stringatrovata
            If _nomeOrig = "" And _LocalitaOrig = "" And _SocioOrig = "" Then
                Exit Do
            End If
        Loop

        If CodUtente.Length < 15 Then
            Return ""
        End If
        Return CodUtente
    End Function

    ''' <summary>
    ''' Repeats the secret to at least 200 characters and XORs it with the cycling password. It
    ''' keeps only results that are ASCII digits or letters, up to Lunghezza of them. If fewer are
    ''' found, it returns empty.
    ''' </summary>
    Private Function CriptaDato(ByVal Segreto As String,
                            ByVal Password As String,
                            ByVal Lunghezza As Integer)
        Dim Dato As String = ""
        Dim Risultato As String = ""
        Dim CarattereI As String
        Dim Valore1 As Integer
        Dim Valore2 As Integer
        Dim Indice As Integer
        Dim lnpassword As Long
        Dim LenDato As Integer
        Dim LenRis As Integer
        Dim Cont As Integer

        Dim auxi As Integer
        If Segreto = "" Then Return ""
        ' The loop exits on the first pass at or past 200, so a secret whose length does not
        ' divide 200 gives a longer Dato.
        Do
            Dato = Dato + Segreto
            If Dato.Length >= 200 Then Exit Do
        Loop Until Dato.Length = 200

        lnpassword = Password.Length
        Risultato = New String(" "c, Lunghezza)
        Indice = 1
        LenDato = Dato.Length
        For Cont = 1 To LenDato
            Try
                ' A true comparison is -1 in VB, so auxi runs 1..n. For example, with n = 5, Cont
                ' = 5 gives 0 + 5 = 5 (password index 4) and Cont = 6 gives 1 (index 0).
                auxi = Cont Mod lnpassword - lnpassword * (Cont Mod lnpassword = 0)
                Valore2 = Asc(Password.Chars(auxi - 1))
                CarattereI = Chr(Asc(Dato.Chars(Cont - 1)) Xor Valore2)
                Valore1 = Asc(CarattereI)
                Select Case Valore1
                    Case 48 To 57, 65 To 90, 97 To 122
                        Mid(Risultato, Indice, 1) = CarattereI
                        Indice += 1
                        If Indice > Lunghezza Then Exit For
                End Select
            Catch ex As Exception
                VBGenerali.ShowError()
            End Try
        Next
        ' The padding is spaces and kept characters are never spaces, so the trimmed length equals
        ' the number of characters placed.
        If Risultato.Trim.Length < Lunghezza Then
            Return ""
        Else
            If Risultato.Trim.Length > Lunghezza Then
                Risultato = Risultato.Substring(0, Lunghezza)
            End If
            Return Risultato
        End If
    End Function
    ''' <summary>
    ''' Sums the character codes of DatoIn. Starting from a position derived from its length, it
    ''' takes the sum modulo successive primes in the table. Each remainder is mapped to a letter or
    ''' digit until lunghezza characters are collected. DatoIn must not be empty.
    ''' </summary>
    Private Function GeneraValoreControllo(ByRef DatoIn As String, ByVal lunghezza As Integer) As String
        Dim TabPrimi() As Integer =
            {7, 11, 13, 17, 19, 23, 29, 31, 37, 41, 43, 47, 53, 59, 61, 67, 71, 73, 79, 83, 89, 97, 101, 103, 107, 109, 113, 127, 131, 137, 139}
        Dim LenDato As Integer
        Dim Somma As Long = 0
        Dim Valore As Integer
        Dim Posizione As Integer
        Dim ValoreFin As String
        Dim Cont As Integer

        LenDato = DatoIn.Length

        For Cont = 0 To DatoIn.Length - 1
            Valore = Asc(DatoIn.Chars(Cont))
            Somma = Somma + Valore
        Next

        ' A 20-character input gives 139 Mod 20 = 19, already below 29. A 30-character input gives
        ' 19 too. Larger results are halved until the start index is below 29.
        Posizione = 139 Mod DatoIn.Length

        Do While Posizione >= TabPrimi.Length - 2

            Posizione = Posizione / 2

        Loop
        Dim CharControllo As String
        Dim iPos1 As Integer
        Dim Carattere1 As String
        ValoreFin = ""
        Do
            ' After the last prime, index 30, the scan wraps to the first prime.
            If Posizione > TabPrimi.Length - 1 Then Posizione = 0
            Valore = CInt(Somma Mod TabPrimi(Posizione))
            CharControllo = TrovaLetteraAscii(Valore)
            ' Remainders are never negative, so TrovaLetteraAscii never returns -1 here. Each pass
            ' adds one character, and the result has exactly lunghezza characters.
            If CharControllo > 0 Then
                iPos1 = CharControllo
                Carattere1 = Chr(iPos1)
                ValoreFin = ValoreFin & Carattere1
            End If
            If ValoreFin.Length >= lunghezza Then Exit Do
            Posizione = Posizione + 1
        Loop

        Return ValoreFin

    End Function

    ''' <summary>
    ''' Cuts the first Lung characters off _Valore into _Stringatrovata. A shorter word is moved
    ''' whole and _Valore becomes empty. An empty word yields an empty chunk.
    ''' </summary>
    Private Sub RiduciParola(ByRef _Valore As String, ByRef _Stringatrovata As String, ByVal Lung As Integer)
        Dim _nomeParola As String
        Dim _LenParola As Integer

        _Stringatrovata = ""
        _nomeParola = _Valore
        _LenParola = _Valore.Length
        If _LenParola = 0 Then Exit Sub
        If _LenParola < Lung Then
            _Stringatrovata = _nomeParola
            _Valore = ""
        Else
            _Stringatrovata = _nomeParola.Substring(0, Lung)
            _Valore = _nomeParola.Remove(0, Lung)
        End If

    End Sub


    ''' <summary>
    ''' Applies the minimum sizes the code generator needs, counted without spaces. FlagMessaggio
    ''' only controls whether message boxes appear; the result is the same.
    ''' </summary>
    Friend Function ControllaEsattezzaDati(Optional FlagMessaggio As Boolean = True) As Boolean
        Dim _nomeOrig As String
        Dim _LocalitaOrig As String
        Dim _SocioOrig As String
        Try

            _nomeOrig = Me._NomeUtente.Replace(" ", "")
            _LocalitaOrig = Me._Localita.Replace(" ", "")
            _SocioOrig = Me._Organizzazione.Replace(" ", "")

            ' The minimums 10 + 3 + 7 give at least 20 characters, above the 15 that
            ' GeneraChiaveUtente requires.
            If _nomeOrig.Length < 10 Then
                If FlagMessaggio Then MsgBox("IL numero di caratteri del nome utente deve essere almeno di 10" & vbCrLf &
                        "File non creato", MsgBoxStyle.Critical, "Attenzione")
                Return False
            End If
            If _LocalitaOrig.Length <> 3 Then
                If FlagMessaggio Then MsgBox("La località sembra errata" & vbCrLf &
                        "File non creato", MsgBoxStyle.Critical, "Attenzione")
                Return False
            End If
            If _SocioOrig.Length < 7 Then
                If FlagMessaggio Then MsgBox("Il numero di caratteri dell'organizzazione deve essere almeno di 7" & vbCrLf &
                        "File non creato", MsgBoxStyle.Critical, "Attenzione")
                Return False
            End If
        Catch ex As NullReferenceException

            ' A field set to Nothing fails here without any message, even when FlagMessaggio is
            ' True.
            Return False

        Catch ex As Exception

            MostraErrore(ex, "Controllo dati inseriti", "")
            Return False

        End Try
        Return True
    End Function
    ''' <summary>
    ''' Repeatedly shifts a code until it falls on an ASCII digit or letter. For example, 40 becomes
    ''' 100 ('d'). 10 becomes 64 and then 122 ('z'). 130 becomes 3 and then 51 ('3').
    ''' </summary>
    Private Function TrovaLetteraAscii(ByRef _Codice As Integer) As Integer
        'A-Z 0-9 a-z   >
        Dim _TemValore As Integer
        Dim _ValoreFinale As Integer


        _ValoreFinale = _Codice
        Do
            _TemValore = _ValoreFinale
            Select Case _TemValore
                Case 0 To 9
                    _ValoreFinale = _ValoreFinale + 48
                Case 10 To 36
                    _ValoreFinale = _ValoreFinale + 54
                Case 37 To 47
                    _ValoreFinale = _ValoreFinale + 60
                Case 58 To 64
                    _ValoreFinale = _ValoreFinale + 58
                Case 91 To 96
                    _ValoreFinale = _ValoreFinale + 21
                Case 123 To 127
                    _ValoreFinale = _ValoreFinale - 5
                Case 48 To 57, 65 To 90, 97 To 122
                    Exit Do
                ' Codes above 127 are brought down by 127 and mapped again.
                Case Is > 127
                    _ValoreFinale = _ValoreFinale - 127
                ' Only negative codes reach this case, and they return -1.
                Case Else
                    _ValoreFinale = -1
                    Exit Do
            End Select
        Loop
        Return _ValoreFinale

    End Function
    ''' <summary>
    ''' Replaces each digit 0-9 (codes 48-57) with the letter 50 codes higher, 'b' to 'k'. Other
    ''' characters pass through, so the length is kept.
    ''' </summary>
    Private Sub EliminaNumero(ByVal ValoreIn As String, ByRef ValoreFin As String)
        Dim nome As String
        Dim Codice As Integer
        ValoreFin = ""

        For cont = 0 To ValoreIn.Length - 1
            nome = ValoreIn.Substring(cont, 1)

            Codice = Asc(nome)

            Select Case Codice
                Case 48 To 57
                    Codice += 50
            End Select
            ValoreFin = ValoreFin & Chr(Codice)
        Next
    End Sub
    Private Sub GeneraChiave(ByVal TestoHash As String, ByVal DatoCriptato As String)
        Dim Cont As Integer = 0
        Dim DatoEff As String
        Dim DatoStampa As String
        Dim Valore As Integer
        Dim TestoRisultato As String
        DatoEff = DatoCriptato
        ' Each character code goes through the same shifting table as TrovaLetteraAscii, but a
        ' negative code is kept as it is instead of becoming -1.
        Do While Cont < DatoEff.Length
            Valore = Asc(Mid(DatoEff, Cont + 1, 1))
            Do
                Select Case Valore
                    Case 0 To 9
                        Valore += 48
                    Case 10 To 36
                        Valore += 54
                    Case 37 To 47
                        Valore += 60
                    Case 58 To 64
                        Valore += 58
                    Case 91 To 96
                        Valore += 21
                    Case 123 To 127
                        Valore -= 5
                    Case 48 To 57, 65 To 90, 97 To 122
                        Exit Do
                    Case Is > 127
                        Valore -= 127
                    Case Else
                        Exit Do
                End Select
            Loop
            DatoStampa = Chr(Valore)
            TestoRisultato = TestoRisultato & DatoStampa
            Cont += 1
        Loop


        TestoHash = TestoRisultato

    End Sub
    ''' <summary>
    ''' Replaces PensLic.dat in the current directory with eight lines. LeggePensLic reads them back
    ''' in the same order. Returns False after removing the file from the startup folder if writing
    ''' fails.
    ''' </summary>
    Private Function ScrivePenslic() As Boolean
        Try
            Dim Filename As String = "PensLic.dat"
            If System.IO.File.Exists(Filename) Then
                System.IO.File.Delete(Filename)
            End If
            Using writer As New System.IO.StreamWriter("Penslic.dat", True)
                writer.WriteLine(NomeProgramma)
                writer.WriteLine(Versione)
                writer.WriteLine(_NomeUtente)
                writer.WriteLine(_Localita)
                writer.WriteLine(_Organizzazione)
                writer.WriteLine(CodiceRegistrazione)
                ' The date is written in the current culture's short format. LeggePensLic converts
                ' it back with the same culture, so both sides must stay in step.
                writer.WriteLine(DateTime.Now.ToShortDateString)
                writer.WriteLine(AnnoRiferimento)
                writer.Close()
            End Using
        Catch ex As Exception
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\PensLic.dat")
            ' Only users outside the Administrators role see the hint to run as administrator; the
            ' method returns False either way.
            If Not My.User.IsInRole(ApplicationServices.BuiltInRole.Administrator) Then
                MessageBox.Show("Per il salvataggio in uscita è necessario eseguire  il programma come amministratore", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            End If
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Fills the fields from PensLic.dat in the order ScrivePenslic writes them. Returns False when
    ''' the file is missing or a line cannot be read or converted. The stored code is not checked
    ''' here.
    ''' </summary>
    Friend Function LeggePensLic() As Boolean

        ' The flag is cleared on the shared instance before reading, so it stays False whatever
        ' this method returns.
        VbAvvioPensione.ProPro.UtenteRegistrato = False

        Dim Filename As String = "PensLic.dat"
        Dim NumRiga As Integer
        Dim Giorni As Date

        If File.Exists(Filename) = False Then

            Return False

        Else
            Dim fileReader As New StreamReader("PensLic.dat")
            Try
                Me.NomeProgramma = fileReader.ReadLine()
                Me.Versione = fileReader.ReadLine()
                Me._NomeUtente = fileReader.ReadLine()
                Me._Localita = fileReader.ReadLine()
                Me._Organizzazione = fileReader.ReadLine()
                Me.CodiceSalvato = fileReader.ReadLine()

                ' Reading into a Date forces the conversion here, so a malformed date line goes to
                ' the Catch and returns False.
                Giorni = fileReader.ReadLine()
                Me.Data = Giorni

                Me.AnnoLetto = fileReader.ReadLine()

            Catch ex As Exception

                MostraErrore(ex, "Legge Penslic", "")
                Return False

            Finally

                fileReader.Close()

            End Try
        End If
        Return True
    End Function

    ''' <summary>
    ''' Deletes the file from the startup folder. It returns True even when deletion fails, after
    ''' showing the error.
    ''' </summary>
    Friend Function CancellaPenslic() As Boolean
        Try
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\PensLic.dat") Then
                My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\PensLic.dat")

            End If
        Catch ex As Exception

            MostraErrore(ex, "Cancella Penslic", "")

        End Try
        Return True

    End Function

    Private Function EldazaDatoCriptaS(ByVal Segreto As String,
                                 ByVal Password As String,
                                 ByVal Lunghezza As Integer) As String
        Dim Dato As String = ""
        Dim Risultato As String = ""
        Dim CarattereI As String = ""
        Dim Valore1 As Integer
        Dim Valore2 As Integer
        Dim Indice As Integer
        Dim lnpassword As Long

        If Segreto = "" Then
            Exit Function
        End If

        ' Dato starts as one copy and grows by whole copies until it reaches at least 150
        ' characters.
        Dato = Segreto
        Do
            Dato = Dato + Segreto
            If Len(Dato) >= 150 Then
                Exit Do
            End If
        Loop Until Len(Dato) = 150

        lnpassword = Len(Password)
        Indice = 1
        For Cont = 1 To Len(Dato)
            Valore1 = Asc(CarattereI)
            Select Case Valore1
                Case 48 To 57, 65 To 90, 97 To 122
                    Mid(Risultato, Indice, 1) = CarattereI
                    Indice = Indice + 1
                    If Indice > Lunghezza Then
                        Exit For
                    End If
            End Select
        Next Cont
        Return Risultato

    End Function
    Private Function EldazaCriptaDato(ByVal Segreto As String,
                                ByVal Password As String) As String

        Dim CarattereI As String = ""
        Dim Valore2 As Integer
        Dim lnpassword As Long
        Dim Risultato As String

        lnpassword = Password.Length

        ' An empty secret returns empty before any XOR is done.
        If Segreto = "" Then
            Return ""
        End If
        Risultato = ""
        Risultato = Risultato.PadRight(Segreto.Length)
        Dim Indice As Integer
        For Cont = 1 To Segreto.Length

            Indice = Cont Mod lnpassword - lnpassword * (Cont Mod lnpassword = 0)

            Valore2 = Asc(Password.Chars(Indice))
            CarattereI = Chr(Asc(Segreto.Chars(Cont - 1)) Xor Valore2)
            Risultato = Risultato & CarattereI
        Next Cont
        Return Risultato

    End Function
    ''' <summary>
    ''' Scales the serial number according to Tipo and returns the scaled value. StringaValore is
    ''' filled with one letter per digit, offset from a base letter chosen by parity and the last
    ''' digit.
    ''' </summary>
    Private Function EldaZaValoreSerialeDisco(ByVal NumerodiSerie As Long, ByRef StringaValore As String, ByVal Tipo As Integer) As Decimal
        Dim ValoreNumerico As Decimal
        Dim StringaNumerica As String
        Dim LunghezzaStringaNumerica As Integer
        Dim CifraControllo As Integer
        Dim ValoreLettera As Integer
        Dim Lettera As String

        '97 e 123
        If Tipo = 1 Then
            If NumerodiSerie < 200000000 Then
                ValoreNumerico = NumerodiSerie
            Else
                ValoreNumerico = NumerodiSerie \ 7
            End If
        ElseIf Tipo = 2 Then
            If NumerodiSerie < 100000000 Then
                ValoreNumerico = NumerodiSerie \ 3
            Else
                ValoreNumerico = NumerodiSerie \ 13
            End If
        Else
            ValoreNumerico = (NumerodiSerie \ 17) * 7
        End If
        StringaNumerica = Trim(Str(ValoreNumerico))
        LunghezzaStringaNumerica = Len(StringaNumerica)
        CifraControllo = Val(Microsoft.VisualBasic.Right(StringaNumerica, 1))
        ' Example for Tipo 1 with 1234: the value is even and ends in 4, so the base is 68 and the
        ' digits become "EFGH". With 1235, the value is odd and the base is 102, so the digits
        ' become "ghijk".
        If ValoreNumerico Mod 2 = 0 Then
            ValoreLettera = 64 + CifraControllo
        Else
            ValoreLettera = 97 + CifraControllo
        End If
        For Cont = 1 To LunghezzaStringaNumerica
            Lettera = Lettera & Chr(Asc(Mid(StringaNumerica, Cont, 1)) + ValoreLettera - 48)
        Next
        StringaValore = Lettera
        Return ValoreNumerico
    End Function


End Class
