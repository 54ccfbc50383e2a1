''' <summary>
''' Wraps late-bound document calls: reading a page number from the current selection, and printing
''' chosen pages to a file while reporting success as a Boolean.
''' </summary>
Public Class PrintPagesClass
    Public Shared Function getPageNumber(ByVal Docs) As Integer
        ' Docs is untyped, so this member lookup happens at run time.
        getPageNumber = Docs.Selection.Information(3)
    End Function

    Public Shared Function printmethod(ByVal Word As Object, ByVal filename As String, ByVal pagenumber As String, ByVal PrintToFile As String) As Boolean
        Try
            ' The PrintToFile argument is used as the output file name, and printing to a file is
            ' always on.
            Word.PrintOut(filename:=filename, Range:=4, Item:=0, Copies:=1, Pages:=pagenumber, PageType:=0, ManualDuplexPrint:=False, Collate:=True, Background:=True, PrintToFile:=True, PrintZoomColumn:=0, PrintZoomRow:=0, PrintZoomPaperWidth:=0, PrintZoomPaperHeight:=0, OutputFileName:=PrintToFile, Append:=False)
            printmethod = True
        Catch ex As Exception
            ' Any exception from the call gives False and is not rethrown.
            printmethod = False
        End Try
    End Function

End Class
