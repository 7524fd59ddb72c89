Partial Class frmMap
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents imgHerc1 As System.Windows.Forms.PictureBox
	Friend WithEvents lbl01 As System.Windows.Forms.Label
	Friend WithEvents lbl1112 As System.Windows.Forms.Label
	Friend WithEvents lbl1011 As System.Windows.Forms.Label
	Friend WithEvents lbl910 As System.Windows.Forms.Label
	Friend WithEvents lbl89 As System.Windows.Forms.Label
	Friend WithEvents lbl78 As System.Windows.Forms.Label
	Friend WithEvents lbl67 As System.Windows.Forms.Label
	Friend WithEvents lbl56 As System.Windows.Forms.Label
	Friend WithEvents lbl45 As System.Windows.Forms.Label
	Friend WithEvents imgHerc As System.Windows.Forms.PictureBox
	Friend WithEvents lbl342 As System.Windows.Forms.Label
	Friend WithEvents lbl34 As System.Windows.Forms.Label
	Friend WithEvents lbl23 As System.Windows.Forms.Label
	Friend WithEvents lbl12 As System.Windows.Forms.Label
	Friend WithEvents cmdAttempt As System.Windows.Forms.Button
	Friend WithEvents cmdPrevious As System.Windows.Forms.Button
	Friend WithEvents cmdNext As System.Windows.Forms.Button
	Friend WithEvents imgHerc2 As System.Windows.Forms.PictureBox
	Friend WithEvents tmrFly As System.Windows.Forms.Timer
	Friend WithEvents tmrFly1 As System.Windows.Forms.Timer
	' NOTE: The following procedure is required by the Windows Form Designer
	' It can be modified using the Windows Form Designer.
	' Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMap))
        Me.imgHerc1 = New System.Windows.Forms.PictureBox
        Me.lbl01 = New System.Windows.Forms.Label
        Me.lbl1112 = New System.Windows.Forms.Label
        Me.lbl1011 = New System.Windows.Forms.Label
        Me.lbl910 = New System.Windows.Forms.Label
        Me.lbl89 = New System.Windows.Forms.Label
        Me.lbl78 = New System.Windows.Forms.Label
        Me.lbl67 = New System.Windows.Forms.Label
        Me.lbl56 = New System.Windows.Forms.Label
        Me.lbl45 = New System.Windows.Forms.Label
        Me.imgHerc = New System.Windows.Forms.PictureBox
        Me.lbl342 = New System.Windows.Forms.Label
        Me.lbl34 = New System.Windows.Forms.Label
        Me.lbl23 = New System.Windows.Forms.Label
        Me.lbl12 = New System.Windows.Forms.Label
        Me.cmdAttempt = New System.Windows.Forms.Button
        Me.cmdPrevious = New System.Windows.Forms.Button
        Me.cmdNext = New System.Windows.Forms.Button
        Me.imgHerc2 = New System.Windows.Forms.PictureBox
        Me.tmrFly = New System.Windows.Forms.Timer(Me.components)
        Me.tmrFly1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'imgHerc1
        '
        Me.imgHerc1.BackColor = System.Drawing.Color.Transparent
        Me.imgHerc1.Image = CType(resources.GetObject("imgHerc1.Image"), System.Drawing.Image)
        Me.imgHerc1.Location = New System.Drawing.Point(256, 110)
        Me.imgHerc1.Name = "imgHerc1"
        Me.imgHerc1.Size = New System.Drawing.Size(74, 100)
        Me.imgHerc1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgHerc1.TabIndex = 39
        Me.imgHerc1.TabStop = False
        Me.imgHerc1.Visible = False
        '
        'lbl01
        '
        Me.lbl01.BackColor = System.Drawing.Color.Peru
        Me.lbl01.Location = New System.Drawing.Point(104, 38)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(160, 48)
        Me.lbl01.TabIndex = 25
        '
        'lbl1112
        '
        Me.lbl1112.BackColor = System.Drawing.Color.Peru
        Me.lbl1112.Location = New System.Drawing.Point(824, 414)
        Me.lbl1112.Name = "lbl1112"
        Me.lbl1112.Size = New System.Drawing.Size(160, 56)
        Me.lbl1112.TabIndex = 37
        '
        'lbl1011
        '
        Me.lbl1011.BackColor = System.Drawing.Color.Peru
        Me.lbl1011.Location = New System.Drawing.Point(592, 414)
        Me.lbl1011.Name = "lbl1011"
        Me.lbl1011.Size = New System.Drawing.Size(144, 64)
        Me.lbl1011.TabIndex = 36
        '
        'lbl910
        '
        Me.lbl910.BackColor = System.Drawing.Color.Peru
        Me.lbl910.Location = New System.Drawing.Point(312, 406)
        Me.lbl910.Name = "lbl910"
        Me.lbl910.Size = New System.Drawing.Size(192, 176)
        Me.lbl910.TabIndex = 35
        '
        'lbl89
        '
        Me.lbl89.BackColor = System.Drawing.Color.Peru
        Me.lbl89.Location = New System.Drawing.Point(168, 542)
        Me.lbl89.Name = "lbl89"
        Me.lbl89.Size = New System.Drawing.Size(88, 96)
        Me.lbl89.TabIndex = 34
        '
        'lbl78
        '
        Me.lbl78.BackColor = System.Drawing.Color.Peru
        Me.lbl78.Location = New System.Drawing.Point(32, 382)
        Me.lbl78.Name = "lbl78"
        Me.lbl78.Size = New System.Drawing.Size(72, 144)
        Me.lbl78.TabIndex = 33
        '
        'lbl67
        '
        Me.lbl67.BackColor = System.Drawing.Color.Peru
        Me.lbl67.Location = New System.Drawing.Point(176, 278)
        Me.lbl67.Name = "lbl67"
        Me.lbl67.Size = New System.Drawing.Size(136, 56)
        Me.lbl67.TabIndex = 32
        '
        'lbl56
        '
        Me.lbl56.BackColor = System.Drawing.Color.Peru
        Me.lbl56.Location = New System.Drawing.Point(400, 286)
        Me.lbl56.Name = "lbl56"
        Me.lbl56.Size = New System.Drawing.Size(176, 32)
        Me.lbl56.TabIndex = 31
        '
        'lbl45
        '
        Me.lbl45.BackColor = System.Drawing.Color.Peru
        Me.lbl45.Location = New System.Drawing.Point(640, 254)
        Me.lbl45.Name = "lbl45"
        Me.lbl45.Size = New System.Drawing.Size(168, 32)
        Me.lbl45.TabIndex = 30
        '
        'imgHerc
        '
        Me.imgHerc.BackColor = System.Drawing.Color.Transparent
        Me.imgHerc.Image = CType(resources.GetObject("imgHerc.Image"), System.Drawing.Image)
        Me.imgHerc.Location = New System.Drawing.Point(16, 88)
        Me.imgHerc.Name = "imgHerc"
        Me.imgHerc.Size = New System.Drawing.Size(74, 100)
        Me.imgHerc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgHerc.TabIndex = 21
        Me.imgHerc.TabStop = False
        '
        'lbl342
        '
        Me.lbl342.BackColor = System.Drawing.Color.Peru
        Me.lbl342.Location = New System.Drawing.Point(936, 14)
        Me.lbl342.Name = "lbl342"
        Me.lbl342.Size = New System.Drawing.Size(64, 216)
        Me.lbl342.TabIndex = 29
        '
        'lbl34
        '
        Me.lbl34.BackColor = System.Drawing.Color.Peru
        Me.lbl34.Location = New System.Drawing.Point(840, 14)
        Me.lbl34.Name = "lbl34"
        Me.lbl34.Size = New System.Drawing.Size(144, 176)
        Me.lbl34.TabIndex = 28
        '
        'lbl23
        '
        Me.lbl23.BackColor = System.Drawing.Color.Peru
        Me.lbl23.Location = New System.Drawing.Point(608, 30)
        Me.lbl23.Name = "lbl23"
        Me.lbl23.Size = New System.Drawing.Size(160, 64)
        Me.lbl23.TabIndex = 27
        '
        'lbl12
        '
        Me.lbl12.BackColor = System.Drawing.Color.Peru
        Me.lbl12.Location = New System.Drawing.Point(344, 38)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(192, 88)
        Me.lbl12.TabIndex = 26
        '
        'cmdAttempt
        '
        Me.cmdAttempt.BackColor = System.Drawing.Color.SaddleBrown
        Me.cmdAttempt.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAttempt.ForeColor = System.Drawing.Color.Yellow
        Me.cmdAttempt.Location = New System.Drawing.Point(144, 726)
        Me.cmdAttempt.Name = "cmdAttempt"
        Me.cmdAttempt.Size = New System.Drawing.Size(136, 40)
        Me.cmdAttempt.TabIndex = 24
        Me.cmdAttempt.Text = "Attempt Task"
        '
        'cmdPrevious
        '
        Me.cmdPrevious.BackColor = System.Drawing.Color.SaddleBrown
        Me.cmdPrevious.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrevious.Location = New System.Drawing.Point(8, 726)
        Me.cmdPrevious.Name = "cmdPrevious"
        Me.cmdPrevious.Size = New System.Drawing.Size(136, 40)
        Me.cmdPrevious.TabIndex = 23
        Me.cmdPrevious.Text = "Previous Task"
        Me.cmdPrevious.Visible = False
        '
        'cmdNext
        '
        Me.cmdNext.BackColor = System.Drawing.Color.SaddleBrown
        Me.cmdNext.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.Location = New System.Drawing.Point(280, 726)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(136, 40)
        Me.cmdNext.TabIndex = 22
        Me.cmdNext.Text = "Next Task"
        Me.cmdNext.Visible = False
        '
        'imgHerc2
        '
        Me.imgHerc2.BackColor = System.Drawing.Color.Transparent
        Me.imgHerc2.Image = CType(resources.GetObject("imgHerc2.Image"), System.Drawing.Image)
        Me.imgHerc2.Location = New System.Drawing.Point(144, 94)
        Me.imgHerc2.Name = "imgHerc2"
        Me.imgHerc2.Size = New System.Drawing.Size(96, 176)
        Me.imgHerc2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.imgHerc2.TabIndex = 38
        Me.imgHerc2.TabStop = False
        Me.imgHerc2.Visible = False
        '
        'tmrFly
        '
        Me.tmrFly.Interval = 50
        '
        'tmrFly1
        '
        Me.tmrFly1.Interval = 50
        '
        'frmMap
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        ' Mono scales a form whose default font measures wider than the designer's, and this
        ' screen's code moves its pictures to fixed pixel positions.
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1024, 780)
        Me.Controls.Add(Me.cmdAttempt)
        Me.Controls.Add(Me.cmdPrevious)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.imgHerc1)
        Me.Controls.Add(Me.lbl01)
        Me.Controls.Add(Me.lbl1112)
        Me.Controls.Add(Me.lbl1011)
        Me.Controls.Add(Me.lbl910)
        Me.Controls.Add(Me.lbl89)
        Me.Controls.Add(Me.lbl78)
        Me.Controls.Add(Me.lbl67)
        Me.Controls.Add(Me.lbl56)
        Me.Controls.Add(Me.lbl45)
        Me.Controls.Add(Me.imgHerc)
        Me.Controls.Add(Me.lbl342)
        Me.Controls.Add(Me.lbl34)
        Me.Controls.Add(Me.lbl23)
        Me.Controls.Add(Me.lbl12)
        Me.Controls.Add(Me.imgHerc2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmMap"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
