Option Strict Off
Option Explicit On
Partial Class frmBoss2
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
        InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
	'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Friend WithEvents ans1 As System.Windows.Forms.TextBox
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents ans2 As System.Windows.Forms.TextBox
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
	Friend WithEvents ans3 As System.Windows.Forms.TextBox
	Friend WithEvents cmdSubmit As System.Windows.Forms.Button
    Friend WithEvents cmdPegasus As System.Windows.Forms.Button
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents imgWrong3 As System.Windows.Forms.PictureBox
    Friend WithEvents imgWrong2 As System.Windows.Forms.PictureBox
    Friend WithEvents imgWrong1 As System.Windows.Forms.PictureBox
    Friend WithEvents imgCheck3 As System.Windows.Forms.PictureBox
    Friend WithEvents imgCheck2 As System.Windows.Forms.PictureBox
	Friend WithEvents imgCheck1 As System.Windows.Forms.PictureBox

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmBoss2))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.ans1 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.ans2 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ans3 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.cmdSubmit = New System.Windows.Forms.Button
        Me.cmdPegasus = New System.Windows.Forms.Button
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.imgWrong3 = New System.Windows.Forms.PictureBox
        Me.imgWrong2 = New System.Windows.Forms.PictureBox
        Me.imgWrong1 = New System.Windows.Forms.PictureBox
        Me.imgCheck3 = New System.Windows.Forms.PictureBox
        Me.imgCheck2 = New System.Windows.Forms.PictureBox
        Me.imgCheck1 = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(992, 96)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Oh no, an evil Centaur is eating all the fish in the water so that the fishermen will have no fish to eat.  You must build a fence around the evil Centaur before he eats all the fish in the water!!"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 36)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "1)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(48, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(680, 56)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Calculate the perimeter of one of the logs that Hercules will use for the fence that will contain the evil Centaur."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(688, 120)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(287, 115)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(288, 184)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(32, 32)
        Me.Label17.TabIndex = 60
        Me.Label17.Text = "m"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ans1
        '
        Me.ans1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ans1.Location = New System.Drawing.Point(120, 184)
        Me.ans1.Name = "ans1"
        Me.ans1.Size = New System.Drawing.Size(168, 26)
        Me.ans1.TabIndex = 59
        Me.ans1.Text = ""
        Me.ans1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(48, 192)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 24)
        Me.Label14.TabIndex = 58
        Me.Label14.Text = "Answer:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(288, 328)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 32)
        Me.Label4.TabIndex = 65
        Me.Label4.Text = "cm"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ans2
        '
        Me.ans2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ans2.Location = New System.Drawing.Point(120, 328)
        Me.ans2.Name = "ans2"
        Me.ans2.Size = New System.Drawing.Size(168, 26)
        Me.ans2.TabIndex = 64
        Me.ans2.Text = ""
        Me.ans2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(48, 336)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 24)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "Answer:"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 288)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 36)
        Me.Label6.TabIndex = 62
        Me.Label6.Text = "2)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(48, 288)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(632, 32)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = "Calculate the perimeter of the hammer Hercules will use."
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(656, 288)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(287, 179)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 66
        Me.PictureBox2.TabStop = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(288, 576)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 32)
        Me.Label8.TabIndex = 71
        Me.Label8.Text = "cm"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ans3
        '
        Me.ans3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ans3.Location = New System.Drawing.Point(120, 576)
        Me.ans3.Name = "ans3"
        Me.ans3.Size = New System.Drawing.Size(168, 26)
        Me.ans3.TabIndex = 70
        Me.ans3.Text = ""
        Me.ans3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(48, 584)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 24)
        Me.Label9.TabIndex = 69
        Me.Label9.Text = "Answer:"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 472)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 36)
        Me.Label10.TabIndex = 68
        Me.Label10.Text = "3)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(48, 472)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(592, 96)
        Me.Label11.TabIndex = 67
        Me.Label11.Text = "If the perimeter of the nail is 30 cm, find the missing length of one of the nails Hercules must use to build the fence to trap the evil Centaur. "
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(616, 512)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(222, 118)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 72
        Me.PictureBox3.TabStop = False
        '
        'cmdSubmit
        '
        Me.cmdSubmit.BackColor = System.Drawing.Color.White
        Me.cmdSubmit.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSubmit.Location = New System.Drawing.Point(376, 672)
        Me.cmdSubmit.Name = "cmdSubmit"
        Me.cmdSubmit.Size = New System.Drawing.Size(272, 64)
        Me.cmdSubmit.TabIndex = 73
        Me.cmdSubmit.Text = "Submit Answers"
        '
        'cmdPegasus
        '
        Me.cmdPegasus.BackColor = System.Drawing.Color.White
        Me.cmdPegasus.BackgroundImage = CType(resources.GetObject("cmdPegasus.BackgroundImage"), System.Drawing.Image)
        Me.cmdPegasus.Location = New System.Drawing.Point(16, 696)
        Me.cmdPegasus.Name = "cmdPegasus"
        Me.cmdPegasus.Size = New System.Drawing.Size(64, 72)
        Me.cmdPegasus.TabIndex = 75
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(888, 632)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 74
        Me.PictureBox5.TabStop = False
        '
        'imgWrong3
        '
        Me.imgWrong3.Image = CType(resources.GetObject("imgWrong3.Image"), System.Drawing.Image)
        Me.imgWrong3.Location = New System.Drawing.Point(328, 576)
        Me.imgWrong3.Name = "imgWrong3"
        Me.imgWrong3.Size = New System.Drawing.Size(26, 30)
        Me.imgWrong3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWrong3.TabIndex = 78
        Me.imgWrong3.TabStop = False
        Me.imgWrong3.Visible = False
        '
        'imgWrong2
        '
        Me.imgWrong2.Image = CType(resources.GetObject("imgWrong2.Image"), System.Drawing.Image)
        Me.imgWrong2.Location = New System.Drawing.Point(328, 328)
        Me.imgWrong2.Name = "imgWrong2"
        Me.imgWrong2.Size = New System.Drawing.Size(26, 30)
        Me.imgWrong2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWrong2.TabIndex = 77
        Me.imgWrong2.TabStop = False
        Me.imgWrong2.Visible = False
        '
        'imgWrong1
        '
        Me.imgWrong1.Image = CType(resources.GetObject("imgWrong1.Image"), System.Drawing.Image)
        Me.imgWrong1.Location = New System.Drawing.Point(320, 184)
        Me.imgWrong1.Name = "imgWrong1"
        Me.imgWrong1.Size = New System.Drawing.Size(26, 30)
        Me.imgWrong1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWrong1.TabIndex = 76
        Me.imgWrong1.TabStop = False
        Me.imgWrong1.Visible = False
        '
        'imgCheck3
        '
        Me.imgCheck3.Image = CType(resources.GetObject("imgCheck3.Image"), System.Drawing.Image)
        Me.imgCheck3.Location = New System.Drawing.Point(328, 576)
        Me.imgCheck3.Name = "imgCheck3"
        Me.imgCheck3.Size = New System.Drawing.Size(26, 30)
        Me.imgCheck3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCheck3.TabIndex = 81
        Me.imgCheck3.TabStop = False
        Me.imgCheck3.Visible = False
        '
        'imgCheck2
        '
        Me.imgCheck2.Image = CType(resources.GetObject("imgCheck2.Image"), System.Drawing.Image)
        Me.imgCheck2.Location = New System.Drawing.Point(328, 328)
        Me.imgCheck2.Name = "imgCheck2"
        Me.imgCheck2.Size = New System.Drawing.Size(26, 30)
        Me.imgCheck2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCheck2.TabIndex = 80
        Me.imgCheck2.TabStop = False
        Me.imgCheck2.Visible = False
        '
        'imgCheck1
        '
        Me.imgCheck1.Image = CType(resources.GetObject("imgCheck1.Image"), System.Drawing.Image)
        Me.imgCheck1.Location = New System.Drawing.Point(320, 184)
        Me.imgCheck1.Name = "imgCheck1"
        Me.imgCheck1.Size = New System.Drawing.Size(26, 30)
        Me.imgCheck1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCheck1.TabIndex = 79
        Me.imgCheck1.TabStop = False
        Me.imgCheck1.Visible = False
        '
        'frmBoss2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1024, 780)
        Me.Controls.Add(Me.imgWrong3)
        Me.Controls.Add(Me.imgWrong2)
        Me.Controls.Add(Me.imgWrong1)
        Me.Controls.Add(Me.imgCheck3)
        Me.Controls.Add(Me.imgCheck2)
        Me.Controls.Add(Me.imgCheck1)
        Me.Controls.Add(Me.cmdPegasus)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.cmdSubmit)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ans3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ans2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.ans1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmBoss2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmBoss2"
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
