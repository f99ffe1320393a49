' Runs a tile-matching game on 42 picture boxes whose names end in a cell number from 0 to 41,
' read as rows of seven. frmjewel_Load deals each cell a colour code from 0 to 6 into PiNo and
' records its box in PiNo1. Every cell click calls chkpic, then flags the colour in picMo, counts
' the click in pairClicks and stores the box in picCon, in that order. When the second click of a
' pair lands on a neighbouring cell of the same colour, chkpic adds that colour's points, which
' can grow with per-colour bonus counters, and NewImg recolours both cells and one more cell for
' each. Mouse enter and leave handlers repaint cells through PicMov and ImgCont. Timer1 ends the
' game after five minutes in time mode or once gameEnd reaches 5, then takes a name and saves the
' ten best scores through WriteScores.
Imports System
Imports System.IO

Public Class frmjewel
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region
    ''' <summary>
    ''' Number of clicks made so far in the current pair, from 0 to 2. chkpic sets it back to 0 on
    ''' the third click, and each cell click handler adds one after chkpic returns.
    ''' </summary>
    Dim pairClicks As Integer
    ''' <summary>
    ''' This starts as a box with no name. chkpic only reads its name when pairClicks = 1, which
    ''' means a cell click has already replaced it.
    ''' </summary>
    Dim picCon As New PictureBox
    ''' <summary>
    ''' One flag per colour code, not per cell. Only slots 0 to 6 are used. A slot is 1 once a cell
    ''' of that colour has been clicked in the current pair, and while it is 1, ImgCont does not
    ''' repaint cells of that colour when the mouse leaves.
    ''' </summary>
    Dim picMo(41) As Integer
    ''' <summary>
    ''' Colour code from 0 to 6 for each cell, indexed by the number after the "g" in the box's
    ''' name. Every scoring, painting and recolouring step reads this array rather than the picture
    ''' shown.
    ''' </summary>
    Dim PiNo(41) As Long
    ''' <summary>
    ''' The picture box for each cell number, filled in frmjewel_Load, so NewImg can reach a cell by
    ''' number.
    ''' </summary>
    Dim PiNo1(41) As PictureBox
    ''' <summary>
    ''' Running colour value while frmjewel_Load deals the board. NewImg declares its own local j,
    ''' which hides this field.
    ''' </summary>
    Dim j As Integer
    ''' <summary>
    ''' Cell number that NewImg chose last time. It starts at 0, so the first call picks cell 3.
    ''' </summary>
    Dim extraCell As Double
    ''' <summary>
    ''' Scorw is the extra amount added to every white match, and Scorw1 counts whites toward the
    ''' next raise. The green, pink and yellow pairs below work the same way, except that the green
    ''' amount is subtracted.
    ''' </summary>
    Dim Scorw As Long
    Dim Scorw1 As Long
    Dim Scorg As Long
    Dim Scorg1 As Long
    Dim Scoreb As Long
    Dim Scoreb1 As Long
    Dim ScorY As Long
    Dim ScorY1 As Long
    ''' <summary>
    ''' Start time of the current game. Time mode ends the game five minutes after this, and
    ''' picNew_Click, picTime_Click and the game-over paths reset it.
    ''' </summary>
    Dim Tt As DateTime
    ''' <summary>
    ''' Score entry built as SSC from the WriteScore dialog, then a colon, then the total, which is
    ''' the "text:number" form that WriteScores parses.
    ''' </summary>
    Public SSc As String
    ''' <summary>
    ''' Score list as lines separated by vbCr, each "text:number". WriteScores appends the new
    ''' entry, sorts the list and rebuilds it from the ten best.
    ''' </summary>
    Public SSC1 As String
    ''' <summary>
    ''' Game-over counter. Timer1 ends the game once it reaches 5. Each help click adds 1, and the
    ''' green penalty sets it straight to 5.
    ''' </summary>
    Dim gameEnd As Integer
    ''' <summary>
    ''' True in normal mode and False in time mode. Only time mode has the five-minute limit.
    ''' </summary>
    Dim Nor As Boolean
    Public Sub pic(ByVal p As PictureBox)
        ' The cell number comes from the text after the "g" in the name, for example "0" from
        ' picbg0. The flag is then set at that cell's colour code.
        picMo(PiNo(p.Name.Split("g").GetValue(1))) = 1
    End Sub
    Private Sub picQuit_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picQuit.MouseMove

        ' Hovering shows image 0 of ImageList1 behind the quit button. MouseLeave clears it again.
        picQuit.BackgroundImage = ImageList1.Images.Item(0)
    End Sub

    Private Sub picQuit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picQuit.Click
        Me.Close()
    End Sub

    Private Sub picQuit_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picQuit.MouseLeave
        picQuit.BackgroundImage = Nothing
    End Sub

    Private Sub picNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picNew.Click
        ' Reloading re-deals every cell and resets the score label. The bonus counters and star
        ' pictures are cleared by the lines that follow.
        frmjewel_Load(sender, e)
        Scorw = 0
        Scorw1 = 0
        Scorg = 0
        Scorg1 = 0
        Scoreb = 0
        Scoreb1 = 0
        ScorY = 0
        ScorY1 = 0
        Me.PicSt1.Image = Nothing
        Me.Picst2.Image = Nothing
        Me.PicSt3.Image = Nothing
        Me.picSt4.Image = Nothing
        gameEnd = 0
        ' frmjewel_Load has just set Nor to True, so this branch runs and a new game starts in
        ' normal mode with the mode pictures redrawn.
        If Nor Then
            Call picNormal_Click(sender, e)
        End If
        Tt = Now
    End Sub

    Private Sub picNew_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picNew.MouseMove
        ' Same hover highlight as the quit button, using image 1.
        picNew.BackgroundImage = ImageList1.Images.Item(1)
    End Sub

    Private Sub picNew_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picNew.MouseLeave
        picNew.BackgroundImage = Nothing
    End Sub

    Private Sub picopt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picopt.Click
    End Sub

    Private Sub picopt_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picopt.MouseMove

        ' Same hover highlight, using image 2.
        picopt.BackgroundImage = ImageList1.Images.Item(2)


    End Sub

    Private Sub picopt_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picopt.MouseLeave
        picopt.BackgroundImage = Nothing
    End Sub

    Private Sub frmjewel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Errors in the loop, such as a matching box whose name has no number after a "g", are
        ' skipped, and the loop moves on to the next control.
        On Error Resume Next
        Dim c As Control
        Dim p As New PictureBox
        j = 0
        Nor = True
        Tt = Now
        Me.lblScore.Text = 0
        For Each c In Me.Controls
            ' InStr returns the match position with a case-insensitive compare, so any nonzero
            ' value counts as a match. This picks up both picbg and PicBg names and skips the
            ' other picture boxes.
            If TypeOf c Is PictureBox And InStr(c.Name, "Picbg", CompareMethod.Text) Then
                p = CType(c, PictureBox)
                ' The formula below can reach 7, which has no colour, so 7 wraps to 0 before it is
                ' used.
                If j >= 7 Then j = 0

                ' The cell number after the "g" indexes both arrays, so every cell box name must
                ' hold exactly one "g" before its number.
                PiNo(Split(c.Name, "g").GetValue(1)) = j
                PiNo1(Split(c.Name, "g").GetValue(1)) = c
                p.Image = imgStill.Images.Item(j)
                Randomize()
                ' Each next colour is the floor of the average of the current colour and a random
                ' whole number from 0 to 8. For example, j = 3 with a draw of 4 gives 3.5, which
                ' becomes 3, and j = 6 with a draw of 8 gives 7, which the check above turns into
                ' 0.
                j = Int(Int((j + Int(8.7# * Rnd())) / 2))

            End If
        Next

    End Sub

    Public Sub AppRot(ByVal picc As PictureBox)
        Dim i As Short
        i = PiNo(picc.Name.Split("g").GetValue(1))
        If i = 0 Then
            picc.Image = picBluerot.Image
        ElseIf i = 1 Then
            picc.Image = PicGreenrot.Image
        ElseIf i = 2 Then
            picc.Image = Picorangerot.Image
        ElseIf i = 3 Then
            picc.Image = picRedrot.Image
        ElseIf i = 4 Then
            picc.Image = picWhiterot.Image
        ElseIf i = 5 Then
            picc.Image = picyellowrot.Image
        ElseIf i = 6 Then
            picc.Image = picPinkrot.Image
        End If
    End Sub
    ''' <summary>
    ''' Gives picc a random new colour, then gives the same colour to a second cell chosen from
    ''' extraCell. chkpic calls it for both cells of a scoring pair.
    ''' </summary>
    Public Sub NewImg(ByVal picc As PictureBox)
        Dim i As Short
        Dim j As Short
1:
        Randomize()
        ' Rnd(1) draws another random number, so the sum lies from 0 up to but below 7, and Int
        ' gives a code from 0 to 6.
        i = Int(6 * Rnd() + Rnd(1))
        If i > 6 Then i = 4
        ' If the draw equals the cell's current colour, it draws again, so the clicked cell always
        ' changes colour.
        If Val(PiNo(picc.Name.Split("g").GetValue(1))) = i Then GoTo 1

        PiNo(picc.Name.Split("g").GetValue(1)) = i
        picc.Image = imgStill.Images(i)

        ' This picks the second cell from extraCell alone. For example, extraCell = 3 gives 5 and
        ' then 9, and extraCell = 21 gives 23 and then 45. Since 45 is over 41, j becomes 21 / 10 =
        ' 2.1, which is stored as 2.
        j = Math.Round(extraCell + 2)
        j = Math.Abs(j * 2 - 1)
        If j > 41 Then j = extraCell / 10

        ' From here picc is the second cell, looked up by number in PiNo1. The clicked cell has
        ' already been repainted.
        picc = PiNo1(j)

        ' The second cell gets the same colour i, so each call leaves at least the clicked cell
        ' and this cell in colour i.
        PiNo(picc.Name.Split("g").GetValue(1)) = i
        picc.Image = imgStill.Images(i)
        ' extraCell keeps the last cell chosen, so the next call moves on to a different cell.
        extraCell = j
    End Sub

    ''' <summary>
    ''' Called when the mouse leaves a cell. It restores the cell's picture through PicMov only
    ''' while no cell of that colour has been clicked in the current pair.
    ''' </summary>
    Public Sub ImgCont(ByVal picc As PictureBox)
        If picMo(PiNo(picc.Name.Split("g").GetValue(1))) = 0 Then
            Call PicMov(picc)
        End If
    End Sub

    ''' <summary>
    ''' Handles the scoring side of a cell click. It resets the board after a finished pair, marks
    ''' the clicked cell with its rotating picture and, on the second click, scores and recolours a
    ''' matching neighbour pair.
    ''' </summary>
    Public Sub chkpic(ByVal piccont As PictureBox)
        Dim c As Control
        Dim p As New PictureBox
        Dim i, j As Integer
        Dim Scor1 As Integer


        ' pairClicks counts the clicks already made in the current pair. On the third click the old
        ' pair is finished, so all cells are repainted still and the colour flags are cleared
        ' before this click starts a new pair.
        If pairClicks >= 2 Then
            pairClicks = 0
            For Each c In Me.Controls
                If TypeOf c Is PictureBox And InStr(c.Name, "Picbg", CompareMethod.Text) Then
                    p = CType(c, PictureBox)
                    ' Every cell is repainted from its colour code in PiNo, which undoes the
                    ' rotating pictures from the finished pair.
                    p.Image = imgStill.Images.Item(CInt(PiNo(p.Name.Split("g").GetValue(1))))
                    ' This clears the flag for every colour still on the board, so mouse leave
                    ' repaints all colours again.
                    picMo(PiNo(p.Name.Split("g").GetValue(1))) = 0
                End If
            Next

        End If

        ' The rotating picture is applied before scoring, so the clicked cell shows it even when
        ' the pair does not match.
        Call AppRot(piccont)


        ' Only the second click of a pair is scored. picCon still holds the first click here
        ' because every click handler updates picCon and pairClicks after calling chkpic, so that
        ' order must stay.
        If pairClicks = 1 Then
            ' The two cells must have the same colour code.
            If PiNo(piccont.Name.Split("g").GetValue(1)) = PiNo(picCon.Name.Split("g").GetValue(1)) Then
                ' Clicking the same cell twice has the same colour but is not a pair, so names
                ' must differ.
                If piccont.Name <> picCon.Name Then
                    i = CType(piccont.Name.Split("g").GetValue(1), Integer)
                    j = CType(picCon.Name.Split("g").GetValue(1), Integer)
                    ' Neighbours are cells whose numbers differ by 1 in the same row or by 7, so the
                    ' board is read as rows of seven. For example, cell 10 pairs with 3, 9, 11 and
                    ' 17, and cell 6 does not pair with 7.
                    If j = i + 7 Or j = i - 7 Or _
                    (j = i + 1 Or j = i - 1) And i \ 7 = j \ 7 Then
                        ' Points depend on the colour code. For orange, red and blue the value is
                        ' fixed. For green, white, yellow and pink, a counter raises or lowers the
                        ' value after every fifth match of that colour and shows a star picture.
                        Select Case PiNo(piccont.Name.Split("g").GetValue(1))
                            Case 0                  'deepblue
                                Scor1 = 400
                            Case 1
                                ' The value is worked out before the counter moves. The first five
                                ' greens score 50 each, the fifth raises Scorg to 10, and the next
                                ' five score 40.
                                Scor1 = 50 - Scorg  'green
                                Scorg1 = Scorg1 + 1
                                If Scorg1 = 5 Then
                                    Scorg1 = 0
                                    Scorg = Scorg + 10
                                    Me.Picst2.Image = imgStars.Images.Item(4)
                                    MsgBox("You Got Iron Chain. " & Scorg & " negative marks for every green u do?")
                                    ' This runs only on every fifth green. Scorg reaches 50 after
                                    ' the 25th green, so greens 26 to 30 score 0, and the 30th
                                    ' sets gameEnd to 5, which Timer1 treats as game over.
                                    If Scor1 <= 0 Then gameEnd = 5

                                End If
                            Case 2
                                Scor1 = 100      'orange
                            Case 3
                                Scor1 = 150      'red
                            Case 4
                                ' The first five whites score 500 each. The fifth raises Scorw to
                                ' 500, so whites 6 to 10 score 1000.
                                Scor1 = 500 + Scorw 'white
                                Scorw1 = Scorw1 + 1
                                If Scorw1 = 5 Then
                                    Scorw1 = 0
                                    Scorw = Scorw + 500
                                    Me.PicSt1.Image = imgStars.Images.Item(3)
                                    MsgBox("You Got Red Diamond. " & Scorw & " Additional marks for every White u do?")
                                End If
                            Case 5
                                ' After five yellows, ScorY is 300 and each yellow scores 600.
                                Scor1 = 300 + ScorY 'yellow
                                ScorY1 = ScorY1 + 1
                                If ScorY1 = 5 Then
                                    ScorY1 = 0
                                    ScorY = ScorY + 300
                                    Me.picSt4.Image = imgStars.Images.Item(1)
                                    MsgBox("You Got Green Throne. " & ScorY & " Additional marks for every Yellow u do?")

                                End If
                            Case 6
                                ' The bonus step for pink is 500 while the base is 400, so after
                                ' five pinks each pink scores 900.
                                Scor1 = 400 + Scoreb  'pink
                                Scoreb1 = Scoreb1 + 1
                                If Scoreb1 = 5 Then
                                    Scoreb1 = 0
                                    Scoreb = Scoreb + 500
                                    Me.PicSt3.Image = imgStars.Images.Item(0)
                                    MsgBox("You Got Blue Diamond. " & Scoreb & " Additional marks for every pink u do?")
                                End If
                        End Select
                        ' lblPoints shows only the last match's points. Timer1 clears it on its
                        ' next tick.
                        lblPoints.Text = Scor1 & " points"
                        ' The total lives only in the label text, which is converted to Double and
                        ' back, so the label must always hold a number.
                        Me.lblScore.Text = CType(Me.lblScore.Text, Double) + Scor1
                    End If
                    ' The neighbour test is repeated so that only a scoring pair is recoloured.
                    If j = i + 7 Or j = i - 7 Or _
                    (j = i + 1 Or j = i - 1) And i \ 7 = j \ 7 Then
                        ' Each call recolours one clicked cell plus one cell chosen from
                        ' extraCell, and the second call starts from the cell the first one
                        ' picked.
                        Call NewImg(piccont)
                        Call NewImg(picCon)
                        ' PiNo is read after NewImg, so these clear the flags for the cells' new
                        ' colour codes.
                        picMo(PiNo(picCon.Name.Split("g").GetValue(1))) = 0
                        picMo(PiNo(piccont.Name.Split("g").GetValue(1))) = 0
                    End If


                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' The order is check first, then flag, count and remember. chkpic needs to see the previous
    ''' click in picCon and pairClicks. The other 41 handlers follow the same pattern.
    ''' </summary>
    Private Sub picbg0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg0.Click
        ' The summary above covers the order of these four steps.
        Call chkpic(picbg0)
        Call pic(picbg0)
        pairClicks = pairClicks + 1
        picCon = picbg0
    End Sub


    Private Sub picbg1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg1.Click
        Call chkpic(picbg1)
        Call pic(picbg1)
        pairClicks = pairClicks + 1
        picCon = picbg1
    End Sub

    Private Sub picbg2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg2.Click
        Call chkpic(picbg2)
        Call pic(picbg2)
        pairClicks = pairClicks + 1
        picCon = picbg2
    End Sub

    ''' <summary>
    ''' Here picCon is set before pairClicks is counted. The result is the same, because neither
    ''' step reads the other and chkpic has already run.
    ''' </summary>
    Private Sub picbg3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg3.Click
        Call chkpic(picbg3)
        Call pic(picbg3)
        picCon = picbg3
        pairClicks = pairClicks + 1
    End Sub

    Private Sub picbg4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg4.Click
        Call chkpic(picbg4)
        Call pic(picbg4)
        picCon = picbg4
        pairClicks = pairClicks + 1
    End Sub

    Private Sub picbg5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg5.Click
        Call chkpic(picbg5)
        Call pic(picbg5)
        picCon = picbg5
        pairClicks = pairClicks + 1
    End Sub

    Private Sub picbg6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg6.Click
        Call chkpic(picbg6)
        Call pic(picbg6)
        pairClicks = pairClicks + 1
        picCon = picbg6
    End Sub

    Private Sub picbg7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg7.Click
        Call chkpic(picbg7)
        Call pic(picbg7)
        pairClicks = pairClicks + 1
        picCon = picbg7
    End Sub

    Private Sub picbg8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg8.Click
        Call chkpic(picbg8)
        Call pic(picbg8)
        pairClicks = pairClicks + 1
        picCon = picbg8
    End Sub

    Private Sub picbg9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg9.Click
        Call chkpic(picbg9)
        Call pic(picbg9)
        pairClicks = pairClicks + 1
        picCon = picbg9
    End Sub

    Private Sub picbg10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg10.Click
        Call chkpic(picbg10)
        Call pic(picbg10)
        pairClicks = pairClicks + 1

        picCon = picbg10
    End Sub

    Private Sub picbg11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg11.Click
        Call chkpic(picbg11)
        Call pic(picbg11)
        pairClicks = pairClicks + 1

        picCon = picbg11
    End Sub

    Private Sub picbg12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg12.Click
        Call chkpic(picbg12)
        Call pic(picbg12)
        pairClicks = pairClicks + 1

        picCon = picbg12
    End Sub

    Private Sub picbg13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg13.Click
        Call chkpic(picbg13)
        Call pic(picbg13)
        pairClicks = pairClicks + 1

        picCon = picbg13
    End Sub

    Private Sub picbg14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg14.Click
        Call chkpic(picbg14)
        Call pic(picbg14)
        pairClicks = pairClicks + 1

        picCon = picbg14
    End Sub

    Private Sub picbg15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg15.Click
        Call chkpic(picbg15)
        Call pic(picbg15)
        pairClicks = pairClicks + 1

        picCon = picbg15
    End Sub

    Private Sub picbg16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg16.Click
        Call chkpic(picbg16)
        Call pic(picbg16)
        pairClicks = pairClicks + 1

        picCon = picbg16
    End Sub

    Private Sub picbg17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg17.Click
        Call chkpic(picbg17)
        Call pic(picbg17)
        pairClicks = pairClicks + 1

        picCon = picbg17
    End Sub

    Private Sub picbg18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg18.Click
        Call chkpic(picbg18)
        Call pic(picbg18)
        pairClicks = pairClicks + 1

        picCon = picbg18
    End Sub

    ''' <summary>
    ''' Visual Basic names are not case-sensitive, so PicBg19_Click and picbg19 follow the same
    ''' pattern as the lower-case handlers.
    ''' </summary>
    Private Sub PicBg19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg19.Click
        Call chkpic(picbg19)
        Call pic(picbg19)
        pairClicks = pairClicks + 1

        picCon = picbg19
    End Sub

    Private Sub PicBg20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg20.Click
        Call chkpic(picbg20)
        Call pic(picbg20)
        pairClicks = pairClicks + 1

        picCon = picbg20
    End Sub

    Private Sub PicBg21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg21.Click
        Call chkpic(PicBg21)
        Call pic(PicBg21)
        pairClicks = pairClicks + 1

        picCon = PicBg21

    End Sub

    Private Sub PicBg22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg22.Click
        Call chkpic(PicBg22)
        Call pic(PicBg22)
        pairClicks = pairClicks + 1

        picCon = PicBg22
    End Sub

    Private Sub PicBg23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg23.Click
        Call chkpic(PicBg23)
        Call pic(PicBg23)
        pairClicks = pairClicks + 1

        picCon = PicBg23
    End Sub

    Private Sub PicBg24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg24.Click
        Call chkpic(PicBg24)
        Call pic(PicBg24)
        pairClicks = pairClicks + 1

        picCon = PicBg24
    End Sub

    Private Sub PicBg25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg25.Click
        Call chkpic(PicBg25)
        Call pic(PicBg25)
        pairClicks = pairClicks + 1

        picCon = PicBg25
    End Sub

    Private Sub PicBg26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg26.Click
        Call chkpic(PicBg26)
        Call pic(PicBg26)
        pairClicks = pairClicks + 1

        picCon = PicBg26
    End Sub

    Private Sub PicBg27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg27.Click
        Call chkpic(PicBg27)
        Call pic(PicBg27)
        pairClicks = pairClicks + 1

        picCon = PicBg27
    End Sub

    Private Sub PicBg28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg28.Click
        Call chkpic(PicBg28)
        Call pic(PicBg28)
        pairClicks = pairClicks + 1

        picCon = PicBg28
    End Sub

    Private Sub PicBg29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg29.Click
        Call chkpic(PicBg29)
        Call pic(PicBg29)
        pairClicks = pairClicks + 1

        picCon = PicBg29
    End Sub

    Private Sub PicBg30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg30.Click
        Call chkpic(PicBg30)
        Call pic(PicBg30)
        pairClicks = pairClicks + 1

        picCon = PicBg30
    End Sub

    Private Sub PicBg31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg31.Click
        Call chkpic(PicBg31)
        Call pic(PicBg31)
        pairClicks = pairClicks + 1

        picCon = PicBg31
    End Sub

    Private Sub PicBg32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg32.Click
        Call chkpic(PicBg32)
        Call pic(PicBg32)
        pairClicks = pairClicks + 1

        picCon = PicBg32
    End Sub

    Private Sub PicBg33_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg33.Click
        Call chkpic(PicBg33)
        Call pic(PicBg33)
        pairClicks = pairClicks + 1

        picCon = PicBg33
    End Sub

    Private Sub PicBg34_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg34.Click
        Call chkpic(PicBg34)
        Call pic(PicBg34)
        pairClicks = pairClicks + 1

        picCon = PicBg34
    End Sub

    Private Sub PicBg35_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg35.Click
        Call chkpic(PicBg35)
        Call pic(PicBg35)
        pairClicks = pairClicks + 1

        picCon = PicBg35
    End Sub

    Private Sub PicBg36_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg36.Click
        Call chkpic(PicBg36)
        Call pic(PicBg36)
        pairClicks = pairClicks + 1

        picCon = PicBg36
    End Sub

    Private Sub PicBg37_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg37.Click
        Call chkpic(PicBg37)
        Call pic(PicBg37)
        pairClicks = pairClicks + 1

        picCon = PicBg37
    End Sub

    Private Sub PicBg38_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg38.Click
        Call chkpic(PicBg38)
        Call pic(PicBg38)
        pairClicks = pairClicks + 1

        picCon = PicBg38
    End Sub

    Private Sub PicBg39_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg39.Click
        Call chkpic(PicBg39)
        Call pic(PicBg39)
        pairClicks = pairClicks + 1

        picCon = PicBg39
    End Sub

    Private Sub PicBg40_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg40.Click
        Call chkpic(PicBg40)
        Call pic(PicBg40)
        pairClicks = pairClicks + 1

        picCon = PicBg40
    End Sub

    Private Sub PicBg41_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg41.Click
        Call chkpic(PicBg41)
        Call pic(PicBg41)
        pairClicks = pairClicks + 1

        picCon = PicBg41
    End Sub

    ''' <summary>
    ''' Adds the entry SS to the list in SSC1, sorts the first twelve lines by their number from
    ''' highest to lowest, and keeps up to ten named entries. The result goes back into SSC1 and is
    ''' appended to a file.
    ''' </summary>
    Public Sub WriteScores(ByVal SS As String)

        Dim aa, i As Integer
        Dim S1, S2, S3 As String
        Dim Str1 As StreamWriter
        Dim SSS(11), tem As String
        Dim SSI(11), temi As Long

        ' A missing line or a line with no ":" raises an error on its read. That assignment is
        ' skipped, so the slot keeps an empty name or a score of 0.
        On Error Resume Next
        S1 = "" : S2 = "" : S3 = "" : temi = 0 : tem = ""
        SSC1 = SSC1 & vbCr & SS

        For i = 0 To 11
            ' The text before the first ":" is the name, and the trimmed text after it is turned
            ' into a Long score.
            SSS(i) = Trim(Split(SSC1.Split(vbCr).GetValue(i), ":", -1, CompareMethod.Text).GetValue(0))
            SSI(i) = Trim(Split(SSC1.Split(vbCr).GetValue(i), ":", -1, CompareMethod.Text).GetValue(1))
        Next i

        ' Each slot is compared with every slot, and the smaller value is moved to the later one,
        ' which sorts the slots from highest to lowest. For example, scores 300, 900, 0 end up as
        ' 900, 300, 0, and names move with their scores.
        For i = 0 To 11
            For aa = 0 To 11
                If SSI(i) > SSI(aa) Then
                    temi = SSI(i) : SSI(i) = SSI(aa) : SSI(aa) = temi
                    tem = SSS(i) : SSS(i) = SSS(aa) : SSS(aa) = tem
                End If
            Next
        Next

        ' The list is rebuilt from the sorted slots, so SSC1 keeps only the new top ten.
        Me.SSC1 = ""

        For i = 0 To 9
            ' A slot with no name is skipped, so short lists write no blank entries.
            If SSS(i) <> "" Then Me.SSC1 = Me.SSC1 & SSS(i).Trim & ":" & SSI(i) & vbCr
        Next i
        ' AppendText adds the rebuilt list to the end of the file rather than replacing its
        ' contents, and it creates the file if it does not exist.
        Str1 = File.AppendText("c:\temp\sat3.rs")
        Str1.Write(SSC1)
        Str1.Flush()
        Str1.Close()
    End Sub

    ''' <summary>
    ''' Each tick clears the last points shown and checks the two game-over conditions. Both
    ''' branches take the same steps: turn the timer off, show the score, collect the entry through
    ''' WriteScore, save the list, start a new game and turn the timer back on.
    ''' </summary>
    Private Sub Timer1_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer1.Elapsed
        Me.lblPoints.Text = ""
        ' The time limit applies only in time mode. DateDiff counts whole minutes from Tt, so the
        ' game ends on the first tick once that count reaches 5.
        If (DateDiff(DateInterval.Minute, Tt, Now) >= 5 And Nor = False) Then
            ' The timer is turned off before any message box, so no tick can run the game-over
            ' steps again while the dialogs are open.
            Timer1.Enabled = False
            MsgBox("Game over ")

            If MsgBox("Your Score is " & Me.lblScore.Text) = vbOK Then
                ' SSC1 and SSC are read after ShowDialog returns. The entry becomes SSC, a colon
                ' and the current total.
                Dim frmww1 As New WriteScore
                frmww1.ShowDialog()
                Me.SSC1 = frmww1.SSC1
                Me.SSc = frmww1.SSC & ":" & Me.lblScore.Text
                WriteScores(Me.SSc)
                ' picNew_Click re-deals the board and clears the counters, and through
                ' frmjewel_Load it also switches back to normal mode.
                Call picNew_Click(sender, e)
                Tt = Now

                gameEnd = 0
                Me.lblScore.Text = 0
                Timer1.Enabled = True
            End If
        End If
        ' gameEnd reaches 5 through the green penalty in chkpic or through five clicks on help.
        If gameEnd >= 5 Then
            Timer1.Enabled = False
            MsgBox("Game over ")

            If MsgBox("Your Score is " & Me.lblScore.Text) = vbOK Then
                Dim frmww As New WriteScore
                frmww.ShowDialog()
                Me.SSC1 = frmww.SSC1
                Me.SSc = frmww.SSC & ":" & Me.lblScore.Text
                WriteScores(Me.SSc)
                Call picNew_Click(sender, e)
                Tt = Now

                gameEnd = 0
                Me.lblScore.Text = 0
                Timer1.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Help forces cells 0 and 1, which sit next to each other in the first row, to colour code 1
    ''' so they can be matched as a green pair. Each use costs 400 points and adds 1 to gameEnd, and
    ''' five uses end the game.
    ''' </summary>
    Private Sub picHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picHelp.Click

        picbg0.Image = imgStill.Images.Item(1)
        picbg1.Image = imgStill.Images.Item(1)
        ' PiNo must change together with the pictures, because chkpic scores from PiNo and not
        ' from what is shown.
        PiNo(0) = 1
        PiNo(1) = 1
        Me.lblScore.Text = CType(Me.lblScore.Text, Double) - 400
        Me.lblPoints.Text = -400
        gameEnd = gameEnd + 1

    End Sub

    ''' <summary>
    ''' Paints a cell with the reference picture for its colour code. Codes outside 0 to 6 leave the
    ''' picture as it is.
    ''' </summary>
    Public Sub PicMov(ByVal Picc As PictureBox)
        Dim i As Short

        ' The last clicked cell keeps its rotating picture while the mouse moves over it.
        If picCon.Name = Picc.Name Then Exit Sub

        i = PiNo(Picc.Name.Split("g").GetValue(1))
        If i = 0 Then
            Picc.Image = picBluest.Image
        ElseIf i = 1 Then
            Picc.Image = picgreenst.Image
        ElseIf i = 2 Then
            Picc.Image = picOrangest.Image
        ElseIf i = 3 Then
            Picc.Image = picRedst.Image
        ElseIf i = 4 Then
            Picc.Image = picWhitest.Image
        ElseIf i = 5 Then
            Picc.Image = picYellowst.Image
        ElseIf i = 6 Then
            Picc.Image = picPinkstill.Image
        End If
    End Sub

    ''' <summary>
    ''' Entering a cell always repaints it through PicMov, while leaving repaints it only through
    ''' ImgCont's colour-flag check. The other 41 enter and leave handlers follow the same pattern.
    ''' </summary>
    Private Sub picbg0_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg0.MouseEnter

        Call PicMov(picbg0)

    End Sub

    Private Sub picbg1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg1.MouseEnter

        Call PicMov(picbg1)

    End Sub

    Private Sub picbg2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg2.MouseEnter

        Call PicMov(picbg2)

    End Sub

    Private Sub picbg3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg3.MouseEnter

        Call PicMov(picbg3)


    End Sub

    Private Sub picbg4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg4.MouseEnter

        Call PicMov(picbg4)


    End Sub

    Private Sub picbg5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg5.MouseEnter

        Call PicMov(picbg5)

    End Sub

    Private Sub picbg6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg6.MouseEnter

        Call PicMov(picbg6)

    End Sub

    Private Sub picbg7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg7.MouseEnter

        Call PicMov(picbg7)

    End Sub

    Private Sub picbg8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg8.MouseEnter

        Call PicMov(picbg8)

    End Sub

    Private Sub picbg9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg9.MouseEnter

        Call PicMov(picbg9)

    End Sub

    Private Sub picbg10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg10.MouseEnter

        Call PicMov(picbg10)

    End Sub

    Private Sub picbg11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg11.MouseEnter

        Call PicMov(picbg11)

    End Sub

    Private Sub picbg12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg12.MouseEnter

        Call PicMov(picbg12)

    End Sub

    Private Sub picbg13_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg13.MouseEnter

        Call PicMov(picbg13)

    End Sub

    Private Sub picbg14_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg14.MouseEnter

        Call PicMov(picbg14)

    End Sub

    Private Sub picbg15_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg15.MouseEnter

        Call PicMov(picbg15)

    End Sub

    Private Sub picbg16_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg16.MouseEnter

        Call PicMov(picbg16)

    End Sub

    Private Sub picbg17_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg17.MouseEnter

        Call PicMov(picbg17)

    End Sub

    Private Sub picbg18_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg18.MouseEnter

        Call PicMov(picbg18)

    End Sub

    Private Sub picbg19_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg19.MouseEnter

        Call PicMov(picbg19)

    End Sub

    Private Sub picbg20_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg20.MouseEnter

        Call PicMov(picbg20)

    End Sub

    Private Sub picbg21_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg21.MouseEnter

        Call PicMov(PicBg21)

    End Sub

    Private Sub picbg22_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg22.MouseEnter

        Call PicMov(PicBg22)

    End Sub

    Private Sub picbg23_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg23.MouseEnter

        Call PicMov(PicBg23)

    End Sub

    Private Sub picbg24_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg24.MouseEnter

        Call PicMov(PicBg24)

    End Sub

    Private Sub picbg25_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg25.MouseEnter

        Call PicMov(PicBg25)

    End Sub

    Private Sub picbg26_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg26.MouseEnter

        Call PicMov(PicBg26)

    End Sub

    Private Sub picbg27_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg27.MouseEnter

        Call PicMov(PicBg27)

    End Sub

    Private Sub picbg28_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg28.MouseEnter

        Call PicMov(PicBg28)

    End Sub

    Private Sub picbg29_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg29.MouseEnter

        Call PicMov(PicBg29)

    End Sub

    Private Sub picbg30_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg30.MouseEnter

        Call PicMov(PicBg30)

    End Sub

    Private Sub picbg31_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg31.MouseEnter

        Call PicMov(PicBg31)

    End Sub

    Private Sub picbg32_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg32.MouseEnter

        Call PicMov(PicBg32)

    End Sub

    Private Sub picbg33_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg33.MouseEnter

        Call PicMov(PicBg33)

    End Sub

    Private Sub picbg34_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg34.MouseEnter

        Call PicMov(PicBg34)

    End Sub

    Private Sub picbg35_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg35.MouseEnter

        Call PicMov(PicBg35)

    End Sub

    Private Sub picbg36_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg36.MouseEnter

        Call PicMov(PicBg36)

    End Sub

    Private Sub picbg37_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg37.MouseEnter

        Call PicMov(PicBg37)

    End Sub

    Private Sub picbg38_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg38.MouseEnter

        Call PicMov(PicBg38)

    End Sub

    Private Sub picbg39_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg39.MouseEnter

        Call PicMov(PicBg39)

    End Sub

    Private Sub picbg40_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg40.MouseEnter

        Call PicMov(PicBg40)

    End Sub

    Private Sub picbg41_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg41.MouseEnter

        Call PicMov(PicBg41)

    End Sub

    ''' <summary>
    ''' Leaving a cell goes through ImgCont, so cells of a colour clicked in the current pair keep
    ''' their picture until the pair is reset.
    ''' </summary>
    Private Sub picbg0_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg0.MouseLeave

        Call ImgCont(picbg0)
    End Sub

    Private Sub picbg1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg1.MouseLeave
        Call ImgCont(picbg1)
    End Sub

    Private Sub picbg2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg2.MouseLeave
        Call ImgCont(picbg2)
    End Sub

    Private Sub picbg3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg3.MouseLeave
        Call ImgCont(picbg3)
    End Sub

    Private Sub picbg4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg4.MouseLeave
        Call ImgCont(picbg4)
    End Sub

    Private Sub picbg5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg5.MouseLeave
        Call ImgCont(picbg5)
    End Sub

    Private Sub picbg6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg6.MouseLeave
        Call ImgCont(picbg6)
    End Sub

    Private Sub picbg7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg7.MouseLeave
        Call ImgCont(picbg7)

    End Sub

    Private Sub picbg8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg8.MouseLeave
        Call ImgCont(picbg8)
    End Sub

    Private Sub picbg9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg9.MouseLeave
        Call ImgCont(picbg9)
    End Sub

    Private Sub picbg10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg10.MouseLeave
        Call ImgCont(picbg10)
    End Sub

    Private Sub picbg11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg11.MouseLeave
        Call ImgCont(picbg11)
    End Sub

    Private Sub picbg12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg12.MouseLeave
        Call ImgCont(picbg12)
    End Sub

    Private Sub picbg13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg13.MouseLeave
        Call ImgCont(picbg13)
    End Sub

    Private Sub picbg14_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg14.MouseLeave
        Call ImgCont(picbg14)
    End Sub

    Private Sub picbg15_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg15.MouseLeave
        Call ImgCont(picbg15)
    End Sub

    Private Sub picbg16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg16.MouseLeave
        Call ImgCont(picbg16)
    End Sub

    Private Sub picbg17_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg17.MouseLeave
        Call ImgCont(picbg17)
    End Sub

    Private Sub picbg18_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg18.MouseLeave
        Call ImgCont(picbg18)
    End Sub

    Private Sub picbg19_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg19.MouseLeave
        Call ImgCont(picbg19)
    End Sub

    Private Sub picbg20_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picbg20.MouseLeave
        Call ImgCont(picbg20)
    End Sub

    Private Sub picbg21_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg21.MouseLeave
        Call ImgCont(PicBg21)
    End Sub

    Private Sub picbg22_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg22.MouseLeave
        Call ImgCont(PicBg22)
    End Sub

    Private Sub picbg23_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg23.MouseLeave
        Call ImgCont(PicBg23)
    End Sub

    Private Sub picbg24_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg24.MouseLeave
        Call ImgCont(PicBg24)
    End Sub

    Private Sub picbg25_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg25.MouseLeave
        Call ImgCont(PicBg25)
    End Sub

    Private Sub picbg26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg26.MouseLeave
        Call ImgCont(PicBg26)
    End Sub

    Private Sub picbg27_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg27.MouseLeave
        Call ImgCont(PicBg27)
    End Sub

    Private Sub picbg28_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg28.MouseLeave
        Call ImgCont(PicBg28)
    End Sub

    Private Sub picbg29_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg29.MouseLeave
        Call ImgCont(PicBg29)
    End Sub

    Private Sub picbg30_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg30.MouseLeave
        Call ImgCont(PicBg30)
    End Sub

    Private Sub picbg31_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg31.MouseLeave
        Call ImgCont(PicBg31)
    End Sub

    Private Sub picbg32_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg32.MouseLeave
        Call ImgCont(PicBg32)
    End Sub

    Private Sub picbg33_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg33.MouseLeave
        Call ImgCont(PicBg33)
    End Sub

    Private Sub picbg34_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg34.MouseLeave
        Call ImgCont(PicBg34)
    End Sub

    Private Sub picbg35_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg35.MouseLeave
        Call ImgCont(PicBg35)
    End Sub

    Private Sub picbg36_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg36.MouseLeave
        Call ImgCont(PicBg36)
    End Sub

    Private Sub picbg37_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg37.MouseLeave
        Call ImgCont(PicBg37)
    End Sub

    Private Sub picbg38_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg38.MouseLeave
        Call ImgCont(PicBg38)
    End Sub

    Private Sub picbg39_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg39.MouseLeave
        Call ImgCont(PicBg39)
    End Sub

    Private Sub picbg40_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg40.MouseLeave
        Call ImgCont(PicBg40)
    End Sub

    Private Sub picbg41_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBg41.MouseLeave
        Call ImgCont(PicBg41)
    End Sub

    ''' <summary>
    ''' Turns on normal mode, which has no time limit, and shows which mode button is active.
    ''' </summary>
    Private Sub picNormal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picNormal.Click
        Me.picNormal.Image = Me.imgMode.Images.Item(0)
        Me.picTime.Image = Nothing
        Nor = True
    End Sub

    Private Sub picTime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picTime.Click
        Me.picNormal.Image = Nothing
        Me.picTime.Image = Me.imgMode.Images.Item(1)
        Nor = False
        ' Choosing time mode restarts the five-minute clock from now, even partway through a game.
        Tt = Now
    End Sub

    Private Sub BttScores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BttScores.Click

        ' Opens the Scores form as a modal dialog. This form does not pass any data to it.
        Dim frmsco As New Scores
        frmsco.ShowDialog()

    End Sub
End Class
