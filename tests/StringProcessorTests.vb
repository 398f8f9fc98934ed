Imports System.IO
Imports Course

Public Class StringProcessorTests

    ''' <summary>
    ''' Checks all four counts in one call, in the order characters, words, sentences, paragraphs.
    ''' </summary>
    Private Shared Sub AssertCounts(sp As StringProcessor, characters As Integer, words As Integer, sentences As Integer, paragraphs As Integer)
        Assert.Equal(characters, sp.Characters)
        Assert.Equal(words, sp.Words)
        Assert.Equal(sentences, sp.Sentences)
        Assert.Equal(paragraphs, sp.Paragraphs)
    End Sub

    <Fact>
    Public Sub StringContents_SpacesAndTabsAddWords_LineFeedAddsParagraphOnly_PeriodsCountSentences()
        Dim sp As New StringProcessor()
        ' There are ten characters: a, two spaces, b, tab, c, period, line feed, d, period. The
        ' single line feed matches the one expected paragraph.
        sp.StringContents = "a  b" & vbTab & "c." & vbLf & "d."
        AssertCounts(sp, 10, 4, 2, 1)
    End Sub

    <Fact>
    Public Sub StringContents_EachCallResetsCounts_EmptyCountsNothing()
        Dim sp As New StringProcessor()
        sp.StringContents = "a. b." & vbLf
        ' Setting the contents again must start from zero rather than add to the counts left by
        ' the line above.
        sp.StringContents = ""
        AssertCounts(sp, 0, 0, 0, 0)
    End Sub

    ' Analyze File: the same call the button makes with the file chosen in the dialog.
    <Fact>
    Public Sub OpenFile_EveryLineAddsParagraphAndWord_TerminatorsAddNoCharacters()
        Dim path As String = System.IO.Path.GetTempFileName()
        Try
            ' The 19 characters are only the visible text, 8 in the first line and 11 in the last.
            ' The three lines, the blank one included, match the three expected paragraphs.
            File.WriteAllText(path, "One two." & vbCrLf & vbCrLf & "Three" & vbTab & "four." & vbLf)
            Dim sp As New StringProcessor()
            sp.OpenFile(path)
            AssertCounts(sp, 19, 5, 2, 3)
        Finally
            File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub OpenFile_UnreadableFile_ThrowsAndKeepsEarlierCounts()
        Dim sp As New StringProcessor()
        sp.StringContents = "a b."
        ' A fresh GUID name in the temp folder names no existing file, so the open throws.
        Assert.Throws(Of FileNotFoundException)(Sub() sp.OpenFile(System.IO.Path.Combine(System.IO.Path.GetTempPath(), Guid.NewGuid().ToString())))
        ' The counts from "a b." survive the failed open, and with no line feed in that text the
        ' paragraphs stay at zero.
        AssertCounts(sp, 4, 2, 1, 0)
    End Sub

End Class
