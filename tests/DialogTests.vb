' Forms are created on the test threads, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test creates a real form and calls Show, so the checks run against controls after the
''' form's Load has finished.
''' </summary>
Public Class AboutTests
    <Fact>
    Public Sub AboutBoxShowsAssemblyInfoAndLicenceAndOkCloses()
        ' The test host has no entry assembly, so My.Application.Info describes the library itself.
        Dim Entry = GetType(FormAbout).Assembly
        Using About As New FormAbout()
            About.Show()
            Dim Title = Entry.GetCustomAttribute(Of AssemblyTitleAttribute)()
            ' The expected caption uses the assembly name when the assembly carries no title
            ' attribute.
            Assert.Equal("About " & If(Title?.Title, Entry.GetName().Name), About.Text)
            ' If an attribute is absent, ?. yields Nothing and VB's & treats it as an empty
            ' string, so only the label prefix is expected.
            Assert.Equal("Product Name     : " & Entry.GetCustomAttribute(Of AssemblyProductAttribute)()?.Product, About.LabelProductName.Text)
            Assert.Equal("Product Version  : Version " & Entry.GetName().Version.ToString(), About.LabelVersion.Text)
            Assert.Equal("Product Copyright: " & Entry.GetCustomAttribute(Of AssemblyCopyrightAttribute)()?.Copyright, About.LabelCopyright.Text)
            Assert.Equal("Product Author   : " & Entry.GetCustomAttribute(Of AssemblyCompanyAttribute)()?.Company, About.LabelCompanyName.Text)
            Assert.Contains("WARRANTY, LIABILITY and LICENCE AGREEMENTS", About.RichTextBoxDescription.Text)
            Assert.True(About.RichTextBoxDescription.ReadOnly)
            About.OKButton.PerformClick()
            ' After the OK click the form must no longer be visible.
            Assert.False(About.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TwoClicksOnCheckForUpdateOpenOneWindow()
        Using About As New FormAbout()
            About.Show()
            About.ButtonCheckForUpdate.PerformClick()
            ' The second click must reuse or refocus the open window rather than create another.
            About.ButtonCheckForUpdate.PerformClick()
            Dim Opened = Application.OpenForms.OfType(Of FormUpdateCheck)().ToList()
            Assert.Single(Opened)
            ' Closing the found window keeps it out of Application.OpenForms for the tests that
            ' follow.
            Opened(0).Close()
        End Using
    End Sub
End Class

Public Class UpdateCheckTests
    ''' <summary>
    ''' In the test host this is also My.Application.Info.Version, the value FormUpdateCheck
    ''' compares against.
    ''' </summary>
    Private ReadOnly Current As Version = GetType(FormUpdateCheck).Assembly.GetName().Version

    ' Shows the update window while a listener on the configured address answers with Answer.
    Private Function CheckAgainst(Answer As String) As String
        Dim Listener As New System.Net.HttpListener()
        ' The listener uses the same configured address the form downloads from; HttpListener
        ' accepts it only if it ends with "/".
        Listener.Prefixes.Add(System.Configuration.ConfigurationManager.AppSettings("UpdateCheckUrl"))
        Listener.Start()
        Try
            ' Exactly one request is answered, on a pool thread, so the download started by Show
            ' on this thread can complete.
            Listener.BeginGetContext(Sub(Result)
                                         Dim Context = Listener.EndGetContext(Result)
                                         Dim Body = System.Text.Encoding.UTF8.GetBytes(Answer)
                                         Context.Response.OutputStream.Write(Body, 0, Body.Length)
                                         Context.Response.Close()
                                     End Sub, Nothing)
            Return ShowCheck()
        Finally
            ' Closing in Finally frees the address for the next test whether or not the check
            ' succeeded.
            Listener.Close()
        End Try
    End Function

    Private Function ShowCheck() As String
        Using Check As New FormUpdateCheck()
            Check.Show()
            ' Show raises Load synchronously, so the label already holds the result here.
            Return Check.LabelResult.Text
        End Using
    End Function

    <Fact>
    Public Sub NewerVersionIsOffered()
        Dim Newer As New Version(Current.Major + 1, 0, 0, 0)
        ' The trailing line feed checks that the form trims the answer before parsing it.
        Assert.Equal(String.Format("Version {0} is available.", Newer), CheckAgainst(Newer.ToString() & vbLf))
    End Sub

    <Fact>
    Public Sub SameVersionIsTheLatest()
        Assert.Equal(String.Format("You already have the latest version ({0}).", Current), CheckAgainst(Current.ToString()))
    End Sub

    <Fact>
    Public Sub CheckFailsWhenNothingListensOrTheAnswerIsNoVersion()
        ' With no listener the download fails; in the next call the HTML body makes the Version
        ' constructor throw.
        Assert.StartsWith("The update check failed: ", ShowCheck())
        Assert.StartsWith("The update check failed: ", CheckAgainst("<html>Not found</html>"))
    End Sub
End Class

Public Class HelpTests
    <Fact>
    Public Sub HelpWindowShowsTheHelpText()
        Using Help As New FormHelp()
            Help.Show()
            Assert.StartsWith(GetType(FormHelp).Assembly.GetCustomAttribute(Of AssemblyTitleAttribute)().Title & " converts CSV files", Help.RichTextBoxHelp.Text)
            Assert.Contains("Check for Program Update", Help.RichTextBoxHelp.Text)
            Assert.True(Help.RichTextBoxHelp.ReadOnly)
        End Using
    End Sub
End Class
