''' <summary>
''' The library's example: opens the help window and then the About box, as the converter's Help
''' menu would. The converter's main window is not part of this project.
''' </summary>
Module Example
    Sub Main()
        Application.EnableVisualStyles()
        Using Help As New FormHelp()
            Help.ShowDialog()
        End Using
        Using About As New FormAbout()
            About.ShowDialog()
        End Using
    End Sub
End Module
