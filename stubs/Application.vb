' Stands in for Microsoft Word, which cannot run here. A document is a text file whose pages end at form feeds.
Public Class Application
    Public Selection As New Selection
    Public Documents As New Documents With {.Selection = Selection}

    ''' <summary>
    ''' This stub ignores Copies, Range, PrintToFile and the other options, which Word honors, and
    ''' writes page text rather than printer output.
    ''' </summary>
    Public Sub PrintOut(FileName, Range, Item, Copies, Pages, PageType, ManualDuplexPrint, Collate, Background, PrintToFile, PrintZoomColumn, PrintZoomRow, PrintZoomPaperWidth, PrintZoomPaperHeight, OutputFileName, Append)
        Dim p = IO.File.ReadAllText(FileName).Split(Chr(12)), o = ""
        For Each r In Pages.Split(","c)
            Dim b = r.Split("-"c)
            For i = CInt(b(0)) To CInt(b(b.Length - 1))
                o &= p(i - 1) & Chr(12)
            Next
        Next
        IO.File.WriteAllText(OutputFileName, o)
    End Sub
End Class

Public Class Documents
    Friend Selection As Selection

    Public Sub Open(FileName)
        Selection.Text = IO.File.ReadAllText(FileName)
        Selection.End = 0
    End Sub
End Class

Public Class Selection
    Friend Text As String
    Public [End] As Integer

    Public Function Information(Type) As Integer
        If Type <> 3 Then Throw New NotSupportedException()
        Return Text.Substring(0, [End]).Split(Chr(12)).Length
    End Function
End Class
