''' <summary>
''' Lets the user choose 0, 1 or 2 children and stores that count in the shared
''' DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023. It then shows the matching age,
''' which is 60 minus one year per child, and the date the birth date reaches that age. On load the
''' stored count pre-checks a button, and every radio click recomputes.
''' </summary>
Public Class FrmOpzioneTuttoContributivo

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' All three radio buttons share this handler, so a click on any of them recomputes from
    ''' whichever button is checked.
    ''' </summary>
    Private Sub Opz_NessunFiglio_Click(sender As Object, e As EventArgs) Handles Opz_NessunFiglio.Click, Opz_UN_Figlio.Click, Opz_DueFigli.Click
        AggiornaData()
    End Sub

    Private Sub FrmOpzioneTuttoContributivo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A count other than 0, 1 or 2 leaves every button unchecked. AggiornaData then keeps the
        ' stored count and uses age 60.
        If DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023 = 0 Then
            Opz_NessunFiglio.Checked = True
        ElseIf DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023 = 1 Then
            Opz_UN_Figlio.Checked = True
        ElseIf DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023 = 2 Then
            Opz_DueFigli.Checked = True
        End If
        AggiornaData()
    End Sub
    Private Sub AggiornaData()
        ' Starts at 60 and drops one year per child. For example, a birth date of 10/03/1964 with
        ' two children gives 58 and 10/03/2022.
        Dim EtaDonna2023 As Integer = 60
        If Opz_NessunFiglio.Checked Then
            DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023 = 0
            EtiEtaOpzioneDonna2023.Text = 60
        ElseIf Opz_UN_Figlio.Checked Then
            DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023 = 1
            EtiEtaOpzioneDonna2023.Text = 59
            EtaDonna2023 -= 1
        ElseIf Opz_DueFigli.Checked Then
            DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023 = 2
            EtiEtaOpzioneDonna2023.Text = 58
            EtaDonna2023 -= 2
        End If
        Dim DataDonna2023 As Date = DatiAnagrafe.DataNascita.AddYears(EtaDonna2023)
        EtiDataEta.Text = DataDonna2023.ToShortDateString
    End Sub
End Class
