' Stands in for the program's updater, Update.exe beside Soft.exe, that MDIForm's "Update" menu
' starts before the program ends: there is no update server, so it says there is no update to get
' and exits.
Module Update
    Sub Main()
        Console.WriteLine("There is no update to get.")
    End Sub
End Module
