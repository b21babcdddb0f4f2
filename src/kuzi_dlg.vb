''' <summary>
''' Disposes the dialog when it closes; it has no other shown behaviour.
''' </summary>
Public Class kuzi_dlg

    Private Sub kuzi_dlg_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
End Class
