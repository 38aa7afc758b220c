''' <summary>
''' Closes itself from its own Load event, so it never stays open.
''' </summary>
Public Class DTttscheck

    Private Sub DTttscheck_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Close()
    End Sub
End Class
