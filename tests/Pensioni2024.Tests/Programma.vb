Imports System.Reflection
Imports Xunit
Imports Xunit.Abstractions
Imports Pensioni_2024

' The program keeps its state in module fields and forms, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
<Assembly: TestCollectionOrderer("Pensioni2024.Tests.OrdineCollezioni", "Pensioni2024.Tests")>

''' <summary>
''' The program as Main leaves it behind the expiry check: the three databases made from the
''' program's own SQL scripts in a folder of the tests, their paths in the module fields, the
''' connection strings built and test-opened, and every loader of Main run once, in Main's order.
''' </summary>
Public Class Programma

    Public Shared ReadOnly Property CartellaArchivi As String = IO.Path.Combine(Environment.CurrentDirectory, "ArchiviProva")
    Private Shared _Avviato As Boolean = False

    Public Sub New()
        Avvia()
    End Sub

    ''' <summary>
    ''' Calls a routine of the module VbAvvioPensione, private ones included, as Main calls it.
    ''' </summary>
    Public Shared Function Chiama(Nome As String, ParamArray Argomenti() As Object) As Object
        Dim Modulo As Type = GetType(VbAvvioPensione)
        Dim Metodo As MethodInfo = Modulo.GetMethod(Nome, BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic)
        Return Metodo.Invoke(Nothing, Argomenti)
    End Function

    ''' <summary>
    ''' Makes the three databases from the scripts in Pensioni2024/src/Archivi.
    ''' </summary>
    Public Shared Sub CreaArchivi(Cartella As String)
        Dim Sorgente As String = Environment.CurrentDirectory
        Do Until IO.Directory.Exists(IO.Path.Combine(Sorgente, "Pensioni2024"))
            Sorgente = IO.Path.GetDirectoryName(Sorgente)
        Loop
        Sorgente = IO.Path.Combine(Sorgente, "Pensioni2024", "src", "Archivi")
        IO.Directory.CreateDirectory(Cartella)
        For Each Archivio As String() In {New String() {"Stipendi.sql", "Stipendi.mdb"}, New String() {"Irpef.sql", "Irpef.mdb"}, New String() {"ArcPensDip.sql", "ArcPensDip.Mdb"}}
            Dim Destinazione As String = IO.Path.Combine(Cartella, Archivio(1))
            If IO.File.Exists(Destinazione) Then IO.File.Delete(Destinazione)
            Dim Processo As New Process
            Processo.StartInfo.FileName = "sqlite3"
            Processo.StartInfo.Arguments = "-bail """ & Destinazione & """"
            Processo.StartInfo.UseShellExecute = False
            Processo.StartInfo.RedirectStandardInput = True
            Processo.Start()
            Processo.StandardInput.Write(IO.File.ReadAllText(IO.Path.Combine(Sorgente, Archivio(0))))
            Processo.StandardInput.Close()
            Processo.WaitForExit()
            If Processo.ExitCode <> 0 Then Throw New InvalidOperationException("sqlite3 " & Archivio(0))
        Next
    End Sub

    Public Shared Sub Avvia()
        If _Avviato Then Return
        _Avviato = True
        ' Main's first block.
        VbAvvioPensione.AltriAnni = VbAvvioPensione.AltriAnniDopoIndice
        VbAvvioPensione.DataSca = DateSerial(2025, 3, 1)
        VbAvvioPensione.RegSezione = "ProgrammiNapCarNET"
        VbAvvioPensione.RegApplicazione = "Pensioni2024"
        VbAvvioPensione.AliquotaPensioneContributiva = 33.0F
        CreaArchivi(CartellaArchivi)
        VbAvvioPensione.CartellaArchivi = CartellaArchivi
        VbAvvioPensione.DatabaseStipendi = CartellaArchivi & "\Stipendi.mdb"
        VbAvvioPensione.DatabaseIrpef = CartellaArchivi & "\Irpef.mdb"
        VbAvvioPensione.DatabaseArcPensDip = CartellaArchivi & "\ArcPensDip.Mdb"
        If Not VbAvvioPensione.AggiornaStringaConnessioneDatabase() Then Throw New InvalidOperationException("connessione")
        VBGenerali.Separatore_Decimale()
        Chiama("CaricaDatiNelDataSet")
        VbAvvioPensione.CaricaDsIrpef()
        Chiama("CaricaDataSetRiscatto")
        VbAvvioPensione.CreaTabellePerDati()
        CaricaDatiImportoMassimoPensionabile()
        VbAvvioPensione.CaricaDatiTabelle()
        CAV_IndiciIstat.TabellaIndiciIstat = DsStipendi.Tables("IndiciIstat")
        CAV_IndiciIstat.RivalutaIstat(-1)
        CAV_CalcoloTasse_Dll.Ds_Irpef = DsIrpef
        Chiama("CaricaDipendeIniziale")
        ImpostaDocumentoCampione()
    End Sub

End Class

<CollectionDefinition("Programma")>
Public Class CollezioneProgramma
    Implements ICollectionFixture(Of Programma)
End Class

''' <summary>
''' The collections run by name, so the one that leaves FrmAnagrafe's edits behind comes last.
''' </summary>
Public Class OrdineCollezioni
    Implements ITestCollectionOrderer
    Public Function OrderTestCollections(Collezioni As IEnumerable(Of ITestCollection)) As IEnumerable(Of ITestCollection) Implements ITestCollectionOrderer.OrderTestCollections
        Return Collezioni.OrderBy(Function(C) C.DisplayName, StringComparer.Ordinal)
    End Function
End Class

<CollectionDefinition("Programma Anagrafe")>
Public Class CollezioneAnagrafe
    Implements ICollectionFixture(Of Programma)
End Class

''' <summary>
''' Input as the user gives it.
''' </summary>
Public Module Utente
    ''' <summary>
    ''' Text typed into a field, which takes the focus first.
    ''' </summary>
    Public Sub Digita(Controllo As Control, Testo As String)
        Controllo.Focus()
        Controllo.Text = Testo
    End Sub

    ''' <summary>
    ''' A click as the user makes it: the button takes the focus, so the field left is validated
    ''' and a handler that answers only a focused sender runs.
    ''' </summary>
    Public Sub Clic(Pulsante As Button)
        Pulsante.Focus()
        Pulsante.PerformClick()
    End Sub

    ''' <summary>
    ''' Keys pressed one by one into a box, as the user types them: the KeyPress events the
    ''' keyboard raises, after the box takes the focus.
    ''' </summary>
    Public Sub Tasti(Controllo As Control, Testo As String)
        Controllo.Focus()
        For Each Carattere As Char In Testo
            GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Controllo, {New KeyPressEventArgs(Carattere)})
        Next
    End Sub
End Module
