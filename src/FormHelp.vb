''' <summary>
''' Help window with a read-only text box; maximising is disabled.
''' </summary>
Public Class FormHelp

    Private Sub FormHelp_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
