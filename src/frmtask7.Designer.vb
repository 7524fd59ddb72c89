Partial Class frmtask7
#Region "Windows Form Designer generated code "
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmtask7))
		Me.Button1 = New System.Windows.Forms.Button
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.PictureBox4 = New System.Windows.Forms.PictureBox
		Me.Label12 = New System.Windows.Forms.Label
		Me.PictureBox6 = New System.Windows.Forms.PictureBox
		Me.PictureBox7 = New System.Windows.Forms.PictureBox
		Me.PictureBox8 = New System.Windows.Forms.PictureBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.PictureBox3 = New System.Windows.Forms.PictureBox
		Me.PictureBox2 = New System.Windows.Forms.PictureBox
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.cmdContinue = New System.Windows.Forms.Button
		Me.cmdCheck = New System.Windows.Forms.Button
		Me.Label16 = New System.Windows.Forms.Label
		Me.txtanswerc = New System.Windows.Forms.TextBox
		Me.Label17 = New System.Windows.Forms.Label
		Me.imgwrong3 = New System.Windows.Forms.PictureBox
		Me.imgcheck3 = New System.Windows.Forms.PictureBox
		Me.Label15 = New System.Windows.Forms.Label
		Me.txtanswerb = New System.Windows.Forms.TextBox
		Me.Label18 = New System.Windows.Forms.Label
		Me.imgwrong2 = New System.Windows.Forms.PictureBox
		Me.imgcheck2 = New System.Windows.Forms.PictureBox
		Me.Label19 = New System.Windows.Forms.Label
		Me.txtanswera = New System.Windows.Forms.TextBox
		Me.lblunits = New System.Windows.Forms.Label
		Me.imgWrong1 = New System.Windows.Forms.PictureBox
		Me.imgCheck1 = New System.Windows.Forms.PictureBox
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.PictureBox5 = New System.Windows.Forms.PictureBox
		Me.cmdPegasus = New System.Windows.Forms.Button
		Me.PictureBox9 = New System.Windows.Forms.PictureBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.Panel1.SuspendLayout()
		Me.SuspendLayout()
		Me.Button1.Location = New System.Drawing.Point(944, 8)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(75, 40)
		Me.Button1.TabIndex = 1
		Me.Button1.Text = "x"
		Me.Label2.BackColor = System.Drawing.Color.White
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(96, 144)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(832, 44)
		Me.Label2.TabIndex = 164
		Me.Label2.Text = "Measuring Area with Square Units"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label3.BackColor = System.Drawing.Color.White
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.DarkOrchid
		Me.Label3.Location = New System.Drawing.Point(88, 192)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(832, 40)
		Me.Label3.TabIndex = 165
		Me.Label3.Text = "Area:  the number of square units to cover a surface"
		Me.Label4.BackColor = System.Drawing.Color.White
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.Color.DarkOrchid
		Me.Label4.Location = New System.Drawing.Point(88, 224)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(848, 40)
		Me.Label4.TabIndex = 167
		Me.Label4.Text = "Square Unit: A non-standard unit shaped like a square for measuring area"
		Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
		Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel1.Controls.Add(Me.PictureBox4)
		Me.Panel1.Controls.Add(Me.Label12)
		Me.Panel1.Controls.Add(Me.PictureBox6)
		Me.Panel1.Controls.Add(Me.PictureBox7)
		Me.Panel1.Controls.Add(Me.PictureBox8)
		Me.Panel1.Location = New System.Drawing.Point(0, 624)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(1048, 204)
		Me.Panel1.TabIndex = 168
		Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
		Me.PictureBox4.Location = New System.Drawing.Point(360, 40)
		Me.PictureBox4.Name = "PictureBox4"
		Me.PictureBox4.Size = New System.Drawing.Size(204, 59)
		Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.PictureBox4.TabIndex = 7
		Me.PictureBox4.TabStop = False
		Me.Label12.BackColor = System.Drawing.Color.White
		Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.Color.RoyalBlue
		Me.Label12.Location = New System.Drawing.Point(200, 24)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(464, 96)
		Me.Label12.TabIndex = 6
		Me.Label12.Text = "              Hint:  "
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
		Me.PictureBox6.Location = New System.Drawing.Point(144, 8)
		Me.PictureBox6.Name = "PictureBox6"
		Me.PictureBox6.Size = New System.Drawing.Size(544, 136)
		Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox6.TabIndex = 5
		Me.PictureBox6.TabStop = False
		Me.PictureBox7.BackColor = System.Drawing.Color.Gainsboro
		Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
		Me.PictureBox7.Location = New System.Drawing.Point(896, 8)
		Me.PictureBox7.Name = "PictureBox7"
		Me.PictureBox7.Size = New System.Drawing.Size(128, 136)
		Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox7.TabIndex = 2
		Me.PictureBox7.TabStop = False
		Me.PictureBox8.BackColor = System.Drawing.Color.Gainsboro
		Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
		Me.PictureBox8.Location = New System.Drawing.Point(8, 0)
		Me.PictureBox8.Name = "PictureBox8"
		Me.PictureBox8.Size = New System.Drawing.Size(128, 136)
		Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox8.TabIndex = 1
		Me.PictureBox8.TabStop = False
		Me.Label5.BackColor = System.Drawing.Color.White
		Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.Location = New System.Drawing.Point(88, 376)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(832, 40)
		Me.Label5.TabIndex = 169
		Me.Label5.Text = "Questions: Calculate the area of each shape using square units"
		Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
		Me.PictureBox3.Location = New System.Drawing.Point(560, 448)
		Me.PictureBox3.Name = "PictureBox3"
		Me.PictureBox3.Size = New System.Drawing.Size(128, 128)
		Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox3.TabIndex = 192
		Me.PictureBox3.TabStop = False
		Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
		Me.PictureBox2.Location = New System.Drawing.Point(312, 448)
		Me.PictureBox2.Name = "PictureBox2"
		Me.PictureBox2.Size = New System.Drawing.Size(168, 125)
		Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.PictureBox2.TabIndex = 191
		Me.PictureBox2.TabStop = False
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.Location = New System.Drawing.Point(152, 432)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(48, 152)
		Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox1.TabIndex = 190
		Me.PictureBox1.TabStop = False
		Me.cmdContinue.BackColor = System.Drawing.Color.SteelBlue
		Me.cmdContinue.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdContinue.ForeColor = System.Drawing.Color.White
		Me.cmdContinue.Location = New System.Drawing.Point(744, 488)
		Me.cmdContinue.Name = "cmdContinue"
		Me.cmdContinue.Size = New System.Drawing.Size(184, 40)
		Me.cmdContinue.TabIndex = 189
		Me.cmdContinue.Text = "Continue Adventure!"
		Me.cmdContinue.Visible = False
		Me.cmdCheck.BackColor = System.Drawing.Color.SteelBlue
		Me.cmdCheck.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCheck.ForeColor = System.Drawing.Color.White
		Me.cmdCheck.Location = New System.Drawing.Point(744, 440)
		Me.cmdCheck.Name = "cmdCheck"
		Me.cmdCheck.Size = New System.Drawing.Size(184, 40)
		Me.cmdCheck.TabIndex = 188
		Me.cmdCheck.Text = "Check"
		Me.Label16.BackColor = System.Drawing.Color.White
		Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.Location = New System.Drawing.Point(544, 600)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(80, 24)
		Me.Label16.TabIndex = 187
		Me.Label16.Text = "Answer:"
		Me.txtanswerc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtanswerc.Location = New System.Drawing.Point(608, 592)
		Me.txtanswerc.Name = "txtanswerc"
		Me.txtanswerc.Size = New System.Drawing.Size(48, 26)
		Me.txtanswerc.TabIndex = 186
		Me.txtanswerc.Text = ""
		Me.Label17.BackColor = System.Drawing.Color.White
		Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label17.Location = New System.Drawing.Point(656, 600)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(32, 24)
		Me.Label17.TabIndex = 185
		Me.Label17.Text = "cm"
		Me.imgwrong3.Image = CType(resources.GetObject("imgwrong3.Image"), System.Drawing.Image)
		Me.imgwrong3.Location = New System.Drawing.Point(688, 592)
		Me.imgwrong3.Name = "imgwrong3"
		Me.imgwrong3.Size = New System.Drawing.Size(26, 30)
		Me.imgwrong3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgwrong3.TabIndex = 183
		Me.imgwrong3.TabStop = False
		Me.imgwrong3.Visible = False
		Me.imgcheck3.Image = CType(resources.GetObject("imgcheck3.Image"), System.Drawing.Image)
		Me.imgcheck3.Location = New System.Drawing.Point(688, 592)
		Me.imgcheck3.Name = "imgcheck3"
		Me.imgcheck3.Size = New System.Drawing.Size(26, 30)
		Me.imgcheck3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgcheck3.TabIndex = 184
		Me.imgcheck3.TabStop = False
		Me.imgcheck3.Visible = False
		Me.Label15.BackColor = System.Drawing.Color.White
		Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.Location = New System.Drawing.Point(320, 600)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(80, 24)
		Me.Label15.TabIndex = 182
		Me.Label15.Text = "Answer:"
		Me.txtanswerb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtanswerb.Location = New System.Drawing.Point(384, 592)
		Me.txtanswerb.Name = "txtanswerb"
		Me.txtanswerb.Size = New System.Drawing.Size(48, 26)
		Me.txtanswerb.TabIndex = 181
		Me.txtanswerb.Text = ""
		Me.Label18.BackColor = System.Drawing.Color.White
		Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label18.Location = New System.Drawing.Point(432, 600)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(24, 24)
		Me.Label18.TabIndex = 180
		Me.Label18.Text = "m"
		Me.imgwrong2.Image = CType(resources.GetObject("imgwrong2.Image"), System.Drawing.Image)
		Me.imgwrong2.Location = New System.Drawing.Point(456, 592)
		Me.imgwrong2.Name = "imgwrong2"
		Me.imgwrong2.Size = New System.Drawing.Size(26, 30)
		Me.imgwrong2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgwrong2.TabIndex = 178
		Me.imgwrong2.TabStop = False
		Me.imgwrong2.Visible = False
		Me.imgcheck2.Image = CType(resources.GetObject("imgcheck2.Image"), System.Drawing.Image)
		Me.imgcheck2.Location = New System.Drawing.Point(456, 592)
		Me.imgcheck2.Name = "imgcheck2"
		Me.imgcheck2.Size = New System.Drawing.Size(26, 30)
		Me.imgcheck2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgcheck2.TabIndex = 179
		Me.imgcheck2.TabStop = False
		Me.imgcheck2.Visible = False
		Me.Label19.BackColor = System.Drawing.Color.White
		Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label19.Location = New System.Drawing.Point(96, 600)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(80, 24)
		Me.Label19.TabIndex = 177
		Me.Label19.Text = "Answer:"
		Me.txtanswera.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtanswera.Location = New System.Drawing.Point(160, 592)
		Me.txtanswera.Name = "txtanswera"
		Me.txtanswera.Size = New System.Drawing.Size(48, 26)
		Me.txtanswera.TabIndex = 176
		Me.txtanswera.Text = ""
		Me.lblunits.BackColor = System.Drawing.Color.White
		Me.lblunits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblunits.Location = New System.Drawing.Point(208, 600)
		Me.lblunits.Name = "lblunits"
		Me.lblunits.Size = New System.Drawing.Size(32, 24)
		Me.lblunits.TabIndex = 175
		Me.lblunits.Text = "cm"
		Me.imgWrong1.Image = CType(resources.GetObject("imgWrong1.Image"), System.Drawing.Image)
		Me.imgWrong1.Location = New System.Drawing.Point(240, 592)
		Me.imgWrong1.Name = "imgWrong1"
		Me.imgWrong1.Size = New System.Drawing.Size(26, 30)
		Me.imgWrong1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgWrong1.TabIndex = 173
		Me.imgWrong1.TabStop = False
		Me.imgWrong1.Visible = False
		Me.imgCheck1.Image = CType(resources.GetObject("imgCheck1.Image"), System.Drawing.Image)
		Me.imgCheck1.Location = New System.Drawing.Point(240, 592)
		Me.imgCheck1.Name = "imgCheck1"
		Me.imgCheck1.Size = New System.Drawing.Size(26, 30)
		Me.imgCheck1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgCheck1.TabIndex = 174
		Me.imgCheck1.TabStop = False
		Me.imgCheck1.Visible = False
		Me.Label14.BackColor = System.Drawing.Color.White
		Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.Location = New System.Drawing.Point(512, 416)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(24, 24)
		Me.Label14.TabIndex = 172
		Me.Label14.Text = "C)"
		Me.Label13.BackColor = System.Drawing.Color.White
		Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.Location = New System.Drawing.Point(296, 416)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(24, 24)
		Me.Label13.TabIndex = 171
		Me.Label13.Text = "B)"
		Me.Label11.BackColor = System.Drawing.Color.White
		Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.Location = New System.Drawing.Point(96, 416)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(24, 24)
		Me.Label11.TabIndex = 170
		Me.Label11.Text = "A)"
		Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
		Me.PictureBox5.Location = New System.Drawing.Point(392, 96)
		Me.PictureBox5.Name = "PictureBox5"
		Me.PictureBox5.Size = New System.Drawing.Size(240, 40)
		Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox5.TabIndex = 193
		Me.PictureBox5.TabStop = False
		Me.cmdPegasus.BackColor = System.Drawing.Color.White
		Me.cmdPegasus.BackgroundImage = CType(resources.GetObject("cmdPegasus.BackgroundImage"), System.Drawing.Image)
		Me.cmdPegasus.Location = New System.Drawing.Point(864, 544)
		Me.cmdPegasus.Name = "cmdPegasus"
		Me.cmdPegasus.Size = New System.Drawing.Size(64, 72)
		Me.cmdPegasus.TabIndex = 194
		Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
		Me.PictureBox9.Location = New System.Drawing.Point(440, 264)
		Me.PictureBox9.Name = "PictureBox9"
		Me.PictureBox9.Size = New System.Drawing.Size(128, 112)
		Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox9.TabIndex = 195
		Me.PictureBox9.TabStop = False
		Me.Label1.BackColor = System.Drawing.Color.White
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(440, 256)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(88, 24)
		Me.Label1.TabIndex = 196
		Me.Label1.Text = "1 square unit"
		Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
		Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
		Me.ClientSize = New System.Drawing.Size(1024, 780)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.PictureBox9)
		Me.Controls.Add(Me.cmdPegasus)
		Me.Controls.Add(Me.PictureBox5)
		Me.Controls.Add(Me.PictureBox3)
		Me.Controls.Add(Me.PictureBox2)
		Me.Controls.Add(Me.PictureBox1)
		Me.Controls.Add(Me.cmdContinue)
		Me.Controls.Add(Me.cmdCheck)
		Me.Controls.Add(Me.txtanswerc)
		Me.Controls.Add(Me.Label17)
		Me.Controls.Add(Me.imgwrong3)
		Me.Controls.Add(Me.imgcheck3)
		Me.Controls.Add(Me.txtanswerb)
		Me.Controls.Add(Me.Label18)
		Me.Controls.Add(Me.imgwrong2)
		Me.Controls.Add(Me.imgcheck2)
		Me.Controls.Add(Me.txtanswera)
		Me.Controls.Add(Me.lblunits)
		Me.Controls.Add(Me.imgWrong1)
		Me.Controls.Add(Me.imgCheck1)
		Me.Controls.Add(Me.Label14)
		Me.Controls.Add(Me.Label13)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Panel1)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Button1)
		Me.Controls.Add(Me.Label19)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me.Label16)
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "frmtask7"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "frmtask7"
		Me.Panel1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents cmdContinue As System.Windows.Forms.Button
	Friend WithEvents cmdCheck As System.Windows.Forms.Button
	Friend WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents txtanswerc As System.Windows.Forms.TextBox
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Friend WithEvents imgwrong3 As System.Windows.Forms.PictureBox
	Friend WithEvents imgcheck3 As System.Windows.Forms.PictureBox
	Friend WithEvents Label15 As System.Windows.Forms.Label
	Friend WithEvents txtanswerb As System.Windows.Forms.TextBox
	Friend WithEvents Label18 As System.Windows.Forms.Label
	Friend WithEvents imgwrong2 As System.Windows.Forms.PictureBox
	Friend WithEvents imgcheck2 As System.Windows.Forms.PictureBox
	Friend WithEvents Label19 As System.Windows.Forms.Label
	Friend WithEvents txtanswera As System.Windows.Forms.TextBox
	Friend WithEvents lblunits As System.Windows.Forms.Label
	Friend WithEvents imgWrong1 As System.Windows.Forms.PictureBox
	Friend WithEvents imgCheck1 As System.Windows.Forms.PictureBox
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
	Friend WithEvents cmdPegasus As System.Windows.Forms.Button
	Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
#End Region
End Class
