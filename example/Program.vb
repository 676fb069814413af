''' <summary>
''' Prints the RFC folder and SQL server, letting a first argument replace the server, then saves
''' settings.
''' </summary>
Module Program
    Sub Main(args As String())
        If args.Length > 0 Then modSvrSql = args(0)
        Console.WriteLine("RFC folder: " & mPathRfc)
        Console.WriteLine("SQL server: " & modSvrSql)
        ManWeb.My.MySettings.Default.Save()
    End Sub
End Module
