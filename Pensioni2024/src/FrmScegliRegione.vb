''' <summary>
''' Lets the user pick a region from the Regioni table, sorted by name, and keeps its name and code
''' in NomeRegione and CodiceRegione. Choosing calls ScrivePensSET only for codes strictly between 0
''' and 22, while clearing empties both values and always calls it. Unless EtiChiamante reads "1",
''' either action also updates FrmAnagrafe's region label.
''' </summary>
Public Class FrmScegliRegione

    Private Sub CmdChiudi_Click(sender As System.Object, e As System.EventArgs) Handles CmdChiudi.Click
        Close()
    End Sub

    Private Sub CmdScegli_Click() Handles CmdScegli.Click
        NomeRegione = LstRegione.Text
        CodiceRegione = LstRegione.SelectedValue

        ' Val turns "05" into 5, so that code is written; an empty or non-numeric code gives 0 and
        ' is skipped.
        If Val(CodiceRegione) > 0 AndAlso Val(CodiceRegione) < 22 Then ScrivePensSET()

        If EtiChiamante.Text <> "1" Then
            FrmAnagrafe.EtiNomeRegione.Text = NomeRegione
        End If

    End Sub

    Private Sub CmdAzzera_Click(sender As System.Object, e As System.EventArgs) Handles CmdAzzera.Click
        NomeRegione = ""
        CodiceRegione = ""
        ScrivePensSET()
        If EtiChiamante.Text <> "1" Then
            FrmAnagrafe.EtiNomeRegione.Text = NomeRegione
        End If
    End Sub

    Private Sub Form_Load() Handles Me.Load
        Dim Ds As DataSet = New DataSet

        Dim Sql As String = "SELECT  *  From Regioni  ORDER BY NomeRegione"
        Dim cmd As New OleDb.OleDbCommand(Sql, CnIrpef)
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        Dim Ex As Exception

        Try
            CnIrpef.Open()

            da.Fill(Ds, "Regione")
        Catch Ex
        Finally
            CnIrpef.Close()
        End Try

        LstRegione.DisplayMember = "nomeregione"
        LstRegione.ValueMember = "codiceregione"
        LstRegione.DataSource = Ds.Tables("Regione")

    End Sub

End Class
