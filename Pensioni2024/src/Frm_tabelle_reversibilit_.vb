' Loads three pension tables through the shared CnIrpef connection into one DataSet, binds each to
' its own grid on load, and writes back the edits of the grid on the selected tab. The DataSet
' must be filled before any save, because saving finds the table to update in it by name. The
' connection is opened and closed around each batch of fills and around each update.
Imports System.Data.OleDb

Public Class FrmTabelleReversibilità
    Dim DvTabella As New DataView
    Dim DvRiduzionePensioneSuperstiti As New DataView
    Dim DvMisuraPensioneSuperstiti As New DataView
    Dim DvPensioneMinima As New DataView
    Dim DS As New DataSet

    ''' <summary>
    ''' Fills the DataSet first, so each grid gets its table, or Nothing when a fill failed.
    ''' </summary>
    Private Sub Frmtabelle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CreaDataset()
        GrdMisuraPensioneSuperstiti.DataSource = DS.Tables("MisuraPensioneSuperstiti")
        GrdRiduzionePensioneSuperstiti.DataSource = DS.Tables("RiduzionePensioneSuperstiti")
        GrdPensioneMinima.DataSource = DS.Tables("PensioneMinima")
    End Sub

    Private Sub CreaDataset()
        Dim strSelect As String
        Dim ComSelect As OleDbCommand
        Dim Ad As OleDbDataAdapter
        Dim ComSelect1 As OleDbCommand
        Dim Ad1 As OleDbDataAdapter
        Dim ComSelect2 As OleDbCommand
        Dim Ad2 As OleDbDataAdapter


        strSelect = "Select * from  RiduzionePensioneSuperstiti "
        ComSelect = New OleDbCommand(strSelect, CnIrpef)
        Ad = New OleDbDataAdapter()
        Ad.SelectCommand = ComSelect


        strSelect = "SELECT * FROM MisuraPensioneSuperstiti"
        ComSelect1 = New OleDbCommand(strSelect, CnIrpef)
        Ad1 = New OleDbDataAdapter(ComSelect1)
        Ad1.MissingSchemaAction = MissingSchemaAction.AddWithKey

        strSelect = "SELECT * FROM PensioneMinima"
        ComSelect2 = New OleDbCommand(strSelect, CnIrpef)
        Ad2 = New OleDbDataAdapter(ComSelect2)
        Ad2.MissingSchemaAction = MissingSchemaAction.AddWithKey
        Try
            ' Opening once keeps a single connection open for all three fills; if one fill throws,
            ' the tables after it are never loaded.
            CnIrpef.Open()
            Ad.Fill(DS, "RiduzionePensioneSuperstiti")
            Ad1.Fill(DS, "MisuraPensioneSuperstiti")
            Ad2.Fill(DS, "PensioneMinima")

        Catch EX As Exception
            ' The error is only reported, so the form still opens with whatever tables were
            ' filled.
            MostraErrore(EX, "Errore in caricamento", "")
        Finally
            CnIrpef.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Rebinds the first grid to another table and records a numeric tag for it.
    ''' </summary>
    Private Sub CmdRiduzionePensioneSuperstiti_Click(sender As Object, e As EventArgs)
        GrdMisuraPensioneSuperstiti.DataSource = DS.Tables("RiduzionePensioneSuperstiti")
        GrdMisuraPensioneSuperstiti.Tag = "11"
    End Sub

    Private Sub CmdPensioneMInima_Click(sender As Object, e As EventArgs)
        ' The DataSet lookup ignores case when only one table matches, so this finds the table
        ' loaded as PensioneMinima.
        GrdMisuraPensioneSuperstiti.DataSource = DS.Tables("PensioneMInima")
        GrdMisuraPensioneSuperstiti.Tag = "12"
    End Sub

    Private Sub CmdMansioni_Click(sender As Object, e As EventArgs)
        GrdMisuraPensioneSuperstiti.DataSource = DS.Tables("Mansioni")
        GrdMisuraPensioneSuperstiti.Tag = "13"
    End Sub

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub CmdCaricheSindacato_Click(sender As Object, e As EventArgs)
        GrdMisuraPensioneSuperstiti.Tag = "14"
    End Sub

    Private Sub CmdSalva_Click(sender As Object, e As EventArgs) Handles CmdSalva.Click
        Dim tabletodelete As String
        Dim StrSelect As String
        Dim ComSave As OleDbCommand
        Dim Ad As OleDbDataAdapter

        tabletodelete = ""

        ' Only tabs Tab01 to Tab03 map to a grid; any other selected tab makes the save do
        ' nothing.
        Select Case TabControl1.SelectedTab.Name.ToString

            Case "Tab01"
                If GrdMisuraPensioneSuperstiti.DataSource Is Nothing Then Exit Sub
                ' A DataTable's ToString gives its table name, so the bound table names both the
                ' SQL table and the DataSet table.
                tabletodelete = GrdMisuraPensioneSuperstiti.DataSource.ToString
            Case "Tab02"
                If GrdRiduzionePensioneSuperstiti.DataSource Is Nothing Then Exit Sub
                tabletodelete = GrdRiduzionePensioneSuperstiti.DataSource.ToString
            Case "Tab03"
                If GrdPensioneMinima.DataSource Is Nothing Then Exit Sub
                tabletodelete = GrdPensioneMinima.DataSource.ToString
            Case Else
                Exit Sub
        End Select

        StrSelect = ""
        Ad = New OleDbDataAdapter

        ' For example, Tab03 bound to PensioneMinima gives "SELECT * FROM PensioneMinima".
        StrSelect = "SELECT * FROM " & tabletodelete & ""


        ComSave = New OleDbCommand(StrSelect, CnIrpef)
        Ad.SelectCommand = ComSave
        Ad.MissingSchemaAction = MissingSchemaAction.AddWithKey
        ' CreaComandi receives the adapter only after its select command and schema action are
        ' set.
        CreaComandi(Ad)
        Try
            CnIrpef.Open()
            Ad.Update(DS, tabletodelete)
            ' Runs only if Update succeeded, marking every row unchanged so a second save does not
            ' send them again.
            DS.Tables(tabletodelete).AcceptChanges()
        Catch ex As Exception
            MostraErrore(ex, "Errore in salvataggio", "")
        Finally
            CnIrpef.Close()
        End Try

    End Sub

End Class
