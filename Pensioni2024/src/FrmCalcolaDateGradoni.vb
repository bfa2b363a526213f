''' <summary>
''' From the role, the date and the salary position that FrmServiziRuolo hands over, lists the
''' dates on which the following positions (gradoni) are reached.
''' </summary>
Public Class FrmCalcolaDateGradoni

    Public Sub New()
        InitializeComponent()
        ' The list is bound before the caller sets SelectedValue on the default instance.
        CmbTipoMansione.DisplayMember = "NomeMansione"
        CmbTipoMansione.ValueMember = "CodiceMansione"
        CmbTipoMansione.DataSource = New DataView(DsArcPensDip.Tables("TabMansione"), "", "NomeMansione ASC", DataViewRowState.CurrentRows)
    End Sub

    Private Sub FrmCalcolaDateGradoni_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CalcolaDate()
    End Sub

    Private Sub CmdCalcola_Click(sender As Object, e As EventArgs) Handles CmdCalcola.Click
        CalcolaDate()
    End Sub

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Close()
    End Sub

    ''' <summary>
    ''' Climbs one position at a time with VBCarriera.TrovaFasciaStipendio, as the career does
    ''' after 1995, until the position or the date stops moving. A table with no further position
    ''' ends the list with its message in the status bar.
    ''' </summary>
    Private Sub CalcolaDate()
        LstGradoni.Items.Clear()
        Dim Data, DataTrovata As Date
        If Not Date.TryParse(MDataCorrente.Text, Data) OrElse CmbTipoMansione.SelectedValue Is Nothing Then
            MsgBox("Mansione o data mancante", MsgBoxStyle.Critical, "Gradoni")
            Exit Sub
        End If
        Dim Mansione As Integer = CmbTipoMansione.SelectedValue
        Dim Fascia As Integer = Val(EtiPosizioneStipendio.Text)
        Dim FasciaTrovata As Integer
        Try
            LstGradoni.Items.Add(Data.ToShortDateString & "   " & Fascia & "   " & NomeFascia(Data, Mansione, Fascia))
            Do While TrovaFasciaStipendio(1, Mansione, Fascia, Data, FasciaTrovata, DataTrovata) AndAlso FasciaTrovata <> Fascia AndAlso DataTrovata > Data
                Fascia = FasciaTrovata
                Data = DataTrovata
                LstGradoni.Items.Add(Data.ToShortDateString & "   " & Fascia & "   " & NomeFascia(Data, Mansione, Fascia))
            Loop
        Catch ex As Exception
            MsgBar(ex.Message)
        End Try
    End Sub

End Class
