Partial Class Scores
    Inherits System.Windows.Forms.Form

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

    Friend WithEvents BttOK As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Timers.Timer
    Friend WithEvents picDig As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BttOK = New System.Windows.Forms.Button
        Me.Timer1 = New System.Timers.Timer
        Me.picDig = New System.Windows.Forms.PictureBox
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BttOK
        '
        Me.BttOK.Location = New System.Drawing.Point(136, 232)
        Me.BttOK.Name = "BttOK"
        Me.BttOK.Size = New System.Drawing.Size(75, 23)
        Me.BttOK.TabIndex = 0
        Me.BttOK.Text = "OK"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        Me.Timer1.SynchronizingObject = Me
        '
        'picDig
        '
        Me.picDig.BackColor = System.Drawing.Color.Black
        Me.picDig.Location = New System.Drawing.Point(0, 0)
        Me.picDig.Name = "picDig"
        Me.picDig.Size = New System.Drawing.Size(344, 224)
        Me.picDig.TabIndex = 1
        Me.picDig.TabStop = False
        '
        'Scores
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(344, 264)
        Me.Controls.Add(Me.picDig)
        Me.Controls.Add(Me.BttOK)
        Me.Name = "Scores"
        Me.Text = "Scores"
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
