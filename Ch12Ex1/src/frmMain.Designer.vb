Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblPromptCharacters As System.Windows.Forms.Label
    Friend WithEvents btnAnalyzeText As System.Windows.Forms.Button
    Friend WithEvents lblPromptWords As System.Windows.Forms.Label
    Friend WithEvents lblPromptParagraphs As System.Windows.Forms.Label
    Friend WithEvents lblPromptSentences As System.Windows.Forms.Label
    Friend WithEvents lblCharacters As System.Windows.Forms.Label
    Friend WithEvents txtContents As System.Windows.Forms.TextBox
    Friend WithEvents lblWords As System.Windows.Forms.Label
    Friend WithEvents lblSentences As System.Windows.Forms.Label
    Friend WithEvents lblParagraphs As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents ofdCurrent As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnAnalyzeFile As System.Windows.Forms.Button

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.lblPromptCharacters = New System.Windows.Forms.Label
        Me.lblPromptWords = New System.Windows.Forms.Label
        Me.lblPromptParagraphs = New System.Windows.Forms.Label
        Me.lblPromptSentences = New System.Windows.Forms.Label
        Me.lblCharacters = New System.Windows.Forms.Label
        Me.lblWords = New System.Windows.Forms.Label
        Me.lblSentences = New System.Windows.Forms.Label
        Me.lblParagraphs = New System.Windows.Forms.Label
        Me.ofdCurrent = New System.Windows.Forms.OpenFileDialog
        Me.btnAnalyzeFile = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.txtContents = New System.Windows.Forms.TextBox
        Me.btnAnalyzeText = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblPromptCharacters
        '
        Me.lblPromptCharacters.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPromptCharacters.Location = New System.Drawing.Point(96, 24)
        Me.lblPromptCharacters.Name = "lblPromptCharacters"
        Me.lblPromptCharacters.Size = New System.Drawing.Size(120, 20)
        Me.lblPromptCharacters.TabIndex = 0
        Me.lblPromptCharacters.Text = "Characters:"
        Me.lblPromptCharacters.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPromptWords
        '
        Me.lblPromptWords.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPromptWords.Location = New System.Drawing.Point(96, 56)
        Me.lblPromptWords.Name = "lblPromptWords"
        Me.lblPromptWords.Size = New System.Drawing.Size(120, 20)
        Me.lblPromptWords.TabIndex = 1
        Me.lblPromptWords.Text = "Words:"
        Me.lblPromptWords.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPromptParagraphs
        '
        Me.lblPromptParagraphs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPromptParagraphs.Location = New System.Drawing.Point(96, 120)
        Me.lblPromptParagraphs.Name = "lblPromptParagraphs"
        Me.lblPromptParagraphs.Size = New System.Drawing.Size(120, 20)
        Me.lblPromptParagraphs.TabIndex = 2
        Me.lblPromptParagraphs.Text = "Paragraphs:"
        Me.lblPromptParagraphs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPromptSentences
        '
        Me.lblPromptSentences.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPromptSentences.Location = New System.Drawing.Point(96, 88)
        Me.lblPromptSentences.Name = "lblPromptSentences"
        Me.lblPromptSentences.Size = New System.Drawing.Size(120, 20)
        Me.lblPromptSentences.TabIndex = 3
        Me.lblPromptSentences.Text = "Sentences:"
        Me.lblPromptSentences.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCharacters
        '
        Me.lblCharacters.BackColor = System.Drawing.Color.White
        Me.lblCharacters.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCharacters.Location = New System.Drawing.Point(224, 24)
        Me.lblCharacters.Name = "lblCharacters"
        Me.lblCharacters.Size = New System.Drawing.Size(88, 20)
        Me.lblCharacters.TabIndex = 4
        Me.lblCharacters.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWords
        '
        Me.lblWords.BackColor = System.Drawing.Color.White
        Me.lblWords.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWords.Location = New System.Drawing.Point(224, 56)
        Me.lblWords.Name = "lblWords"
        Me.lblWords.Size = New System.Drawing.Size(88, 20)
        Me.lblWords.TabIndex = 5
        Me.lblWords.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSentences
        '
        Me.lblSentences.BackColor = System.Drawing.Color.White
        Me.lblSentences.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSentences.Location = New System.Drawing.Point(224, 88)
        Me.lblSentences.Name = "lblSentences"
        Me.lblSentences.Size = New System.Drawing.Size(88, 20)
        Me.lblSentences.TabIndex = 6
        Me.lblSentences.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblParagraphs
        '
        Me.lblParagraphs.BackColor = System.Drawing.Color.White
        Me.lblParagraphs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblParagraphs.Location = New System.Drawing.Point(224, 120)
        Me.lblParagraphs.Name = "lblParagraphs"
        Me.lblParagraphs.Size = New System.Drawing.Size(88, 20)
        Me.lblParagraphs.TabIndex = 7
        Me.lblParagraphs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnAnalyzeFile
        '
        Me.btnAnalyzeFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAnalyzeFile.Location = New System.Drawing.Point(304, 296)
        Me.btnAnalyzeFile.Name = "btnAnalyzeFile"
        Me.btnAnalyzeFile.Size = New System.Drawing.Size(96, 32)
        Me.btnAnalyzeFile.TabIndex = 8
        Me.btnAnalyzeFile.Text = "Analyze File"
        '
        'btnExit
        '
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Location = New System.Drawing.Point(424, 296)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(96, 32)
        Me.btnExit.TabIndex = 9
        Me.btnExit.Text = "Exit"
        '
        'txtContents
        '
        Me.txtContents.Location = New System.Drawing.Point(24, 152)
        Me.txtContents.Multiline = True
        Me.txtContents.Name = "txtContents"
        Me.txtContents.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtContents.Size = New System.Drawing.Size(496, 128)
        Me.txtContents.TabIndex = 10
        Me.txtContents.Text = ""
        '
        'btnAnalyzeText
        '
        Me.btnAnalyzeText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAnalyzeText.Location = New System.Drawing.Point(192, 296)
        Me.btnAnalyzeText.Name = "btnAnalyzeText"
        Me.btnAnalyzeText.Size = New System.Drawing.Size(96, 32)
        Me.btnAnalyzeText.TabIndex = 11
        Me.btnAnalyzeText.Text = "Analyze Text"
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(568, 349)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnAnalyzeText, Me.txtContents, Me.btnExit, Me.btnAnalyzeFile, Me.lblParagraphs, Me.lblSentences, Me.lblWords, Me.lblCharacters, Me.lblPromptSentences, Me.lblPromptParagraphs, Me.lblPromptWords, Me.lblPromptCharacters})
        Me.Name = "frmMain"
        Me.Text = "Chapter 12, Exercise 1"
        Me.ResumeLayout(False)

    End Sub

End Class
