Partial Class frmtask1
	Inherits System.Windows.Forms.Form

	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmtask1))
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.Label2 = New System.Windows.Forms.Label
		Me.PictureBox4 = New System.Windows.Forms.PictureBox
		Me.PictureBox5 = New System.Windows.Forms.PictureBox
		Me.PictureBox6 = New System.Windows.Forms.PictureBox
		Me.imgWrong3 = New System.Windows.Forms.PictureBox
		Me.imgWrong2 = New System.Windows.Forms.PictureBox
		Me.imgWrong1 = New System.Windows.Forms.PictureBox
		Me.cmdContinue = New System.Windows.Forms.Button
		Me.cmdCheck = New System.Windows.Forms.Button
		Me.Label11 = New System.Windows.Forms.Label
		Me.cmbC = New System.Windows.Forms.ComboBox
		Me.cmbB = New System.Windows.Forms.ComboBox
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.cmbA = New System.Windows.Forms.ComboBox
		Me.Label7 = New System.Windows.Forms.Label
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.PictureBox2 = New System.Windows.Forms.PictureBox
		Me.imgCheck3 = New System.Windows.Forms.PictureBox
		Me.imgCheck2 = New System.Windows.Forms.PictureBox
		Me.imgCheck1 = New System.Windows.Forms.PictureBox
		Me.cmdPegasus = New System.Windows.Forms.Button
		Me.Panel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Panel1
		'
		Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
		Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel1.Controls.Add(Me.Label2)
		Me.Panel1.Controls.Add(Me.PictureBox4)
		Me.Panel1.Controls.Add(Me.PictureBox5)
		Me.Panel1.Controls.Add(Me.PictureBox6)
		Me.Panel1.Location = New System.Drawing.Point(0, 624)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(1048, 204)
		Me.Panel1.TabIndex = 9
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.White
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.RoyalBlue
		Me.Label2.Location = New System.Drawing.Point(200, 24)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(464, 96)
		Me.Label2.TabIndex = 6
		Me.Label2.Text = "Hint:  Use the biggest possible unit to measure the length."
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'PictureBox4
		'
		Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
		Me.PictureBox4.Location = New System.Drawing.Point(144, 8)
		Me.PictureBox4.Name = "PictureBox4"
		Me.PictureBox4.Size = New System.Drawing.Size(544, 136)
		Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox4.TabIndex = 5
		Me.PictureBox4.TabStop = False
		'
		'PictureBox5
		'
		Me.PictureBox5.BackColor = System.Drawing.Color.Gainsboro
		Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
		Me.PictureBox5.Location = New System.Drawing.Point(888, 8)
		Me.PictureBox5.Name = "PictureBox5"
		Me.PictureBox5.Size = New System.Drawing.Size(128, 136)
		Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox5.TabIndex = 2
		Me.PictureBox5.TabStop = False
		'
		'PictureBox6
		'
		Me.PictureBox6.BackColor = System.Drawing.Color.Gainsboro
		Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
		Me.PictureBox6.Location = New System.Drawing.Point(16, 0)
		Me.PictureBox6.Name = "PictureBox6"
		Me.PictureBox6.Size = New System.Drawing.Size(128, 136)
		Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox6.TabIndex = 1
		Me.PictureBox6.TabStop = False
		'
		'imgWrong3
		'
		Me.imgWrong3.Image = CType(resources.GetObject("imgWrong3.Image"), System.Drawing.Image)
		Me.imgWrong3.Location = New System.Drawing.Point(502, 560)
		Me.imgWrong3.Name = "imgWrong3"
		Me.imgWrong3.Size = New System.Drawing.Size(26, 30)
		Me.imgWrong3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgWrong3.TabIndex = 47
		Me.imgWrong3.TabStop = False
		Me.imgWrong3.Visible = False
		'
		'imgWrong2
		'
		Me.imgWrong2.Image = CType(resources.GetObject("imgWrong2.Image"), System.Drawing.Image)
		Me.imgWrong2.Location = New System.Drawing.Point(502, 528)
		Me.imgWrong2.Name = "imgWrong2"
		Me.imgWrong2.Size = New System.Drawing.Size(26, 30)
		Me.imgWrong2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgWrong2.TabIndex = 46
		Me.imgWrong2.TabStop = False
		Me.imgWrong2.Visible = False
		'
		'imgWrong1
		'
		Me.imgWrong1.Image = CType(resources.GetObject("imgWrong1.Image"), System.Drawing.Image)
		Me.imgWrong1.Location = New System.Drawing.Point(502, 496)
		Me.imgWrong1.Name = "imgWrong1"
		Me.imgWrong1.Size = New System.Drawing.Size(26, 30)
		Me.imgWrong1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgWrong1.TabIndex = 45
		Me.imgWrong1.TabStop = False
		Me.imgWrong1.Visible = False
		'
		'cmdContinue
		'
		Me.cmdContinue.BackColor = System.Drawing.Color.SteelBlue
		Me.cmdContinue.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdContinue.ForeColor = System.Drawing.Color.White
		Me.cmdContinue.Location = New System.Drawing.Point(558, 552)
		Me.cmdContinue.Name = "cmdContinue"
		Me.cmdContinue.Size = New System.Drawing.Size(184, 40)
		Me.cmdContinue.TabIndex = 44
		Me.cmdContinue.Text = "Continue Adventure!"
		Me.cmdContinue.Visible = False
		'
		'cmdCheck
		'
		Me.cmdCheck.BackColor = System.Drawing.Color.SteelBlue
		Me.cmdCheck.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCheck.ForeColor = System.Drawing.Color.White
		Me.cmdCheck.Location = New System.Drawing.Point(558, 504)
		Me.cmdCheck.Name = "cmdCheck"
		Me.cmdCheck.Size = New System.Drawing.Size(184, 40)
		Me.cmdCheck.TabIndex = 43
		Me.cmdCheck.Text = "Check"
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.Color.White
		Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.Location = New System.Drawing.Point(134, 536)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(192, 24)
		Me.Label11.TabIndex = 42
		Me.Label11.Text = "b) the length of a city?"
		'
		'cmbC
		'
		Me.cmbC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbC.Items.AddRange(New Object() {"Fingertip width", "Footprints", "House length"})
		Me.cmbC.Location = New System.Drawing.Point(326, 568)
		Me.cmbC.MaxDropDownItems = 3
		Me.cmbC.Name = "cmbC"
		Me.cmbC.Size = New System.Drawing.Size(176, 28)
		Me.cmbC.TabIndex = 41
		'
		'cmbB
		'
		Me.cmbB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbB.Items.AddRange(New Object() {"Fingertip width", "Footprints", "House length"})
		Me.cmbB.Location = New System.Drawing.Point(326, 536)
		Me.cmbB.MaxDropDownItems = 3
		Me.cmbB.Name = "cmbB"
		Me.cmbB.Size = New System.Drawing.Size(176, 28)
		Me.cmbB.TabIndex = 39
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.White
		Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.Location = New System.Drawing.Point(134, 568)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(200, 24)
		Me.Label10.TabIndex = 40
		Me.Label10.Text = "c) the length of an arrow?"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.White
		Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.Location = New System.Drawing.Point(134, 504)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(192, 24)
		Me.Label9.TabIndex = 38
		Me.Label9.Text = "a) the length of a pencil?"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.White
		Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.Location = New System.Drawing.Point(94, 464)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(776, 32)
		Me.Label8.TabIndex = 37
		Me.Label8.Text = "Questions:  Choose an appropriate unit to measure the length"
		'
		'cmbA
		'
		Me.cmbA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbA.Items.AddRange(New Object() {"Fingertip width", "Footprints", "House length"})
		Me.cmbA.Location = New System.Drawing.Point(326, 504)
		Me.cmbA.MaxDropDownItems = 3
		Me.cmbA.Name = "cmbA"
		Me.cmbA.Size = New System.Drawing.Size(176, 28)
		Me.cmbA.TabIndex = 36
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.White
		Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.Location = New System.Drawing.Point(750, 312)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(136, 40)
		Me.Label7.TabIndex = 35
		Me.Label7.Text = "The length of the line is 2 footprints"
		'
		'PictureBox1
		'
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.Location = New System.Drawing.Point(294, 288)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(448, 72)
		Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox1.TabIndex = 34
		Me.PictureBox1.TabStop = False
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.Black
		Me.Label5.Location = New System.Drawing.Point(294, 280)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(448, 2)
		Me.Label5.TabIndex = 33
		Me.Label5.Text = "Label5"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.White
		Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.Color.Red
		Me.Label6.Location = New System.Drawing.Point(326, 424)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(600, 32)
		Me.Label6.TabIndex = 32
		Me.Label6.Text = "examples:  width of fingertip, footsteps, house length..."
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.White
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.Location = New System.Drawing.Point(94, 384)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(848, 32)
		Me.Label4.TabIndex = 31
		Me.Label4.Text = "Non-Standard Units:   An object used to measure distances."
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.White
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(94, 232)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(688, 32)
		Me.Label3.TabIndex = 30
		Me.Label3.Text = "Length:  The distance from one end of a line to the other end."
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.White
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(102, 152)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(832, 44)
		Me.Label1.TabIndex = 29
		Me.Label1.Text = "Length of a Line Using Non-Standard Units"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'PictureBox2
		'
		Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
		Me.PictureBox2.Location = New System.Drawing.Point(390, 96)
		Me.PictureBox2.Name = "PictureBox2"
		Me.PictureBox2.Size = New System.Drawing.Size(241, 40)
		Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox2.TabIndex = 28
		Me.PictureBox2.TabStop = False
		'
		'imgCheck3
		'
		Me.imgCheck3.Image = CType(resources.GetObject("imgCheck3.Image"), System.Drawing.Image)
		Me.imgCheck3.Location = New System.Drawing.Point(504, 560)
		Me.imgCheck3.Name = "imgCheck3"
		Me.imgCheck3.Size = New System.Drawing.Size(26, 30)
		Me.imgCheck3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgCheck3.TabIndex = 50
		Me.imgCheck3.TabStop = False
		Me.imgCheck3.Visible = False
		'
		'imgCheck2
		'
		Me.imgCheck2.Image = CType(resources.GetObject("imgCheck2.Image"), System.Drawing.Image)
		Me.imgCheck2.Location = New System.Drawing.Point(504, 528)
		Me.imgCheck2.Name = "imgCheck2"
		Me.imgCheck2.Size = New System.Drawing.Size(26, 30)
		Me.imgCheck2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgCheck2.TabIndex = 49
		Me.imgCheck2.TabStop = False
		Me.imgCheck2.Visible = False
		'
		'imgCheck1
		'
		Me.imgCheck1.Image = CType(resources.GetObject("imgCheck1.Image"), System.Drawing.Image)
		Me.imgCheck1.Location = New System.Drawing.Point(504, 496)
		Me.imgCheck1.Name = "imgCheck1"
		Me.imgCheck1.Size = New System.Drawing.Size(26, 30)
		Me.imgCheck1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgCheck1.TabIndex = 48
		Me.imgCheck1.TabStop = False
		Me.imgCheck1.Visible = False
		'
		'cmdPegasus
		'
		Me.cmdPegasus.BackColor = System.Drawing.Color.White
		Me.cmdPegasus.BackgroundImage = CType(resources.GetObject("cmdPegasus.BackgroundImage"), System.Drawing.Image)
		Me.cmdPegasus.Location = New System.Drawing.Point(864, 544)
		Me.cmdPegasus.Name = "cmdPegasus"
		Me.cmdPegasus.Size = New System.Drawing.Size(64, 72)
		Me.cmdPegasus.TabIndex = 51
		'
		'frmtask1
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
		Me.ClientSize = New System.Drawing.Size(1024, 780)
		Me.Controls.Add(Me.imgWrong3)
		Me.Controls.Add(Me.imgWrong2)
		Me.Controls.Add(Me.imgWrong1)
		Me.Controls.Add(Me.cmdContinue)
		Me.Controls.Add(Me.cmdCheck)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.cmbC)
		Me.Controls.Add(Me.cmbB)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.cmbA)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.PictureBox1)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.PictureBox2)
		Me.Controls.Add(Me.Panel1)
		Me.Controls.Add(Me.imgCheck3)
		Me.Controls.Add(Me.imgCheck2)
		Me.Controls.Add(Me.imgCheck1)
		Me.Controls.Add(Me.cmdPegasus)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "frmtask1"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "frmtask1"
		Me.Panel1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
	Friend WithEvents imgWrong3 As System.Windows.Forms.PictureBox
	Friend WithEvents imgWrong2 As System.Windows.Forms.PictureBox
	Friend WithEvents imgWrong1 As System.Windows.Forms.PictureBox
	Friend WithEvents cmdContinue As System.Windows.Forms.Button
	Friend WithEvents cmdCheck As System.Windows.Forms.Button
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents cmbC As System.Windows.Forms.ComboBox
	Friend WithEvents cmbB As System.Windows.Forms.ComboBox
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents cmbA As System.Windows.Forms.ComboBox
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
	Friend WithEvents imgCheck3 As System.Windows.Forms.PictureBox
	Friend WithEvents imgCheck2 As System.Windows.Forms.PictureBox
	Friend WithEvents imgCheck1 As System.Windows.Forms.PictureBox
	Friend WithEvents cmdPegasus As System.Windows.Forms.Button
End Class
