''' <summary>
''' Feeds args(0) and CInt(args(1)) to StrLeft and StrRight in both Module1 modules and prints the
''' four results.
''' </summary>
Module Example
    Sub Main(args As String())
        Dim n As Integer = CInt(args(1))
        Console.WriteLine(會計總帳管理系統更新程式.Module1.StrLeft(args(0), n))
        Console.WriteLine(會計總帳管理系統更新程式.Module1.StrRight(args(0), n))
        Console.WriteLine(會計總帳管理系統安裝程式.Module1.StrLeft(args(0), n))
        Console.WriteLine(會計總帳管理系統安裝程式.Module1.StrRight(args(0), n))
    End Sub
End Module
