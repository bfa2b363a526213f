''' <summary>
''' Computes the span between two dates typed on the form and shows it as years, months and days in
''' three labels. CalcolaPeriodo runs from the Calcola button and on edits to either date box; Enter
''' moves focus between the boxes.
''' </summary>
Public Class FrmCalcolaPeriodi

    Sub CalcolaPeriodo()
        Dim AA As Integer
        Dim GG As Integer
        Dim MM As Integer
        Dim DataIniz As Date
        Dim DataFinal As Date

        EtiAnni.Text = ""
        EtiMesi.Text = ""
        EtiGiorni.Text = ""


        ' Text that isn't a date leaves the variable at Date's default value, which fails the 1950
        ' check, so such input reaches the error branch.
        If IsDate(MDataIniziale.Text) Then DataIniz = CDate(MDataIniziale.Text)
        If IsDate(MDataFinale.Text) Then DataFinal = CDate(MDataFinale.Text)
        'Verifica se le date sono corrette:
        If DataIniz > DateSerial(1950, 1, 1) And DataFinal > DataIniz Then
            CalcDiffDate(DataIniz, DataFinal, AA, MM, GG, True)

        Else
            MsgBar("ERRORE: le date sembrano errate", 1)
        End If

        ' On the error path AA, MM and GG are still 0, so the labels show zeros rather than
        ' staying blank.
        EtiAnni.Text = AA
        EtiMesi.Text = MM
        EtiGiorni.Text = GG
    End Sub


    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub

    Private Sub MDataFinale_KeyDown(sender As Object, e As KeyEventArgs) Handles MDataFinale.KeyDown
        If e.KeyValue = Keys.Enter Then
            MDataIniziale.Focus()
        End If
    End Sub

    Private Sub MDataFinale_TextChanged(sender As Object, e As EventArgs) Handles MDataFinale.TextChanged
        ' Recalculates only while this box has focus, so text set while focus is elsewhere does
        ' not trigger it.
        If MDataFinale.ContainsFocus Then
            CalcolaPeriodo()
        End If
    End Sub

    Private Sub MDataIniziale_KeyDown(sender As Object, e As KeyEventArgs) Handles MDataIniziale.KeyDown
        If e.KeyValue = Keys.Enter Then
            MDataFinale.Focus()
        End If
    End Sub

    Private Sub MDataIniziale_TextChanged(sender As Object, e As EventArgs) Handles MDataIniziale.TextChanged
        If MDataIniziale.ContainsFocus Then
            CalcolaPeriodo()
        End If
    End Sub

    Private Sub CmdCalcola_Click(sender As Object, e As EventArgs) Handles CmdCalcola.Click
        Call CalcolaPeriodo()
    End Sub

    Private Sub FrmCalcolaPeriodi_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        MDataIniziale.Focus()
    End Sub
End Class
