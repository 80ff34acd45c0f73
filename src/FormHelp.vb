''' <summary>
''' Help window with a read-only text box; maximising is disabled.
''' </summary>
Public Class FormHelp

    ''' <summary>
    ''' Runs when the form first loads, so the help text is in place before the window is shown.
    ''' </summary>
    Private Sub FormHelp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each vbCr & vbLf pair ends a line, and a doubled pair leaves a blank line between
        ' paragraphs.
        Dim strHelp = My.Application.Info.Title & " converts CSV files to the data file format of the scanner's control program, for use with that program only." & vbCr & vbLf & _
            vbCr & vbLf & _
            "The About box shows the program version and the licence terms, and its 'Check for Program Update' button asks the author's website whether a newer version is available." & vbCr & vbLf & _
            vbCr & vbLf & _
            "The author can be contacted through the website named in the About box." & vbCr & vbLf
        ' Assigning Text replaces any earlier content and treats the string as plain text.
        RichTextBoxHelp.Text = strHelp
    End Sub
End Class
