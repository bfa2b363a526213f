' Starts the program and loads its data. Main lets only one copy run, checks the registration, and
' finds the three Access archives (Stipendi, Irpef, ArcPensDip), either from PensSET.dat or by
' searching. It then builds the OleDb connections, fills the module-wide datasets, and shows the
' main MDI form. LeggePensSET and ScrivePensSET share an eleven-line layout of PensSET.dat, so the
' two must change together. Connection strings must be set before any loader runs, and
' CaricaDatiNelDataSet must run before CaricaDatiTabelle and the Istat and tax objects that read
' its tables. CambiaSettaggio repeats the same search-connect-load path when the archives are
' changed.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Xml
Imports GarmeTia
Imports CNPensST
Imports Pensioni_2024.VbClassiPensione
Imports Pensioni_2024.VbStrutture

''' <summary>
''' Holds the state that every form shares: archive paths, connection strings, loaded datasets,
''' calculation flags and the calculator objects. Because the members are Friend fields of a module,
''' any code can change them at any time, and the loaders here assume they start empty.
''' </summary>
Module VbAvvioPensione
    Friend CartellaArchivi As String = ""
    ''' <summary>
    ''' "NESSUNO" is the code for "no employee selected". It is also the Anagrafe key that
    ''' CaricaDipendeIniziale looks up as backup data.
    ''' </summary>
    Friend CodiceDipende As String = "NESSUNO"
    Friend RegSezione As String = ""
    Friend RegApplicazione As String = ""
    Friend RegApplicazioneSicurezza As String
    ''' <summary>
    ''' Full file paths of the three archives. They are read from and written to PensSET.dat and are
    ''' the input to AggiornaStringaConnessioneDatabase.
    ''' </summary>
    Friend DatabaseArcPensDip As String = ""
    Friend DatabaseIrpef As String = ""
    Friend DatabaseStipendi As String = ""
    Friend StringaConPensDip As String = ""
    Friend StringaConStipendi As String = ""
    Friend StringaConIrpef As String = ""
    Friend StringaConArchivi_Pensione As String = ""

    '****************************************** Dichiarazione Dataset Tabelle Caricate *********************+
    Friend DsIrpef As New DataSet
    ''' <summary>
    ''' Shared datasets, filled once at startup and cleared and refilled by CambiaSettaggio. Rows
    ''' added here stay in memory until other code saves them.
    ''' </summary>
    Friend DsStipendi As New DataSet
    Friend DsCalcoli As New DtsCalcoli
    Friend DsPensione As New DtsPensione

    Friend DsArcPensDip As New DtsArcDipPens
    Friend DsArchivi As New DtsArchivi
    Friend DsRiscatto As New DtSRiscatto
    Friend DsArchivi_Pensione As New DtsArchivi_Pensione
    Friend DsCarriera As New DtsCarriera
    Friend DsRiepilogoStipendi As New DtsRiepilogoStipendi
    Friend DsResoconti As New DtsResoconti

    ''' <summary>
    ''' Holds its columns only after CreaTabellaRegione has run; no rows are added in this module.
    ''' </summary>
    Friend TabRegione As New DataTable
    Friend DatoFormat As String = ""
    Friend AltriAnni As Integer = 0
    Friend CodiceRegione As String = ""
    Friend NomeRegione As String = ""
    Friend CodiceDipendeSalvatoInUscita As String = ""
    Friend CodiceSettoreCalcolo As String = ""

    ''' <summary>
    ''' "S" makes ScrivePensSET store the current employee code so it is reopened at the next start.
    ''' Any other value stores an empty code.
    ''' </summary>
    Friend FlagSalvaAlluscita As String = "S"
    ''' <summary>
    ''' Integer and Boolean switches that select which calculations run. This module only declares
    ''' them; other code sets and reads them.
    ''' </summary>
    Friend FlagCalcolaPensione As Integer = 0
    Friend FlagCalcolaCarriera As Integer = 0
    Friend FlagCalcolaStipendio As Integer = 0
    Friend FlagCalcolaBuonuscita As Integer = 0
    Friend FlagInquadramenti As Integer = 0
    Friend FlagTipoCalcoloTFR As Integer = 0
    Friend FlagQuota96 As Boolean = False
    Friend FlagUsaDatiTabellaServiziPreruolo As Boolean = False
    Friend FlagContributivo12_13 As Boolean = False

    ''' <summary>
    ''' Defaults to "Scuola". LeggePensSET also restores this value when the last line of
    ''' PensSET.dat is empty or missing.
    ''' </summary>
    Friend FlagSettoreLavoro As String = "Scuola"
    ''' <summary>
    ''' Percentages used in TFR calculations. A value of 0 is treated as unset and replaced by 100
    ''' in SettaggioInizialePosizioneArchivi and EldazaLeggeSettaggio.
    ''' </summary>
    Friend AliquotaStipendioTFR As Integer = 0
    Friend AliquotaIISTFR As Single = 0
    ''' <summary>
    ''' Set to 33 here and set again in Main before any calculation runs.
    ''' </summary>
    Friend AliquotaPensioneContributiva As Single = 33.0F

    '******************* Dichiarazione Oggetti Data Adapter**************
    Friend CnPensDip As New System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Each connection gets its string from AggiornaStringaConnessioneDatabase or
    ''' ApplicaStringaConnessioneDatabase. An empty ConnectionString is the signal Main and
    ''' CambiaSettaggio use to rebuild it.
    ''' </summary>
    Friend CnIrpef As New System.Data.OleDb.OleDbConnection
    Friend CnStipendi As New System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' These adapters live at module level, unlike the local ones in the loaders, so the commands
    ''' that VBGenerali.CreaComandi builds for them stay available to other code after loading.
    ''' </summary>
    Friend DaAnagrafe As New System.Data.OleDb.OleDbDataAdapter
    Friend DaDatiPeriodiPensione As New System.Data.OleDb.OleDbDataAdapter
    Friend DaStipendiMensili As New System.Data.OleDb.OleDbDataAdapter
    Friend DaQueServiziRuolo As New System.Data.OleDb.OleDbDataAdapter
    Friend DaServiziPreRuolo As New System.Data.OleDb.OleDbDataAdapter
    Friend DaServiziRuolo As New System.Data.OleDb.OleDbDataAdapter
    Friend DaCompensiMensiliTotali As New System.Data.OleDb.OleDbDataAdapter
    Friend DaPercentualePensioneContributivo As New System.Data.OleDb.OleDbDataAdapter
    Friend DaCompensiMensiliDirigenti As New System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Registration object. Main sets its UtenteRegistrato flag, and ControllaCodiciLic may replace
    ''' the whole instance.
    ''' </summary>
    Friend ProPro As New ClsRegistrazione
    ''' <summary>
    ''' Calculator objects created once and shared by the forms. Main gives CAV_IndiciIstat and
    ''' CAV_CalcoloTasse_Dll their tables after loading.
    ''' </summary>
    Friend CAV_TFS_TFR As New Cls_TFS_TFR
    Friend CAV_Eta As New VbClassiPensione.ClsEta
    Friend CAV_TabellaDatiUtili As New CslTabellaDatiUtiliPensione
    Friend CAV_DatePensionamento As New ClsDatePensionamento
    Friend CAV_IndiciIstat As New ClsIndiciIstat
    Friend CAV_DatiCalcolati As New VbClassiPensione.ClsDatiCalcolati
    Friend CAV_CalcoloPensione As New ClsCalcolo_Pensione
    Friend CAV_CalcoloTasse_Dll As New GarmeTia.ClsCalcolo_Tasse
    Friend CAV_CalcolaTasseBuonuscita As New GarmeTia.ClsTasseBuonuscita
    Friend CAV_StipendioMensile As New ClsStipendioMensile
    ''' <summary>
    ''' The employee currently open. CodiceDipende drives whether "Salva con nome" is enabled and
    ''' what ScrivePensSET stores.
    ''' </summary>
    Friend DatiAnagrafe As New ClsAnagrafe
    Friend Const AnnoIniziale As Integer = 2008
    ''' <summary>
    ''' Copied into AltriAnni at the start of Main.
    ''' </summary>
    Friend Const AltriAnniDopoIndice As Integer = 25
    ''' <summary>
    ''' Expiry date set in Main. The program warns when fewer than 30 days remain before it.
    ''' </summary>
    Friend DataSca As Date
    Friend DataScaProva As Date
    ''' <summary>
    ''' Not a constant, because the settings routines reset it to 1/1/2001 whenever it holds a date
    ''' before the end of 1900.
    ''' </summary>
    Friend DataCambioDirettoreAmmin As Date = #1/1/2001#
    Friend Const DataCambioLireEuro As Date = #12/31/2001#
    Friend Const DataInizio92 As Date = #1/1/1992#
    Friend Const DataFine92 As Date = #12/31/1992#
    Friend Const DataFine95 As Date = #12/31/1995#
    Friend Const DataInizio95 As Date = #1/1/1995#
    Friend Const DataInizio96 As Date = #1/1/1996#
    Friend Const DataLuglio96 As Date = #7/1/1996#
    Friend Const DataGennaio97 As Date = #1/1/1997#
    Friend Const DataFine2000 As Date = #12/31/2000#
    Friend Const DataInizio2001 As Date = #1/1/2001#
    Friend Const DataFine2001 As Date = #12/31/2001#
    Friend Const DataInizio2002 As Date = #1/1/2002#
    Friend Const DataLuglio2003 As Date = #7/1/2003#
    Friend Const DataFine2006 As Date = #12/31/2006#
    Friend Const DataInizio2007 As Date = #1/1/2007#
    Friend Const DataFine2010 As Date = #12/31/2010#
    Friend Const DataFine2011 As Date = #12/31/2011#
    Friend FlagProva As Boolean = False
    Friend Const DataErrataP As Date = #1/1/1900#
    Friend Const ValoreErratoP As Integer = -2000
    Friend Sep As Integer
    Friend SepC As Integer
    Friend FlagImportiInEuro As Integer

    ''' <summary>
    ''' Runs the startup steps in order: settings, single-instance guard, registration, archive
    ''' location, connections, data loading, the current employee, and the main window. Any step
    ''' that calls End terminates the whole process, not only this routine.
    ''' </summary>
    <STAThread()>
    Public Sub Main()
        ' FlagProva decides at the end of Main whether the test-only menus and FrmVaria are
        ' available.
        FlagProva = False
        DataScaProva = DateSerial(2024, 4, 1)
        Dim e As Exception
        Try

            ' Everything from here to the mutex must succeed, because RegApplicazione names both
            ' the mutex and the registry section. A failure here ends the program.
            AltriAnni = AltriAnniDopoIndice
            DataSca = DateSerial(2025, 3, 1)

            RegSezione = "ProgrammiNapCarNET"
            RegApplicazione = My.Application.Info.ProductName.ToString()
            RegApplicazioneSicurezza = My.Application.Info.ProductName.ToString() & "\Sicurezza"
        Catch e
            VBGenerali.MostraErrore(e, "Errore in Avvio il programma viene terminato", "")
            End
        End Try

        ' The mutex is Static, so it stays referenced for the whole of Main and the name remains
        ' held while the program runs. The first instance owns it from creation.
        Static cl As New System.Threading.Mutex(True, RegApplicazione)

        ' In the first instance WaitOne succeeds at once because the thread already owns the
        ' mutex. In a second instance the other process holds the name, the one-millisecond wait
        ' times out, and the program ends.
        If Not cl.WaitOne(1, False) Then
            MessageBox.Show("ATTENZIONE" & vbCrLf & "Il programma risulta già in esecuzione!" & vbCrLf & "Impossibile continuare", RegApplicazione, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        End If

        ' Registration is checked before the start dialog. A missing licence file, a failed code
        ' check or any exception leaves UtenteRegistrato False, and the program still continues.
        AliquotaPensioneContributiva = 33.0F
        Try
            If ProPro.LeggePensLic() = False Then
                ProPro.UtenteRegistrato = False
            Else
                ProPro.UtenteRegistrato = ControllaCodiciLic()

            End If
        Catch ex As Exception
            ProPro.UtenteRegistrato = False
        End Try
        ' The start dialog is modal and any exception it throws is ignored, so startup continues
        ' after it closes.
        Try
            FrmAvvioPensione.ShowDialog()
        Catch ex As Exception

        End Try

        ProPro.GiorniTotali = 30
        ProPro.GiorniUtilizzo = 29
        ' DateDiff counts days from today to DataSca. With 20 days left it returns 20 and the
        ' warning shows. After expiry the value is negative, so the warning keeps showing.
        If DateDiff(DateInterval.Day, Today, DataSca) < 30 Then
            MsgBox("Mancano meno di 30 giorni alla scadenza del programma" & vbLf & "Scaricare la nuova versione", 16, "Attenzione")
        End If
        ' Saved settings take priority. The file search runs only when PensSET.dat cannot be
        ' opened, and if that search fails, the settings file is removed and the program ends.
        If Not LeggePensSET() Then
            If Not SettaggioInizialePosizioneArchivi() Then
                MsgBox("Impossibile Trovare gli archivi il programma  viene terminato", 16, "Attenzione ")
                CancellaPensSET()
                End
            End If
        End If
        Try
            ' An empty string on any connection means it has never been built, or
            ' ApreTutteLeConnessioni cleared it after a failed open. The loop rebuilds all three
            ' and re-runs the archive search after each failed attempt.
            If CnIrpef.ConnectionString = "" Or CnStipendi.ConnectionString = "" Or CnPensDip.ConnectionString = "" Then
                Do While AggiornaStringaConnessioneDatabase() = False
                    If Not SettaggioInizialePosizioneArchivi() Then
                        MsgBox("Impossibile Trovare gli archivi il programma  viene terminato", 16, "Attenzione ")
                        CancellaPensSET()
                        End
                    End If
                Loop
            End If
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Errore in Avvio il programma potrebbe non funzionare correttamente", "")
            End
        End Try
        ' Order matters here. The dataset loaders fill the tables that the next lines hand to
        ' CAV_IndiciIstat and CAV_CalcoloTasse_Dll, and CaricaDipendeIniziale needs Anagrafe. One
        ' exception stops the remaining steps and only shows a message.
        Try
            ' VBGenerali.Separatore_Decimale runs before any table loads.
            VBGenerali.Separatore_Decimale()
            CaricaDatiNelDataSet()
            CaricaDsIrpef()
            CaricaDataSetRiscatto()
            CreaTabellePerDati()
            CaricaDatiImportoMassimoPensionabile()
            CaricaDatiTabelle()
            ' DsStipendi.IndiciIstat comes from the Irpef archive, loaded near the end of
            ' CaricaDatiNelDataSet.
            CAV_IndiciIstat.TabellaIndiciIstat = DsStipendi.Tables("IndiciIstat")
            CAV_IndiciIstat.RivalutaIstat(-1)
            CAV_CalcoloTasse_Dll.Ds_Irpef = DsIrpef
            CaricaDipendeIniziale()
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "", "")
        End Try
        ' "Salva con nome" makes sense only for a real employee. The placeholder code "NESSUNO",
        ' in any letter case, disables it.
        If DatiAnagrafe.CodiceDipende.ToUpper = "NESSUNO" Then
            MdiFrmBase.MnuSalvaConNome.Enabled = False
        Else
            MdiFrmBase.MnuSalvaConNome.Enabled = True
        End If
        If ImpostaDocumentoCampione() Then
        End If
        ' Outside test mode, the tables, TFS print, old-age dates and APE commands are hidden or
        ' disabled. In test mode the FrmVaria window opens beside the main form.
        If Not FlagProva Then
            MdiFrmBase.GroupBox1.Visible = False
            MdiFrmBase.MnuTabelle.Enabled = False
            MdiFrmBase.MNUStampaTFS.Enabled = False
            MdiFrmBase.MnuDatePensioneVecchiaia.Enabled = False
            MdiFrmBase.CmdAPE.Enabled = False
        Else
            FrmVaria.Show()
            FrmVaria.Top = 600
        End If
        ' The main form is shown modally. When it closes, control returns here and End terminates
        ' the process.
        MdiFrmBase.MnuEsportaTabelle.Enabled = False
        MdiFrmBase.ShowDialog()

        End
    End Sub

    ''' <summary>
    ''' Finds the three archive files, saves their paths to PensSET.dat and applies defaults to the
    ''' TFR rates and DataCambioDirettoreAmmin. Stipendi.mdb is searched first: in the program
    ''' folder, then in the Archivi subfolder, then through VbSceltaArchivi.TrovaArchivi. The folder
    ''' where it is found becomes CartellaArchivi, the first place searched for the other two files.
    ''' Answering No to a "proseguo?" question ends the program, and every completed run returns
    ''' True.
    ''' </summary>
    Friend Function SettaggioInizialePosizioneArchivi() As Boolean
        SettaggioInizialePosizioneArchivi = False
        Dim DescrFileArchivi As String = "(*.mdb)|*.mdb"
        Dim NomeArchivio As String

        ' *************************** Cerca Archivio Stipendi *********************************

        CartellaArchivi = Application.StartupPath & "\"
' Each label marks a retry point. Answering Yes to "riprovo?" jumps back and repeats the whole
' search for that file, including the user dialog.
st:
        ' In both automatic cases CartellaArchivi is set with no trailing backslash, so later
        ' concatenations add "\" themselves.
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Stipendi.mdb") Then
            DatabaseStipendi = Application.StartupPath & "\Stipendi.mdb"
            CartellaArchivi = Application.StartupPath
        ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath & "\Archivi\Stipendi.mdb") Then
            DatabaseStipendi = Application.StartupPath & "\Archivi\Stipendi.mdb"
            CartellaArchivi = Application.StartupPath & "\Archivi"
        ElseIf VbSceltaArchivi.TrovaArchivi(CartellaArchivi, "Stipendi.mdb", DescrFileArchivi, DatabaseStipendi) = False Then
            Dim dr As MsgBoxResult
            dr = MsgBox("File non trovato , riprovo?", MsgBoxStyle.YesNo, "Attenzione")
            If dr = MsgBoxResult.Yes Then
                GoTo st
            Else
                ' Answering No ends the program. Answering Yes leaves the path empty, and
                ' AggiornaStringaConnessioneDatabase will then fail to open that archive.
                If MsgBox("Archivio Stipendi non Impostato, proseguo?", MsgBoxStyle.YesNo, "Attenzione") = MsgBoxResult.No Then
                    End
                Else
                    MsgBox("Archivio Stipendi non Impostato", MsgBoxStyle.Exclamation, "Attenzione")
                End If
            End If
        End If

        '********************* Archivio Irpef ********************************
        NomeArchivio = CartellaArchivi
' Irpef.mdb is looked for next to Stipendi.mdb first, then in the same two fixed folders, then
' through the dialog.
ir:
        If My.Computer.FileSystem.FileExists(NomeArchivio & "\Irpef.mdb") Then
            DatabaseIrpef = NomeArchivio & "\Irpef.mdb"
        ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath & "\Irpef.mdb") Then
            DatabaseIrpef = Application.StartupPath & "\Irpef.mdb"
        ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath & "\Archivi\Irpef.mdb") Then
            DatabaseIrpef = Application.StartupPath & "\Archivi\Irpef.mdb"
        ElseIf VbSceltaArchivi.TrovaArchivi(CartellaArchivi, "Irpef.mdb", DescrFileArchivi, DatabaseIrpef) = False Then
            Dim dr As MsgBoxResult
            dr = MsgBox("File non trovato , riprovo?", MsgBoxStyle.YesNo, "Attenzione")
            If dr = MsgBoxResult.Yes Then
                GoTo ir
            Else
                If MsgBox("Archivio irpef non Impostato, proseguo?", MsgBoxStyle.YesNo, "Attenzione") = MsgBoxResult.No Then
                    End
                Else
                    MsgBox("Archivio IRPEF non impostato", MsgBoxStyle.Exclamation, "Attenzione")
                End If
            End If
        End If

        '********************************** Archivio Pensioni Dipendenti *************************************+
pd:
        ' ArcPensDip.Mdb follows the same order as Irpef.mdb. File checks on Windows ignore case,
        ' so the ".Mdb" spelling still matches.
        If My.Computer.FileSystem.FileExists(NomeArchivio & "\ArcPensDip.Mdb") Then
            DatabaseArcPensDip = NomeArchivio & "\ArcPensDip.Mdb"

        ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath & "\ArcPensDip.Mdb") Then
            DatabaseArcPensDip = Application.StartupPath & "\ArcPensDip.Mdb"

        ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath & "\Archivi\ArcPensDip.Mdb") Then
            DatabaseArcPensDip = Application.StartupPath & "\Archivi\ArcPensDip.Mdb"
        ElseIf VbSceltaArchivi.TrovaArchivi(CartellaArchivi, "ArcPensDip.Mdb", DescrFileArchivi, DatabaseArcPensDip) = False Then
            Dim dr As MsgBoxResult
            dr = MsgBox("File non trovato , riprovo?", MsgBoxStyle.YesNo, "Attenzione")
            If dr = MsgBoxResult.Yes Then
                GoTo pd
            Else
                If MsgBox("Archivio ArcPensDip non Impostato, proseguo?", MsgBoxStyle.YesNo, "Attenzione") = MsgBoxResult.No Then
                    End
                Else
                    MsgBox("Archivio ArcPensDip non impostato", MsgBoxStyle.Exclamation, "Attenzione")
                End If
            End If
        End If

        ' A saved employee code shorter than seven characters, or saving turned off, is replaced
        ' with the "NESSUNO" placeholder. For example, an empty code becomes "NESSUNO".
        If FlagSalvaAlluscita = "N" Or CodiceDipendeSalvatoInUscita.Length < 7 Then
            CodiceDipendeSalvatoInUscita = "NESSUNO"
        End If


        ' Comparing with Nothing tests for the type's default, so a stored 0 rate is treated as
        ' unset and becomes 100.
        If AliquotaStipendioTFR = Nothing Then
            AliquotaStipendioTFR = 100
        End If
        If AliquotaIISTFR = Nothing Then
            AliquotaIISTFR = 100
        End If
        ' A date before the end of 1900, including an unset Date, is replaced with 1/1/2001.
        If DataCambioDirettoreAmmin < DateSerial(1900, 12, 31) Then
            DataCambioDirettoreAmmin = DateSerial(2001, 1, 1)
        End If

        ' The paths are saved before returning, so the next start can skip this search through
        ' LeggePensSET.
        ScrivePensSET()
        SettaggioInizialePosizioneArchivi = True
    End Function


    '********************+++ Legge settaggio iniziale ****************************************
    Private Function LeggePensSET() As Boolean
        ' Restores the settings written by ScrivePensSET, one value per line in the same order.
        ' Returns False only when PensSET.dat cannot be opened. That is Main's signal to run the
        ' file search.
        Dim objReader As System.IO.StreamReader
        Try

            ' A missing file makes the StreamReader constructor throw, and the outer Catch turns
            ' that into False.
            objReader = New System.IO.StreamReader(Application.StartupPath & "\PensSET.dat")
            Try
                ' The order of these reads must match the order of the writes in ScrivePensSET.
                ' Swapping two lines would put, for example, a path into a rate.
                CartellaArchivi = objReader.ReadLine()
                DatabaseArcPensDip = objReader.ReadLine()
                DatabaseIrpef = objReader.ReadLine()
                DatabaseStipendi = objReader.ReadLine()
                ' Option Strict is off, so each text line is converted to the field's numeric
                ' type. Text that cannot be converted throws, which stops the remaining reads.
                AliquotaStipendioTFR = objReader.ReadLine()
                AliquotaIISTFR = objReader.ReadLine()
                FlagSalvaAlluscita = objReader.ReadLine()
                CodiceDipendeSalvatoInUscita = objReader.ReadLine()
                CodiceRegione = objReader.ReadLine()
                NomeRegione = objReader.ReadLine()
                FlagSettoreLavoro = objReader.ReadLine()
            Catch ex As Exception
                ' A read or conversion failure shows an error, but the function still returns
                ' True. Any fields after the failing line keep their earlier values.
                VBGenerali.ShowError()
            Finally
                objReader.Close()
            End Try
            ' In VB an empty string and Nothing compare equal, so a file that ends before this
            ' line also restores "Scuola".
            If FlagSettoreLavoro = "" Then FlagSettoreLavoro = "Scuola"

        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Rewrites PensSET.dat from scratch with the current paths and options. Returns False, after
    ''' removing any partial file, when writing fails. Outside an administrator account it also
    ''' tells the user that saving needs administrator rights.
    ''' </summary>
    Friend Function ScrivePensSET() As Boolean
        Dim strCodiceUscita As String
        Try
            ' The file is deleted first, so the append-mode writer below always starts an empty
            ' file.
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\PensSET.dat")
        Catch ex As Exception

        End Try
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\PensSET.dat") = True Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\PensSET.dat")
        End If
        strCodiceUscita = DatiAnagrafe.CodiceDipende
        ' The employee code is stored only when FlagSalvaAlluscita is "S". Any other value writes
        ' an empty line, which LeggePensSET reads back as an empty code.
        If FlagSalvaAlluscita <> "S" Then
            strCodiceUscita = ""
        End If
        Try
            ' The write order here defines the file layout that LeggePensSET reads back.
            Using objWriter As New System.IO.StreamWriter(Application.StartupPath & "\PensSET.dat", True)
                objWriter.WriteLine(CartellaArchivi)
                objWriter.WriteLine(DatabaseArcPensDip)
                objWriter.WriteLine(DatabaseIrpef)
                objWriter.WriteLine(DatabaseStipendi)
                objWriter.WriteLine(AliquotaStipendioTFR)
                objWriter.WriteLine(AliquotaIISTFR)
                objWriter.WriteLine(FlagSalvaAlluscita)
                objWriter.WriteLine(strCodiceUscita)
                objWriter.WriteLine(CodiceRegione)
                objWriter.WriteLine(NomeRegione)
                objWriter.WriteLine(FlagSettoreLavoro)

                objWriter.Close()
            End Using
        Catch ex As Exception
            ' A half-written file would load shifted values at the next start, so it is removed
            ' and the next start falls back to the file search.
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\PensSET.dat") = True Then
                My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\PensSET.dat")
            End If
            If My.User.IsInRole(ApplicationServices.BuiltInRole.Administrator) = False Then
                MessageBox.Show("Per il salvataggio in uscita è necessario eseguire  il programma come amministratore", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End If
            Return False

        End Try

        Return True
    End Function

    ''' <summary>
    ''' Removes PensSET.dat if it exists and ignores any failure. It returns True in every case.
    ''' </summary>
    Friend Function CancellaPensSET() As Boolean

        Try
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\PensSET.dat") = True Then
                My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\PensSET.dat")
            End If
        Catch ex As Exception

        End Try


        Return True
    End Function

    ''' <summary>
    ''' Fills DsArcPensDip, DsCarriera and DsStipendi from the three archives, one connection at a
    ''' time. Each connection is closed in a Finally even after an error. It then gives every
    ''' ServiziRuolo row that has no salary class name a generated one. A failed Fill shows a
    ''' message and leaves the remaining tables of that block empty, and loading continues with the
    ''' next archive.
    ''' </summary>
    Private Sub CaricaDatiNelDataSet()
        Dim strSelect As String = ""
        ' MissingSchemaAction.AddWithKey brings in the primary keys with the schema. Later
        ' Rows.Find calls, such as the "NESSUNO" lookup in CaricaDipendeIniziale, depend on those
        ' keys.
        strSelect = "SELECT * FROM anagrafe"
        Dim cnSql As New System.Data.OleDb.OleDbCommand(strSelect, CnPensDip)

        DaAnagrafe.SelectCommand = cnSql
        DaAnagrafe.MissingSchemaAction = MissingSchemaAction.AddWithKey
        VBGenerali.CreaComandi(DaAnagrafe)


        strSelect = "SELECT * FROM TabMansione"
        Dim cmSql As New System.Data.OleDb.OleDbCommand(strSelect, CnPensDip)
        ' TabMansione is filled twice from this one adapter: into DsArcPensDip here and into
        ' DsStipendi later. The second Fill opens and closes CnPensDip by itself, because that
        ' connection is closed by then.
        Dim daMansione As New System.Data.OleDb.OleDbDataAdapter(cmSql)

        daMansione.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSelect = "SELECT * FROM TipoPensione"
        Dim cmSql5 As New System.Data.OleDb.OleDbCommand(strSelect, CnPensDip)
        Dim daTipoPensione As New System.Data.OleDb.OleDbDataAdapter(cmSql5)
        daTipoPensione.MissingSchemaAction = MissingSchemaAction.AddWithKey


        strSelect = "SELECT * FROM TipoDatiUtiliPensione"
        ' This adapter is not given AddWithKey, so its table gets no key from the database schema.
        Dim cmSql6 As New System.Data.OleDb.OleDbCommand(strSelect, CnPensDip)
        Dim daTipoUtiliPensione As New System.Data.OleDb.OleDbDataAdapter(cmSql6)

        '************** Motivazione Serizio Ruolo per gli anni da 2002 a 2007 ************
        strSelect = "SELECT * FROM TabMotivazione"
        ' TabMotivazione goes into DsCarriera under the name TabMotivazione_Archivio, not into
        ' DsArcPensDip.
        Dim cmSql7 As New System.Data.OleDb.OleDbCommand(strSelect, CnPensDip)
        Dim daMotivazione As New System.Data.OleDb.OleDbDataAdapter(cmSql7)
        daMotivazione.MissingSchemaAction = MissingSchemaAction.AddWithKey

        ' **************+++ Tipm Mesi per la Griglia Pensione *****************************************
        strSelect = "SELECT * FROM TipoMesi"
        Dim cmSql8 As New System.Data.OleDb.OleDbCommand(strSelect, CnPensDip)
        Dim daTipoMesi As New System.Data.OleDb.OleDbDataAdapter(cmSql8)
        daTipoMesi.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSelect = "SELECT * FROM TipoPreruolo"
        Dim cmSql9 As New System.Data.OleDb.OleDbCommand(strSelect, CnPensDip)
        Dim daTipoPreruolo As New System.Data.OleDb.OleDbDataAdapter(cmSql9)
        daTipoPreruolo.MissingSchemaAction = MissingSchemaAction.AddWithKey


        strSelect = "Select * FROM DatiPeriodiPensione"
        Dim cmSql10 As New System.Data.OleDb.OleDbCommand(strSelect, CnPensDip)
        DaDatiPeriodiPensione.SelectCommand = cmSql10
        DaDatiPeriodiPensione.MissingSchemaAction = MissingSchemaAction.AddWithKey
        VBGenerali.CreaComandi(DaDatiPeriodiPensione)

        strSelect = "SELECT * FROM ServiziPreruolo"
        Dim cmSql11 As New System.Data.OleDb.OleDbCommand(strSelect, CnPensDip)
        DaServiziPreRuolo.SelectCommand = cmSql11
        DaServiziPreRuolo.MissingSchemaAction = MissingSchemaAction.AddWithKey
        VBGenerali.CreaComandi(DaServiziPreRuolo)

        strSelect = "SELECT * FROM ServiziRuolo"
        Dim cmSql12 As New System.Data.OleDb.OleDbCommand(strSelect, CnPensDip)
        DaServiziRuolo.SelectCommand = cmSql12
        DaServiziRuolo.MissingSchemaAction = MissingSchemaAction.AddWithKey
        VBGenerali.CreaComandi(DaServiziRuolo)

        strSelect = "SELECT * FROM CompensiMensiliTotali"
        Dim cmSql14 As New System.Data.OleDb.OleDbCommand(strSelect, CnPensDip)
        DaCompensiMensiliTotali.SelectCommand = cmSql14
        DaCompensiMensiliTotali.MissingSchemaAction = MissingSchemaAction.AddWithKey
        VBGenerali.CreaComandi(DaCompensiMensiliTotali)

        strSelect = "SELECT * FROM CompensiMensiliDirigenti"
        Dim cmSql15 As New System.Data.OleDb.OleDbCommand(strSelect, CnPensDip)
        DaCompensiMensiliDirigenti.SelectCommand = cmSql15
        DaCompensiMensiliDirigenti.MissingSchemaAction = MissingSchemaAction.AddWithKey
        VBGenerali.CreaComandi(DaCompensiMensiliDirigenti)


        Try
            If CnPensDip.State = ConnectionState.Closed Then
                CnPensDip.Open()
            End If
            DaAnagrafe.Fill(DsArcPensDip, "Anagrafe")
            daMansione.Fill(DsArcPensDip, "TabMansione")
            daTipoPensione.Fill(DsArcPensDip, "TipoPensione")
            ' The fills share one Try, so the first failing table stops the ones after it.
            daMotivazione.Fill(DsCarriera, "TabMotivazione_Archivio")
            DaDatiPeriodiPensione.Fill(DsArcPensDip, "DatiPeriodiPensione")
            daTipoMesi.Fill(DsArcPensDip, "TipoMesi")
            daTipoUtiliPensione.Fill(DsArcPensDip, "TipoDatiUtiliPensione")
            daTipoPreruolo.Fill(DsArcPensDip, "TipoPreruolo")
            DaServiziPreRuolo.Fill(DsArcPensDip, "ServiziPreruolo")
            DaServiziRuolo.Fill(DsArcPensDip, "ServiziRuolo")
            DaCompensiMensiliTotali.Fill(DsArcPensDip, "CompensiMensiliTotali")
            DaCompensiMensiliDirigenti.Fill(DsArcPensDip, "CompensiMensiliDirigenti")
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Apre archivio anagrafe", "")
        Finally
            CnPensDip.Close()
        End Try

        '********************* Caricamento dii Dati in Dataset Stipendi *****************************************************

        strSelect = "SELECT DataInizio, Eta, [0], [1], [2], [3], [4], [5], [6], [7], [8], [9], [10], [11] FROM PercentualePensioneContributivo"
        ' The columns [0] to [11] hold one value for each month. AggiornaTabellaContributiva later
        ' fills the same columns for its 2019 rows.
        Dim cmSql17 As New System.Data.OleDb.OleDbCommand(strSelect, CnStipendi)
        DaPercentualePensioneContributivo.SelectCommand = cmSql17
        DaPercentualePensioneContributivo.MissingSchemaAction = MissingSchemaAction.AddWithKey
        VBGenerali.CreaComandi(DaPercentualePensioneContributivo)

        ' DISTINCT drops rows that are exact duplicates before they reach the dataset.
        strSelect = "Select distinct * from PosizioniRetributive "
        Dim CmSql1 As New System.Data.OleDb.OleDbCommand(strSelect, CnStipendi)
        Dim DaPosRetr As New System.Data.OleDb.OleDbDataAdapter(CmSql1)
        DaPosRetr.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSelect = "select distinct * from Stipendi "
        Dim CmSql2 As New System.Data.OleDb.OleDbCommand(strSelect, CnStipendi)
        Dim DaStipendi As New System.Data.OleDb.OleDbDataAdapter(CmSql2)
        DaStipendi.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSelect = "select distinct * from funzione"
        Dim CmSql3 As New System.Data.OleDb.OleDbCommand(strSelect, CnStipendi)
        Dim DaFunzione As New System.Data.OleDb.OleDbDataAdapter(CmSql3)
        DaFunzione.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSelect = "select distinct * from vacaaumenti "
        Dim CmSql4 As New System.Data.OleDb.OleDbCommand(strSelect, CnStipendi)
        Dim DaVacaaumenti As New System.Data.OleDb.OleDbDataAdapter(CmSql4)
        DaVacaaumenti.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSelect = "select distinct * from Contingenza"
        Dim CmSql25 As New System.Data.OleDb.OleDbCommand(strSelect, CnStipendi)
        Dim DaContingenza As New System.Data.OleDb.OleDbDataAdapter(CmSql25)
        DaContingenza.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSelect = "select distinct * from CompensoAggiuntivo"
        Dim CmSql26 As New System.Data.OleDb.OleDbCommand(strSelect, CnStipendi)
        Dim DaCompensoAggiuntivo As New System.Data.OleDb.OleDbDataAdapter(CmSql26)
        DaCompensoAggiuntivo.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSelect = "select distinct * from QDateStipendi"
        Dim CmSql27 As New System.Data.OleDb.OleDbCommand(strSelect, CnStipendi)
        Dim DaQDateStipendi As New System.Data.OleDb.OleDbDataAdapter(CmSql27)
        DaQDateStipendi.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSelect = "select distinct * from qdatefunzione "
        Dim CmSql28 As New System.Data.OleDb.OleDbCommand(strSelect, CnStipendi)
        Dim DaQDateFunzione As New System.Data.OleDb.OleDbDataAdapter(CmSql28)
        DaQDateFunzione.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSelect = "select distinct * from qdatevacaaumenti "
        Dim CmSql29 As New System.Data.OleDb.OleDbCommand(strSelect, CnStipendi)
        Dim DaQDateVaca As New System.Data.OleDb.OleDbDataAdapter(CmSql29)
        DaQDateVaca.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSelect = "select distinct * from QDateVacanza "
        Dim CmSql19 As New System.Data.OleDb.OleDbCommand(strSelect, CnStipendi)
        Dim DaQDateVacanza As New System.Data.OleDb.OleDbDataAdapter(CmSql19)
        DaQDateVacanza.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSelect = "select distinct * from qdatecontingenza "
        Dim CmSql30 As New System.Data.OleDb.OleDbCommand(strSelect, CnStipendi)
        Dim DaQDateCont As New System.Data.OleDb.OleDbDataAdapter(CmSql30)
        DaQDateCont.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSelect = "select distinct * from qdatecompensoaggiuntivo "
        Dim CmSql31 As New System.Data.OleDb.OleDbCommand(strSelect, CnStipendi)
        Dim DaQDateCompAgg As New System.Data.OleDb.OleDbDataAdapter(CmSql31)
        DaQDateCompAgg.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSelect = "select distinct * from QDatePercentualePensioneContributivo"
        Dim CmSql18 As New System.Data.OleDb.OleDbCommand(strSelect, CnStipendi)
        Dim DaQDatePensioneContributiva As New System.Data.OleDb.OleDbDataAdapter(CmSql18)
        DaQDatePensioneContributiva.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSelect = "select distinct * from fascestipendio  "
        Dim CmSql32 As New System.Data.OleDb.OleDbCommand(strSelect, CnStipendi)
        Dim DaFascepStip As New System.Data.OleDb.OleDbDataAdapter(CmSql32)
        DaFascepStip.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSelect = "Select distinct * from IndicePIL  "
        Dim CmSql13 As New System.Data.OleDb.OleDbCommand(strSelect, CnStipendi)
        ' Three adapters get no AddWithKey, so their tables carry no primary key.
        Dim DaIndicePIL As New System.Data.OleDb.OleDbDataAdapter(CmSql13)


        strSelect = "Select distinct * from AnniScolastici  "
        Dim CmSql35 As New System.Data.OleDb.OleDbCommand(strSelect, CnStipendi)
        Dim DaAnniSco As New System.Data.OleDb.OleDbDataAdapter(CmSql35)

        strSelect = "Select distinct * from ElementoPerequativo  "
        Dim CmSql16 As New System.Data.OleDb.OleDbCommand(strSelect, CnStipendi)
        Dim DaElementoPerequativo As New System.Data.OleDb.OleDbDataAdapter(CmSql16)

        strSelect = "select * from Vacanza_Contratto"
        Dim CmSql20 As New System.Data.OleDb.OleDbCommand(strSelect, CnStipendi)
        Dim DaVacanza_Contratto As New System.Data.OleDb.OleDbDataAdapter(CmSql20)

        Try
            If CnStipendi.State = ConnectionState.Closed Then
                CnStipendi.Open()
            End If

            DaPercentualePensioneContributivo.Fill(DsStipendi, "PercentualePensioneContributivo")
            DaPosRetr.Fill(DsStipendi, "PosizioniRetributive")
            DaStipendi.Fill(DsStipendi, "Stipendi")
            DaFunzione.Fill(DsStipendi, "Funzione")
            DaVacaaumenti.Fill(DsStipendi, "VacaAumenti")
            DaCompensoAggiuntivo.Fill(DsStipendi, "CompensoAggiuntivo")
            DaContingenza.Fill(DsStipendi, "Contingenza")
            DaQDateStipendi.Fill(DsStipendi, "QDateStipendi")
            DaQDateVaca.Fill(DsStipendi, "QDateVacaAumenti")
            DaQDateCompAgg.Fill(DsStipendi, "QDateCompensoAggiuntivo")
            DaQDateCont.Fill(DsStipendi, "QDateContingenza")
            DaQDatePensioneContributiva.Fill(DsStipendi, "QDatePercentualePensioneContributivo")
            DaIndicePIL.Fill(DsStipendi, "IndicePIL")
            DaAnniSco.Fill(DsStipendi, "AnniScolastici")
            ' This Fill uses CnPensDip, not CnStipendi. ADO.NET opens the closed connection for
            ' this call and closes it again afterwards.
            daMansione.Fill(DsStipendi, "TabMansione")
            DaQDateVacanza.Fill(DsStipendi, "QDateVacanza")

        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Apre archivio stipendi", "")
        End Try
        ' These two tables are in a separate Try, so they still load when the main Stipendi block
        ' failed. The outer Finally closes CnStipendi on every path.
        Try
            Try
                DaElementoPerequativo.Fill(DsStipendi, "ElementoPerequativo")
                DaVacanza_Contratto.Fill(DsStipendi, "Vacanza_Contratto")
            Catch ex As Exception

                VBGenerali.MostraErrore(ex, "Apre archivio Elemento Perequativo", "")
            End Try

        Finally
            CnStipendi.Close()
        End Try

        ' The Istat indices come from the Irpef archive but are stored in DsStipendi, where
        ' RivalutaIstat and CAV_IndiciIstat look for them.
        strSelect = "SELECT * FROM IndiciIstat"
        Dim CmSql21 As New System.Data.OleDb.OleDbCommand(strSelect, CnIrpef)
        Dim DaIndiceIstat As New System.Data.OleDb.OleDbDataAdapter(CmSql21)
        DaIndiceIstat.MissingSchemaAction = MissingSchemaAction.AddWithKey


        Try
            If CnIrpef.State = ConnectionState.Closed Then
                CnIrpef.Open()
            End If
            DaIndiceIstat.Fill(DsStipendi, "IndiciIstat")


        Catch ex As Exception

            VBGenerali.MostraErrore(ex, "Carica Indici Istat", "")
        Finally
            CnIrpef.Close()
        End Try


        ' Generates missing salary class names for ServiziRuolo. Rows starting after 31/12/1995
        ' get VbCarriera.Nomeclasse95 from the start date and AnnoClasseStipendio. Older rows get
        ' "ND". Writing the value changes each such row's state from Unchanged to Modified.
        Try

            Dim Naaa As String
            Dim Mese As Integer
            Dim Drr() As System.Data.DataRow

            Dim DataI As Date


            ' Only rows with a null name are selected, so running this again does not overwrite
            ' names that are already set.
            Drr = DsArcPensDip.ServiziRuolo.Select("NomeClasseStipendio is null")

            For Each Dr As DataRow In Drr


                Naaa = Dr("AnnoClasseStipendio")

                DataI = Dr("DataInizio")
                Mese = Dr("CodiceMansione")

                If DataI > DataFine95 Then
                    Dr("NOmeClasseStipendio") = VbCarriera.Nomeclasse95(DataI, Naaa)
                Else
                    Dr("NOmeClasseStipendio") = "ND"

                End If

            Next

        Catch ex As Exception

            ' An error in any row stops the loop. The rows already updated keep their names, and
            ' the rest stay null.
            MsgBox(ex.Message, 16, "Errore Generale ")
        End Try

    End Sub


    ''' <summary>
    ''' The ORDER BY clauses fix the row order in the DataTables, so code that walks the brackets
    ''' sees them by start date and then by ImportoFinale. A load error is shown, and an
    ''' affected table is then missing or partly filled.
    ''' </summary>
    Friend Sub CaricaDsIrpef()

        ' Each bracket table is loaded together with a DISTINCT list of its Datainizio values.
        ' Callers can pick the valid start date from the short list and then read that date's rows
        ' from the full table.
        Dim strSelect As String = String.Empty
        strSelect = "SELECT * From IRPEF ORDER BY Datainizio,ImportoFinale"
        Dim cmSql9 As New System.Data.OleDb.OleDbCommand(strSelect, CnIrpef)
        Dim daIrpef As New System.Data.OleDb.OleDbDataAdapter(cmSql9)

        strSelect = "SELECT DISTINCT Datainizio From IRPEF ORDER BY Datainizio"
        Dim cmSql10 As New System.Data.OleDb.OleDbCommand(strSelect, CnIrpef)
        Dim DaDatiirpef As New System.Data.OleDb.OleDbDataAdapter(cmSql10)


        strSelect = "Select * from NotaxFamiglia"
        Dim cmSql30 As New System.Data.OleDb.OleDbCommand(strSelect, CnIrpef)
        Dim daNoTaxFamigli As New System.Data.OleDb.OleDbDataAdapter(cmSql30)


        strSelect = "SELECT DISTINCT Datainizio From Riduzioni  ORDER BY Datainizio"
        Dim cmSql22 As New System.Data.OleDb.OleDbCommand(strSelect, CnIrpef)
        Dim daDatiRiduzioni As New System.Data.OleDb.OleDbDataAdapter(cmSql22)

        ' The join adds NomeRiduzione from TipoRiduzioni. A reduction whose code has no match in
        ' TipoRiduzioni is left out of Qriduzioni.
        strSelect = "SELECT Riduzioni.*, TipoRiduzioni.NomeRiduzione FROM Riduzioni , TipoRiduzioni where Riduzioni.CodiceRiduzione = TipoRiduzioni.CodiceRiduzione;"
        Dim cmSql23 As New System.Data.OleDb.OleDbCommand(strSelect, CnIrpef)
        Dim daRiduzioni As New System.Data.OleDb.OleDbDataAdapter(cmSql23)


        strSelect = "SELECT * From IrpefRegionale   ORDER BY Datainizio,ImportoFinale"
        Dim cmSql25 As New System.Data.OleDb.OleDbCommand(strSelect, CnIrpef)
        Dim daIrpefRegionale As New System.Data.OleDb.OleDbDataAdapter(cmSql25)


        ' This list is not ordered, unlike the national IRPEF date list. Each pair shows which
        ' regions have brackets valid from which date.
        strSelect = "SELECT  DISTINCT codiceregione, Datainizio From IRPEFregionale "
        Dim CmSql6 As New System.Data.OleDb.OleDbCommand(strSelect, CnIrpef)
        Dim DaDateIrpefRegionale As New System.Data.OleDb.OleDbDataAdapter(CmSql6)

        strSelect = "SELECT  * From PensioneMinima"
        Dim CmSql7 As New System.Data.OleDb.OleDbCommand(strSelect, CnIrpef)
        Dim daPensioneMinima As New System.Data.OleDb.OleDbDataAdapter(CmSql7)

        Try             ' Dataset data adapter riempito.
            ' The second block below opens CnIrpef without checking its state. That works because
            ' this block's Finally always closes it first.
            If CnIrpef.State = ConnectionState.Closed Then
                CnIrpef.Open()
            End If
            daIrpef.Fill(DsIrpef, "AliquoteIrpef")
            DaDatiirpef.Fill(DsIrpef, "DateIrpef")
            daNoTaxFamigli.Fill(DsIrpef, "NoTaxFamiglia")
            daDatiRiduzioni.Fill(DsIrpef, "DateRiduzioni")
            daRiduzioni.Fill(DsIrpef, "Qriduzioni")
            daIrpefRegionale.Fill(DsIrpef, "IrpefRegione")
            DaDateIrpefRegionale.Fill(DsIrpef, "DateIrpefRegione")
            daPensioneMinima.Fill(DsIrpef, "PensioneMinima")

        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Caricamento tabelle Irpef", "CaricaDsIrpef")

        Finally
            CnIrpef.Close()
        End Try


        '************** Detrazioni Coniuge Figli Oneri ******************************************

        ' ******************** Detrazioni Moglie o Marito*************************
        strSelect = "SELECT  *  From DetrazioniMoglie  ORDER BY Datainizio,ImportoFinale"
        ' The three deduction groups (spouse, children, other family members) follow the same
        ' pattern: full rows ordered by date and amount, plus a distinct date list.
        Dim cmSql13 As New System.Data.OleDb.OleDbCommand(strSelect, CnIrpef)
        Dim daDetrazioniMoglie As New System.Data.OleDb.OleDbDataAdapter(cmSql13)

        strSelect = "SELECT DISTINCT Datainizio From Detrazionimoglie  ORDER BY Datainizio"
        Dim cmSql14 As New System.Data.OleDb.OleDbCommand(strSelect, CnIrpef)
        Dim DaDateDetrazioneMoglie As New System.Data.OleDb.OleDbDataAdapter(cmSql14)

        ' *************+++++ Detrazioni figli ******************************
        strSelect = "SELECT  *  From DetrazioniFigli  ORDER BY Datainizio,ImportoFinale"
        Dim cmSql17 As New System.Data.OleDb.OleDbCommand(strSelect, CnIrpef)
        Dim daDetrazioniFigli As New System.Data.OleDb.OleDbDataAdapter(cmSql17)

        strSelect = "SELECT DISTINCT Datainizio From Detrazionifigli  ORDER BY Datainizio"
        Dim cmSql18 As New System.Data.OleDb.OleDbCommand(strSelect, CnIrpef)
        Dim DaDateDetrazioniFigli As New System.Data.OleDb.OleDbDataAdapter(cmSql18)

        ' ******************** Detrazioni Oneri-Altri Familiari *************************
        strSelect = "SELECT  *  From Detrazionialtrifamiliari  ORDER BY Datainizio,ImportoFinale"
        Dim cmSql19 As New System.Data.OleDb.OleDbCommand(strSelect, CnIrpef)
        Dim DaDetrazioniAltriFam As New System.Data.OleDb.OleDbDataAdapter(cmSql19)

        strSelect = "SELECT DISTINCT Datainizio From Detrazionialtrifamiliari  ORDER BY Datainizio"
        Dim cmSql20 As New System.Data.OleDb.OleDbCommand(strSelect, CnIrpef)
        Dim DaDateDetrazAltriFam As New System.Data.OleDb.OleDbDataAdapter(cmSql20)

        Try
            CnIrpef.Open()

            DaDetrazioniMoglie.Fill(DsIrpef, "DetrazioniMoglie")    'Dataset data adapter riempito.
            DaDateDetrazioneMoglie.Fill(DsIrpef, "DateDetrazioniMoglie")
            DaDetrazioniFigli.Fill(DsIrpef, "DetrazioniFigli")  'Dataset data adapter riempito.
            DaDateDetrazioniFigli.Fill(DsIrpef, "DateDetrazioniFigli")
            DaDetrazioniAltriFam.Fill(DsIrpef, "DetrazioniAltriFam")    'Dataset data adapter riempito.
            DaDateDetrazAltriFam.Fill(DsIrpef, "DateDetrazioniAltriFam")
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Caricamento tabelle Detrazioni", "CaricaDsIrpef")

        Finally
            CnIrpef.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Loads the degree-redemption and ricongiunzione percentage tables, with their rule types,
    ''' from the Irpef archive into DsRiscatto. A failure shows a message, and CnIrpef is closed in
    ''' every case.
    ''' </summary>
    Private Sub CaricaDataSetRiscatto()

        Dim strSelect As String = "SELECT * FROM Percentuali_Riscatto_Laurea"
        Dim CmSql As New System.Data.OleDb.OleDbCommand(strSelect, CnIrpef)
        Dim DaPercentualiRiscatto As New System.Data.OleDb.OleDbDataAdapter(CmSql)  'Dichiarazione Data Adapter
        DaPercentualiRiscatto.SelectCommand = CmSql

        DaPercentualiRiscatto.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSelect = "SELECT * FROM TipoNormativaRiscatto"
        Dim cmSql2 As New System.Data.OleDb.OleDbCommand(strSelect, CnIrpef)
        Dim DaTipoNorma As New System.Data.OleDb.OleDbDataAdapter(cmSql2)   'Dichiarazione Data Adapter

        DaTipoNorma.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSelect = "SELECT * FROM Percentuali_Ricongiunzione"
        Dim cmSql3 As New System.Data.OleDb.OleDbCommand(strSelect, CnIrpef)
        Dim DaPercentualiRiconaiunzi As New System.Data.OleDb.OleDbDataAdapter(cmSql3)  'Dichiarazione Data Adapter
        DaPercentualiRiconaiunzi.SelectCommand = cmSql3
        DaPercentualiRiconaiunzi.MissingSchemaAction = MissingSchemaAction.AddWithKey


        strSelect = "SELECT * FROM TipoNormativaRicongiunzione"
        Dim cmSqlTipRic As New System.Data.OleDb.OleDbCommand(strSelect, CnIrpef)
        Dim DaTipNor As New System.Data.OleDb.OleDbDataAdapter(cmSqlTipRic) 'Dichiarazione Data Adapter
        DaTipNor.MissingSchemaAction = MissingSchemaAction.AddWithKey


        Try

            ' The open is done only when the connection is closed, so a connection left open
            ' elsewhere is reused and then closed in the Finally.
            If CnIrpef.State = ConnectionState.Closed Then CnIrpef.Open()
            DaPercentualiRiscatto.Fill(DsRiscatto, "Percentuali_Riscatto_Laurea")   'Dataset data adapter riempito.
            DaTipoNorma.Fill(DsRiscatto, "TipoNormativaRiscatto")
            DaPercentualiRiconaiunzi.Fill(DsRiscatto, "Percentuali_Ricongiunzione")
            DaTipNor.Fill(DsRiscatto, "TipoNormativaRicongiunzione")

        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Carica Indici Istat", "")

        Finally

            CnIrpef.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Runs the follow-up table builders after the raw data is loaded. Each one has its own Try, so
    ''' one failure is reported and the next step still runs. AggiornaTabellaContributiva and
    ''' AggiornaMotivazioneServiziRuolo change tables that CaricaDatiNelDataSet fills, so they must
    ''' run after it.
    ''' </summary>
    Public Sub CaricaDatiTabelle()
        Try
            CaricaDatiTabellaIrpef()
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Carica Tabella Irpef _  Avvio", "")
        End Try
        Try
            CaricaDatiMesi()
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Carica Tabella mesi _  Avvio", "")
        End Try

        Try
            CaricaDatiTabellaMotivazione()
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Carica Tabella Motivazione _  Avvio", "")
        End Try
        Try
            ' The pension tables are built using the end of 2011 as their reference date.
            CaricaTabellePensione(DataFine2011)
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Carica Tabelle Pensioni _  Avvio", "")
        End Try

        Try
            AggiornaTabellaContributiva()
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Carica Tabella Contributiva _  Avvio", "")
        End Try
        Try
            AggiornaMotivazioneServiziRuolo()
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Aggiorna Tabella Motivazioni _  Avvio", "")
        End Try

    End Sub

    ''' <summary>
    ''' Builds in-memory DataTable schemas for print layout data and for the monthly salary/TFR
    ''' table. No rows are added here, and building the DatiStampa columns swallows any error.
    ''' </summary>
    Friend Sub CreaTabellePerDati()

        ' *********+ Crea classe deky dataset DatiStampa ********************+

        Dim dt0 As New DataTable("DatiStampa")

        ' The Int16 columns limit print positions and sizes to the range -32768 to 32767.
        Try
            Dim dc As DataColumn
            dc = New DataColumn("Nome")
            dc.DataType = Type.GetType("System.String")
            dt0.Columns.Add(dc)

            dc = New DataColumn("PosiX")
            dc.DataType = Type.GetType("System.Int16")
            dt0.Columns.Add(dc)

            dc = New DataColumn("PosiY")
            dc.DataType = Type.GetType("System.Int16")
            dt0.Columns.Add(dc)

            dc = New DataColumn("Altezza")
            dc.DataType = Type.GetType("System.Int16")
            dt0.Columns.Add(dc)

            dc = New DataColumn("Larghezza")
            dc.DataType = Type.GetType("System.Int16")
            dt0.Columns.Add(dc)

            dc = New DataColumn("FontCor")
            dc.DataType = Type.GetType("System.string")
            dt0.Columns.Add(dc)

            dc = New DataColumn("FontAltezza")
            dc.DataType = Type.GetType("System.Int16")
            dt0.Columns.Add(dc)

            dc = New DataColumn("FontLarghezza")
            dc.DataType = Type.GetType("System.Int16")
            dt0.Columns.Add(dc)
        Catch ex As Exception
        End Try


        ' *********+ Crea classe deky dataset Tabella Stipendio Mensili  ********************+

        Dim dt7 As New DataTable("TabellaStipendiMensile")

        Try
            Dim dc7 As DataColumn
            dc7 = New DataColumn("Anno")
            dc7.DataType = Type.GetType("System.Int16")
            dt7.Columns.Add(dc7)

            dc7 = New DataColumn("Mese")
            dc7.DataType = Type.GetType("System.Int16")
            dt7.Columns.Add(dc7)

            dc7 = New DataColumn("CodiceMansione")
            dc7.DataType = Type.GetType("System.Int16")
            dt7.Columns.Add(dc7)

            dc7 = New DataColumn("OreFatte")
            dc7.DataType = Type.GetType("System.Int16")
            dt7.Columns.Add(dc7)

            dc7 = New DataColumn("OreDaFare")
            dc7.DataType = Type.GetType("System.Int16")
            dt7.Columns.Add(dc7)

            dc7 = New DataColumn("RapportoOre")
            dc7.DataType = Type.GetType("System.Single")
            dt7.Columns.Add(dc7)

            dc7 = New DataColumn("OreAssenza")
            dc7.DataType = Type.GetType("System.Int16")
            dt7.Columns.Add(dc7)

            dc7 = New DataColumn("GiorniAssenza")
            dc7.DataType = Type.GetType("System.Int16")
            dt7.Columns.Add(dc7)

            dc7 = New DataColumn("Stipendio")
            dc7.DataType = Type.GetType("System.Decimal")
            dt7.Columns.Add(dc7)

            dc7 = New DataColumn("Contingenza")
            dc7.DataType = Type.GetType("System.Decimal")
            dt7.Columns.Add(dc7)

            dc7 = New DataColumn("Totale")
            dc7.DataType = Type.GetType("System.Decimal")
            dt7.Columns.Add(dc7)

            dc7 = New DataColumn("Imponibile")
            dc7.DataType = Type.GetType("System.Decimal")
            dt7.Columns.Add(dc7)

            dc7 = New DataColumn("ContingeDetratta")
            dc7.DataType = Type.GetType("System.Decimal")
            dt7.Columns.Add(dc7)

            dc7 = New DataColumn("StipendioNetto")
            dc7.DataType = Type.GetType("System.Decimal")
            dt7.Columns.Add(dc7)

            dc7 = New DataColumn("TfrBase")
            dc7.DataType = Type.GetType("System.Decimal")
            dt7.Columns.Add(dc7)

            dc7 = New DataColumn("AliquotaIIS")
            dc7.DataType = Type.GetType("System.Decimal")
            dt7.Columns.Add(dc7)

            dc7 = New DataColumn("AliquotaStipendio")
            dc7.DataType = Type.GetType("System.Decimal")
            dt7.Columns.Add(dc7)

            dc7 = New DataColumn("TfrLordo")
            dc7.DataType = Type.GetType("System.Decimal")
            dt7.Columns.Add(dc7)

            dc7 = New DataColumn("Rivalsa")
            dc7.DataType = Type.GetType("System.Decimal")
            dt7.Columns.Add(dc7)

            dc7 = New DataColumn("TfrNetto")
            dc7.DataType = Type.GetType("System.Decimal")
            dt7.Columns.Add(dc7)
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Crea Classe", "")
        End Try

        Dim dt8 As New DataTable("TabellaAnniNecessariPensione")
        Try

            Dim dc8 As DataColumn
            dc8 = New DataColumn("DataInizio")
            dc8.DataType = Type.GetType("System.DateTime")
            dt7.Columns.Add(dc8)

            dc8 = New DataColumn("DataFine")
            dc8.DataType = Type.GetType("System.DateTime")
            dt7.Columns.Add(dc8)

            dc8 = New DataColumn("Anni")
            dc8.DataType = Type.GetType("System.Int16")
            dt7.Columns.Add(dc8)

            dc8 = New DataColumn("Mesi")
            dc8.DataType = Type.GetType("System.Int16")
            dt7.Columns.Add(dc8)

            dc8 = New DataColumn("MesiTotali")
            dc8.DataType = Type.GetType("System.Int16")
            ' The expression computes total months from years and months. For example, Anni 3 and
            ' Mesi 5 give 3*12+5 = 41.
            dc8.Expression = "Anni*12+Mesi"

        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Crea Classe " + ex.StackTrace, "")
        End Try
    End Sub

    ''' <summary>
    ''' Adds three columns to the shared TabRegione. The columns cannot be added twice: a second
    ''' call fails on the duplicate name and ends in VBGenerali.ShowError.
    ''' </summary>
    Friend Sub CreaTabellaRegione()
        ' *********+ Crea classe del dataset Tabella Regione  ********************+
        Try
            Dim dc As DataColumn
            dc = New DataColumn("CodiceRegione")
            dc.DataType = Type.GetType("System.Int16")
            TabRegione.Columns.Add(dc)
            dc = New DataColumn("SiglaRegione")
            dc.DataType = Type.GetType("System.String")
            TabRegione.Columns.Add(dc)
            dc = New DataColumn("NomeRegione")
            dc.DataType = Type.GetType("System.String")
            TabRegione.Columns.Add(dc)
        Catch ex As Exception
            VBGenerali.ShowError()
        End Try

    End Sub

    ''' <summary>
    ''' Adds the 2019 contributory-pension figures for ages 57 to 71. DsArchivi gets a new
    ''' PercCont2019 table with percentage and divisor per age. PercentualePensioneContributivo gets
    ''' one row per age with twelve monthly values that step evenly toward the next age's
    ''' percentage. The three arrays are parallel: each index is one age.
    ''' </summary>
    Friend Sub AggiornaTabellaContributiva()

        Dim dt As DataTable
        ' Tables.Add fails if a table with this name already exists, so the routine relies on
        ' DsArchivi having no PercCont2019 table yet.
        dt = DsArchivi.Tables.Add("PercCont2019")
        dt.Columns.Add("DATA", Type.GetType("System.DateTime"))
        dt.Columns.Add("ETA", Type.GetType("System.Int16"))
        dt.Columns.Add("Percentuale", Type.GetType("System.Single"))
        dt.Columns.Add("Divisore", Type.GetType("System.Single"))

        Dim Tabella As Integer() = {57, 58, 59, 60, 61, 62, 63, 64, 65, 66, 67, 68, 69, 70, 71}

        Dim Percentuali As Single()

        Percentuali = {4.2F, 4.304F, 4.414F, 4.532F, 4.657F, 4.79F, 4.932F, 5.083F, 5.245F, 5.419F, 5.604F, 5.804F, 6.021F, 6.257F, 6.513F}

        Dim vDivisore As Single()
        vDivisore = {23.812F, 23.236F, 22.654F, 22.067F, 21.475F, 20.878F, 20.276F, 19.676F, 19.064F, 18.455F, 17.844F, 17.231F, 16.609F, 15.982F, 15.253F}


        Dim Indice As Integer
        Dim Dr As DataRow

        ' One PercCont2019 row per age, all dated 1/1/2019. For example, index 0 gives age 57, 4.2
        ' % and divisor 23.812.
        For Indice = 0 To Tabella.Count - 1
            Dr = DsArchivi.Tables("PercCont2019").NewRow
            Dr("Data") = #1/1/2019#
            Dr("ETA") = Tabella(Indice)
            Dr("Percentuale") = Percentuali(Indice)
            Dr("Divisore") = vDivisore(Indice)
            DsArchivi.Tables("PercCont2019").Rows.Add(Dr)

        Next



        ' Each age has its own Try. A row that cannot be added is skipped silently for that age
        ' only.
        For Indice = 0 To Tabella.Count - 1
            Try
                Dim Indice1 As Integer
                Indice1 = Tabella.Count - 1
                ' Each age uses the next age's percentage. For the last age, index 14, the default
                ' Indice1 equals Indice itself, so the step is 0.
                If Indice < Tabella.Count - 2 Then Indice1 = Indice + 1
                Dim IncrAnnuo As Single
                ' The monthly step is one twelfth of the gap to the next age. For age 57 it is
                ' (4.304-4.2)/12 ≈ 0.008667. For age 71 it is 0.
                IncrAnnuo = (Percentuali(Indice1) - Percentuali(Indice)) / 12

                Dim Dr1 As DataRow
                Dr1 = DsStipendi.Tables("PercentualePensioneContributivo").NewRow
                Dr1("DataInizio") = #1/1/2019#
                Dr1("ETA") = Tabella(Indice)
                Dim Ind As Integer
                For Ind = 0 To 11
                    ' Column "n" holds the percentage after n months past that birthday, rounded
                    ' to four decimals. For age 57, month 6 gives 4.2+6*0.008667 ≈ 4.252. Every
                    ' month of age 71 gives 6.513.
                    Dr1(Ind.ToString) = Math.Round(Percentuali(Indice) + (Ind * IncrAnnuo), 4)
                Next
                DsStipendi.Tables("PercentualePensioneContributivo").Rows.Add(Dr1)
            Catch ex As Exception

            End Try

        Next
    End Sub

    ''' <summary>
    ''' Adds 14 rows to DatiMesi: twelve months plus the thirteenth and fourteenth payments.
    ''' CambiaSettaggio calls it again only after clearing DsArcPensDip, so rows are not doubled.
    ''' </summary>
    Private Sub CaricaDatiMesi()

        Dim Indice As Integer

        For Indice = 1 To 14
            Dim dr As DataRow
            dr = DsArcPensDip.Tables("DatiMesi").NewRow()
            dr.Item("NumeroMese") = Indice
            If Indice < 13 Then
                ' MonthName uses the current culture, so the names follow the Windows language.
                ' StrConv then capitalises the first letter, for example "gennaio" becomes
                ' "Gennaio".
                Dim stringa As String = MonthName(Indice, False).ToString
                dr.Item("NomeMese") = StrConv(stringa, VbStrConv.ProperCase)
                dr.Item("TipoCalcolo") = "M"
            ElseIf Indice = 13 Then
                dr.Item("NomeMese") = "Tredicesima"
                dr.Item("TipoCalcolo") = "T"
            ElseIf Indice = 14 Then
                dr.Item("NomeMese") = "Quattordicesima"
                dr.Item("TipoCalcolo") = "Q"

            End If

            DsArcPensDip.Tables("DatiMesi").Rows.Add(dr)

        Next Indice

    End Sub

    ''' <summary>
    ''' Uses the three connection strings stored in My.Settings. When all three archives open, it
    ''' copies each connection's DataSource (the file path) into the Database* fields and saves
    ''' PensSET.dat. If any archive fails to open it returns False and saves nothing.
    ''' </summary>
    Public Function ApplicaStringaConnessioneDatabase() As Boolean
        Try
            CnPensDip.ConnectionString = (My.Settings.ArcPensDipConnectionString)
            CnIrpef.ConnectionString = (My.Settings.IRPEFConnectionString)
            CnStipendi.ConnectionString = (My.Settings.StipendiConnectionString)
            ' ApreTutteLeConnessioni empties the string of any connection that fails, so a False
            ' result here also sets up Main's empty-string check.
            If ApreTutteLeConnessioni() = True Then

                DatabaseArcPensDip = CnPensDip.DataSource
                DatabaseIrpef = CnIrpef.DataSource
                DatabaseStipendi = CnStipendi.DataSource
                ChiudeTutteLeConnessioni()
                ScrivePensSET()
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Aggiorna stringa connessione ArcPensDip", "")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' On Error Resume Next makes each Close run even if an earlier one fails. The function never
    ''' assigns its result, so it returns False, which callers ignore.
    ''' </summary>
    Public Function ChiudeTutteLeConnessioni() As Boolean
        On Error Resume Next
        CnIrpef.Close()
        CnStipendi.Close()
        CnPensDip.Close()
    End Function

    ''' <summary>
    ''' Tries all three connections independently, so one failure does not stop the others. Any
    ''' connection that fails gets an empty ConnectionString, and the result is False if at least
    ''' one failed. The connections that opened are left open.
    ''' </summary>
    Public Function ApreTutteLeConnessioni() As Boolean
        Dim Esito As Boolean = True
        Try
            CnIrpef.Open()
        Catch ex As Exception
            CnIrpef.ConnectionString = ""
            Esito = False
        End Try
        Try
            CnStipendi.Open()
        Catch ex As Exception
            CnStipendi.ConnectionString = ""
            Esito = False
        End Try
        Try
            CnPensDip.Open()
        Catch ex As Exception
            CnPensDip.ConnectionString = ""
            Esito = False
        End Try
        Return Esito

    End Function


    ''' <summary>
    ''' Builds each connection string from its Database* path through ImpostaStringaPerConnessione,
    ''' which also receives that archive's password. Each connection is tested by opening it. The
    ''' first failure shows an error and returns False. In Main and CambiaSettaggio, False sends the
    ''' user back to the archive search, and the loop repeats until this returns True.
    ''' </summary>
    Public Function AggiornaStringaConnessioneDatabase() As Boolean

        ' Connections are closed first so a new ConnectionString can be set. The property cannot
        ' be changed while a connection is open.
        ChiudeTutteLeConnessioni()


        Dim per As String = "<PASSWORD_ARCPENSDIP>"



        ' The order ArcPensDip, Irpef, Stipendi is fixed. A failure on one archive skips building
        ' the strings of those after it.
        ImpostaStringaPerConnessione("Mdb", DatabaseArcPensDip, StringaConPensDip, per)

        CnPensDip.ConnectionString = (StringaConPensDip)


        Try

            CnPensDip.Open()
            CnPensDip.Close()

        Catch ex As Data.OleDb.OleDbException
            VBGenerali.MostraErrore(ex, "Apertura connessione  ArcPensDip", "")
            Return False

        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Apertura connessione  ArcPensDip", "")

            Return False
        End Try
        per = "<PASSWORD_IRPEF>"
        ImpostaStringaPerConnessione("Mdb", DatabaseIrpef, StringaConIrpef, per)
        CnIrpef.ConnectionString = (StringaConIrpef)


        Try

            CnIrpef.Open()
            CnPensDip.Close()

        Catch ex As InvalidOperationException
            VBGenerali.MostraErrore(ex, "Apertura connessione  IRPEF", "")

            Return False
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Apertura connessione  IRPEF", "")
            Return False
        End Try
        per = "<PASSWORD_STIPENDI>"
        ImpostaStringaPerConnessione("Mdb", DatabaseStipendi, StringaConStipendi, per)
        CnStipendi.ConnectionString = (StringaConStipendi)


        Try

            CnStipendi.Open()
            CnStipendi.Close()

        Catch ex As InvalidOperationException
            VBGenerali.MostraErrore(ex, "Apertura connessione  Stipendi", "")
            Return False
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Apertura connessione  Stipendi", "")
            Return False
        End Try


        Return True
    End Function

    ''' <summary>
    ''' Rescales the Istat indices with connection coefficients based on 1980. The coefficients are
    ''' loaded from the Irpef archive. For each coefficient range, every DsStipendi.IndiciIstat row
    ''' whose year falls in the range gets MediaRivalutata = coefficient * Media, written to
    ''' DsCalcoli.IstatRivalutato. The coefficient is also stored on the row. Returns False only
    ''' when the load fails; errors in the loop are shown and the result is still True.
    ''' </summary>
    Friend Function RivalutaIstat() As Boolean


        ' Only CoefficienteRaccordo from this local dataset drives the loop. The rows read and
        ' changed are those of DsStipendi.IndiciIstat, so CaricaDatiNelDataSet must have run
        ' first.
        Dim DsRaccordo As New DataSet
        Dim strSelect As String = "SELECT * FROM IndiciIstat"

        Dim CmSql3 As New System.Data.OleDb.OleDbCommand(strSelect, CnIrpef)
        Dim DaIndiceIstat As New System.Data.OleDb.OleDbDataAdapter(CmSql3)
        DaIndiceIstat.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSelect = "SELECT  *  From  CoefficienteRaccordo"
        Dim CmSql2 As New System.Data.OleDb.OleDbCommand(strSelect, CnIrpef)
        Dim DaCoeffRaccordo As New System.Data.OleDb.OleDbDataAdapter(CmSql2)

        Try             ' Dataset data adapter riempito.
            ' Open is called without a state check, so it throws if CnIrpef is already open. That
            ' failure returns False.
            CnIrpef.Open()

            DaIndiceIstat.Fill(DsRaccordo, "IndiciIstat")
            DaCoeffRaccordo.Fill(DsRaccordo, "CoefficienteRaccordo")

        Catch ex As Exception

            Return False

        Finally

            CnIrpef.Close()

        End Try

        Dim AnnoDa As Integer
        Dim AnnoBase As Integer

        AnnoDa = 1980
        AnnoBase = AnnoDa
        Dim strRow As String

        strRow = "AnnoBase = " & AnnoDa & ""
        ' Only coefficients based on 1980 are used. Each row gives an inclusive year range and its
        ' factor.
        Dim dr() As DataRow = DsRaccordo.Tables("CoefficienteRaccordo").Select(strRow)

        Dim AnnoI As Integer
        Dim AnnoF As Integer
        Dim CoeffRacc As Single
        Try

            For I2 As Integer = 0 To dr.Length() - 1

                AnnoI = dr(I2)("AnnoInizio")
                AnnoF = dr(I2)("AnnoFine")
                CoeffRacc = dr(I2)("Coefficiente")


                Dim strRow1 As String

                strRow1 = "Anno >= " & AnnoI & " And Anno <=" & AnnoF & ""
                ' The bounds are inclusive. For example, a range 1980-1985 picks Istat years 1980
                ' through 1985.
                Dim dr1() As DataRow = DsStipendi.Tables("IndiciIstat").Select(strRow1)

                For Each drR As DataRow In dr1
                    Dim MediaIst As Single
                    MediaIst = 0

                    Dim dRIstat As DataRow = DsCalcoli.IstatRivalutato.NewRow

                    ' A null Media counts as 0, so its rescaled value is also 0 rather than the
                    ' row being skipped.
                    If Not IsDBNull(drR("Media")) Then
                        MediaIst = drR("Media")
                    End If


                    Dim MediaRiv As Single
                    ' For example, coefficient 1.2 and Media 100 give MediaRivalutata 120. Single
                    ' precision can leave small rounding differences.
                    MediaRiv = CoeffRacc * MediaIst


                    dRIstat("Anno") = drR("Anno")
                    dRIstat("MediaIstat") = MediaIst
                    dRIstat("MediaRivalutata") = MediaRiv
                    DsCalcoli.IstatRivalutato.Rows.Add(dRIstat)

                    drR("CoeffRaccordo") = CoeffRacc
                Next
            Next

        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "", "")

        End Try

        Return True

    End Function

    ''' <summary>
    ''' Checks a date typed as day/month/year text against a window, showing each problem through
    ''' MsgBar. Returns True only when the text has three numeric parts, a year of at least 1000
    ''' inside both the window's years and 1900-2090, and a built date that falls between
    ''' DataPrecedente and DataSuccessiva inclusive. A valid date also clears MsgBar. DataCorrente
    ''' is passed ByRef but not changed.
    ''' </summary>
    Friend Function ControllaData(ByRef DataCorrente As String, DataPrecedente As Date, DataSuccessiva As Date) As Boolean
        Dim Anno As Integer = 0
        Dim Giorno As Integer = 0
        Dim Mese As Integer = 0
        Dim DataRitorno As Date = Nothing
        Dim Risult As Boolean
        Try
            Risult = Date.TryParse(DataCorrente, DataRitorno)
        Catch e As Exception
            VBGenerali.MostraErrore(e, "Controlla se quantità immessa è una data", "ControllaData")

        End Try
        Try
            ' The parts are read as day, month, year. For example, "15/03/2020" gives day 15,
            ' month 3, year 2020. Fewer than three parts, or a part that is not a number, falls
            ' into the Catch and reports "Dati Mancanti".
            Dim VarData() As String = Split(DataCorrente, "/")
            Dim vMese As String = VarData(1).ToString
            Dim vGiorno As String = VarData(0).ToString
            Dim vAnno As String = VarData(2).ToString

            Mese = vMese
            Giorno = vGiorno
            Anno = vAnno

            ' A two-digit year such as "15/03/20" gives 20 and is rejected as a missing year
            ' instead of being expanded.
            If Anno < 1000 Then
                MsgBar("Anno Mancante", 0)
                Return False
            End If
        Catch ex As Exception
            MsgBar("Dati Mancanti", 0)
            Return False
        End Try
        ' A year outside the window's years sets the result to False, and no later branch runs, so
        ' False is returned.
        If (Anno) < DataPrecedente.Year Or (Anno) > DataSuccessiva.Year Then
            MsgBar("L'anno sembra errato", 0)
            ControllaData = False
        ElseIf Anno < 1900 Then
            MsgBar("L'anno sembra errato: Troppo Basso", 0)
            Return False
        ElseIf Anno > 2090 Then
            MsgBar("L'anno sembra errato: Troppo Alto", 0)
            Return False
        Else
            If Anno < DataPrecedente.Year Then
                Anno = DataPrecedente.Year - 1

            ElseIf Anno > DataSuccessiva.Year Then
                Anno = DataSuccessiva.Year + 1
            End If
            ' DateSerial rolls overflowing parts forward, so "31/02" becomes the second day of
            ' March before the window comparison.
            If (DateSerial(Anno, Mese, Giorno) < DataPrecedente Or DateSerial(Anno, Mese, Giorno) > DataSuccessiva) Then
                MsgBar("La data sembre errata", 0)
                Return False
            Else
                MsgBar("", 0)
                Return True

            End If
        End If
    End Function

    ''' <summary>
    ''' Lets the user pick the archives again while the program is running. It deletes the registry
    ''' settings and PensSET.dat, clears the shared datasets, re-runs the search and connection
    ''' steps, and reloads the data. The main window is minimised during the work and maximised in
    ''' the Finally. An unexpected error asks for a restart and ends the program.
    ''' </summary>
    Friend Sub CambiaSettaggio()


        Try
            Try
                ' DeleteSetting throws when the section does not exist, so a missing key is
                ' ignored.
                DeleteSetting(RegSezione, RegApplicazione)
            Catch ex As Exception

            End Try

            ' PensSET.dat is where LeggePensSET reads it, so the search below runs again.
            If System.IO.File.Exists(Application.StartupPath & "\PensSET.dat") Then
                System.IO.File.Delete(Application.StartupPath & "\PensSET.dat")

            End If
            ' The datasets are cleared before reloading, so the fills and CaricaDatiMesi do not
            ' add duplicate rows on top of old ones.
            DsInquadramenti.Clear()

            DsPensione.Clear()
            DsStipendi.Clear()
            DsArcPensDip.Clear()
            DsCalcoli.Clear()
            DsArchivi.Clear()
            MdiFrmBase.WindowState = FormWindowState.Minimized
            If Not LeggePensSET() Then
                If Not SettaggioInizialePosizioneArchivi() Then
                    MsgBox("Impossibile Trovare gli archivi il programma  viene terminato", 16, "Attenzione ")
                    End
                End If
            End If
            Try
                If CnIrpef.ConnectionString = "" Or CnStipendi.ConnectionString = "" Or CnPensDip.ConnectionString = "" Then
                    Do While AggiornaStringaConnessioneDatabase() = False
                        If Not SettaggioInizialePosizioneArchivi() Then
                            MsgBox("Impossibile Trovare gli archivi il programma  viene terminato", 16, "Attenzione ")

                        End If
                    Loop
                End If
            Catch ex As Exception
                VBGenerali.MostraErrore(ex, "Errore in Avvio il programma potrebbe non funzionare correttamente", "")
                End
            End Try
            ' Unlike Main, this reload does not call CaricaDsIrpef, CaricaDataSetRiscatto,
            ' AggiornaTabellaContributiva or RivalutaIstat.
            CaricaDatiNelDataSet()

            CreaTabellePerDati()
            CaricaDatiImportoMassimoPensionabile()
            CaricaDatiMesi()
            CaricaDatiTabellaMotivazione()

            CancellaArchiviAnagrafe("NESSUNO", 1)

            Try
                ' The file is deleted just before it is read, so ReadXml always fails. The Catch
                ' then rebuilds the pension tables and writes DsArchivi.Settaggio to
                ' Archivi_Settaggio.xml in the program folder.
                System.IO.File.Delete("Archivi.xml")
                DsArchivi.ReadXml("Archivi.xml")
            Catch ex As Exception

                CaricaTabellePensione(DataFine2011)
                DsArchivi.Settaggio.WriteXml(Application.StartupPath + "\Archivi_Settaggio.xml")

            End Try


        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Aggiorno settaggio", "")
            MsgBox("E' necessario riavviare il programma", MsgBoxStyle.Critical, "Errore nella operazione")
            End
        Finally
            MdiFrmBase.WindowState = FormWindowState.Maximized


        End Try
    End Sub

    ''' <summary>
    ''' Validates the stored registration code. When the year read from the licence differs from the
    ''' reference year, ProPro is replaced with a fresh instance and PensLic.dat is deleted from the
    ''' current folder. Then the saved code must be at least two characters, the registration data
    ''' must pass ControllaEsattezzaDati, and the saved code must equal the one from Generacodice.
    ''' Any failed check, or any exception, returns False.
    ''' </summary>
    Friend Function ControllaCodiciLic() As Boolean

        Try
            Dim CodReg As String
            Dim CodGen As String

            If ProPro.AnnoLetto <> ProPro.AnnoRiferimento Then
                Dim Nome = ProPro.NomeUtente
                Dim Organizzazione = ProPro.Organizzazione
                Dim loc = ProPro.Localita
                ' After this replacement the rest of the function checks the new instance, not the
                ' one that LeggePensLic filled.
                ProPro = Nothing
                ProPro = New ClsRegistrazione

                If System.IO.File.Exists("PensLic.dat") Then
                    System.IO.File.Delete("PensLic.dat")

                End If
            End If

            If ProPro.CodiceSalvato.Length < 2 Then Return False
            CodReg = ProPro.CodiceRegistrazione
            If ProPro.ControllaEsattezzaDati(False) = False Then Return False
            CodGen = ProPro.Generacodice()
            If Trim(CodGen).Length < 2 Then Return False
            ' The saved code and the generated code must match exactly; the comparison is
            ' case-sensitive.
            If ProPro.CodiceSalvato = CodGen Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Controlla Registrazione", "")
            Return False
        End Try
        Return False


    End Function

    ''' <summary>
    ''' Loads the archive settings from the registry section RegSezione\RegApplicazione, then lets
    ''' PensSET.dat override them. It applies the same defaults as
    ''' SettaggioInizialePosizioneArchivi, asks AggiornaSettaggio for any archive whose stored path
    ''' does not name the expected existing file, and saves PensSET.dat. Every run that reaches the
    ''' end returns True.
    ''' </summary>
    Public Function EldazaLeggeSettaggio() As Boolean

        EldazaLeggeSettaggio = False

        Dim Parola As String = ""
        Dim NomeBase As String = ""
        Dim AliquotaStipendioTFRLetto As String = ""
        Dim Percen As String = ""
        Dim Drr As String = ""
        Dim Percorso As String = ""


        Try


            If Not System.IO.File.Exists("Pensione.ini") Then

            End If

        Catch ex As Exception


        End Try

        Try
            ' GetSetting returns the given default, an empty string, for any missing value, so a
            ' first run leaves all paths empty.
            CartellaArchivi = GetSetting(RegSezione, RegApplicazione, "CartellaArchivi", "")
            DatabaseArcPensDip = GetSetting(RegSezione, RegApplicazione, "DatabaseArcPensDip", "")
            DatabaseIrpef = GetSetting(RegSezione, RegApplicazione, "DataBaseIrpef", "")
            DatabaseStipendi = GetSetting(RegSezione, RegApplicazione, "DataBaseStipendi", "")


            AliquotaStipendioTFRLetto = GetSetting(RegSezione, RegApplicazione, "AliquotaStipendioTFR", "")

            FlagSalvaAlluscita = GetSetting(RegSezione, RegApplicazione, "FlagSalvaAlluscita", "")


            CodiceRegione = GetSetting(RegSezione, RegApplicazione, "CodiceRegione", "")
            NomeRegione = GetSetting(RegSezione, RegApplicazione, "NomeRegione", "")
            CodiceDipendeSalvatoInUscita = GetSetting(RegSezione, RegApplicazione, "CodiceDipende", "")


        Catch ex As Exception
            MsgBox(ex.Message, 16, "General Error")
        End Try

        Try

            ' LeggePensSET runs after the registry reads, so values in PensSET.dat take priority
            ' over the registry.
            LeggePensSET()
        Catch ex As Exception
            MsgBox(ex.Message, 16, "General Error")
        End Try

        ' A saved employee code shorter than seven characters, or saving turned off, becomes the
        ' "NESSUNO" placeholder, as in SettaggioInizialePosizioneArchivi.
        If FlagSalvaAlluscita = "N" Or CodiceDipendeSalvatoInUscita.Length < 7 Then CodiceDipendeSalvatoInUscita = "NESSUNO"

        If ProPro.UtenteRegistrato = True Then

        End If


        If AliquotaStipendioTFR = Nothing Then
            AliquotaStipendioTFR = 100
        End If
        If AliquotaIISTFR = Nothing Then
            AliquotaIISTFR = 100
        End If
        If DataCambioDirettoreAmmin < DateSerial(1900, 12, 31) Then
            DataCambioDirettoreAmmin = DateSerial(2001, 1, 1)
        End If

        ' ********************** DatabaseStipendi ****************************

        If CartellaArchivi = "" Then   'Se non è impostato l'archivio Sono nel caso in cui il file impostato non esista
            ' With no archive folder set, AggiornaSettaggio is asked for the folder before the
            ' individual files are checked.
            Percen = ""
            Drr = "CartellaArchivi"
            AggiornaSettaggio(NomeBase, Percen, CartellaArchivi, Drr)
        End If


        Percorso = CartellaArchivi
' The Stipendi check repeats until AggiornaSettaggio returns True. The Irpef and ArcPensDip checks
' below ask only once each.
Stipend:

        NomeBase = DatabaseStipendi
        Percen = "Stipendi.mdb"
        Drr = "DataBaseStipendi"

        ' Dir returns only the file name of an existing file, or "" if there is none. For example,
        ' an existing path ending in "Stipendi.mdb" gives "STIPENDI.MDB", which matches, while a
        ' missing file gives "", which does not.
        Parola = UCase(Dir(NomeBase))
        If NomeBase = "" Or (Parola <> Percen.ToUpper) Then
            If Not AggiornaSettaggio(DatabaseStipendi, Percen, Percorso, Drr) Then
                GoTo Stipend
            End If
        End If

        ' ***************************** DataBase Irpef ***************************
        NomeBase = DatabaseIrpef
        Percen = "irpef.mdb"
        Drr = "DataBaseIrpef"

        Parola = UCase(Dir(NomeBase))
        If NomeBase = "" Or Parola <> Percen.ToUpper Then
            AggiornaSettaggio(DatabaseIrpef, Percen, Percorso, Drr)
        End If


        ' ****************** Database ArcPensDip ******************************
        NomeBase = DatabaseArcPensDip
        Percen = "ArcPensDip.Mdb"
        Drr = "DatabaseArcPensDip"

        Parola = UCase(Dir(NomeBase))
        If NomeBase = "" Or Parola <> Percen.ToUpper Then
            AggiornaSettaggio(DatabaseArcPensDip, Percen, Percorso, Drr)
        End If

        ScrivePensSET()

        Return True



    End Function

    ''' <summary>
    ''' Rewrites the licence file with seven lines: program name, version, trimmed user name,
    ''' trimmed place, protection key, registration code and today's short date. On failure it
    ''' removes the file from the program folder, warns non-administrators, and returns False.
    ''' </summary>
    Private Function EldazaScrivePenslic() As Boolean
        ' The file is deleted first, so the append-mode writer always starts an empty file.
        If System.IO.File.Exists("PensLic.dat") Then
            System.IO.File.Delete("PensLic.dat")
        End If

        Try
            Using lstream = New System.IO.StreamWriter("Penslic.dat", True)
                With lstream


                    lstream.WriteLine(ProPro.NomeProgramma)
                    lstream.WriteLine(ProPro.Versione)
                    lstream.WriteLine(ProPro.NomeUtente.Trim)
                    lstream.WriteLine(ProPro.Localita.Trim)
                    lstream.WriteLine(ProPro.ChiaveProtezione)
                    lstream.WriteLine(ProPro.CodiceRegistrazione)
                    lstream.WriteLine(Date.Now.ToShortDateString)

                End With
            End Using


        Catch ex As Exception

            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\PensLic.dat")
            If My.User.IsInRole(ApplicationServices.BuiltInRole.Administrator) = False Then
                MessageBox.Show("Per il salvataggio in uscita è necessario eseguire  il programma come amministratore", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End If
            Return False

        End Try
        Return True
    End Function

    ''' <summary>
    ''' Converts old CodiceMotivazione values in ServiziRuolo to the 100-series codes: null or 0
    ''' becomes 100, 1 becomes 101, 4 becomes 104. Other values are left as they are. The new codes
    ''' do not match any of the old ones, so running this twice changes nothing further.
    ''' </summary>
    Private Sub AggiornaMotivazioneServiziRuolo()
        Dim Dr1 As DataRow
        For Each Dr1 In DsArcPensDip.ServiziRuolo.Rows
            Try


                ' Each row has its own Try, so a bad value in one row is reported with that row's
                ' CodiceLavoratore and the loop continues.
                If Dr1.IsNull("CodiceMotivazione") Then
                    Dr1("CodiceMotivazione") = 100
                ElseIf Dr1("CodiceMotivazione") = 1 Then       'Cessazione volontaria
                    Dr1("CodiceMotivazione") = 101
                ElseIf Dr1("CodiceMotivazione") = 0 Then       'Permanenza
                    Dr1("CodiceMotivazione") = 100
                ElseIf Dr1("CodiceMotivazione") = 4 Then        '4 Permanenza Prevista
                    Dr1("CodiceMotivazione") = 104

                End If
            Catch ex As Exception

                VBGenerali.MostraErrore(ex, "Aggiorna Motivazione ", Dr1("CodiceLavoratore"))
            End Try

        Next

    End Sub

    ''' <summary>
    ''' Opens the employee that was current when the program last closed. If none was saved, it
    ''' looks for a "NESSUNO" record left in Anagrafe as backup data and asks whether to delete it
    ''' or load it.
    ''' </summary>
    Private Sub CaricaDipendeIniziale()

        Dim DrAnagrafe As DataRow

        ' DatiAnagrafe is reset before any record is loaded, so fields that the loaded record does
        ' not set keep the values from DatiIniziali.
        DatiAnagrafe.DatiIniziali()

        ' Any non-empty code other than "NESSUNO" is loaded directly, without asking the user.
        If (CodiceDipendeSalvatoInUscita > "" And CodiceDipendeSalvatoInUscita <> "NESSUNO") Then
            LeggeDipende(CodiceDipendeSalvatoInUscita)
        Else
            ' Rows.Find needs Anagrafe's primary key, which the AddWithKey fill in
            ' CaricaDatiNelDataSet provides.
            DrAnagrafe = DsArcPensDip.Tables("Anagrafe").Rows.Find("NESSUNO")
            If DrAnagrafe Is Nothing Then Exit Sub
            Dim DrAnag As String = MsgBox("Trovati dati di Backup, li cancello", MsgBoxStyle.YesNo, "Attenzione")
            ' MsgBox returns 6 for Yes. The answer is stored as text, and with Option Strict off
            ' "6" still compares equal to 6.
            If DrAnag = 6 Then
                CancellaDipende("NESSUNO")
                DsArcPensDip.AcceptChanges()
            Else
                ' Declining the deletion loads the backup record as the current employee.
                LeggeDipende("NESSUNO")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills DatiAnagrafe with default values for a new record: the cessation date is not given,
    ''' the work type is 1, and the job code is 8. The pension month is September of this year, or
    ''' of next year when today is later than August. The salary reference month is the month before
    ''' the resulting pension date.
    ''' </summary>
    Friend Sub EldazaDatiIniziali_Anagrafe()
        Dim vAnnoPens As Integer = Today.Year
        ' For example, a run in October sets the pension year to next year, while a run in July
        ' keeps this year.
        If Today.Month > 8 Then vAnnoPens = vAnnoPens + 1

        DatiAnagrafe.FlagDataCessazioneFornita(False) = False
        DatiAnagrafe.TipoLavoro(True) = 1
        DatiAnagrafe.AnnoPensione(False) = vAnnoPens
        DatiAnagrafe.MesePensione(True) = 9

        Dim DataC As Date
        Dim DataPrec As Date

        DataC = DatiAnagrafe.DataPensione
        ' AddMonths(-1) crosses year boundaries correctly. A pension date in January gives
        ' December of the year before as the salary month.
        DataPrec = DataC.AddMonths(-1)
        DatiAnagrafe.AnnoCalcoloStipendio = DataPrec.Year
        DatiAnagrafe.MeseCalcoloStipendio = DataPrec.Month

        DatiAnagrafe.CodiceMansione(True) = 8


    End Sub

    ''' <summary>
    ''' Checks that Pensione.ini exists in the current folder and can be opened. A missing file
    ''' shows an error box and returns False. If the file exists, the function returns True even
    ''' when opening it fails, after showing the error.
    ''' </summary>
    Public Function EldazaLeggeFileINI() As Boolean
        Dim objReader As System.IO.StreamReader

        If Not System.IO.File.Exists("Pensione.ini") Then
            Dim Messaggio As String
            Dim titolo As String
            Dim Btn As MessageBoxButtons = MessageBoxButtons.OK
            Dim Icn As MessageBoxIcon = MessageBoxIcon.Error
            Dim Cnt As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1
            Dim Op As MessageBoxOptions = MessageBoxOptions.RightAlign


            Messaggio = "Impossibile aprire il file INI"
            titolo = " "

            MessageBox.Show(Messaggio, titolo, Btn, Icn, Cnt, Op, True)

            Return False
        Else
            Try
                objReader = System.IO.File.OpenText("Pensione.ini")
            Catch ex As Exception
                VBGenerali.MostraErrore(ex, "Apre file INI", "")
                Return True
            End Try

        End If
        Return True
    End Function

    ''' <summary>
    ''' Copies ProPro's program name, version, user, protection key and place, all trimmed, plus the
    ''' current time, into a local TipoDatiRegistrazione value.
    ''' </summary>
    Public Sub EldazaCreaFileRegitrazione()
        Dim Tfr As TipoDatiRegistrazione

        Tfr.Programma = ProPro.NomeProgramma.Trim
        Tfr.Versione = ProPro.Versione.Trim
        Tfr.Utente = ProPro.NomeUtente.Trim
        Tfr.Chiaveregistrazione = ProPro.ChiaveProtezione.Trim
        Tfr.Localita = ProPro.Localita.Trim
        Tfr.Data = Date.Now

    End Sub

End Module
