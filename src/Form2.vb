''' <summary>
''' The About dialog, opened with ShowDialog from Form1's Help menu and its tray menu. It names the
''' program and its version and closes with OK.
''' </summary>
Public Class Form2

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
