Imports System.IO

Public Class Scores

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub BttOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BttOK.Click
        ' The timer is stopped as well, so Elapsed does not keep firing for a closed form.
        Me.Close()
        Timer1.Enabled = False
    End Sub

    Private Sub Scores_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' However the list is closed, its timer stops, so Elapsed does not keep reading the file.
        Timer1.Enabled = False
    End Sub

    Private Sub Timer1_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer1.Elapsed
        On Error Resume Next
        ' With no score file, the timer stops and the form closes before anything is drawn.
        If File.Exists("c:\temp\sat3.rs") = False Then
            Timer1.Enabled = False
            MsgBox("No Scores Available")
            Me.Close()
            Exit Sub
        End If

        Dim sro As StreamReader


        Dim a As Integer
        Dim k As Integer

        Dim dig As Graphics
        dig = picDig.CreateGraphics
        dig.DrawString("Arun GarneVan", Me.Font, Brushes.White, 100, 45)
        dig.DrawLine(Pens.White, 228, 60, 100, 60)
        sro = File.OpenText("c:\temp\sat3.rs")

        Dim AA As String
        AA = sro.ReadToEnd
        sro.Close()
        k = 65
        ' Ten entries are drawn 15 pixels apart from y 65, so the tenth sits at y 200.
        For a = 0 To 9
            ' Windows line endings become the vbCr that WriteScores writes, so each entry is one line.
            dig.DrawString(a + 1 & "." & AA.Replace(vbCrLf, vbCr).Split(vbCr).GetValue(a), Me.Font, Brushes.White, 70, k)
            k = k + 15
        Next a
        dig.Dispose()

    End Sub
End Class
