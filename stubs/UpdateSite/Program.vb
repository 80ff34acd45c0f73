' Stand-in for the author's website, which can't be had here. It listens on localhost only and
' answers every GET with the latest version given on its command line, e.g. 1.1.0.0.
Module Program
    Sub Main(args As String())
        Dim Listener As New System.Net.HttpListener()
        Listener.Prefixes.Add("http://localhost:8075/")
        Listener.Start()
        Console.WriteLine("Serving latest version {0} on http://localhost:8075/", args(0))
        Do
            Dim Context = Listener.GetContext()
            Dim Body = System.Text.Encoding.UTF8.GetBytes(args(0))
            Context.Response.OutputStream.Write(Body, 0, Body.Length)
            Context.Response.Close()
        Loop
    End Sub
End Module
