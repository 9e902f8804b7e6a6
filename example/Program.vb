' Adds a few apps, lists them, finds one by name, changes one and deletes one through VelmeRioTBLTableAdapter.
' The connection string is the library's VelmeRioConnectionString setting (SQL Server on localhost).
Module Program
    Sub Main()
        Dim adapter As New VelmeRioTBLTableAdapter()
        ' Insert takes the seventeen column values in order, without TutorID, which the database
        ' assigns; Nothing leaves a column NULL, and the printed result is the number of rows
        ' added.
        Console.WriteLine("Insert Calculator: " & adapter.Insert("Calculator", "Tools", "1", "Basics", "Adds numbers", "https://example.org/calculator", "calc math", "Spreadsheet", Nothing, Nothing, Nothing, Nothing, "https://example.org/spreadsheet", Nothing, Nothing, Nothing, Nothing))
        Console.WriteLine("Insert Notepad: " & adapter.Insert("Notepad", "Editors", "2", "Text", "Edits text", "https://example.org/notepad", "text editor", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        Console.WriteLine("Insert Paint: " & adapter.Insert("Paint", "Graphics", "3", "Pictures", "Draws pictures", "https://example.org/paint", "draw image", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))

        Console.WriteLine("GetData:")
        For Each app As DataRow In adapter.GetData().Rows
            Console.WriteLine("  " & app("TutorID") & " " & app("AppName") & " (" & app("AppGroup") & ")")
        Next

        Dim apps As New VelmeRioDataSet.VelmeRioTBLDataTable()
        Console.WriteLine("FillByAppName Notepad: " & adapter.FillByAppName(apps, "Notepad") & " row(s)")
        ' FillByAppName cleared the table and loaded the matching rows, so Rows(0) is a Notepad
        ' row and exists only if one matched; the edit marks it Modified, so Update sends an
        ' UPDATE.
        apps.Rows(0)("AppDescription") = "Edits plain text"
        Console.WriteLine("Update (changed Notepad): " & adapter.Update(apps))

        ' The table is cleared again before this fill, so Rows(0) is now the Paint row, which
        ' Delete only marks until Update removes it.
        adapter.FillByAppName(apps, "Paint")
        apps.Rows(0).Delete()
        Console.WriteLine("Update (deleted Paint): " & adapter.Update(apps))

        Console.WriteLine("GetData:")
        For Each app As DataRow In adapter.GetData().Rows
            Console.WriteLine("  " & app("TutorID") & " " & app("AppName") & ": " & app("AppDescription"))
        Next
    End Sub
End Module
