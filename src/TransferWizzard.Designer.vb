<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TransferWizzard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pCW20 As System.Windows.Forms.Panel
    Friend WithEvents pCW21 As System.Windows.Forms.Panel
    Friend WithEvents pCW22 As System.Windows.Forms.Panel
    Friend WithEvents lbCW20Text1 As System.Windows.Forms.Label
    Friend WithEvents bCW20Read As System.Windows.Forms.Button
    Friend WithEvents bCW20Write As System.Windows.Forms.Button
    Friend WithEvents bCW20File As System.Windows.Forms.Button
    Friend WithEvents lbCW21Title As System.Windows.Forms.Label
    Friend WithEvents fmCW21OK1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbCW21Text2 As System.Windows.Forms.Label
    Friend WithEvents fmCW21OK2 As System.Windows.Forms.PictureBox
    Friend WithEvents lbCW21Text3 As System.Windows.Forms.Label
    Friend WithEvents fmCW21OK3 As System.Windows.Forms.PictureBox
    Friend WithEvents lbCW21Text4 As System.Windows.Forms.Label
    Friend WithEvents fmCW21OK4 As System.Windows.Forms.PictureBox
    Friend WithEvents lbCW21Text5 As System.Windows.Forms.Label
    Friend WithEvents lbCW21Text6 As System.Windows.Forms.Label
    Friend WithEvents fmCW21Progress As System.Windows.Forms.ProgressBar
    Friend WithEvents bCW21Abort As System.Windows.Forms.Button
    Friend WithEvents lbCW22Title As System.Windows.Forms.Label
    Friend WithEvents fmCW22OK1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbCW22Text1 As System.Windows.Forms.Label
    Friend WithEvents fmCW22OK2 As System.Windows.Forms.PictureBox
    Friend WithEvents lbCW22Text3 As System.Windows.Forms.Label
    Friend WithEvents fmCW22OK3 As System.Windows.Forms.PictureBox
    Friend WithEvents lbCW22Text4 As System.Windows.Forms.Label
    Friend WithEvents fmCW22OK4 As System.Windows.Forms.PictureBox
    Friend WithEvents lbCW22Text5 As System.Windows.Forms.Label
    Friend WithEvents fmCW22OK5 As System.Windows.Forms.PictureBox
    Friend WithEvents lbCW22Text6 As System.Windows.Forms.Label
    Friend WithEvents fmCW22OK6 As System.Windows.Forms.PictureBox
    Friend WithEvents fmCW22Error1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbCW22Text9 As System.Windows.Forms.Label
    Friend WithEvents fmCW22Info As System.Windows.Forms.PictureBox
    Friend WithEvents lbCW22Text10 As System.Windows.Forms.Label
    Friend WithEvents lbCW22Text2 As System.Windows.Forms.Label
    Friend WithEvents lbCW22Text7 As System.Windows.Forms.Label
    Friend WithEvents lbCW22Text8 As System.Windows.Forms.Label
    Friend WithEvents fmCW22CB1 As System.Windows.Forms.CheckBox
    Friend WithEvents fmCW22Progress As System.Windows.Forms.ProgressBar
    Friend WithEvents bCW22Save As System.Windows.Forms.Button
    Friend WithEvents bCW22Abort As System.Windows.Forms.Button
    Friend WithEvents fmTimerStatus As System.Windows.Forms.TextBox
    Friend WithEvents fmMyCom As System.Windows.Forms.TextBox
    Friend WithEvents fmSpalte As System.Windows.Forms.TextBox
    Friend WithEvents transferAll As System.Windows.Forms.TextBox
    Friend WithEvents fmArt As System.Windows.Forms.TextBox
    Friend WithEvents fmIrdaError As System.Windows.Forms.TextBox
    Friend WithEvents bCancel As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pCW20 = New System.Windows.Forms.Panel
        Me.pCW21 = New System.Windows.Forms.Panel
        Me.pCW22 = New System.Windows.Forms.Panel
        Me.lbCW20Text1 = New System.Windows.Forms.Label
        Me.bCW20Read = New System.Windows.Forms.Button
        Me.bCW20Write = New System.Windows.Forms.Button
        Me.bCW20File = New System.Windows.Forms.Button
        Me.lbCW21Title = New System.Windows.Forms.Label
        Me.fmCW21OK1 = New System.Windows.Forms.PictureBox
        Me.lbCW21Text2 = New System.Windows.Forms.Label
        Me.fmCW21OK2 = New System.Windows.Forms.PictureBox
        Me.lbCW21Text3 = New System.Windows.Forms.Label
        Me.fmCW21OK3 = New System.Windows.Forms.PictureBox
        Me.lbCW21Text4 = New System.Windows.Forms.Label
        Me.fmCW21OK4 = New System.Windows.Forms.PictureBox
        Me.lbCW21Text5 = New System.Windows.Forms.Label
        Me.lbCW21Text6 = New System.Windows.Forms.Label
        Me.fmCW21Progress = New System.Windows.Forms.ProgressBar
        Me.bCW21Abort = New System.Windows.Forms.Button
        Me.lbCW22Title = New System.Windows.Forms.Label
        Me.fmCW22OK1 = New System.Windows.Forms.PictureBox
        Me.lbCW22Text1 = New System.Windows.Forms.Label
        Me.fmCW22OK2 = New System.Windows.Forms.PictureBox
        Me.lbCW22Text3 = New System.Windows.Forms.Label
        Me.fmCW22OK3 = New System.Windows.Forms.PictureBox
        Me.lbCW22Text4 = New System.Windows.Forms.Label
        Me.fmCW22OK4 = New System.Windows.Forms.PictureBox
        Me.lbCW22Text5 = New System.Windows.Forms.Label
        Me.fmCW22OK5 = New System.Windows.Forms.PictureBox
        Me.lbCW22Text6 = New System.Windows.Forms.Label
        Me.fmCW22OK6 = New System.Windows.Forms.PictureBox
        Me.fmCW22Error1 = New System.Windows.Forms.PictureBox
        Me.lbCW22Text9 = New System.Windows.Forms.Label
        Me.fmCW22Info = New System.Windows.Forms.PictureBox
        Me.lbCW22Text10 = New System.Windows.Forms.Label
        Me.lbCW22Text2 = New System.Windows.Forms.Label
        Me.lbCW22Text7 = New System.Windows.Forms.Label
        Me.lbCW22Text8 = New System.Windows.Forms.Label
        Me.fmCW22CB1 = New System.Windows.Forms.CheckBox
        Me.fmCW22Progress = New System.Windows.Forms.ProgressBar
        Me.bCW22Save = New System.Windows.Forms.Button
        Me.bCW22Abort = New System.Windows.Forms.Button
        Me.fmTimerStatus = New System.Windows.Forms.TextBox
        Me.fmMyCom = New System.Windows.Forms.TextBox
        Me.fmSpalte = New System.Windows.Forms.TextBox
        Me.transferAll = New System.Windows.Forms.TextBox
        Me.fmArt = New System.Windows.Forms.TextBox
        Me.fmIrdaError = New System.Windows.Forms.TextBox
        Me.bCancel = New System.Windows.Forms.Button
        Me.pCW20.SuspendLayout()
        Me.pCW21.SuspendLayout()
        Me.pCW22.SuspendLayout()
        Me.SuspendLayout()
        '
        'pCW20
        '
        Me.pCW20.Controls.Add(Me.lbCW20Text1)
        Me.pCW20.Controls.Add(Me.bCW20Read)
        Me.pCW20.Controls.Add(Me.bCW20Write)
        Me.pCW20.Controls.Add(Me.bCW20File)
        Me.pCW20.Location = New System.Drawing.Point(0, 0)
        Me.pCW20.Name = "pCW20"
        Me.pCW20.Size = New System.Drawing.Size(548, 396)
        Me.pCW20.TabIndex = 0
        '
        'pCW21
        '
        Me.pCW21.Controls.Add(Me.lbCW21Title)
        Me.pCW21.Controls.Add(Me.fmCW21OK1)
        Me.pCW21.Controls.Add(Me.lbCW21Text2)
        Me.pCW21.Controls.Add(Me.fmCW21OK2)
        Me.pCW21.Controls.Add(Me.lbCW21Text3)
        Me.pCW21.Controls.Add(Me.fmCW21OK3)
        Me.pCW21.Controls.Add(Me.lbCW21Text4)
        Me.pCW21.Controls.Add(Me.fmCW21OK4)
        Me.pCW21.Controls.Add(Me.lbCW21Text5)
        Me.pCW21.Controls.Add(Me.lbCW21Text6)
        Me.pCW21.Controls.Add(Me.fmCW21Progress)
        Me.pCW21.Controls.Add(Me.bCW21Abort)
        Me.pCW21.Location = New System.Drawing.Point(0, 0)
        Me.pCW21.Name = "pCW21"
        Me.pCW21.Size = New System.Drawing.Size(548, 396)
        Me.pCW21.TabIndex = 1
        Me.pCW21.Visible = False
        '
        'pCW22
        '
        Me.pCW22.Controls.Add(Me.lbCW22Title)
        Me.pCW22.Controls.Add(Me.fmCW22OK1)
        Me.pCW22.Controls.Add(Me.lbCW22Text1)
        Me.pCW22.Controls.Add(Me.fmCW22OK2)
        Me.pCW22.Controls.Add(Me.lbCW22Text3)
        Me.pCW22.Controls.Add(Me.fmCW22OK3)
        Me.pCW22.Controls.Add(Me.lbCW22Text4)
        Me.pCW22.Controls.Add(Me.fmCW22OK4)
        Me.pCW22.Controls.Add(Me.lbCW22Text5)
        Me.pCW22.Controls.Add(Me.fmCW22OK5)
        Me.pCW22.Controls.Add(Me.lbCW22Text6)
        Me.pCW22.Controls.Add(Me.fmCW22OK6)
        Me.pCW22.Controls.Add(Me.fmCW22Error1)
        Me.pCW22.Controls.Add(Me.lbCW22Text9)
        Me.pCW22.Controls.Add(Me.fmCW22Info)
        Me.pCW22.Controls.Add(Me.lbCW22Text10)
        Me.pCW22.Controls.Add(Me.lbCW22Text2)
        Me.pCW22.Controls.Add(Me.lbCW22Text7)
        Me.pCW22.Controls.Add(Me.lbCW22Text8)
        Me.pCW22.Controls.Add(Me.fmCW22CB1)
        Me.pCW22.Controls.Add(Me.fmCW22Progress)
        Me.pCW22.Controls.Add(Me.bCW22Save)
        Me.pCW22.Controls.Add(Me.bCW22Abort)
        Me.pCW22.Location = New System.Drawing.Point(0, 0)
        Me.pCW22.Name = "pCW22"
        Me.pCW22.Size = New System.Drawing.Size(548, 396)
        Me.pCW22.TabIndex = 2
        Me.pCW22.Visible = False
        '
        'lbCW20Text1
        '
        Me.lbCW20Text1.Location = New System.Drawing.Point(8, 12)
        Me.lbCW20Text1.Name = "lbCW20Text1"
        Me.lbCW20Text1.Size = New System.Drawing.Size(520, 20)
        Me.lbCW20Text1.TabIndex = 3
        '
        'bCW20Read
        '
        Me.bCW20Read.Location = New System.Drawing.Point(40, 48)
        Me.bCW20Read.Name = "bCW20Read"
        Me.bCW20Read.Size = New System.Drawing.Size(320, 30)
        Me.bCW20Read.TabIndex = 4
        '
        'bCW20Write
        '
        Me.bCW20Write.Location = New System.Drawing.Point(40, 92)
        Me.bCW20Write.Name = "bCW20Write"
        Me.bCW20Write.Size = New System.Drawing.Size(320, 30)
        Me.bCW20Write.TabIndex = 5
        '
        'bCW20File
        '
        Me.bCW20File.Location = New System.Drawing.Point(40, 136)
        Me.bCW20File.Name = "bCW20File"
        Me.bCW20File.Size = New System.Drawing.Size(320, 30)
        Me.bCW20File.TabIndex = 6
        '
        'lbCW21Title
        '
        Me.lbCW21Title.Location = New System.Drawing.Point(8, 8)
        Me.lbCW21Title.Name = "lbCW21Title"
        Me.lbCW21Title.Size = New System.Drawing.Size(520, 20)
        Me.lbCW21Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCW21Title.TabIndex = 6
        '
        'fmCW21OK1
        '
        Me.fmCW21OK1.Location = New System.Drawing.Point(8, 36)
        Me.fmCW21OK1.Name = "fmCW21OK1"
        Me.fmCW21OK1.Size = New System.Drawing.Size(24, 24)
        Me.fmCW21OK1.Visible = False
        Me.fmCW21OK1.TabIndex = 7
        '
        'lbCW21Text2
        '
        Me.lbCW21Text2.Location = New System.Drawing.Point(40, 41)
        Me.lbCW21Text2.Name = "lbCW21Text2"
        Me.lbCW21Text2.Size = New System.Drawing.Size(220, 16)
        Me.lbCW21Text2.TabIndex = 8
        '
        'fmCW21OK2
        '
        Me.fmCW21OK2.Location = New System.Drawing.Point(8, 64)
        Me.fmCW21OK2.Name = "fmCW21OK2"
        Me.fmCW21OK2.Size = New System.Drawing.Size(24, 24)
        Me.fmCW21OK2.Visible = False
        Me.fmCW21OK2.TabIndex = 9
        '
        'lbCW21Text3
        '
        Me.lbCW21Text3.Location = New System.Drawing.Point(40, 69)
        Me.lbCW21Text3.Name = "lbCW21Text3"
        Me.lbCW21Text3.Size = New System.Drawing.Size(220, 16)
        Me.lbCW21Text3.TabIndex = 10
        '
        'fmCW21OK3
        '
        Me.fmCW21OK3.Location = New System.Drawing.Point(8, 92)
        Me.fmCW21OK3.Name = "fmCW21OK3"
        Me.fmCW21OK3.Size = New System.Drawing.Size(24, 24)
        Me.fmCW21OK3.Visible = False
        Me.fmCW21OK3.TabIndex = 11
        '
        'lbCW21Text4
        '
        Me.lbCW21Text4.Location = New System.Drawing.Point(40, 97)
        Me.lbCW21Text4.Name = "lbCW21Text4"
        Me.lbCW21Text4.Size = New System.Drawing.Size(220, 16)
        Me.lbCW21Text4.TabIndex = 12
        '
        'fmCW21OK4
        '
        Me.fmCW21OK4.Location = New System.Drawing.Point(8, 120)
        Me.fmCW21OK4.Name = "fmCW21OK4"
        Me.fmCW21OK4.Size = New System.Drawing.Size(24, 24)
        Me.fmCW21OK4.Visible = False
        Me.fmCW21OK4.TabIndex = 13
        '
        'lbCW21Text5
        '
        Me.lbCW21Text5.Location = New System.Drawing.Point(40, 125)
        Me.lbCW21Text5.Name = "lbCW21Text5"
        Me.lbCW21Text5.Size = New System.Drawing.Size(220, 16)
        Me.lbCW21Text5.TabIndex = 14
        '
        'lbCW21Text6
        '
        Me.lbCW21Text6.Location = New System.Drawing.Point(270, 36)
        Me.lbCW21Text6.Name = "lbCW21Text6"
        Me.lbCW21Text6.Size = New System.Drawing.Size(270, 120)
        Me.lbCW21Text6.TabIndex = 15
        '
        'fmCW21Progress
        '
        Me.fmCW21Progress.Location = New System.Drawing.Point(8, 332)
        Me.fmCW21Progress.Name = "fmCW21Progress"
        Me.fmCW21Progress.Size = New System.Drawing.Size(530, 20)
        Me.fmCW21Progress.Maximum = 300
        Me.fmCW21Progress.Visible = False
        Me.fmCW21Progress.TabIndex = 16
        '
        'bCW21Abort
        '
        Me.bCW21Abort.Location = New System.Drawing.Point(8, 364)
        Me.bCW21Abort.Name = "bCW21Abort"
        Me.bCW21Abort.Size = New System.Drawing.Size(120, 24)
        Me.bCW21Abort.Visible = False
        Me.bCW21Abort.TabIndex = 17
        '
        'lbCW22Title
        '
        Me.lbCW22Title.Location = New System.Drawing.Point(8, 8)
        Me.lbCW22Title.Name = "lbCW22Title"
        Me.lbCW22Title.Size = New System.Drawing.Size(520, 20)
        Me.lbCW22Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCW22Title.TabIndex = 18
        '
        'fmCW22OK1
        '
        Me.fmCW22OK1.Location = New System.Drawing.Point(8, 36)
        Me.fmCW22OK1.Name = "fmCW22OK1"
        Me.fmCW22OK1.Size = New System.Drawing.Size(24, 24)
        Me.fmCW22OK1.Visible = False
        Me.fmCW22OK1.TabIndex = 19
        '
        'lbCW22Text1
        '
        Me.lbCW22Text1.Location = New System.Drawing.Point(40, 41)
        Me.lbCW22Text1.Name = "lbCW22Text1"
        Me.lbCW22Text1.Size = New System.Drawing.Size(220, 16)
        Me.lbCW22Text1.TabIndex = 20
        '
        'fmCW22OK2
        '
        Me.fmCW22OK2.Location = New System.Drawing.Point(8, 64)
        Me.fmCW22OK2.Name = "fmCW22OK2"
        Me.fmCW22OK2.Size = New System.Drawing.Size(24, 24)
        Me.fmCW22OK2.Visible = False
        Me.fmCW22OK2.TabIndex = 21
        '
        'lbCW22Text3
        '
        Me.lbCW22Text3.Location = New System.Drawing.Point(40, 69)
        Me.lbCW22Text3.Name = "lbCW22Text3"
        Me.lbCW22Text3.Size = New System.Drawing.Size(220, 16)
        Me.lbCW22Text3.TabIndex = 22
        '
        'fmCW22OK3
        '
        Me.fmCW22OK3.Location = New System.Drawing.Point(8, 92)
        Me.fmCW22OK3.Name = "fmCW22OK3"
        Me.fmCW22OK3.Size = New System.Drawing.Size(24, 24)
        Me.fmCW22OK3.Visible = False
        Me.fmCW22OK3.TabIndex = 23
        '
        'lbCW22Text4
        '
        Me.lbCW22Text4.Location = New System.Drawing.Point(40, 97)
        Me.lbCW22Text4.Name = "lbCW22Text4"
        Me.lbCW22Text4.Size = New System.Drawing.Size(220, 16)
        Me.lbCW22Text4.TabIndex = 24
        '
        'fmCW22OK4
        '
        Me.fmCW22OK4.Location = New System.Drawing.Point(8, 120)
        Me.fmCW22OK4.Name = "fmCW22OK4"
        Me.fmCW22OK4.Size = New System.Drawing.Size(24, 24)
        Me.fmCW22OK4.Visible = False
        Me.fmCW22OK4.TabIndex = 25
        '
        'lbCW22Text5
        '
        Me.lbCW22Text5.Location = New System.Drawing.Point(40, 125)
        Me.lbCW22Text5.Name = "lbCW22Text5"
        Me.lbCW22Text5.Size = New System.Drawing.Size(220, 16)
        Me.lbCW22Text5.TabIndex = 26
        '
        'fmCW22OK5
        '
        Me.fmCW22OK5.Location = New System.Drawing.Point(8, 148)
        Me.fmCW22OK5.Name = "fmCW22OK5"
        Me.fmCW22OK5.Size = New System.Drawing.Size(24, 24)
        Me.fmCW22OK5.Visible = False
        Me.fmCW22OK5.TabIndex = 27
        '
        'lbCW22Text6
        '
        Me.lbCW22Text6.Location = New System.Drawing.Point(40, 153)
        Me.lbCW22Text6.Name = "lbCW22Text6"
        Me.lbCW22Text6.Size = New System.Drawing.Size(220, 16)
        Me.lbCW22Text6.TabIndex = 28
        '
        'fmCW22OK6
        '
        Me.fmCW22OK6.Location = New System.Drawing.Point(8, 196)
        Me.fmCW22OK6.Name = "fmCW22OK6"
        Me.fmCW22OK6.Size = New System.Drawing.Size(24, 24)
        Me.fmCW22OK6.Visible = False
        Me.fmCW22OK6.TabIndex = 29
        '
        'fmCW22Error1
        '
        Me.fmCW22Error1.Location = New System.Drawing.Point(8, 196)
        Me.fmCW22Error1.Name = "fmCW22Error1"
        Me.fmCW22Error1.Size = New System.Drawing.Size(24, 24)
        Me.fmCW22Error1.Visible = False
        Me.fmCW22Error1.TabIndex = 30
        '
        'lbCW22Text9
        '
        Me.lbCW22Text9.Location = New System.Drawing.Point(40, 201)
        Me.lbCW22Text9.Name = "lbCW22Text9"
        Me.lbCW22Text9.Size = New System.Drawing.Size(500, 32)
        Me.lbCW22Text9.TabIndex = 31
        '
        'fmCW22Info
        '
        Me.fmCW22Info.Location = New System.Drawing.Point(8, 236)
        Me.fmCW22Info.Name = "fmCW22Info"
        Me.fmCW22Info.Size = New System.Drawing.Size(24, 24)
        Me.fmCW22Info.Visible = False
        Me.fmCW22Info.TabIndex = 32
        '
        'lbCW22Text10
        '
        Me.lbCW22Text10.Location = New System.Drawing.Point(40, 241)
        Me.lbCW22Text10.Name = "lbCW22Text10"
        Me.lbCW22Text10.Size = New System.Drawing.Size(500, 62)
        Me.lbCW22Text10.TabIndex = 33
        '
        'lbCW22Text2
        '
        Me.lbCW22Text2.Location = New System.Drawing.Point(270, 36)
        Me.lbCW22Text2.Name = "lbCW22Text2"
        Me.lbCW22Text2.Size = New System.Drawing.Size(270, 60)
        Me.lbCW22Text2.TabIndex = 34
        '
        'lbCW22Text7
        '
        Me.lbCW22Text7.Location = New System.Drawing.Point(270, 96)
        Me.lbCW22Text7.Name = "lbCW22Text7"
        Me.lbCW22Text7.Size = New System.Drawing.Size(270, 80)
        Me.lbCW22Text7.TabIndex = 35
        '
        'lbCW22Text8
        '
        Me.lbCW22Text8.Location = New System.Drawing.Point(270, 176)
        Me.lbCW22Text8.Name = "lbCW22Text8"
        Me.lbCW22Text8.Size = New System.Drawing.Size(270, 16)
        Me.lbCW22Text8.TabIndex = 36
        '
        'fmCW22CB1
        '
        Me.fmCW22CB1.Location = New System.Drawing.Point(8, 306)
        Me.fmCW22CB1.Name = "fmCW22CB1"
        Me.fmCW22CB1.Size = New System.Drawing.Size(530, 20)
        Me.fmCW22CB1.Enabled = False
        Me.fmCW22CB1.TabIndex = 37
        '
        'fmCW22Progress
        '
        Me.fmCW22Progress.Location = New System.Drawing.Point(8, 332)
        Me.fmCW22Progress.Name = "fmCW22Progress"
        Me.fmCW22Progress.Size = New System.Drawing.Size(530, 20)
        Me.fmCW22Progress.Maximum = 300
        Me.fmCW22Progress.Visible = False
        Me.fmCW22Progress.TabIndex = 38
        '
        'bCW22Save
        '
        Me.bCW22Save.Location = New System.Drawing.Point(8, 364)
        Me.bCW22Save.Name = "bCW22Save"
        Me.bCW22Save.Size = New System.Drawing.Size(120, 24)
        Me.bCW22Save.Visible = False
        Me.bCW22Save.TabIndex = 39
        '
        'bCW22Abort
        '
        Me.bCW22Abort.Location = New System.Drawing.Point(136, 364)
        Me.bCW22Abort.Name = "bCW22Abort"
        Me.bCW22Abort.Size = New System.Drawing.Size(120, 24)
        Me.bCW22Abort.Visible = False
        Me.bCW22Abort.TabIndex = 40
        '
        'fmTimerStatus
        '
        Me.fmTimerStatus.Location = New System.Drawing.Point(8, 404)
        Me.fmTimerStatus.Name = "fmTimerStatus"
        Me.fmTimerStatus.Size = New System.Drawing.Size(40, 20)
        Me.fmTimerStatus.Visible = False
        Me.fmTimerStatus.TabIndex = 41
        '
        'fmMyCom
        '
        Me.fmMyCom.Location = New System.Drawing.Point(52, 404)
        Me.fmMyCom.Name = "fmMyCom"
        Me.fmMyCom.Size = New System.Drawing.Size(40, 20)
        Me.fmMyCom.Visible = False
        Me.fmMyCom.TabIndex = 42
        '
        'fmSpalte
        '
        Me.fmSpalte.Location = New System.Drawing.Point(96, 404)
        Me.fmSpalte.Name = "fmSpalte"
        Me.fmSpalte.Size = New System.Drawing.Size(40, 20)
        Me.fmSpalte.Visible = False
        Me.fmSpalte.Text = "1"
        Me.fmSpalte.TabIndex = 43
        '
        'transferAll
        '
        Me.transferAll.Location = New System.Drawing.Point(140, 404)
        Me.transferAll.Name = "transferAll"
        Me.transferAll.Size = New System.Drawing.Size(40, 20)
        Me.transferAll.Visible = False
        Me.transferAll.TabIndex = 44
        '
        'fmArt
        '
        Me.fmArt.Location = New System.Drawing.Point(184, 404)
        Me.fmArt.Name = "fmArt"
        Me.fmArt.Size = New System.Drawing.Size(40, 20)
        Me.fmArt.Visible = False
        Me.fmArt.TabIndex = 45
        '
        'fmIrdaError
        '
        Me.fmIrdaError.Location = New System.Drawing.Point(228, 404)
        Me.fmIrdaError.Name = "fmIrdaError"
        Me.fmIrdaError.Size = New System.Drawing.Size(40, 20)
        Me.fmIrdaError.Visible = False
        Me.fmIrdaError.TabIndex = 46
        '
        'bCancel
        '
        Me.bCancel.Location = New System.Drawing.Point(440, 400)
        Me.bCancel.Name = "bCancel"
        Me.bCancel.Size = New System.Drawing.Size(100, 24)
        Me.bCancel.TabIndex = 47
        '
        'TransferWizzard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.bCancel
        Me.ClientSize = New System.Drawing.Size(548, 432)
        Me.Controls.Add(Me.pCW20)
        Me.Controls.Add(Me.pCW21)
        Me.Controls.Add(Me.pCW22)
        Me.Controls.Add(Me.fmTimerStatus)
        Me.Controls.Add(Me.fmMyCom)
        Me.Controls.Add(Me.fmSpalte)
        Me.Controls.Add(Me.transferAll)
        Me.Controls.Add(Me.fmArt)
        Me.Controls.Add(Me.fmIrdaError)
        Me.Controls.Add(Me.bCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TransferWizzard"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "TransferWizzard"
        Me.pCW20.ResumeLayout(False)
        Me.pCW21.ResumeLayout(False)
        Me.pCW22.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
