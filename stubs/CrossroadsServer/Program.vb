' Starts the stand-in for the back-end WCF server (see StandInServer.vb) on every address that the
' client configuration (src/App.config, or the path given) names, and prints each request it answers until Enter is pressed.
Namespace CrossroadsServer

Module Program

    Sub Main(ByVal args As String())
        Dim configPath As String = If(args.Length > 0, args(0), "src/App.config")
        Using server As New StandInServer(configPath, Console.Out)
            server.Start()
            Console.WriteLine("Stand-in server listening; press Enter to stop.")
            Console.ReadLine()
        End Using
    End Sub

End Module

End Namespace
