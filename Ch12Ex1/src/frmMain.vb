' Feeds either a chosen file or the typed text into a new StringProcessor and shows its four
' counts in labels; each click builds its own processor, so no state carries between analyses.
Imports Course

Public Class frmMain

    Shared Sub Main()
        Application.Run(New frmMain)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub btnAnalyzeFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnalyzeFile.Click
        Dim spText As New StringProcessor()
        ' Cancelling the dialog leaves the labels showing the previous results.
        If ofdCurrent.ShowDialog() <> DialogResult.OK Then Exit Sub
        spText.OpenFile(ofdCurrent.FileName)
        lblCharacters.Text = spText.Characters
        lblWords.Text = spText.Words
        lblSentences.Text = spText.Sentences
        lblParagraphs.Text = spText.Paragraphs
    End Sub

    Private Sub btnAnalyzeText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnalyzeText.Click
        Dim spText As New StringProcessor()
        ' Typed text is handed over directly instead of through OpenFile.
        spText.StringContents = txtContents.Text
        lblCharacters.Text = spText.Characters
        lblWords.Text = spText.Words
        lblSentences.Text = spText.Sentences
        lblParagraphs.Text = spText.Paragraphs
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
