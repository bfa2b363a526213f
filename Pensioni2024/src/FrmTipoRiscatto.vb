''' <summary>
''' Lets the user choose a calculation: the select button opens one of two calculation forms
''' modally, and one checkbox controls whether the periods panel accepts input.
''' </summary>
Public Class FrmTipoRiscatto
    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub CmdSegli_Click(sender As Object, e As EventArgs) Handles CmdSegli.Click
        ' This box wins when both are checked; with neither checked, nothing opens.
        If CkDomanda82_97.Checked Then
            FrmCalcoloRiscatto8297.ShowDialog()
            ' Only this branch closes the chooser, once the modal dialog returns.
            Me.Close()
        Else
            If CKDomanda97StudioDopo96.Checked Then
                FrmCalcoloRiscattoDal97.ShowDialog()
            End If
        End If
    End Sub

    Private Sub CkDomandaDopo97_CheckedChanged(sender As Object, e As EventArgs) Handles CkDomandaDopo97.CheckedChanged
        If CkDomandaDopo97.Checked Then
            PnPeriodi.Enabled = True
        Else
            PnPeriodi.Enabled = False
        End If
    End Sub
End Class
