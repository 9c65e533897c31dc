' Stand-in for the Wisej host, which is not to be had here: what its server does when a browser
' opens the app. It loads RichEditTestor.dll, calls its startup and runs the window until it is closed.
Module Host

    Sub Main()
        Dim app = Reflection.Assembly.LoadFrom(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RichEditTestor.dll"))
        app.GetType("RichEditTestor.Program").GetMethod("Main").Invoke(Nothing, Nothing)
        System.Windows.Forms.Application.Run(System.Windows.Forms.Application.OpenForms(0))
    End Sub
End Module
