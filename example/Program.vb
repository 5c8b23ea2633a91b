' Prints a bill as the web application would: ExampleHost.exe STORECODE SERIES NUMBER DATE (yyyy-MM-dd).
' This folder is the site: web.config holds the settings, bin/ the program and the plug-in.
Imports System.Globalization
Imports System.IO

Module Program

    Function Main(ByVal args As String()) As Integer
        If args.Length <> 4 Then
            Console.Error.WriteLine("usage: ExampleHost.exe STORECODE SERIES NUMBER DATE")
            Return 2
        End If
        Try
            Dim siteDir As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ".."))
            Dim billDate As Date = Date.ParseExact(args(3), "yyyy-MM-dd", CultureInfo.InvariantCulture)
            Console.Write(PrintHost.Create(siteDir).Print(CInt(args(0)), args(1), CInt(args(2)), billDate))
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
    End Function

End Module
