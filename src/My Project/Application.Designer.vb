Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.gartaLor.Mainform
        End Sub
    End Class
End Namespace
