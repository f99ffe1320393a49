''' <summary>
''' Checks the score list's drawing, the name dialog and the merge in WriteScores. Row reads pixels
''' back from the screen itself, so the list must be shown and uncovered while it runs.
''' </summary>
Public Class ScoresTests
    ''' <summary>
    ''' Gives the colours of row y of the list's picture box, as the screen shows them.
    ''' </summary>
    Private Function Row(ByVal list As Scores, ByVal y As Integer) As Integer()
        Dim shot As New Bitmap(list.picDig.Width, 1)
        Using g As Graphics = Graphics.FromImage(shot)
            ' PointToScreen turns row y of picDig into screen coordinates, and the copy takes a
            ' one-pixel-high strip the width of picDig.
            g.CopyFromScreen(list.picDig.PointToScreen(New Point(0, y)), Point.Empty, shot.Size)
        End Using
        Return Enumerable.Range(0, shot.Width).Select(Function(x) shot.GetPixel(x, 0).ToArgb).ToArray
    End Function

    Private Function WhiteOnRow(ByVal list As Scores, ByVal y As Integer) As Integer
        Return Row(list, y).Count(Function(c) c = Color.White.ToArgb)
    End Function

    ''' <summary>
    ''' The file as the board writes it, and with Windows line endings: each entry is drawn whole
    ''' on its own line.
    ''' </summary>
    <Fact>
    Public Sub BoardOpensTheListThatDrawsEachEntryUntilOK()
        ' Runs once with vbCr endings and once with vbCrLf; both must draw the same two entries.
        For Each line As String In {vbCr, vbCrLf}
            File.WriteAllText(ScoreFile, "bob:500" & line & "ann:300" & line)
            Dim board As New frmjewel
            Dim rows As Integer() = Nothing
            board.Show()
            board.Timer1.Enabled = False
            Answering(Sub(list As Scores)
                          ' First wait until row 30 is all black, then until row 60 shows white,
                          ' before the entry rows are read.
                          WaitFor(Function() Row(list, 30).All(Function(c) c = Color.Black.ToArgb))
                          WaitFor(Function() WhiteOnRow(list, 60) > 0)
                          rows = {WhiteOnRow(list, 71), WhiteOnRow(list, 86), WhiteOnRow(list, 116)}
                          list.BttOK.PerformClick()
                      End Sub, AddressOf board.BttScores.PerformClick)
            ' Rows 71 and 86 must carry white pixels and row 116 none, which fits exactly two
            ' drawn entries.
            Assert.True(rows(0) > 0 And rows(1) > 0)
            Assert.Equal(0, rows(2))
            Assert.True(board.Enabled)
            Done(board)
        Next
    End Sub

    <Fact>
    Public Sub BlankNameKeepsTheDialogOpenAndANameTakesTheScores()
        ' Windows line endings are handed on as the vbCr that WriteScores splits on.
        File.WriteAllText(ScoreFile, "bob:500" & vbCrLf)
        Dim w As New WriteScore
        w.Show()
        ' A name of only spaces counts as blank and must leave the dialog open and the file in
        ' place.
        w.txtName.Text = "   "
        w.BttOK.PerformClick()
        Assert.True(w.Visible)
        Assert.True(File.Exists(ScoreFile))

        w.txtName.Text = "ann"
        w.BttOK.PerformClick()
        Assert.False(w.Visible)
        Assert.Equal("ann", w.SSC)
        ' SSC1 holds the file's text with vbCrLf cut to vbCr. Once a name is taken, the file is
        ' deleted.
        Assert.Equal("bob:500" & vbCr, w.SSC1)
        Assert.False(File.Exists(ScoreFile))
    End Sub

    <Fact>
    Public Sub WriteScoresMergesSortsAndKeepsTheTopTen()
        File.Delete(ScoreFile)
        Dim board As New frmjewel
        board.Timer1.Enabled = False
        ' Builds ten entries, p1:10 to p10:100, each ended by vbCr as the board writes them.
        board.SSC1 = String.Concat(Enumerable.Range(1, 10).Select(Function(n) "p" & n & ":" & n * 10 & vbCr))
        board.WriteScores("new:55")
        ' Eleven entries are sorted by score from highest down: new:55 lands between 60 and 50,
        ' and p1:10 falls off the end.
        Dim kept As String() = {"p10:100", "p9:90", "p8:80", "p7:70", "p6:60", "new:55", "p5:50", "p4:40", "p3:30", "p2:20"}
        Assert.Equal(String.Concat(kept.Select(Function(s) s & vbCr)), File.ReadAllText(ScoreFile))
    End Sub
End Class
