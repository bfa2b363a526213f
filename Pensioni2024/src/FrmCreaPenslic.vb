' Runs the licence registration form, using the shared ProPro object as its only data store. The
' name, organisation and region fields are bound to ProPro and copied back into it as they change.
' The create button validates those values and writes them to PensLic.dat. The register button
' compares the typed code with one produced by ProPro and, on a match, marks the user registered
' and writes the file again so that it carries the code.
Imports System.IO
Imports System.Net.Mail
Imports System.Net.Mime

Public Class FrmCreaPenslic
    Private Posta As New MailMessage
    ''' <summary>
    ''' Full path of the written licence file; it stays empty until CmdCreaFile_Click_1 writes the
    ''' file successfully.
    ''' </summary>
    Private FilePenslic As String = ""
    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()
        CmbRegione.DataSource = ProPro.TabRegione
        CmbRegione.DisplayMember = "NomeRegione"
        CmbRegione.ValueMember = "SiglaRegione"


    End Sub

    Private Sub FrmCreaPenslic_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Registered users only see their saved code, read-only, and lose every button that would
        ' create, send or redo a registration.
        If ProPro.UtenteRegistrato Then
            EtiRegistrazione.Text = "Utente registrato"
            Me.CmdCreaFile.Visible = False
            Me.CmdInvia.Visible = False
            Me.CmdRegistra.Visible = False
            Me.TxtCodiceSalvato.Enabled = False
            Me.TxtCodiceSalvato.Text = ProPro.CodiceSalvato

        Else
            ' verifica se è vecchio formato
            EtiRegistrazione.Text = "Utente non registrato"
            ' In Visual Basic a String compared with Nothing is also equal when it is empty, so a
            ' blank name or version discards all earlier ProPro fields and starts again from a new
            ' ClsRegistrazione.
            If ProPro.NomeProgramma = Nothing Or ProPro.Versione = Nothing Then
                ProPro = Nothing
                ProPro = New ClsRegistrazione

            End If
            EtiProgramma.Text = ProPro.NomeProgramma
            EtiVersioneProgramma.Text = ProPro.Versione

            TxtUtente.Text = ProPro.NomeUtente
            TxtSocieta.Text = ProPro.Organizzazione
            CmbRegione.SelectedValue = ProPro.Localita
            ' Keeps the new-registration button and the create-file button mutually exclusive,
            ' whatever visibility the designer gave CmdCreaFile.
            Me.CmdNuovaRegistrazione.Visible = Not (CmdCreaFile.Visible)
            Me.TxtUtente.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Enter moves to the next field, and from the region combo wraps back to TxtUtente; Ctrl+Enter
    ''' moves back, except from TxtUtente, which is treated as the first field. SuppressKeyPress
    ''' stops the Enter key from also reaching the control.
    ''' </summary>
    Private Sub Tasto_Down(sender As Object, e As KeyEventArgs) Handles TxtUtente.KeyDown, TxtSocieta.KeyDown, CmbRegione.KeyDown
        Dim Name As String = sender.name
        Select Case e.KeyValue
            Case Keys.Enter
                If Not e.Control Then
                    e.SuppressKeyPress = True
                    If Name = "CmbRegione" Then
                        Me.TxtUtente.Focus()
                    Else
                        Me.SelectNextControl(ActiveControl, True, True, True, True)
                    End If
                Else
                    e.SuppressKeyPress = True
                    If Name = "TxtUtente" Then
                        Exit Sub
                    Else
                        Me.SelectNextControl(ActiveControl, False, True, True, True)
                    End If
                End If
        End Select
    End Sub


    Private Sub Controllo_Lascia(sender As Object, e As EventArgs) Handles CmbRegione.Leave, TxtUtente.Leave, TxtSocieta.Leave

        sender.backcolor = Color.White

    End Sub

    Private Sub Controllo_Enter(sender As Object, e As EventArgs) Handles CmbRegione.Enter, TxtUtente.Enter, TxtSocieta.Enter

        sender.backcolor = Color.LightYellow

    End Sub

    Private Sub CmdInvia_Click(sender As Object, e As EventArgs) Handles CmdInvia.Click
        Try

            MsgBox("Inviare il file 'penslic.dat'" + vbCrLf + vbCrLf + "creato nella cartella del programma a :" + vbCrLf + vbCrLf + "registrazione@programma.example", MsgBoxStyle.Information, "Attenzione")
        Catch ex As Exception
            MostraErrore(ex, "Invio messaggio", "")
        End Try

    End Sub


    ''' <summary>
    ''' Recreates the licence file from scratch, eight lines in a fixed order, and returns True only
    ''' when every line was written.
    ''' </summary>
    Private Function ScrivePenslic() As Boolean
        ScrivePenslic = False
        If File.Exists("PensLic.dat") Then
            File.Delete("PensLic.dat")
        End If

        Try

            Using pFile As StreamWriter = IO.File.AppendText("PensLic.dat")


                pFile.WriteLine(ProPro.NomeProgramma)
                pFile.WriteLine(ProPro.Versione)
                pFile.WriteLine(ProPro.NomeUtente)
                pFile.WriteLine(ProPro.Localita)
                pFile.WriteLine(ProPro.Organizzazione)
                pFile.WriteLine(ProPro.CodiceRegistrazione)
                ' The date follows the current culture's short date format, so its text depends on
                ' the machine's regional settings.
                pFile.WriteLine(Date.Now.ToShortDateString)
                pFile.WriteLine(ProPro.AnnoRiferimento)
                pFile.Close()
            End Using
        Catch ex As Exception
            ' On a write error the file in the startup folder is removed, and users without
            ' administrator rights are told to run the program as administrator.
            My.Computer.FileSystem.DeleteFile(Application.StartupPath + "\PensLic.dat")
            If Not My.User.IsInRole(ApplicationServices.BuiltInRole.Administrator) Then
                ' non è amministratore
                MessageBox.Show("Per il salvataggio in uscita è necessario eseguire  il programma " & "come amministratore", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            ScrivePenslic = False

            Exit Function
        End Try
        Return True
    End Function

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Copies each edit into ProPro as it happens, so the values written by ScrivePenslic and
    ''' checked by ControllaEsattezzaDati are always the latest ones on screen.
    ''' </summary>
    Private Sub TxtUtente_TextChanged(sender As Object, e As EventArgs) Handles TxtUtente.TextChanged, TxtSocieta.TextChanged, CmbRegione.TextChanged
        If sender.focus = False Then Exit Sub
        Try
            Select Case sender.name
                Case "TxtUtente"
                    ProPro.NomeUtente = sender.text
                Case "TxtSocieta"
                    ProPro.Organizzazione = sender.text
                Case "CmbRegione"
                    ' The region is stored as the combo's SelectedValue (the abbreviation), not
                    ' the displayed text.
                    ProPro.Localita = CmbRegione.SelectedValue

            End Select
        Catch ex As Exception

            MostraErrore(ex, "Inserimento dati", "")
        End Try
    End Sub

    ''' <summary>
    ''' Builds a message with Penslic.Dat as a binary attachment carrying the file's creation, write
    ''' and access times, then sends it through the given SMTP server. A send failure is only
    ''' printed to the console, and the attachment details are printed whether or not sending
    ''' succeeded.
    ''' </summary>
    Shared Sub CreateMessageWithAttachment(ByVal server As String)

        ' Create the message and specify the sender, recipient, and message body.
        Dim nomeFile As String = "Penslic.Dat"
        Dim message As New MailMessage("mittente@programma.example", "File Penslic.")


        ' Create  the file attachment for this e-mail message.

        Dim data As New Attachment(nomeFile, MediaTypeNames.Application.Octet)

        ' Add time stamp information for the file.
        Dim disposition As System.Net.Mime.ContentDisposition = data.ContentDisposition
        disposition.CreationDate = System.IO.File.GetCreationTime(nomeFile)
        disposition.ModificationDate = System.IO.File.GetLastWriteTime(nomeFile)
        disposition.ReadDate = System.IO.File.GetLastAccessTime(nomeFile)
        ' Add the file attachment to this e-mail message.
        message.Attachments.Add(data)


        'Send the message.
        Dim client As New SmtpClient(server)

        Try

            client.Send(message)

        Catch ex As Exception
            Console.WriteLine("Exception caught in CreateMessageWithAttachment(): {0}", ex.ToString())
        End Try
        disposition = data.ContentDisposition
        Console.WriteLine("Content disposition")
        Console.WriteLine(disposition.ToString())
        Console.WriteLine("File {0}", disposition.FileName)
        Console.WriteLine("Size {0}", disposition.Size)
        Console.WriteLine("Creation {0}", disposition.CreationDate)
        Console.WriteLine("Modification {0}", disposition.ModificationDate)
        Console.WriteLine("Read {0}", disposition.ReadDate)
        Console.WriteLine("Inline {0}", disposition.Inline)
        Console.WriteLine("Parameters: {0}", disposition.Parameters.Count)
        For Each d As DictionaryEntry In disposition.Parameters
            Console.WriteLine("{0} = {1}", d.Key, d.Value)
        Next
        ' The attachment is disposed only after its disposition has been printed.
        data.Dispose()
    End Sub

    ''' <summary>
    ''' Starts a new registration: shows the create button, clears the saved code so a fresh one can
    ''' be typed, and shows the running assembly version.
    ''' </summary>
    Private Sub CmdNuovaRegistrazione_Click(sender As Object, e As EventArgs) Handles CmdNuovaRegistrazione.Click
        CmdCreaFile.Visible = True
        CmdInvia.Visible = True
        CmdInvia.Visible = False
        CmdRegistra.Visible = False
        TxtCodiceSalvato.Enabled = True
        TxtCodiceSalvato.Text = ""

        EtiVersioneProgramma.Text = My.Application.Info.Version.ToString

    End Sub




    Private Sub CmdCreaFile_VisibleChanged(sender As Object, e As EventArgs)
        Me.CmdNuovaRegistrazione.Visible = Not CmdCreaFile.Visible
    End Sub


    ''' <summary>
    ''' A typed code counts only when it equals ProPro.Generacodice. On a match the code is stored,
    ''' the user is flagged registered and the file is rewritten so that it now includes the
    ''' registration code. On a mismatch nothing changes on screen, although CodiceSalvato keeps the
    ''' typed text.
    ''' </summary>
    Private Sub CmdRegistra_Click(sender As Object, e As EventArgs) Handles CmdRegistra.Click
        ProPro.CodiceSalvato = TxtCodiceSalvato.Text
        Dim MyCode As String = ProPro.Generacodice

        If ProPro.CodiceSalvato = MyCode Then
            'registrazione ok
            ProPro.CodiceRegistrazione = MyCode
            ProPro.UtenteRegistrato = True
            ScrivePenslic()
            EtiRegistrazione.Text = "Registrazione Avvenuta"

        End If

    End Sub

    Private Sub CmdCreaFile_Click_1(sender As Object, e As EventArgs) Handles CmdCreaFile.Click
        ' Validation must pass before anything is written; if it fails, the old file and
        ' FilePenslic stay as they were.
        If Not ProPro.ControllaEsattezzaDati(True) Then Exit Sub

        If ScrivePenslic() Then

            FilePenslic = Application.StartupPath + "\PensLic.dat"

        End If

    End Sub

    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles Label13.Click

    End Sub


End Class
