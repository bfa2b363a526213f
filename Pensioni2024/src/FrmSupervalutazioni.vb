''' <summary>
''' Form whose close button closes the window and releases its resources.
''' </summary>
Public Class FrmSupervalutazioni

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
