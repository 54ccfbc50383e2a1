''' <summary>
''' Each test gets a fresh three-page temporary file, with pages split by form feeds, opened through
''' late-bound Word in the constructor. Offset 5 lies just past the first form feed, so page 2 is
''' expected. The list "1,3" should write those pages' text, and an empty list should make
''' printmethod answer False.
''' </summary>
Public Class PrintPagesTests
    Private ReadOnly Doc As String = IO.Path.GetTempFileName(), Out As String = IO.Path.GetTempFileName()
    Private ReadOnly Word As Object = CreateObject("Word.Application")

    Sub New()
        IO.File.WriteAllText(Doc, "one" & Chr(12) & "two" & Chr(12) & "three")
        Word.Documents.Open(Doc)
    End Sub

    <Fact> Sub GetPageNumberGivesPageOfSelectionEnd()
        Word.Selection.End = 5
        Assert.Equal(2, PrintPagesClass.PrintPagesClass.getPageNumber(Word))
    End Sub

    <Fact> Sub PrintmethodPrintsListedPagesToFile()
        Assert.True(PrintPagesClass.PrintPagesClass.printmethod(Word, Doc, "1,3", Out))
        Assert.Equal("one" & Chr(12) & "three" & Chr(12), IO.File.ReadAllText(Out))
    End Sub

    <Fact> Sub PrintmethodAnswersFalseWhenPrintingFails()
        Assert.False(PrintPagesClass.PrintPagesClass.printmethod(Word, Doc, "", Out))
    End Sub
End Class
