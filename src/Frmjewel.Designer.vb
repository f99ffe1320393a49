Partial Class frmjewel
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

    Friend WithEvents picopt As System.Windows.Forms.PictureBox
    Friend WithEvents picQuit As System.Windows.Forms.PictureBox
    Friend WithEvents picNew As System.Windows.Forms.PictureBox
    Friend WithEvents picbg1 As System.Windows.Forms.PictureBox
    Friend WithEvents picbg3 As System.Windows.Forms.PictureBox
    Friend WithEvents picbg2 As System.Windows.Forms.PictureBox
    Friend WithEvents picbg5 As System.Windows.Forms.PictureBox
    Friend WithEvents picbg4 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents picbg6 As System.Windows.Forms.PictureBox
    Friend WithEvents picbg0 As System.Windows.Forms.PictureBox
    Friend WithEvents picbg13 As System.Windows.Forms.PictureBox
    Friend WithEvents picbg12 As System.Windows.Forms.PictureBox
    Friend WithEvents picbg11 As System.Windows.Forms.PictureBox
    Friend WithEvents picbg10 As System.Windows.Forms.PictureBox
    Friend WithEvents picbg9 As System.Windows.Forms.PictureBox
    Friend WithEvents picbg8 As System.Windows.Forms.PictureBox
    Friend WithEvents picbg7 As System.Windows.Forms.PictureBox
    Friend WithEvents picbg20 As System.Windows.Forms.PictureBox
    Friend WithEvents picbg19 As System.Windows.Forms.PictureBox
    Friend WithEvents picbg18 As System.Windows.Forms.PictureBox
    Friend WithEvents picbg17 As System.Windows.Forms.PictureBox
    Friend WithEvents picbg16 As System.Windows.Forms.PictureBox
    Friend WithEvents picbg15 As System.Windows.Forms.PictureBox
    Friend WithEvents picbg14 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBg27 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBg26 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBg25 As System.Windows.Forms.PictureBox
    Friend WithEvents Picst2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBg24 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBg23 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBg22 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBg21 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBg34 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBg33 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBg32 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBg31 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBg30 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBg29 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBg28 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBg41 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBg40 As System.Windows.Forms.PictureBox
    Friend WithEvents BttScores As System.Windows.Forms.Button
    Friend WithEvents PicBg39 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBg38 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBg37 As System.Windows.Forms.PictureBox
    Friend WithEvents picTime As System.Windows.Forms.PictureBox
    Friend WithEvents PicBg36 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBg35 As System.Windows.Forms.PictureBox
    Friend WithEvents imgStill As System.Windows.Forms.ImageList
    Friend WithEvents picNormal As System.Windows.Forms.PictureBox
    Friend WithEvents picyellowrot As System.Windows.Forms.PictureBox
    Friend WithEvents picBluerot As System.Windows.Forms.PictureBox
    Friend WithEvents picWhiterot As System.Windows.Forms.PictureBox
    Friend WithEvents imgMode As System.Windows.Forms.ImageList
    Friend WithEvents picRedrot As System.Windows.Forms.PictureBox
    Friend WithEvents PicGreenrot As System.Windows.Forms.PictureBox
    Friend WithEvents Picorangerot As System.Windows.Forms.PictureBox
    Friend WithEvents picSt4 As System.Windows.Forms.PictureBox
    Friend WithEvents picYellowst As System.Windows.Forms.PictureBox
    Friend WithEvents picWhitest As System.Windows.Forms.PictureBox
    Friend WithEvents picRedst As System.Windows.Forms.PictureBox
    Friend WithEvents picHelp As System.Windows.Forms.PictureBox
    Friend WithEvents picgreenst As System.Windows.Forms.PictureBox
    Friend WithEvents picOrangest As System.Windows.Forms.PictureBox
    Friend WithEvents PicSt3 As System.Windows.Forms.PictureBox
    Friend WithEvents picBluest As System.Windows.Forms.PictureBox
    Friend WithEvents picPinkrot As System.Windows.Forms.PictureBox
    Friend WithEvents picPinkstill As System.Windows.Forms.PictureBox
    Friend WithEvents lblScore As System.Windows.Forms.Label
    Friend WithEvents lblPoints As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Timers.Timer
    Friend WithEvents imgStars As System.Windows.Forms.ImageList
    Friend WithEvents PicSt1 As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmjewel))
        Me.picopt = New System.Windows.Forms.PictureBox
        Me.picQuit = New System.Windows.Forms.PictureBox
        Me.picNew = New System.Windows.Forms.PictureBox
        Me.picbg1 = New System.Windows.Forms.PictureBox
        Me.picbg3 = New System.Windows.Forms.PictureBox
        Me.picbg2 = New System.Windows.Forms.PictureBox
        Me.picbg5 = New System.Windows.Forms.PictureBox
        Me.picbg4 = New System.Windows.Forms.PictureBox
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.picbg6 = New System.Windows.Forms.PictureBox
        Me.picbg0 = New System.Windows.Forms.PictureBox
        Me.picbg13 = New System.Windows.Forms.PictureBox
        Me.picbg12 = New System.Windows.Forms.PictureBox
        Me.picbg11 = New System.Windows.Forms.PictureBox
        Me.picbg10 = New System.Windows.Forms.PictureBox
        Me.picbg9 = New System.Windows.Forms.PictureBox
        Me.picbg8 = New System.Windows.Forms.PictureBox
        Me.picbg7 = New System.Windows.Forms.PictureBox
        Me.picbg20 = New System.Windows.Forms.PictureBox
        Me.picbg19 = New System.Windows.Forms.PictureBox
        Me.picbg18 = New System.Windows.Forms.PictureBox
        Me.picbg17 = New System.Windows.Forms.PictureBox
        Me.picbg16 = New System.Windows.Forms.PictureBox
        Me.picbg15 = New System.Windows.Forms.PictureBox
        Me.picbg14 = New System.Windows.Forms.PictureBox
        Me.PicBg27 = New System.Windows.Forms.PictureBox
        Me.PicBg26 = New System.Windows.Forms.PictureBox
        Me.PicBg25 = New System.Windows.Forms.PictureBox
        Me.Picst2 = New System.Windows.Forms.PictureBox
        Me.PicBg24 = New System.Windows.Forms.PictureBox
        Me.PicBg23 = New System.Windows.Forms.PictureBox
        Me.PicBg22 = New System.Windows.Forms.PictureBox
        Me.PicBg21 = New System.Windows.Forms.PictureBox
        Me.PicBg34 = New System.Windows.Forms.PictureBox
        Me.PicBg33 = New System.Windows.Forms.PictureBox
        Me.PicBg32 = New System.Windows.Forms.PictureBox
        Me.PicBg31 = New System.Windows.Forms.PictureBox
        Me.PicBg30 = New System.Windows.Forms.PictureBox
        Me.PicBg29 = New System.Windows.Forms.PictureBox
        Me.PicBg28 = New System.Windows.Forms.PictureBox
        Me.PicBg41 = New System.Windows.Forms.PictureBox
        Me.PicBg40 = New System.Windows.Forms.PictureBox
        Me.BttScores = New System.Windows.Forms.Button
        Me.PicBg39 = New System.Windows.Forms.PictureBox
        Me.PicBg38 = New System.Windows.Forms.PictureBox
        Me.PicBg37 = New System.Windows.Forms.PictureBox
        Me.picTime = New System.Windows.Forms.PictureBox
        Me.PicBg36 = New System.Windows.Forms.PictureBox
        Me.PicBg35 = New System.Windows.Forms.PictureBox
        Me.imgStill = New System.Windows.Forms.ImageList(Me.components)
        Me.picNormal = New System.Windows.Forms.PictureBox
        Me.picyellowrot = New System.Windows.Forms.PictureBox
        Me.picBluerot = New System.Windows.Forms.PictureBox
        Me.picWhiterot = New System.Windows.Forms.PictureBox
        Me.imgMode = New System.Windows.Forms.ImageList(Me.components)
        Me.picRedrot = New System.Windows.Forms.PictureBox
        Me.PicGreenrot = New System.Windows.Forms.PictureBox
        Me.Picorangerot = New System.Windows.Forms.PictureBox
        Me.picSt4 = New System.Windows.Forms.PictureBox
        Me.picYellowst = New System.Windows.Forms.PictureBox
        Me.picWhitest = New System.Windows.Forms.PictureBox
        Me.picRedst = New System.Windows.Forms.PictureBox
        Me.picHelp = New System.Windows.Forms.PictureBox
        Me.picgreenst = New System.Windows.Forms.PictureBox
        Me.picOrangest = New System.Windows.Forms.PictureBox
        Me.PicSt3 = New System.Windows.Forms.PictureBox
        Me.picBluest = New System.Windows.Forms.PictureBox
        Me.picPinkrot = New System.Windows.Forms.PictureBox
        Me.picPinkstill = New System.Windows.Forms.PictureBox
        Me.lblScore = New System.Windows.Forms.Label
        Me.lblPoints = New System.Windows.Forms.Label
        Me.Timer1 = New System.Timers.Timer
        Me.imgStars = New System.Windows.Forms.ImageList(Me.components)
        Me.PicSt1 = New System.Windows.Forms.PictureBox
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picopt
        '
        Me.picopt.BackColor = System.Drawing.Color.Transparent
        Me.picopt.Location = New System.Drawing.Point(485, 10)
        Me.picopt.Name = "picopt"
        Me.picopt.Size = New System.Drawing.Size(45, 47)
        Me.picopt.TabIndex = 76
        Me.picopt.TabStop = False
        '
        'picQuit
        '
        Me.picQuit.BackColor = System.Drawing.Color.Transparent
        Me.picQuit.Location = New System.Drawing.Point(537, 3)
        Me.picQuit.Name = "picQuit"
        Me.picQuit.Size = New System.Drawing.Size(53, 31)
        Me.picQuit.TabIndex = 77
        Me.picQuit.TabStop = False
        '
        'picNew
        '
        Me.picNew.BackColor = System.Drawing.Color.Transparent
        Me.picNew.Location = New System.Drawing.Point(536, 40)
        Me.picNew.Name = "picNew"
        Me.picNew.Size = New System.Drawing.Size(45, 32)
        Me.picNew.TabIndex = 78
        Me.picNew.TabStop = False
        '
        'picbg1
        '
        Me.picbg1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picbg1.Image = CType(resources.GetObject("picbg1.Image"), System.Drawing.Image)
        Me.picbg1.Location = New System.Drawing.Point(54, 64)
        Me.picbg1.Name = "picbg1"
        Me.picbg1.Size = New System.Drawing.Size(28, 32)
        Me.picbg1.TabIndex = 1
        Me.picbg1.TabStop = False
        '
        'picbg3
        '
        Me.picbg3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picbg3.Image = CType(resources.GetObject("picbg3.Image"), System.Drawing.Image)
        Me.picbg3.Location = New System.Drawing.Point(151, 64)
        Me.picbg3.Name = "picbg3"
        Me.picbg3.Size = New System.Drawing.Size(29, 32)
        Me.picbg3.TabIndex = 3
        Me.picbg3.TabStop = False
        '
        'picbg2
        '
        Me.picbg2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picbg2.Image = CType(resources.GetObject("picbg2.Image"), System.Drawing.Image)
        Me.picbg2.Location = New System.Drawing.Point(102, 65)
        Me.picbg2.Name = "picbg2"
        Me.picbg2.Size = New System.Drawing.Size(32, 31)
        Me.picbg2.TabIndex = 2
        Me.picbg2.TabStop = False
        '
        'picbg5
        '
        Me.picbg5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picbg5.Image = CType(resources.GetObject("picbg5.Image"), System.Drawing.Image)
        Me.picbg5.Location = New System.Drawing.Point(271, 98)
        Me.picbg5.Name = "picbg5"
        Me.picbg5.Size = New System.Drawing.Size(28, 30)
        Me.picbg5.TabIndex = 5
        Me.picbg5.TabStop = False
        '
        'picbg4
        '
        Me.picbg4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picbg4.Image = CType(resources.GetObject("picbg4.Image"), System.Drawing.Image)
        Me.picbg4.Location = New System.Drawing.Point(218, 98)
        Me.picbg4.Name = "picbg4"
        Me.picbg4.Size = New System.Drawing.Size(31, 30)
        Me.picbg4.TabIndex = 4
        Me.picbg4.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        '
        'picbg6
        '
        Me.picbg6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picbg6.Image = CType(resources.GetObject("picbg6.Image"), System.Drawing.Image)
        Me.picbg6.Location = New System.Drawing.Point(389, 97)
        Me.picbg6.Name = "picbg6"
        Me.picbg6.Size = New System.Drawing.Size(32, 31)
        Me.picbg6.TabIndex = 7
        Me.picbg6.TabStop = False
        '
        'picbg0
        '
        Me.picbg0.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picbg0.Image = CType(resources.GetObject("picbg0.Image"), System.Drawing.Image)
        Me.picbg0.Location = New System.Drawing.Point(5, 65)
        Me.picbg0.Name = "picbg0"
        Me.picbg0.Size = New System.Drawing.Size(35, 30)
        Me.picbg0.TabIndex = 0
        Me.picbg0.TabStop = False
        '
        'picbg13
        '
        Me.picbg13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picbg13.Image = CType(resources.GetObject("picbg13.Image"), System.Drawing.Image)
        Me.picbg13.Location = New System.Drawing.Point(436, 163)
        Me.picbg13.Name = "picbg13"
        Me.picbg13.Size = New System.Drawing.Size(32, 31)
        Me.picbg13.TabIndex = 13
        Me.picbg13.TabStop = False
        '
        'picbg12
        '
        Me.picbg12.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picbg12.Image = CType(resources.GetObject("picbg12.Image"), System.Drawing.Image)
        Me.picbg12.Location = New System.Drawing.Point(389, 164)
        Me.picbg12.Name = "picbg12"
        Me.picbg12.Size = New System.Drawing.Size(31, 30)
        Me.picbg12.TabIndex = 12
        Me.picbg12.TabStop = False
        '
        'picbg11
        '
        Me.picbg11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picbg11.Image = CType(resources.GetObject("picbg11.Image"), System.Drawing.Image)
        Me.picbg11.Location = New System.Drawing.Point(324, 163)
        Me.picbg11.Name = "picbg11"
        Me.picbg11.Size = New System.Drawing.Size(32, 31)
        Me.picbg11.TabIndex = 11
        Me.picbg11.TabStop = False
        '
        'picbg10
        '
        Me.picbg10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picbg10.Image = CType(resources.GetObject("picbg10.Image"), System.Drawing.Image)
        Me.picbg10.Location = New System.Drawing.Point(277, 163)
        Me.picbg10.Name = "picbg10"
        Me.picbg10.Size = New System.Drawing.Size(29, 31)
        Me.picbg10.TabIndex = 10
        Me.picbg10.TabStop = False
        '
        'picbg9
        '
        Me.picbg9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picbg9.Image = CType(resources.GetObject("picbg9.Image"), System.Drawing.Image)
        Me.picbg9.Location = New System.Drawing.Point(230, 164)
        Me.picbg9.Name = "picbg9"
        Me.picbg9.Size = New System.Drawing.Size(31, 30)
        Me.picbg9.TabIndex = 9
        Me.picbg9.TabStop = False
        '
        'picbg8
        '
        Me.picbg8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picbg8.Image = CType(resources.GetObject("picbg8.Image"), System.Drawing.Image)
        Me.picbg8.Location = New System.Drawing.Point(179, 164)
        Me.picbg8.Name = "picbg8"
        Me.picbg8.Size = New System.Drawing.Size(31, 30)
        Me.picbg8.TabIndex = 8
        Me.picbg8.TabStop = False
        '
        'picbg7
        '
        Me.picbg7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picbg7.Image = CType(resources.GetObject("picbg7.Image"), System.Drawing.Image)
        Me.picbg7.Location = New System.Drawing.Point(131, 164)
        Me.picbg7.Name = "picbg7"
        Me.picbg7.Size = New System.Drawing.Size(32, 31)
        Me.picbg7.TabIndex = 7
        Me.picbg7.TabStop = False
        '
        'picbg20
        '
        Me.picbg20.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picbg20.Image = CType(resources.GetObject("picbg20.Image"), System.Drawing.Image)
        Me.picbg20.Location = New System.Drawing.Point(271, 131)
        Me.picbg20.Name = "picbg20"
        Me.picbg20.Size = New System.Drawing.Size(28, 31)
        Me.picbg20.TabIndex = 20
        Me.picbg20.TabStop = False
        '
        'picbg19
        '
        Me.picbg19.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picbg19.Image = CType(resources.GetObject("picbg19.Image"), System.Drawing.Image)
        Me.picbg19.Location = New System.Drawing.Point(218, 130)
        Me.picbg19.Name = "picbg19"
        Me.picbg19.Size = New System.Drawing.Size(31, 31)
        Me.picbg19.TabIndex = 19
        Me.picbg19.TabStop = False
        '
        'picbg18
        '
        Me.picbg18.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picbg18.Image = CType(resources.GetObject("picbg18.Image"), System.Drawing.Image)
        Me.picbg18.Location = New System.Drawing.Point(156, 130)
        Me.picbg18.Name = "picbg18"
        Me.picbg18.Size = New System.Drawing.Size(28, 31)
        Me.picbg18.TabIndex = 18
        Me.picbg18.TabStop = False
        '
        'picbg17
        '
        Me.picbg17.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picbg17.Image = CType(resources.GetObject("picbg17.Image"), System.Drawing.Image)
        Me.picbg17.Location = New System.Drawing.Point(102, 130)
        Me.picbg17.Name = "picbg17"
        Me.picbg17.Size = New System.Drawing.Size(32, 30)
        Me.picbg17.TabIndex = 17
        Me.picbg17.TabStop = False
        '
        'picbg16
        '
        Me.picbg16.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picbg16.Image = CType(resources.GetObject("picbg16.Image"), System.Drawing.Image)
        Me.picbg16.Location = New System.Drawing.Point(54, 130)
        Me.picbg16.Name = "picbg16"
        Me.picbg16.Size = New System.Drawing.Size(28, 31)
        Me.picbg16.TabIndex = 16
        Me.picbg16.TabStop = False
        '
        'picbg15
        '
        Me.picbg15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picbg15.Image = CType(resources.GetObject("picbg15.Image"), System.Drawing.Image)
        Me.picbg15.Location = New System.Drawing.Point(5, 131)
        Me.picbg15.Name = "picbg15"
        Me.picbg15.Size = New System.Drawing.Size(35, 30)
        Me.picbg15.TabIndex = 15
        Me.picbg15.TabStop = False
        '
        'picbg14
        '
        Me.picbg14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.picbg14.Image = CType(resources.GetObject("picbg14.Image"), System.Drawing.Image)
        Me.picbg14.Location = New System.Drawing.Point(389, 130)
        Me.picbg14.Name = "picbg14"
        Me.picbg14.Size = New System.Drawing.Size(32, 30)
        Me.picbg14.TabIndex = 14
        Me.picbg14.TabStop = False
        '
        'PicBg27
        '
        Me.PicBg27.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBg27.Image = CType(resources.GetObject("PicBg27.Image"), System.Drawing.Image)
        Me.PicBg27.Location = New System.Drawing.Point(271, 294)
        Me.PicBg27.Name = "PicBg27"
        Me.PicBg27.Size = New System.Drawing.Size(28, 31)
        Me.PicBg27.TabIndex = 34
        Me.PicBg27.TabStop = False
        '
        'PicBg26
        '
        Me.PicBg26.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBg26.Image = CType(resources.GetObject("PicBg26.Image"), System.Drawing.Image)
        Me.PicBg26.Location = New System.Drawing.Point(218, 293)
        Me.PicBg26.Name = "PicBg26"
        Me.PicBg26.Size = New System.Drawing.Size(31, 31)
        Me.PicBg26.TabIndex = 33
        Me.PicBg26.TabStop = False
        '
        'PicBg25
        '
        Me.PicBg25.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBg25.Image = CType(resources.GetObject("PicBg25.Image"), System.Drawing.Image)
        Me.PicBg25.Location = New System.Drawing.Point(156, 293)
        Me.PicBg25.Name = "PicBg25"
        Me.PicBg25.Size = New System.Drawing.Size(28, 31)
        Me.PicBg25.TabIndex = 32
        Me.PicBg25.TabStop = False
        '
        'Picst2
        '
        Me.Picst2.Location = New System.Drawing.Point(462, 95)
        Me.Picst2.Name = "Picst2"
        Me.Picst2.Size = New System.Drawing.Size(28, 33)
        Me.Picst2.TabIndex = 88
        Me.Picst2.TabStop = False
        '
        'PicBg24
        '
        Me.PicBg24.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBg24.Image = CType(resources.GetObject("PicBg24.Image"), System.Drawing.Image)
        Me.PicBg24.Location = New System.Drawing.Point(102, 293)
        Me.PicBg24.Name = "PicBg24"
        Me.PicBg24.Size = New System.Drawing.Size(32, 30)
        Me.PicBg24.TabIndex = 31
        Me.PicBg24.TabStop = False
        '
        'PicBg23
        '
        Me.PicBg23.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBg23.Image = CType(resources.GetObject("PicBg23.Image"), System.Drawing.Image)
        Me.PicBg23.Location = New System.Drawing.Point(54, 293)
        Me.PicBg23.Name = "PicBg23"
        Me.PicBg23.Size = New System.Drawing.Size(28, 31)
        Me.PicBg23.TabIndex = 30
        Me.PicBg23.TabStop = False
        '
        'PicBg22
        '
        Me.PicBg22.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBg22.Image = CType(resources.GetObject("PicBg22.Image"), System.Drawing.Image)
        Me.PicBg22.Location = New System.Drawing.Point(5, 294)
        Me.PicBg22.Name = "PicBg22"
        Me.PicBg22.Size = New System.Drawing.Size(35, 30)
        Me.PicBg22.TabIndex = 29
        Me.PicBg22.TabStop = False
        '
        'PicBg21
        '
        Me.PicBg21.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBg21.Image = CType(resources.GetObject("PicBg21.Image"), System.Drawing.Image)
        Me.PicBg21.Location = New System.Drawing.Point(389, 294)
        Me.PicBg21.Name = "PicBg21"
        Me.PicBg21.Size = New System.Drawing.Size(32, 30)
        Me.PicBg21.TabIndex = 28
        Me.PicBg21.TabStop = False
        '
        'PicBg34
        '
        Me.PicBg34.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBg34.Image = CType(resources.GetObject("PicBg34.Image"), System.Drawing.Image)
        Me.PicBg34.Location = New System.Drawing.Point(436, 360)
        Me.PicBg34.Name = "PicBg34"
        Me.PicBg34.Size = New System.Drawing.Size(32, 31)
        Me.PicBg34.TabIndex = 41
        Me.PicBg34.TabStop = False
        '
        'PicBg33
        '
        Me.PicBg33.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBg33.Image = CType(resources.GetObject("PicBg33.Image"), System.Drawing.Image)
        Me.PicBg33.Location = New System.Drawing.Point(389, 361)
        Me.PicBg33.Name = "PicBg33"
        Me.PicBg33.Size = New System.Drawing.Size(31, 30)
        Me.PicBg33.TabIndex = 40
        Me.PicBg33.TabStop = False
        '
        'PicBg32
        '
        Me.PicBg32.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBg32.Image = CType(resources.GetObject("PicBg32.Image"), System.Drawing.Image)
        Me.PicBg32.Location = New System.Drawing.Point(324, 360)
        Me.PicBg32.Name = "PicBg32"
        Me.PicBg32.Size = New System.Drawing.Size(32, 31)
        Me.PicBg32.TabIndex = 39
        Me.PicBg32.TabStop = False
        '
        'PicBg31
        '
        Me.PicBg31.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBg31.Image = CType(resources.GetObject("PicBg31.Image"), System.Drawing.Image)
        Me.PicBg31.Location = New System.Drawing.Point(277, 360)
        Me.PicBg31.Name = "PicBg31"
        Me.PicBg31.Size = New System.Drawing.Size(29, 31)
        Me.PicBg31.TabIndex = 38
        Me.PicBg31.TabStop = False
        '
        'PicBg30
        '
        Me.PicBg30.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBg30.Image = CType(resources.GetObject("PicBg30.Image"), System.Drawing.Image)
        Me.PicBg30.Location = New System.Drawing.Point(230, 361)
        Me.PicBg30.Name = "PicBg30"
        Me.PicBg30.Size = New System.Drawing.Size(31, 30)
        Me.PicBg30.TabIndex = 37
        Me.PicBg30.TabStop = False
        '
        'PicBg29
        '
        Me.PicBg29.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBg29.Image = CType(resources.GetObject("PicBg29.Image"), System.Drawing.Image)
        Me.PicBg29.Location = New System.Drawing.Point(179, 361)
        Me.PicBg29.Name = "PicBg29"
        Me.PicBg29.Size = New System.Drawing.Size(31, 30)
        Me.PicBg29.TabIndex = 36
        Me.PicBg29.TabStop = False
        '
        'PicBg28
        '
        Me.PicBg28.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBg28.Image = CType(resources.GetObject("PicBg28.Image"), System.Drawing.Image)
        Me.PicBg28.Location = New System.Drawing.Point(131, 361)
        Me.PicBg28.Name = "PicBg28"
        Me.PicBg28.Size = New System.Drawing.Size(32, 31)
        Me.PicBg28.TabIndex = 35
        Me.PicBg28.TabStop = False
        '
        'PicBg41
        '
        Me.PicBg41.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBg41.Image = CType(resources.GetObject("PicBg41.Image"), System.Drawing.Image)
        Me.PicBg41.Location = New System.Drawing.Point(389, 360)
        Me.PicBg41.Name = "PicBg41"
        Me.PicBg41.Size = New System.Drawing.Size(32, 30)
        Me.PicBg41.TabIndex = 48
        Me.PicBg41.TabStop = False
        '
        'PicBg40
        '
        Me.PicBg40.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBg40.Image = CType(resources.GetObject("PicBg40.Image"), System.Drawing.Image)
        Me.PicBg40.Location = New System.Drawing.Point(5, 361)
        Me.PicBg40.Name = "PicBg40"
        Me.PicBg40.Size = New System.Drawing.Size(35, 30)
        Me.PicBg40.TabIndex = 47
        Me.PicBg40.TabStop = False
        '
        'BttScores
        '
        Me.BttScores.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BttScores.Location = New System.Drawing.Point(4, 0)
        Me.BttScores.Name = "BttScores"
        Me.BttScores.Size = New System.Drawing.Size(50, 28)
        Me.BttScores.TabIndex = 86
        Me.BttScores.Text = "Score"
        Me.BttScores.UseVisualStyleBackColor = False
        '
        'PicBg39
        '
        Me.PicBg39.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBg39.Image = CType(resources.GetObject("PicBg39.Image"), System.Drawing.Image)
        Me.PicBg39.Location = New System.Drawing.Point(55, 360)
        Me.PicBg39.Name = "PicBg39"
        Me.PicBg39.Size = New System.Drawing.Size(27, 31)
        Me.PicBg39.TabIndex = 46
        Me.PicBg39.TabStop = False
        '
        'PicBg38
        '
        Me.PicBg38.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBg38.Image = CType(resources.GetObject("PicBg38.Image"), System.Drawing.Image)
        Me.PicBg38.Location = New System.Drawing.Point(102, 360)
        Me.PicBg38.Name = "PicBg38"
        Me.PicBg38.Size = New System.Drawing.Size(32, 30)
        Me.PicBg38.TabIndex = 45
        Me.PicBg38.TabStop = False
        '
        'PicBg37
        '
        Me.PicBg37.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBg37.Image = CType(resources.GetObject("PicBg37.Image"), System.Drawing.Image)
        Me.PicBg37.Location = New System.Drawing.Point(154, 360)
        Me.PicBg37.Name = "PicBg37"
        Me.PicBg37.Size = New System.Drawing.Size(30, 31)
        Me.PicBg37.TabIndex = 44
        Me.PicBg37.TabStop = False
        '
        'picTime
        '
        Me.picTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.picTime.Location = New System.Drawing.Point(316, 1)
        Me.picTime.Name = "picTime"
        Me.picTime.Size = New System.Drawing.Size(39, 34)
        Me.picTime.TabIndex = 85
        Me.picTime.TabStop = False
        '
        'PicBg36
        '
        Me.PicBg36.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBg36.Image = CType(resources.GetObject("PicBg36.Image"), System.Drawing.Image)
        Me.PicBg36.Location = New System.Drawing.Point(271, 360)
        Me.PicBg36.Name = "PicBg36"
        Me.PicBg36.Size = New System.Drawing.Size(28, 31)
        Me.PicBg36.TabIndex = 43
        Me.PicBg36.TabStop = False
        '
        'PicBg35
        '
        Me.PicBg35.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBg35.Image = CType(resources.GetObject("PicBg35.Image"), System.Drawing.Image)
        Me.PicBg35.Location = New System.Drawing.Point(218, 361)
        Me.PicBg35.Name = "PicBg35"
        Me.PicBg35.Size = New System.Drawing.Size(31, 30)
        Me.PicBg35.TabIndex = 42
        Me.PicBg35.TabStop = False
        '
        'imgStill
        '
        Me.imgStill.ImageStream = CType(resources.GetObject("imgStill.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgStill.TransparentColor = System.Drawing.Color.Transparent
        Me.imgStill.Images.SetKeyName(0, "still1.jpg")
        Me.imgStill.Images.SetKeyName(1, "still2.jpg")
        Me.imgStill.Images.SetKeyName(2, "still3.jpg")
        Me.imgStill.Images.SetKeyName(3, "still4.jpg")
        Me.imgStill.Images.SetKeyName(4, "still5.jpg")
        Me.imgStill.Images.SetKeyName(5, "still6.jpg")
        Me.imgStill.Images.SetKeyName(6, "still7.jpg")
        '
        'picNormal
        '
        Me.picNormal.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.picNormal.Location = New System.Drawing.Point(201, 3)
        Me.picNormal.Name = "picNormal"
        Me.picNormal.Size = New System.Drawing.Size(66, 31)
        Me.picNormal.TabIndex = 84
        Me.picNormal.TabStop = False
        '
        'picyellowrot
        '
        Me.picyellowrot.Image = CType(resources.GetObject("picyellowrot.Image"), System.Drawing.Image)
        Me.picyellowrot.Location = New System.Drawing.Point(590, 11)
        Me.picyellowrot.Name = "picyellowrot"
        Me.picyellowrot.Size = New System.Drawing.Size(17, 15)
        Me.picyellowrot.TabIndex = 72
        Me.picyellowrot.TabStop = False
        '
        'picBluerot
        '
        Me.picBluerot.Image = CType(resources.GetObject("picBluerot.Image"), System.Drawing.Image)
        Me.picBluerot.Location = New System.Drawing.Point(591, 48)
        Me.picBluerot.Name = "picBluerot"
        Me.picBluerot.Size = New System.Drawing.Size(17, 15)
        Me.picBluerot.TabIndex = 75
        Me.picBluerot.TabStop = False
        '
        'picWhiterot
        '
        Me.picWhiterot.Image = CType(resources.GetObject("picWhiterot.Image"), System.Drawing.Image)
        Me.picWhiterot.Location = New System.Drawing.Point(567, 48)
        Me.picWhiterot.Name = "picWhiterot"
        Me.picWhiterot.Size = New System.Drawing.Size(17, 15)
        Me.picWhiterot.TabIndex = 74
        Me.picWhiterot.TabStop = False
        '
        'imgMode
        '
        Me.imgMode.ImageStream = CType(resources.GetObject("imgMode.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgMode.TransparentColor = System.Drawing.Color.Transparent
        Me.imgMode.Images.SetKeyName(0, "normode.jpg")
        Me.imgMode.Images.SetKeyName(1, "timemode.jpg")
        '
        'picRedrot
        '
        Me.picRedrot.Image = CType(resources.GetObject("picRedrot.Image"), System.Drawing.Image)
        Me.picRedrot.Location = New System.Drawing.Point(591, 29)
        Me.picRedrot.Name = "picRedrot"
        Me.picRedrot.Size = New System.Drawing.Size(17, 15)
        Me.picRedrot.TabIndex = 69
        Me.picRedrot.TabStop = False
        '
        'PicGreenrot
        '
        Me.PicGreenrot.Image = CType(resources.GetObject("PicGreenrot.Image"), System.Drawing.Image)
        Me.PicGreenrot.Location = New System.Drawing.Point(567, 11)
        Me.PicGreenrot.Name = "PicGreenrot"
        Me.PicGreenrot.Size = New System.Drawing.Size(17, 15)
        Me.PicGreenrot.TabIndex = 71
        Me.PicGreenrot.TabStop = False
        '
        'Picorangerot
        '
        Me.Picorangerot.Image = CType(resources.GetObject("Picorangerot.Image"), System.Drawing.Image)
        Me.Picorangerot.Location = New System.Drawing.Point(567, 29)
        Me.Picorangerot.Name = "Picorangerot"
        Me.Picorangerot.Size = New System.Drawing.Size(17, 15)
        Me.Picorangerot.TabIndex = 70
        Me.Picorangerot.TabStop = False
        '
        'picSt4
        '
        Me.picSt4.Location = New System.Drawing.Point(462, 259)
        Me.picSt4.Name = "picSt4"
        Me.picSt4.Size = New System.Drawing.Size(29, 33)
        Me.picSt4.TabIndex = 89
        Me.picSt4.TabStop = False
        '
        'picYellowst
        '
        Me.picYellowst.BackColor = System.Drawing.Color.Transparent
        Me.picYellowst.Image = CType(resources.GetObject("picYellowst.Image"), System.Drawing.Image)
        Me.picYellowst.Location = New System.Drawing.Point(610, 11)
        Me.picYellowst.Name = "picYellowst"
        Me.picYellowst.Size = New System.Drawing.Size(17, 15)
        Me.picYellowst.TabIndex = 63
        Me.picYellowst.TabStop = False
        '
        'picWhitest
        '
        Me.picWhitest.Image = CType(resources.GetObject("picWhitest.Image"), System.Drawing.Image)
        Me.picWhitest.Location = New System.Drawing.Point(588, 48)
        Me.picWhitest.Name = "picWhitest"
        Me.picWhitest.Size = New System.Drawing.Size(17, 15)
        Me.picWhitest.TabIndex = 68
        Me.picWhitest.TabStop = False
        '
        'picRedst
        '
        Me.picRedst.BackColor = System.Drawing.Color.Transparent
        Me.picRedst.Image = CType(resources.GetObject("picRedst.Image"), System.Drawing.Image)
        Me.picRedst.Location = New System.Drawing.Point(609, 29)
        Me.picRedst.Name = "picRedst"
        Me.picRedst.Size = New System.Drawing.Size(17, 15)
        Me.picRedst.TabIndex = 67
        Me.picRedst.TabStop = False
        '
        'picHelp
        '
        Me.picHelp.Location = New System.Drawing.Point(430, 6)
        Me.picHelp.Name = "picHelp"
        Me.picHelp.Size = New System.Drawing.Size(26, 39)
        Me.picHelp.TabIndex = 79
        Me.picHelp.TabStop = False
        '
        'picgreenst
        '
        Me.picgreenst.BackColor = System.Drawing.Color.Transparent
        Me.picgreenst.Image = CType(resources.GetObject("picgreenst.Image"), System.Drawing.Image)
        Me.picgreenst.Location = New System.Drawing.Point(590, 48)
        Me.picgreenst.Name = "picgreenst"
        Me.picgreenst.Size = New System.Drawing.Size(17, 15)
        Me.picgreenst.TabIndex = 66
        Me.picgreenst.TabStop = False
        '
        'picOrangest
        '
        Me.picOrangest.BackColor = System.Drawing.Color.Transparent
        Me.picOrangest.Image = CType(resources.GetObject("picOrangest.Image"), System.Drawing.Image)
        Me.picOrangest.Location = New System.Drawing.Point(567, 29)
        Me.picOrangest.Name = "picOrangest"
        Me.picOrangest.Size = New System.Drawing.Size(17, 15)
        Me.picOrangest.TabIndex = 65
        Me.picOrangest.TabStop = False
        '
        'PicSt3
        '
        Me.PicSt3.BackColor = System.Drawing.Color.Transparent
        Me.PicSt3.Location = New System.Drawing.Point(462, 6)
        Me.PicSt3.Name = "PicSt3"
        Me.PicSt3.Size = New System.Drawing.Size(26, 31)
        Me.PicSt3.TabIndex = 90
        Me.PicSt3.TabStop = False
        '
        'picBluest
        '
        Me.picBluest.BackColor = System.Drawing.Color.Transparent
        Me.picBluest.Image = CType(resources.GetObject("picBluest.Image"), System.Drawing.Image)
        Me.picBluest.Location = New System.Drawing.Point(610, 48)
        Me.picBluest.Name = "picBluest"
        Me.picBluest.Size = New System.Drawing.Size(17, 15)
        Me.picBluest.TabIndex = 64
        Me.picBluest.TabStop = False
        '
        'picPinkrot
        '
        Me.picPinkrot.Image = CType(resources.GetObject("picPinkrot.Image"), System.Drawing.Image)
        Me.picPinkrot.Location = New System.Drawing.Point(590, 29)
        Me.picPinkrot.Name = "picPinkrot"
        Me.picPinkrot.Size = New System.Drawing.Size(17, 15)
        Me.picPinkrot.TabIndex = 73
        Me.picPinkrot.TabStop = False
        '
        'picPinkstill
        '
        Me.picPinkstill.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.picPinkstill.BackColor = System.Drawing.Color.Black
        Me.picPinkstill.Image = CType(resources.GetObject("picPinkstill.Image"), System.Drawing.Image)
        Me.picPinkstill.Location = New System.Drawing.Point(567, 11)
        Me.picPinkstill.Name = "picPinkstill"
        Me.picPinkstill.Size = New System.Drawing.Size(17, 15)
        Me.picPinkstill.TabIndex = 62
        Me.picPinkstill.TabStop = False
        '
        'lblScore
        '
        Me.lblScore.BackColor = System.Drawing.Color.Transparent
        Me.lblScore.Location = New System.Drawing.Point(63, 4)
        Me.lblScore.Name = "lblScore"
        Me.lblScore.Size = New System.Drawing.Size(84, 29)
        Me.lblScore.TabIndex = 91
        Me.lblScore.Text = "0000"
        Me.lblScore.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPoints
        '
        Me.lblPoints.BackColor = System.Drawing.Color.Transparent
        Me.lblPoints.Location = New System.Drawing.Point(416, 181)
        Me.lblPoints.Name = "lblPoints"
        Me.lblPoints.Size = New System.Drawing.Size(64, 21)
        Me.lblPoints.TabIndex = 87
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        Me.Timer1.SynchronizingObject = Me
        '
        'imgStars
        '
        Me.imgStars.ImageStream = CType(resources.GetObject("imgStars.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgStars.TransparentColor = System.Drawing.Color.Transparent
        Me.imgStars.Images.SetKeyName(0, "check1.jpg")
        Me.imgStars.Images.SetKeyName(1, "check2.jpg")
        Me.imgStars.Images.SetKeyName(2, "check3.jpg")
        Me.imgStars.Images.SetKeyName(3, "check4.jpg")
        Me.imgStars.Images.SetKeyName(4, "check5.jpg")
        '
        'PicSt1
        '
        Me.PicSt1.Location = New System.Drawing.Point(462, 48)
        Me.PicSt1.Name = "PicSt1"
        Me.PicSt1.Size = New System.Drawing.Size(28, 34)
        Me.PicSt1.TabIndex = 92
        Me.PicSt1.TabStop = False
        '
        'frmjewel
        '
        Me.AcceptButton = Me.BttScores
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(592, 394)
        Me.Controls.Add(Me.lblPoints)
        Me.Controls.Add(Me.lblScore)
        Me.Controls.Add(Me.BttScores)
        Me.Controls.Add(Me.PicSt1)
        Me.Controls.Add(Me.picPinkstill)
        Me.Controls.Add(Me.picgreenst)
        Me.Controls.Add(Me.picbg9)
        Me.Controls.Add(Me.PicBg41)
        Me.Controls.Add(Me.PicBg40)
        Me.Controls.Add(Me.picbg12)
        Me.Controls.Add(Me.picbg13)
        Me.Controls.Add(Me.PicBg39)
        Me.Controls.Add(Me.PicBg38)
        Me.Controls.Add(Me.PicBg37)
        Me.Controls.Add(Me.PicBg36)
        Me.Controls.Add(Me.PicBg35)
        Me.Controls.Add(Me.PicBg34)
        Me.Controls.Add(Me.PicBg33)
        Me.Controls.Add(Me.PicBg32)
        Me.Controls.Add(Me.PicBg31)
        Me.Controls.Add(Me.PicBg30)
        Me.Controls.Add(Me.PicBg29)
        Me.Controls.Add(Me.PicBg28)
        Me.Controls.Add(Me.PicBg27)
        Me.Controls.Add(Me.PicBg26)
        Me.Controls.Add(Me.PicBg25)
        Me.Controls.Add(Me.PicBg24)
        Me.Controls.Add(Me.PicBg23)
        Me.Controls.Add(Me.PicBg22)
        Me.Controls.Add(Me.PicBg21)
        Me.Controls.Add(Me.picbg11)
        Me.Controls.Add(Me.picbg10)
        Me.Controls.Add(Me.picbg20)
        Me.Controls.Add(Me.picbg8)
        Me.Controls.Add(Me.picbg7)
        Me.Controls.Add(Me.picbg19)
        Me.Controls.Add(Me.picbg18)
        Me.Controls.Add(Me.picbg17)
        Me.Controls.Add(Me.picbg16)
        Me.Controls.Add(Me.picbg15)
        Me.Controls.Add(Me.picbg14)
        Me.Controls.Add(Me.picbg6)
        Me.Controls.Add(Me.picbg0)
        Me.Controls.Add(Me.picopt)
        Me.Controls.Add(Me.PicSt3)
        Me.Controls.Add(Me.picPinkrot)
        Me.Controls.Add(Me.picbg5)
        Me.Controls.Add(Me.PicGreenrot)
        Me.Controls.Add(Me.picbg4)
        Me.Controls.Add(Me.Picorangerot)
        Me.Controls.Add(Me.picyellowrot)
        Me.Controls.Add(Me.picYellowst)
        Me.Controls.Add(Me.picbg2)
        Me.Controls.Add(Me.picWhiterot)
        Me.Controls.Add(Me.picbg3)
        Me.Controls.Add(Me.picBluerot)
        Me.Controls.Add(Me.picQuit)
        Me.Controls.Add(Me.picbg1)
        Me.Controls.Add(Me.picWhitest)
        Me.Controls.Add(Me.picNew)
        Me.Controls.Add(Me.picBluest)
        Me.Controls.Add(Me.picRedrot)
        Me.Controls.Add(Me.picRedst)
        Me.Controls.Add(Me.picNormal)
        Me.Controls.Add(Me.picTime)
        Me.Controls.Add(Me.picSt4)
        Me.Controls.Add(Me.Picst2)
        Me.Controls.Add(Me.picHelp)
        Me.Controls.Add(Me.picgreenst)
        Me.Controls.Add(Me.picOrangest)
        Me.Name = "frmjewel"
        Me.Text = "Soldelor JEWEL SAT"
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
