''' <summary>
''' A button click opens the current user's Startup folder in Explorer.
''' </summary>
Public Class Form1

  Private Sub btnスタートアップフォルダを開く_Click(sender As Object, e As EventArgs) Handles btnスタートアップフォルダを開く.Click
    ' Explorer resolves the shell:startup alias to that folder.
    Process.Start("EXPLORER.EXE", "shell:startup")
  End Sub
End Class
