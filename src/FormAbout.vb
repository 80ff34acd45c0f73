''' <summary>
''' Fills an about dialog from the assembly's metadata when it first loads, shows a fixed block of
''' terms text, and gives two buttons: one opens a separate update-check form and the other
''' dismisses this dialog. All text is set once in the load handler, so changes to the assembly
''' information attributes appear on the next build without editing this code. The update-check form
''' is shown modelessly, so both windows stay usable at the same time. The class keeps no state of
''' its own beyond its designer controls.
''' </summary>
Public Class FormAbout
    ''' <summary>
    ''' Runs once, before the form first appears, so every label and the text box are filled before
    ''' the user sees them.
    ''' </summary>
    Private Sub FormAbout_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Set the title of the form.
        '
        Dim ApplicationTitle As String
        ' An empty Title attribute falls back to the assembly name with any extension removed. For
        ' example, an empty Title with assembly name "MyTool.Core" gives "MyTool", because
        ' everything from the last dot onward is dropped.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        ' With the "MyTool" example above, the caption becomes "About MyTool".
        Me.Text = String.Format("About {0}", ApplicationTitle)
        '
        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = "Product Name     : " + My.Application.Info.ProductName
        Me.LabelVersion.Text = "Product Version  : " & String.Format("Version {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = "Product Copyright: " + My.Application.Info.Copyright
        ' The Company attribute is what appears under the "Author" prefix, so changing the company
        ' name in the assembly information changes this label.
        Me.LabelCompanyName.Text = "Product Author   : " + My.Application.Info.CompanyName

        ' Paragraphs are split with explicit carriage return and line feed pairs. Lines holding a
        ' single space act as blank separators. Any edit must keep the trailing line continuation
        ' on every line except the last, or the statement breaks.
        Dim strAbout = "Scan75Convert Program Copyright (c) Jane Smith  2019-2020" & vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "Scan75Convert Program converts CSV files to Scan75 Control Program data file format." + vbCr & vbLf & _
            vbCr & vbLf & _
            "This is a free utility program for use with Scan75 Control Program only!" + vbCr & vbLf & _
            vbCr & vbLf & _
            "In using the Program you are agreeing to accept all of the terms and conditions stated herein." + vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "WARRANTY, LIABILITY and LICENCE AGREEMENTS" + vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "The Scan75Convert Program is here into referred to as the 'Program'." + vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "In using the Program you are agreeing to accept all of the terms and conditions stated herein." + vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "The Program is currently Freeware (see http://en.wikipedia.org/wiki/Freeware).  The author reserves the right to change the program status and limitations on any future release.  Existing releases will retain their status and your right to use them but support may not be available." + vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "The Program Is supplied 'ASIS' and the author neither accepts, implies nor offers any warranty, liability or any other responsibility for any damages, loss or other claim of any type in respect of this Program, its usage or consequence of its usage." + vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "**You use it at your own risk**." + vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "The Program has no guarantee of support or implied right to support." + vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "The Program is the sole Copyright of the author and all rights are reserved.   The author's Copyright is restricted to those files containing 'Scan75Convert' in their name and any other file clearly written by the author.  The Copyright includes the intended operation, design and function of the Program.   The Program requires other runtime files to function and the Copyright of these files belongs to their respective owners/authors." + vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "The creator of this Program asserts that the appearance of the user interface screens is a work art and therefore attracts Copyright protection under EU law." + vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "You may not disassemble, reverse engineer or otherwise interfere with any of the Program executable files." + vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "You may not use this Program for any illegal or unlawful purpose." + vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "You may not sell, rent or otherwise charge for this Program." + vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "The preferred availability and distribution of the Program is from the authors website to which you and others should refer to." + vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "You may however freely distribute the Program but must do so entirely free of charge, save for any reasonable charge in respect of any physical media used in its distribution.  All electronic or other non physical media distribution must be free of all charges.  You may not alter, modify, remove, or in any way change any of the files that comprise the Scan75Convert Program Package as released by the author.  You may add your own text or other information files but these must be clearly identifiable as yours, added by you and in such a manner that they do not in any way form part of the Scan75Convert Program or could easily be considered to be part of the Scan75Convert Program.  Neither must they infringe the Copyrights of any author, person or organisation and must not contain offensive, illegal or other illicit material." + vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "Should you believe that your version of the Program package has been subject to any infringement of the above conditions then please contact the author immediately providing as much information as possible." + vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "Prior to release, the author has to his satisfaction checked that the Program is free of any Virus or other potentially destructive software/code, but this is not guaranteed." + vbCr & vbLf & _
            "Before using the Program you are advised to Virus check the version of the Program you have prior to using it.  The author's Website may also carry MD5 checksums for the critical files.  You are advised to verify these as well." + vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "You are requested to fully read this and any other documentation prior to installing and using the Program.  In using the Program you are agreeing to accept all of the terms and conditions stated herein." + vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "The author hopes that you find Scan75Covert Program both easy to use, reliable and of assistance to you and your Uniden Scanner.  " + vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "He can be contacted via the Email address on his website at http://www.author-site.example/scan75convert" + vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "Please remember.  The Program is supplied 'ASIS' and you use it a your own risk." + vbCr & vbLf & _
            " " + vbCr & vbLf & _
            "* Visual Basic, Windows XP/Vista/7/8.1/10, .NET are trademarks of the Microsoft Corporation" + vbCr & vbLf
        ' Assigning Text replaces the whole contents as plain text, so none of the asterisks or
        ' quotes in the string become formatting.
        RichTextBoxDescription.Text = strAbout
    End Sub

    Private Sub ButtonCheckForUpdate_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCheckForUpdate.Click
        ' Uses Visual Basic's default form instance rather than a new object. Show is modeless and
        ' returns immediately, and repeated clicks reuse the same default instance while it is
        ' still open.
        FormUpdateCheck.Show()
    End Sub

    Private Sub OKButton_Click(sender As System.Object, e As System.EventArgs) Handles OKButton.Click
        ' Closes only this dialog. The update-check form was shown without an owner, so it stays
        ' open if the user left it up.
        Me.Close()
    End Sub
End Class
