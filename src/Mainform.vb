''' <summary>
''' Menu form that opens the game and score dialogs modally and switches between a menu view and a
''' help view. Button3 shows the help view, and Button4 either returns to the menu or closes the
''' form. Button4's caption is the only state that tells the two views apart.
''' </summary>
Public Class Mainform

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub


    Private Sub Mainform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The check is on the exact caption text, so the "Quit" and "Close" strings here and in
        ' Button3_Click must stay in step.
        If Button4.Text = "Quit" Then
            Me.Dispose()
        Else
            Button1.Visible = True
            Button2.Visible = True
            Button3.Visible = True
            Button4.Text = "Quit"
            ' Clears the label that Button3_Click fills, so the menu view shows no leftover text.
            Label1.Text = ""
            lblHelp.Visible = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim FF1 As frmjewel
        FF1 = New frmjewel
        ' ShowDialog blocks the menu until the game dialog closes.
        FF1.ShowDialog()
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim FF As Scores
        FF = New Scores
        FF.ShowDialog()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        ' With this caption, the next Button4 click takes the restore branch instead of disposing
        ' the form.
        Button4.Text = "Close"
        lblHelp.Visible = True


        lblHelp.Text = "       This is a simple game . Just Click on the jewels with same color just beside one another. " & _
        "        ---------------Scores----------------" & _
        "                        1.Blue        =           400" & _
        "                  2.Green     =           50   " & _
        "                   3.Orange   =           100   " & _
        "                   4.Red         =          150   " & _
        "            5.White      =           500   " & _
        "           6.Yellow     =          300   " & _
        "                7.Pink         =          400   " & _
        "                 8.Many more bonus points in the      game."
        Label1.Text = "       Arun GarneVan"

    End Sub
End Class
