''' <summary>The form's jobs, driven through its own buttons; needs a display (Xvfb).</summary>
Public Class FormTests

    <Fact>
    Public Sub AnalyzeText_ShowsCountsOfTypedText()
        Using form As New frmMain()
            form.Show()
            ' The typed text has six characters (a, space, b, period, line feed, c), which is the
            ' count the first assertion expects.
            form.Controls("txtContents").Text = "a b." & vbLf & "c"
            CType(form.Controls("btnAnalyzeText"), Button).PerformClick()
            Assert.Equal("6", form.Controls("lblCharacters").Text)
            Assert.Equal("2", form.Controls("lblWords").Text)
            Assert.Equal("1", form.Controls("lblSentences").Text)
            Assert.Equal("1", form.Controls("lblParagraphs").Text)
        End Using
    End Sub

    <Fact>
    Public Sub AnalyzeFile_CancelledDialogLeavesCountsEmpty()
        Using form As New frmMain(), closer As New Timer()
            form.Show()
            closer.Interval = 500
            ' This tick fires after 500 ms, while the click below is still inside the modal
            ' ShowDialog call. It stops the timer so it acts only once, then closes the first open
            ' form that is not the main one.
            AddHandler closer.Tick,
                Sub()
                    closer.Stop()
                    For Each dialog As Form In Application.OpenForms
                        If dialog IsNot form Then dialog.Close() : Exit For
                    Next
                End Sub
            closer.Start()
            ' The handler exits before touching any label when the dialog result is not OK, so the
            ' label keeps the empty text the assertion expects.
            CType(form.Controls("btnAnalyzeFile"), Button).PerformClick()
            Assert.Equal("", form.Controls("lblCharacters").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Exit_ClosesForm()
        ' No Using block here, because Close on a shown modeless form also disposes it, and that
        ' is what the assertion checks.
        Dim form As New frmMain()
        form.Show()
        CType(form.Controls("btnExit"), Button).PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

End Class
