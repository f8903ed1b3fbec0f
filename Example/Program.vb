' Prints the three connection strings of the part that this build references, through My.Settings.
Module Program
    Sub Main()
        Console.WriteLine(My.Settings.mjsrs_dbConnectionString)
        Console.WriteLine(My.Settings.mjsrs_dbConnectionString1)
        Console.WriteLine(My.Settings.mjsrs_dbConnectionString2)
    End Sub
End Module
