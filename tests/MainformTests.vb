''' <summary>
''' Drives the menu form: its startup through the program's Main, the help view, and its hand-off to
''' the board and score list. Forms that the menu opens are caught inside Answering's callback and
''' acted on there, while the body performs the menu click.
''' </summary>
Public Class MainformTests

    <Fact>
    Public Sub StartOpensTheMenuAndQuitEndsTheProgram()
        Dim menu As Mainform = Nothing
        ' Main runs a message loop until the menu closes, so it gets its own STA thread, as
        ' Windows Forms needs.
        Dim run As New Thread(Sub()
                                  Answering(Sub(f)
                                                menu = f
                                                Assert.Equal({"Play", "Scores", "Help", "Quit"}, {menu.Button1.Text, menu.Button2.Text, menu.Button3.Text, menu.Button4.Text})
                                                menu.Button4.PerformClick()
                                            End Sub,
                                            Sub() Global.gartaLor.My.MyApplication.Main(New String() {}))
                              End Sub)
        run.SetApartmentState(ApartmentState.STA)
        run.Start()
        ' Join returns False if Quit has not ended Main's loop within 20 seconds.
        Assert.True(run.Join(20000))
        ' menu stays Nothing if the menu never appeared, and this line then throws.
        Assert.True(menu.IsDisposed)
    End Sub

    <Fact>
    Public Sub HelpShowsTheTextAndCloseBringsTheMenuBack()
        Dim menu As New Mainform
        menu.Show()
        ' Button3 turns the menu into a help view: the other buttons hide, lblHelp shows the
        ' colour list and Button4 becomes Close.
        menu.Button3.PerformClick()
        Assert.False(menu.Button1.Visible Or menu.Button2.Visible Or menu.Button3.Visible)
        Assert.True(menu.lblHelp.Visible)
        Assert.Contains("7.Pink", menu.lblHelp.Text)
        Assert.NotEqual("", menu.Label1.Text)
        Assert.Equal("Close", menu.Button4.Text)

        ' In the help view, Button4 restores the menu instead of quitting, so the form is still
        ' alive afterwards.
        menu.Button4.PerformClick()
        Assert.True(menu.Button1.Visible And menu.Button2.Visible And menu.Button3.Visible)
        Assert.False(menu.lblHelp.Visible)
        Assert.Equal("", menu.Label1.Text)
        Assert.Equal("Quit", menu.Button4.Text)
        Assert.False(menu.IsDisposed)
        menu.Dispose()
    End Sub

    <Fact>
    Public Sub PlayOpensTheBoardAndItsQuitGivesTheMenuBack()
        Dim menu As New Mainform
        Dim board As frmjewel = Nothing
        menu.Show()
        Answering(Sub(f)
                      board = f
                      Raise(board.picQuit, "Click")
                  End Sub, AddressOf menu.Button1.PerformClick)
        Assert.False(board.Visible)
        Assert.True(menu.Enabled)
        menu.Dispose()
    End Sub

    <Fact>
    Public Sub ScoresWithNoScoreFileSaysSoAndCloses()
        File.Delete(ScoreFile)
        Dim menu As New Mainform
        menu.Show()
        Dim list As Scores = Nothing
        ' With no score file, exactly one message box appears, and the list is hidden after it.
        Assert.Equal(1, Answering(Sub(f) list = f, AddressOf menu.Button2.PerformClick))
        Assert.False(list.Visible)
        Assert.True(menu.Enabled)
        menu.Dispose()
    End Sub
End Class
