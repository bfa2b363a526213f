''' <summary>
''' Shows where the Stipendi, ArcPensDip and Irpef databases are and lets the user point each one to
''' a new file. On load, the labels are filled from the shared settings and the grid is bound to
''' DsArchivi.Settaggio. One handler serves all four change buttons and tells them apart by the
''' sender's name. It gets a path from TrovaArchivi and rejects it if the path is empty or the file
''' name differs from the expected one. After the user confirms, it writes the path to the matching
''' label and shared setting, then calls ScrivePensSET.
''' </summary>
Public Class FrmImpostazioni
    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub

    Private Sub CmdCambia_Click(sender As Object, e As EventArgs) Handles CmdCambiaCartellaArchivi.Click, CmdCambiaDipende.Click, CmdCambiaIrpef.Click, CmdCambiaStipendi.Click
        Dim PathFile$, FiltroArchivo$, NomeArchivoValido$, NuovoPersorsoArchivo$, NomeArchivioDaPrendere$
        NomeArchivioDaPrendere = sender.name
        FiltroArchivo = "(*.mdb)|*.mdb"
        PathFile = ""
        NomeArchivoValido = ""
        NuovoPersorsoArchivo = ""

        ' The expected file name depends on which button raised the event; the archive-folder
        ' button leaves it empty.
        Select Case sender.name
            Case "CmdCambiaStipendi"
                NomeArchivoValido = "Stipendi.mdb"
            Case "CmdCambiaDipende"
                NomeArchivoValido = "ArcPensDip.mdb"
            Case "CmdCambiaIrpef"
                NomeArchivoValido = "Irpef.mdb"
            Case "CmdCambiaCartellaArchivi"
                NomeArchivoValido = ""
        End Select

        TrovaArchivi(PathFile, NomeArchivoValido, FiltroArchivo, NuovoPersorsoArchivo)

        ' Dir returns just the file name, so choosing C:\Dati\stipendi.MDB gives stipendi.MDB,
        ' which matches Stipendi.mdb once both are put in upper case.
        Dim NomeArchivioNelPersorso As String = Dir(NuovoPersorsoArchivo, FileAttribute.Normal)

        If NuovoPersorsoArchivo = "" Or UCase(NomeArchivioNelPersorso) <> UCase(NomeArchivoValido) Then
            ' controllo che non sia vuoto e che il nome sia esattamente uguale a quello giusto
            MsgBox("Posizione archivio  sconosciuta", MsgBoxStyle.Critical, "Attenzione")
        Else
            ' vado avanti
            Dim RispMSg As MsgBoxResult
            RispMSg = MsgBox("Salvo la nuova posizione dell'archivio?", MsgBoxStyle.OkCancel, "Attenzione")

            If RispMSg = MsgBoxResult.Ok Then

                ' assegno a videata ed a Vbavvio pensione il nuovo 
                ' persorso del database

                Select Case sender.name

                    Case "CmdCambiaStipendi"
                        EtiArchiviStipendi.Text = NuovoPersorsoArchivo
                        VbAvvioPensione.DatabaseStipendi = NuovoPersorsoArchivo

                    Case "CmdCambiaDipende"
                        EtiArchiviDipende.Text = NuovoPersorsoArchivo
                        DatabaseArcPensDip = NuovoPersorsoArchivo

                    Case "CmdCambiaIrpef"
                        EtiArchiviIrpef.Text = NuovoPersorsoArchivo
                        DatabaseIrpef = NuovoPersorsoArchivo

                    Case "CmdCambiaCartellaArchivi"


                End Select

                ' The restart prompt appears only if ScrivePensSET reports success.
                If ScrivePensSET() = True Then
                    Dim Risp As MsgBoxResult
                    Risp = MsgBox("Salvataggio effettuato - E' necessario riavviarre il programma", MsgBoxStyle.OkCancel, RegApplicazione)

                    ' End stops the program at once; Cancel keeps it running with the new path
                    ' already held in memory.
                    If Risp = MsgBoxResult.Ok Then
                        End
                    End If

                End If



            End If

        End If

    End Sub

    Private Sub FrmImpostazioni_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        EtiArchiviStipendi.Text = DatabaseStipendi
        EtiArchiviDipende.Text = DatabaseArcPensDip
        EtiArchiviIrpef.Text = DatabaseIrpef
        EtiCartellaArchivi.Text = CartellaArchivi
        GrdArchivi.DataSource = DsArchivi.Settaggio
    End Sub
End Class
