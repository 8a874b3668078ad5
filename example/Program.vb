''' <summary>
''' Writes both connection strings from My.Settings to the console, one per line.
''' </summary>
Module Program
    Sub Main()
        Console.WriteLine(My.Settings.MyConnStr)
        Console.WriteLine(My.Settings.templateConnectionString)
    End Sub
End Module
