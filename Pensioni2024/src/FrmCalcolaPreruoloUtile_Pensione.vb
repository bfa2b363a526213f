''' <summary>
''' A form for working out the usable pre-service period. It takes a requested years/months/days
''' period, subtracts a non-valid period, and shows the remainder. Edits to the six text boxes
''' update the matching private fields and then recalculate. The form also recalculates on load and
''' when Calcola is clicked. Inserisci copies the last result into `DatiAnagrafe.C_Carriera` and
''' closes the form, so the values written are whatever `Ricalcola` last produced.
''' </summary>
Public Class FrmCalcolaPreruoloUtile_Pensione
    Dim _AnniRichiesti As Integer = 0
    Dim _MesiRichiesti As Integer = 0
    Dim _GiorniRichiesti As Integer = 0

    Dim _AnniNonValidi As Integer = 0
    Dim _MesiNonValidi As Integer = 0
    Dim _GiorniNonValidi As Integer = 0

    Friend AnniValidi As Integer = 0
    Friend MesiValidi As Integer = 0
    Friend GiorniValidi As Integer = 0

    Private Sub CmdChiudi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub

    Private Sub FrmCalcolaAnniUtili_Pensione_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Ricalcola()
    End Sub
    Private Sub CambioValore(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtAnniPreruolo_NonValidi.TextChanged, _
                                                                                    TxtMesiPreruolo_NonValidi.TextChanged, _
                                                                                    TxtGiorniPreruolo_NonValidi.TextChanged, _
                                                                                    TxtAnniPreruolo_Richiesti.TextChanged, _
                                                                                    TxtMesiPreruolo_Richiesti.TextChanged, _
                                                                                    TxtGiorniPreruolo_Richiesti.TextChanged
        ' Only edits made while the box has focus are counted, so text set from code does not
        ' change the fields or trigger a recalculation.
        If sender.focused = False Then Exit Sub
        Try
            Select Case sender.name
                ' Val reads the leading numeric part of the text, so "12abc" gives 12 and an empty
                ' box gives 0. The Double result is then converted to Integer.
                Case "TxtAnniPreruolo_Richiesti" : _AnniRichiesti = Val(sender.text)
                Case "TxtMesiPreruolo_Richiesti" : _MesiRichiesti = Val(sender.text)
                Case "TxtGiorniPreruolo_Richiesti" : _GiorniRichiesti = Val(sender.text)

                Case "TxtAnniPreruolo_NonValidi" : _AnniNonValidi = Val(sender.text)
                Case "TxtMesiPreruolo_NonValidi" : _MesiNonValidi = Val(sender.text)
                Case "TxtGiorniPreruolo_NonValidi" : _GiorniNonValidi = Val(sender.text)
            End Select
        Catch ex As Exception
            Select Case sender.name
                Case "TxtAnniPreruolo_Richiesti" : _AnniRichiesti = 0
                Case "TxtMesiPreruolo_Richiesti" : _MesiRichiesti = 0
                Case "TxtGiorniPreruolo_Richiesti" : _GiorniRichiesti = 0

                Case "TxtAnniPreruolo_NonValidi" : _AnniNonValidi = 0
                Case "TxtMesiPreruolo_NonValidi" : _MesiNonValidi = 0
                Case "TxtGiorniPreruolo_NonValidi" : _GiorniNonValidi = 0
            End Select
        End Try
        Ricalcola()
    End Sub

    Private Sub Ricalcola()
        Dim GiorniDaSottrarre As Integer = 0
        Dim GiorniUtili As Integer = 0
        Dim GiorniRichiesti As Integer = 0

        AnniValidi = 0
        MesiValidi = 0
        GiorniValidi = 0

        ' Both periods are turned into days using 360-day years and 30-day months. For example,
        ' 10y 2m 15d is 3675 days; subtracting a non-valid 1y 0m 20d (380 days) leaves 3295 usable
        ' days.
        GiorniRichiesti = (_AnniRichiesti * 360) + (_MesiRichiesti * 30) + _GiorniRichiesti
        GiorniDaSottrarre = (_AnniNonValidi * 360) + (_MesiNonValidi * 30) + _GiorniNonValidi
        GiorniUtili = GiorniRichiesti - GiorniDaSottrarre
        ' If the non-valid period is longer than the requested one, the usable result is clamped
        ' to zero instead of going negative.
        If GiorniUtili < 0 Then GiorniUtili = 0

        ' `DividiGiorni` receives the usable day total together with the three result fields,
        ' which were zeroed just above. The labels then display those fields.
        DividiGiorni(GiorniUtili, AnniValidi, MesiValidi, GiorniValidi, 0)

        EtiAnniPreruolo_Validi.Text = AnniValidi.ToString
        EtiMesiPreruolo_Validi.Text = MesiValidi.ToString
        EtiGiorniPreruolo_Validi.Text = GiorniValidi.ToString
    End Sub


    Private Sub CmdCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCalcola.Click
        Call Ricalcola()
    End Sub

    Private Sub CmdInserisci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdInserisci.Click
        DatiAnagrafe.C_Carriera.AnniPreruolo = AnniValidi
        DatiAnagrafe.C_Carriera.MesiPreruolo = MesiValidi
        DatiAnagrafe.C_Carriera.GiorniPreruolo = GiorniValidi
        Me.Close()
    End Sub
End Class
