<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Splash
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Splash))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TitleBox = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Name1 = New System.Windows.Forms.Label()
        Me.Name5 = New System.Windows.Forms.Label()
        Me.Name4 = New System.Windows.Forms.Label()
        Me.Name3 = New System.Windows.Forms.Label()
        Me.Name2 = New System.Windows.Forms.Label()
        Me.Score1 = New System.Windows.Forms.Label()
        Me.Score2 = New System.Windows.Forms.Label()
        Me.Score3 = New System.Windows.Forms.Label()
        Me.Score5 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Score4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MessageTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Banner = New System.Windows.Forms.Label()
        Me.WebLbl1 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.WebClickLbl = New System.Windows.Forms.Label()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TitleBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TextBox1.Font = New System.Drawing.Font("Courier New", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Lime
        Me.TextBox1.Location = New System.Drawing.Point(208, 368)
        Me.TextBox1.MaxLength = 30
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(482, 38)
        Me.TextBox1.TabIndex = 64
        Me.TextBox1.Visible = false
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(710, 100)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 63
        Me.PictureBox2.TabStop = false
        '
        'Label13
        '
        Me.Label13.AutoSize = true
        Me.Label13.Font = New System.Drawing.Font("Courier New", 15!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Lime
        Me.Label13.Location = New System.Drawing.Point(800, 445)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(118, 23)
        Me.Label13.TabIndex = 62
        Me.Label13.Text = "10 points"
        '
        'Label12
        '
        Me.Label12.AutoSize = true
        Me.Label12.Font = New System.Drawing.Font("Courier New", 15!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Lime
        Me.Label12.Location = New System.Drawing.Point(800, 364)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(118, 23)
        Me.Label12.TabIndex = 61
        Me.Label12.Text = "20 points"
        '
        'Label11
        '
        Me.Label11.AutoSize = true
        Me.Label11.Font = New System.Drawing.Font("Courier New", 15!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Lime
        Me.Label11.Location = New System.Drawing.Point(800, 283)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(118, 23)
        Me.Label11.TabIndex = 60
        Me.Label11.Text = "30 points"
        '
        'Label10
        '
        Me.Label10.AutoSize = true
        Me.Label10.Font = New System.Drawing.Font("Courier New", 15!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Lime
        Me.Label10.Location = New System.Drawing.Point(800, 202)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(118, 23)
        Me.Label10.TabIndex = 59
        Me.Label10.Text = "40 points"
        '
        'Label9
        '
        Me.Label9.AutoSize = true
        Me.Label9.Font = New System.Drawing.Font("Courier New", 15!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Lime
        Me.Label9.Location = New System.Drawing.Point(800, 121)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(118, 23)
        Me.Label9.TabIndex = 58
        Me.Label9.Text = "50 points"
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.Font = New System.Drawing.Font("Courier New", 15!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Lime
        Me.Label8.Location = New System.Drawing.Point(800, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 23)
        Me.Label8.TabIndex = 57
        Me.Label8.Text = "???"
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(710, 434)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 56
        Me.PictureBox6.TabStop = false
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(710, 358)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 55
        Me.PictureBox5.TabStop = false
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(710, 272)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 54
        Me.PictureBox4.TabStop = false
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(710, 191)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 53
        Me.PictureBox3.TabStop = false
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(710, 34)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 52
        Me.PictureBox1.TabStop = false
        '
        'Timer1
        '
        Me.Timer1.Interval = 750
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.Font = New System.Drawing.Font("Courier New", 20!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Lime
        Me.Label7.Location = New System.Drawing.Point(11, 391)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(158, 31)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "CONTROLS:"
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Font = New System.Drawing.Font("Courier New", 15!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Lime
        Me.Label1.Location = New System.Drawing.Point(800, 501)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 69)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "Bonus life"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"at 5000"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"points!"
        '
        'TitleBox
        '
        Me.TitleBox.Image = My.Resources.Resources.MyinvadersBanner
        Me.TitleBox.Location = New System.Drawing.Point(19, 9)
        Me.TitleBox.Name = "TitleBox"
        Me.TitleBox.Size = New System.Drawing.Size(384, 50)
        Me.TitleBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TitleBox.TabIndex = 49
        Me.TitleBox.TabStop = false
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Lime
        Me.Label6.Location = New System.Drawing.Point(409, 39)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(127, 20)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "by Meltalix Limited"
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Font = New System.Drawing.Font("Courier New", 20!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(40, 427)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(174, 31)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "Fire: Ctrl"
        '
        'Name1
        '
        Me.Name1.AutoSize = true
        Me.Name1.Font = New System.Drawing.Font("Courier New", 20!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name1.ForeColor = System.Drawing.Color.White
        Me.Name1.Location = New System.Drawing.Point(161, 124)
        Me.Name1.Name = "Name1"
        Me.Name1.Size = New System.Drawing.Size(30, 31)
        Me.Name1.TabIndex = 46
        Me.Name1.Text = "-"
        '
        'Name5
        '
        Me.Name5.AutoSize = true
        Me.Name5.Font = New System.Drawing.Font("Courier New", 20!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name5.ForeColor = System.Drawing.Color.White
        Me.Name5.Location = New System.Drawing.Point(161, 319)
        Me.Name5.Name = "Name5"
        Me.Name5.Size = New System.Drawing.Size(30, 31)
        Me.Name5.TabIndex = 45
        Me.Name5.Text = "-"
        '
        'Name4
        '
        Me.Name4.AutoSize = true
        Me.Name4.Font = New System.Drawing.Font("Courier New", 20!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name4.ForeColor = System.Drawing.Color.White
        Me.Name4.Location = New System.Drawing.Point(161, 267)
        Me.Name4.Name = "Name4"
        Me.Name4.Size = New System.Drawing.Size(30, 31)
        Me.Name4.TabIndex = 44
        Me.Name4.Text = "-"
        '
        'Name3
        '
        Me.Name3.AutoSize = true
        Me.Name3.Font = New System.Drawing.Font("Courier New", 20!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name3.ForeColor = System.Drawing.Color.White
        Me.Name3.Location = New System.Drawing.Point(161, 218)
        Me.Name3.Name = "Name3"
        Me.Name3.Size = New System.Drawing.Size(30, 31)
        Me.Name3.TabIndex = 43
        Me.Name3.Text = "-"
        '
        'Name2
        '
        Me.Name2.AutoSize = true
        Me.Name2.Font = New System.Drawing.Font("Courier New", 20!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name2.ForeColor = System.Drawing.Color.White
        Me.Name2.Location = New System.Drawing.Point(161, 170)
        Me.Name2.Name = "Name2"
        Me.Name2.Size = New System.Drawing.Size(30, 31)
        Me.Name2.TabIndex = 42
        Me.Name2.Text = "-"
        '
        'Score1
        '
        Me.Score1.AutoSize = true
        Me.Score1.Font = New System.Drawing.Font("Courier New", 20!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Score1.ForeColor = System.Drawing.Color.Lime
        Me.Score1.Location = New System.Drawing.Point(40, 124)
        Me.Score1.Name = "Score1"
        Me.Score1.Size = New System.Drawing.Size(30, 31)
        Me.Score1.TabIndex = 41
        Me.Score1.Text = "0"
        '
        'Score2
        '
        Me.Score2.AutoSize = true
        Me.Score2.Font = New System.Drawing.Font("Courier New", 20!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Score2.ForeColor = System.Drawing.Color.Lime
        Me.Score2.Location = New System.Drawing.Point(40, 170)
        Me.Score2.Name = "Score2"
        Me.Score2.Size = New System.Drawing.Size(30, 31)
        Me.Score2.TabIndex = 40
        Me.Score2.Text = "0"
        '
        'Score3
        '
        Me.Score3.AutoSize = true
        Me.Score3.Font = New System.Drawing.Font("Courier New", 20!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Score3.ForeColor = System.Drawing.Color.Lime
        Me.Score3.Location = New System.Drawing.Point(40, 218)
        Me.Score3.Name = "Score3"
        Me.Score3.Size = New System.Drawing.Size(30, 31)
        Me.Score3.TabIndex = 39
        Me.Score3.Text = "0"
        '
        'Score5
        '
        Me.Score5.AutoSize = true
        Me.Score5.Font = New System.Drawing.Font("Courier New", 20!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Score5.ForeColor = System.Drawing.Color.Lime
        Me.Score5.Location = New System.Drawing.Point(40, 319)
        Me.Score5.Name = "Score5"
        Me.Score5.Size = New System.Drawing.Size(30, 31)
        Me.Score5.TabIndex = 38
        Me.Score5.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.Font = New System.Drawing.Font("Courier New", 20!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(40, 463)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(606, 31)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "Left/right: ""x"" and ""c"" or Arrow Keys"
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Font = New System.Drawing.Font("Courier New", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(10, 647)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(920, 41)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "Press any key to begin or Esc to exit ..."
        '
        'Score4
        '
        Me.Score4.AutoSize = true
        Me.Score4.Font = New System.Drawing.Font("Courier New", 20!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Score4.ForeColor = System.Drawing.Color.Lime
        Me.Score4.Location = New System.Drawing.Point(40, 267)
        Me.Score4.Name = "Score4"
        Me.Score4.Size = New System.Drawing.Size(30, 31)
        Me.Score4.TabIndex = 35
        Me.Score4.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Font = New System.Drawing.Font("Courier New", 20!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Lime
        Me.Label2.Location = New System.Drawing.Point(13, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(206, 31)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "HIGH SCORES:"
        '
        'MessageTimer
        '
        Me.MessageTimer.Interval = 15
        '
        'Banner
        '
        Me.Banner.AutoSize = true
        Me.Banner.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Banner.Font = New System.Drawing.Font("Microsoft Sans Serif", 25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Banner.ForeColor = System.Drawing.Color.Yellow
        Me.Banner.Location = New System.Drawing.Point(13, 585)
        Me.Banner.Name = "Banner"
        Me.Banner.Size = New System.Drawing.Size(633, 39)
        Me.Banner.TabIndex = 67
        Me.Banner.Text = "HomeSec Personal Information Manager"
        '
        'WebLbl1
        '
        Me.WebLbl1.AutoSize = true
        Me.WebLbl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WebLbl1.Font = New System.Drawing.Font("Courier New", 20!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebLbl1.ForeColor = System.Drawing.Color.Lime
        Me.WebLbl1.Location = New System.Drawing.Point(11, 554)
        Me.WebLbl1.Name = "WebLbl1"
        Me.WebLbl1.Size = New System.Drawing.Size(222, 31)
        Me.WebLbl1.TabIndex = 68
        Me.WebLbl1.Text = "CHECK OUT THE"
        '
        'PictureBox7
        '
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = My.Resources.Resources.HomeSec_logo_SMALL
        Me.PictureBox7.Location = New System.Drawing.Point(232, 554)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(110, 31)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 69
        Me.PictureBox7.TabStop = false
        '
        'WebClickLbl
        '
        Me.WebClickLbl.AutoSize = true
        Me.WebClickLbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WebClickLbl.Font = New System.Drawing.Font("Courier New", 20!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebClickLbl.ForeColor = System.Drawing.Color.Lime
        Me.WebClickLbl.Location = New System.Drawing.Point(342, 554)
        Me.WebClickLbl.Name = "WebClickLbl"
        Me.WebClickLbl.Size = New System.Drawing.Size(142, 31)
        Me.WebClickLbl.TabIndex = 70
        Me.WebClickLbl.Text = "WEBSITE:"
        '
        'Splash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(942, 697)
        Me.ControlBox = false
        Me.Controls.Add(Me.WebClickLbl)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.WebLbl1)
        Me.Controls.Add(Me.Banner)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TitleBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Name1)
        Me.Controls.Add(Me.Name5)
        Me.Controls.Add(Me.Name4)
        Me.Controls.Add(Me.Name3)
        Me.Controls.Add(Me.Name2)
        Me.Controls.Add(Me.Score1)
        Me.Controls.Add(Me.Score2)
        Me.Controls.Add(Me.Score3)
        Me.Controls.Add(Me.Score5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Score4)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "Splash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TitleBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TitleBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Name1 As System.Windows.Forms.Label
    Friend WithEvents Name5 As System.Windows.Forms.Label
    Friend WithEvents Name4 As System.Windows.Forms.Label
    Friend WithEvents Name3 As System.Windows.Forms.Label
    Friend WithEvents Name2 As System.Windows.Forms.Label
    Friend WithEvents Score1 As System.Windows.Forms.Label
    Friend WithEvents Score2 As System.Windows.Forms.Label
    Friend WithEvents Score3 As System.Windows.Forms.Label
    Friend WithEvents Score5 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Score4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MessageTimer As System.Windows.Forms.Timer
    Friend WithEvents Banner As System.Windows.Forms.Label
    Friend WithEvents WebLbl1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents WebClickLbl As System.Windows.Forms.Label
End Class
