' Reads and writes Windows INI settings through the kernel32 profile-string functions, raising an
' exception on failure when the caller asks for it. IniRead and IniWrite are independent and take
' the file path on every call, so no file state is kept between calls. The private routines read
' an INI file line by line, classifying each line as section, comment or key line, and respond to
' dialog and button events.
Imports System.IO
Imports System.Runtime.InteropServices

Public Class ClsFileINI
#Region "Dichiarazioni API "

    ''' <summary>
    ''' Declare Auto marshals strings as Unicode on current Windows, selecting the wide-character
    ''' variants of both functions.
    ''' </summary>
    Private Declare Auto Function GetPrivateProfileString Lib "kernel32.dll" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer

    Private Declare Auto Function WritePrivateProfileString Lib "kernel32.dll" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer

#End Region

    Friend Function IniRead(ByVal Filename As String, ByVal Section As String, ByVal Key As String, Optional ByVal lpDefault As String = "", Optional bRaiseError As Boolean = False) As String
        ' GetPrivateProfileString fills this buffer and returns how many characters it copied,
        ' excluding the terminator; the Substring below keeps just those.
        Dim sLeggi As String = New String(CType(" ", Char), 255)       'buffer atto a ricevere il dato letto
        Dim nLenLetta As Integer
        nLenLetta = GetPrivateProfileString(Section, Key, lpDefault, sLeggi, sLeggi.Length, Filename)

        ' A zero length counts as failure only when bRaiseError is set, otherwise the empty result
        ' is returned; the message separates a missing file from a wrong section, key or denied
        ' access.
        If nLenLetta = 0 AndAlso bRaiseError Then
            Dim sMessErrore As String

            If File.Exists(Filename) = False Then
                sMessErrore = "Impossibile aprire il file INI" & Filename
            Else
                sMessErrore = "La sezione o la chiave sono errate oppure l’accesso al file non è consentito"
            End If

            Throw New Exception(sMessErrore)
        Else
            IniRead = sLeggi.Substring(0, nLenLetta)
        End If
    End Function

    Friend Function IniWrite(ByVal Filename As String, ByVal Section As String, ByVal Key As String, ByVal Value As String, Optional bRaiseError As Boolean = False) As Boolean
        Dim nScritture As Integer

        ' WritePrivateProfileString returns zero on failure; the count is turned into the Boolean
        ' result whether or not an exception was requested.
        nScritture = WritePrivateProfileString(Section, Key, Value, Filename)
        If nScritture = 0 And bRaiseError Then
            Dim sMessErrore As String

            If File.Exists(Filename) = False Then
                sMessErrore = "Impossibile aprire il file INI" & Filename
            Else
                sMessErrore = "Accesso al file non consentito"
            End If
            Throw New Exception(sMessErrore)
        End If

        IniWrite = CType(IIf(nScritture = 0, False, True), Boolean)

    End Function


    Private Sub ReadFile(ByVal File As String)

        ' The Finally closes the reader even when reading throws.
        Dim sr As StreamReader = New StreamReader(File)
        Try
        Dim strTemp As String
        Dim count As Short = -1

        While sr.EndOfStream = False

            strTemp = sr.ReadLine()

            ' Section headers lose their brackets and increase the section count; lines starting
            ' with ';' are comments; on other lines any text from a ';' after the first character
            ' is dropped as an inline comment.
            If strTemp <> vbNullString Then

                If strTemp.StartsWith("[") Then

                    count += 1S

                    strTemp = strTemp.Remove(0, 1)
                    If strTemp.Length > 0 Then
                        strTemp = strTemp.Remove(strTemp.Length - 1, 1)
                    End If

                Else

                    If strTemp.StartsWith(";") Then

                        'In questo caso la linea è un Commento, Blocco Il processamento


                    Else

                        If strTemp.IndexOf(";") > 0 Then
                            strTemp = strTemp.Remove(strTemp.IndexOf(";"))
                        End If

                    End If

                End If

            End If

        End While

        Finally
            sr.Close()
        End Try

    End Sub


    Private Sub strOpen_Click(sender As Object, e As EventArgs)

        ' Limits the dialog to .ini files and reads the chosen file only when the user confirms
        ' with OK.
        Dim ofdr As OpenFileDialog = New OpenFileDialog()

        ofdr.Filter = "Impostazioni di configurazione|*.ini"

        If ofdr.ShowDialog() = DialogResult.OK Then

            'Subroutine ReadFile
            'Funzione Atta ad eseguire la lettura del file 
            'passato attravero la procedura, una volta letto 
            'il contenuto del file, è possibile procedere con 
            'l'analisi , la ricerca e la manipolazione dei dati 

            ReadFile(ofdr.FileName)

        End If

    End Sub

    Private Sub strExit_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub strClearList_Click(sender As Object, e As EventArgs)

        ' Asks for confirmation and returns at once when the answer is No.
        If MessageBox.Show("Eliminare tutti gli elementi dela lista?", "INI Reader", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Return
        End If

    End Sub
End Class
