Imports System.IO

Public Class WriteScore

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public SSC As String
    Public SSC1 As String
    Private Sub BttOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BttOK.Click
        On Error Resume Next
        ' A blank or all-space name leaves the dialog open, and the score file is neither read nor
        ' deleted.
        If txtName.Text.Trim = "" Then
            Exit Sub
        End If
        Dim sro As StreamReader
        sro = File.OpenText("c:\temp\sat3.rs")
        ' The caller reads SSC and SSC1 after the dialog closes. The score file is deleted once
        ' its text is held in SSC1, with Windows line endings turned into the vbCr that
        ' WriteScores splits on.
        SSC1 = Trim(sro.ReadToEnd.Replace(vbCrLf, vbCr))
        SSC = txtName.Text
        sro.Close()
        Me.Close()
        File.Delete("c:\temp\sat3.rs")


    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
