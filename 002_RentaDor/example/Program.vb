' Prints the bookmark HTML: RentaDorExample.exe title link "site1,site2" [width] [height]
Module Program
    Sub Main(ByVal args() As String)
        If args.Length < 3 Then
            Console.Error.WriteLine("usage: RentaDorExample.exe title link sites [width] [height]")
            Environment.Exit(1)
        End If
        Dim width As String = If(args.Length > 3, args(3), "16px")
        Dim height As String = If(args.Length > 4, args(4), "16px")
        Console.WriteLine(New SB().createbookmark(args(0), args(1), args(2), width, height))
    End Sub
End Module
