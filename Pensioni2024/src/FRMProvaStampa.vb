''' <summary>
''' Window whose close button closes it, then disposes its resources.
''' </summary>
Public Class FRMProvaStampa

    Private Sub CmdChiudi_Click(sender As System.Object, e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
