''' <summary>
''' Opens the document in args(0) through late-bound Word, prints the page holding character offset
''' args(1), then prints pages args(3), or that page, to file args(2) and reports success.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim Word = CreateObject("Word.Application")
        Word.Documents.Open(args(0))
        Word.Selection.End = CInt(args(1))
        Dim page = PrintPagesClass.PrintPagesClass.getPageNumber(Word)
        Console.WriteLine("Page: " & page)
        Console.WriteLine("Printed: " & PrintPagesClass.PrintPagesClass.printmethod(Word, args(0), If(args.Length > 3, args(3), CStr(page)), args(2)))
    End Sub
End Module
