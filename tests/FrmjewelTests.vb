''' <summary>
''' Plays the jewel board through its own controls. Each test sets cell colour codes straight into
''' the board's private PiNo array, raises Click or MouseEnter on the picbg cells, and reads back
''' the score label, images and private fields. Pair is the core step: it colours two cells, clicks
''' them in order and measures the score change. Runs that raise message boxes or the name dialog go
''' inside Answering, which confirms and counts them. Done closes every board so that its timer
''' stops.
''' </summary>
Public Class FrmjewelTests
    ''' <summary>
    ''' The colours of the codes 0 to 6, as AppRot names them.
    ''' </summary>
    Private ReadOnly Jewels As Color() = {Color.Blue, Color.Green, Color.Orange, Color.Red, Color.White, Color.Yellow, Color.Pink}

    ''' <summary>
    ''' Opens the board with its timer stopped, so that only the test's own clicks change it.
    ''' </summary>
    Private Function Board() As frmjewel
        Dim f As New frmjewel
        f.Show()
        ' The timer is switched off only after Show, so a board from this helper changes only
        ' through the test's own events.
        f.Timer1.Enabled = False
        Return f
    End Function

    Private Function Cell(ByVal f As frmjewel, ByVal n As Integer) As PictureBox
        ' Searches only the form's direct children; indexing (0) throws if no control has that
        ' name.
        Return f.Controls.Find("picbg" & n, False)(0)
    End Function

    Private Function Colours(ByVal f As frmjewel) As Long()
        ' Hands back the board's live array, so writing an element changes the colour code the
        ' board itself reads; if PiNo is renamed, Field returns Nothing and this line throws.
        Return Field(f, "PiNo").GetValue(f)
    End Function

    Private Function Centre(ByVal i As Image) As Color
        ' The middle pixel serves as a sample of a jewel's colour; the cast fails if the image is
        ' not a Bitmap.
        Return CType(i, Bitmap).GetPixel(i.Width \ 2, i.Height \ 2)
    End Function

    ''' <summary>
    ''' Gives cells a and b one colour, clicks them one after the other and returns the points
    ''' that the score label gained.
    ''' </summary>
    Private Function Pair(ByVal f As frmjewel, ByVal a As Integer, ByVal b As Integer, ByVal colour As Long, Optional ByVal colourB As Long = -1) As Double
        ' Both readings go through CDbl, so a non-numeric label throws here rather than giving a
        ' wrong difference.
        Dim before As Double = CDbl(f.lblScore.Text)
        Colours(f)(a) = colour
        ' A colourB of -1 means both cells get the same colour; Pair(f, 10, 11, 3, 2) instead
        ' gives cell 11 code 2.
        Colours(f)(b) = If(colourB = -1, colour, colourB)
        Raise(Cell(f, a), "Click")
        Raise(Cell(f, b), "Click")
        Return CDbl(f.lblScore.Text) - before
    End Function

    <Fact>
    Public Sub BoardOpensWith42ColouredCellsAndNewGameStartsAgain()
        Dim f As frmjewel = Board()
        For n As Integer = 0 To 41
            ' The code indexes Jewels, so code 3 must show a red centre and code 0 a blue one.
            Assert.Equal(Jewels(Colours(f)(n)).ToArgb, Centre(Cell(f, n).Image).ToArgb)
        Next
        Assert.Equal("0", f.lblScore.Text)

        Raise(f.picTime, "Click")
        ' The score is moved off zero so that the following check shows New Game actually reset
        ' it.
        f.lblScore.Text = "900"
        Raise(f.picNew, "Click")
        Assert.Equal("0", f.lblScore.Text)
        Assert.NotNull(f.picNormal.Image)
        Assert.Null(f.picTime.Image)
        Done(f)
    End Sub

    <Fact>
    Public Sub EachColourScoresItsPoints()
        Dim f As frmjewel = Board()
        ' Indexed by colour code, so Pair with code 1 (green) must score 50 and code 4 (white)
        ' 500.
        Dim points As Double() = {400, 50, 100, 150, 500, 300, 400}
        For colour As Integer = 0 To 6
            Assert.Equal(points(colour), Pair(f, 10, 11, colour))
            Assert.Equal(points(colour) & " points", f.lblPoints.Text)
        Next
        Done(f)
    End Sub

    <Fact>
    Public Sub OnlyNeighboursOfOneColourScore()
        Dim f As frmjewel = Board()
        ' Cell 12 is two columns from 10, so no point is given.
        Assert.Equal(0, Pair(f, 10, 12, 3))
        Assert.Equal(0, Pair(f, 10, 11, 3, 2))
        Assert.Equal(0, Pair(f, 10, 10, 3))
        ' Cells 10 and 17 are seven apart, one row above the other on a board seven cells wide (42
        ' = 6 × 7).
        Assert.Equal(150, Pair(f, 10, 17, 3))
        Assert.Equal(150, Pair(f, 10, 3, 3))
        ' Cells 6 and 7 sit at the end of one row and the start of the next, so they are not
        ' neighbours.
        Assert.Equal(0, Pair(f, 6, 7, 3))
        ' A refused pair keeps both colours.
        Assert.True(Colours(f)(6) = 3 And Colours(f)(7) = 3)
        Done(f)
    End Sub

    <Fact>
    Public Sub FifthMatchOfAColourGivesItsBadgeThenTheBonusOrPenalty()
        ' Cells 20 and 27 are vertical neighbours. For white, five matches score 500 each, the
        ' badge in PicSt1 turns red, and the sixth scores 1000. For green, the sixth falls to 40.
        Dim f As frmjewel = Board()
        ' colour, points of the first five, points after, badge box, badge colour
        Dim steps As Object()() = {
            New Object() {4, 500, 1000, f.PicSt1, Color.Red},
            New Object() {5, 300, 600, f.picSt4, Color.Green},
            New Object() {6, 400, 900, f.PicSt3, Color.Blue},
            New Object() {1, 50, 40, f.Picst2, Color.Gray}}
        Dim boxes As Integer = Answering(Nothing, Sub()
                                                      For Each s As Object() In steps
                                                          Assert.Null(s(3).Image)
                                                          For i As Integer = 1 To 5
                                                              Assert.Equal(CDbl(s(1)), Pair(f, 20, 27, s(0)))
                                                          Next
                                                          Assert.Equal(CType(s(4), Color).ToArgb, Centre(s(3).Image).ToArgb)
                                                          Assert.Equal(CDbl(s(2)), Pair(f, 20, 27, s(0)))
                                                      Next
                                                  End Sub)
        ' Across the four colours, four message boxes must be confirmed.
        Assert.Equal(4, boxes)
        Done(f)
    End Sub

    <Fact>
    Public Sub ThirtiethGreenEndsTheGame()
        Dim f As frmjewel = Board()
        Answering(Nothing, Sub()
                               For i As Integer = 1 To 30
                                   ' Green drops 10 points per five matches: i = 1..5 gives 50,
                                   ' 6..10 gives 40, and i = 30 gives 50 − 10 × (29 \ 5) = 0.
                                   Assert.Equal(50 - 10 * ((i - 1) \ 5), Pair(f, 30, 31, 1))
                                   ' gameEnd stays 0 until the thirtieth match, which sets it to
                                   ' 5.
                                   Assert.Equal(If(i = 30, 5, 0), Field(f, "gameEnd").GetValue(f))
                               Next
                           End Sub)
        Done(f)
    End Sub

    <Fact>
    Public Sub ClickedCellsTurnAndHoverShowsTheStillAndButtonImages()
        Dim f As frmjewel = Board()
        Colours(f)(5) = 3
        Colours(f)(6) = 0
        Raise(Cell(f, 5), "Click")
        ' Clicking red cell 5 shows the turning image, and hovering does not replace it while it
        ' is selected.
        Assert.Same(f.picRedrot.Image, Cell(f, 5).Image)
        Raise(Cell(f, 5), "MouseEnter")
        Assert.Same(f.picRedrot.Image, Cell(f, 5).Image)
        Raise(Cell(f, 6), "MouseEnter")
        ' Hovering an unselected blue cell shows the still image instead.
        Assert.Same(f.picBluest.Image, Cell(f, 6).Image)
        Assert.Equal(Color.Blue.ToArgb, Centre(Cell(f, 6).Image).ToArgb)

        For Each p As PictureBox In {f.picQuit, f.picNew, f.picopt}
            ' The move point (1, 1) lies inside each button, and the move alone must set its
            ' background.
            Raise(p, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0))
            Assert.NotNull(p.BackgroundImage)
            Raise(p, "MouseLeave")
            Assert.Null(p.BackgroundImage)
        Next
        Done(f)
    End Sub

    <Fact>
    Public Sub HintMakesAGreenPairThatCanBeTaken()
        Dim f As frmjewel = Board()
        Raise(f.picHelp, "Click")
        ' A hint costs 400 points from a score of 0.
        Assert.Equal("-400", f.lblScore.Text)
        Assert.Equal(Color.Green.ToArgb, Centre(Cell(f, 0).Image).ToArgb)
        Assert.True(Cell(f, 0).Enabled And Cell(f, 1).Enabled)
        Raise(Cell(f, 0), "Click")
        Raise(Cell(f, 1), "Click")
        ' The hint's green pair is enabled and takes the usual 50 points: −400 + 50 = −350.
        Assert.Equal("-350", f.lblScore.Text)
        Done(f)
    End Sub

    ''' <summary>
    ''' Plays until the board's own timer ends the game, answers the name dialog with name and returns the
    ''' score file's text.
    ''' </summary>
    Private Function GameOver(ByVal f As frmjewel, ByVal name As String, ByVal play As Action) As String
        ' The file is removed so that WaitFor sees only the file this game writes.
        File.Delete(ScoreFile)
        Dim boxes As Integer = Answering(Sub(w As WriteScore)
                                             w.txtName.Text = name
                                             w.BttOK.PerformClick()
                                         End Sub,
                                         Sub()
                                             play()
                                             WaitFor(Function() File.Exists(ScoreFile))
                                         End Sub)
        ' Two message boxes come before the score is saved.
        Assert.Equal(2, boxes)
        Assert.Equal("0", f.lblScore.Text)
        Return File.ReadAllText(ScoreFile)
    End Function

    <Fact>
    Public Sub FifthHintEndsTheGameAndSavesTheScore()
        ' Board is not used, so the timer keeps running and can end the game and write the file.
        Dim f As New frmjewel
        f.Show()
        f.lblScore.Text = "2500"
        ' 2500 − 5 × 400 = 500 is what the fifth hint leaves and saves.
        Assert.Equal("ann:500" & vbCr, GameOver(f, "ann", Sub()
                                                             For i As Integer = 1 To 5
                                                                 Raise(f.picHelp, "Click")
                                                             Next
                                                         End Sub))
        Done(f)
    End Sub

    <Fact>
    Public Sub TimedGameEndsAfterFiveMinutesAndNormalDoesNot()
        Dim f As New frmjewel
        f.Show()
        ' Tt is set six minutes back in normal mode. Waiting 1.5 s of timer ticks must raise no
        ' message box, since only the timed game ends on time.
        Field(f, "Tt").SetValue(f, Now.AddMinutes(-6))
        Dim ticks As Date = Now.AddSeconds(1.5)
        Assert.Equal(0, Answering(Nothing, Sub() WaitFor(Function() Now > ticks)))

        Raise(f.picTime, "Click")
        Assert.NotNull(f.picTime.Image)
        Assert.Null(f.picNormal.Image)
        f.lblScore.Text = "700"
        ' Moving Tt five minutes back lets the timer end the timed game with the 700 set above.
        Assert.Equal("tim:700" & vbCr, GameOver(f, "tim", Sub() Field(f, "Tt").SetValue(f, Now.AddMinutes(-5))))
        Assert.NotNull(f.picNormal.Image)
        Done(f)
    End Sub
End Class
