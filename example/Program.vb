' Saves two product kinds, lists them, prints one name and shows the duplicate-code check.
' Usage: dotnet run --project example -- "<connection string>"
Module Program

    Sub Main(args As String())
        DatabaseUtilities.ConnectionString = args(0)

        Dim rice As New CMProductKind With {.KindID = CMProductKind.NewID(), .KindCode = "RICE", .KindName = "Rice", .KindNameEng = "Rice", .IsNew = True}
        Dim oil As New CMProductKind With {.KindID = CMProductKind.NewID(), .KindCode = "OIL", .KindName = "Cooking oil", .KindNameEng = "Oil", .IsNew = True}
        Console.WriteLine("Saved: " & rice.Save() & ", " & oil.Save())

        For Each row As DataRow In CMProductKind.GetAllCMProductKindSearch().Rows
            Console.WriteLine(row("KindCode") & "  " & row("KindName") & "  " & row("KindNameEng"))
        Next

        Console.WriteLine("Name of " & oil.KindID & ": " & CMProductKind.GetKindNameByKindID(oil.KindID))
        ' A third kind that wants the code RICE finds it already held by another record.
        Console.WriteLine("Code RICE taken by another kind: " & CMProductKind.ExisteByKindCode(CMProductKind.NewID(), "RICE"))
    End Sub

End Module
