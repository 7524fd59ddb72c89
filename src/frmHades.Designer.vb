<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHades
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents imgBlueFire As System.Windows.Forms.PictureBox
    Friend WithEvents imgHades As System.Windows.Forms.PictureBox
    Friend WithEvents lblArrows As System.Windows.Forms.Label
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents lblHadesLives As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents lblHercLives As System.Windows.Forms.Label
    Friend WithEvents imgHorse As System.Windows.Forms.PictureBox
    Friend WithEvents imgLightning As System.Windows.Forms.PictureBox
    Friend WithEvents imgHades1 As System.Windows.Forms.PictureBox
    Friend WithEvents imgHades2 As System.Windows.Forms.PictureBox
    Friend WithEvents imgArrow As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents tmrArrow As System.Windows.Forms.Timer
    Friend WithEvents tmrHadesAction As System.Windows.Forms.Timer
    Friend WithEvents tmrHadesAI As System.Windows.Forms.Timer
    Friend WithEvents tmrLightning As System.Windows.Forms.Timer
    Friend WithEvents tmrFire As System.Windows.Forms.Timer
    Friend WithEvents tmrMusic As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmHades))
        Me.imgBlueFire = New System.Windows.Forms.PictureBox
        Me.imgHades = New System.Windows.Forms.PictureBox
        Me.lblArrows = New System.Windows.Forms.Label
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.lblHadesLives = New System.Windows.Forms.Label
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.lblHercLives = New System.Windows.Forms.Label
        Me.imgHorse = New System.Windows.Forms.PictureBox
        Me.imgLightning = New System.Windows.Forms.PictureBox
        Me.imgHades1 = New System.Windows.Forms.PictureBox
        Me.imgHades2 = New System.Windows.Forms.PictureBox
        Me.imgArrow = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.tmrArrow = New System.Windows.Forms.Timer(Me.components)
        Me.tmrHadesAction = New System.Windows.Forms.Timer(Me.components)
        Me.tmrHadesAI = New System.Windows.Forms.Timer(Me.components)
        Me.tmrLightning = New System.Windows.Forms.Timer(Me.components)
        Me.tmrFire = New System.Windows.Forms.Timer(Me.components)
        Me.tmrMusic = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'imgBlueFire
        '
        Me.imgBlueFire.Image = CType(resources.GetObject("imgBlueFire.Image"), System.Drawing.Image)
        Me.imgBlueFire.Location = New System.Drawing.Point(456, 335)
        Me.imgBlueFire.Name = "imgBlueFire"
        Me.imgBlueFire.Size = New System.Drawing.Size(88, 128)
        Me.imgBlueFire.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgBlueFire.TabIndex = 49
        Me.imgBlueFire.TabStop = False
        Me.imgBlueFire.Visible = False
        '
        'imgHades
        '
        Me.imgHades.Image = CType(resources.GetObject("imgHades.Image"), System.Drawing.Image)
        Me.imgHades.Location = New System.Drawing.Point(606, 425)
        Me.imgHades.Name = "imgHades"
        Me.imgHades.Size = New System.Drawing.Size(88, 128)
        Me.imgHades.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgHades.TabIndex = 48
        Me.imgHades.TabStop = False
        Me.imgHades.Visible = False
        '
        'lblArrows
        '
        Me.lblArrows.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArrows.ForeColor = System.Drawing.Color.Yellow
        Me.lblArrows.Location = New System.Drawing.Point(262, 649)
        Me.lblArrows.Name = "lblArrows"
        Me.lblArrows.Size = New System.Drawing.Size(80, 40)
        Me.lblArrows.TabIndex = 47
        Me.lblArrows.Text = "x 100"
        Me.lblArrows.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(926, 673)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(72, 96)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 45
        Me.PictureBox13.TabStop = False
        '
        'lblHadesLives
        '
        Me.lblHadesLives.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHadesLives.ForeColor = System.Drawing.Color.White
        Me.lblHadesLives.Location = New System.Drawing.Point(846, 657)
        Me.lblHadesLives.Name = "lblHadesLives"
        Me.lblHadesLives.Size = New System.Drawing.Size(96, 44)
        Me.lblHadesLives.TabIndex = 44
        Me.lblHadesLives.Text = "20 x"
        Me.lblHadesLives.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(-10, 657)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(80, 112)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 43
        Me.PictureBox14.TabStop = False
        '
        'lblHercLives
        '
        Me.lblHercLives.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHercLives.ForeColor = System.Drawing.Color.White
        Me.lblHercLives.Location = New System.Drawing.Point(70, 657)
        Me.lblHercLives.Name = "lblHercLives"
        Me.lblHercLives.Size = New System.Drawing.Size(96, 44)
        Me.lblHercLives.TabIndex = 42
        Me.lblHercLives.Text = "x 30"
        Me.lblHercLives.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgHorse
        '
        Me.imgHorse.Image = CType(resources.GetObject("imgHorse.Image"), System.Drawing.Image)
        Me.imgHorse.Location = New System.Drawing.Point(-10, 9)
        Me.imgHorse.Name = "imgHorse"
        Me.imgHorse.Size = New System.Drawing.Size(74, 100)
        Me.imgHorse.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgHorse.TabIndex = 26
        Me.imgHorse.TabStop = False
        '
        'imgLightning
        '
        Me.imgLightning.Image = CType(resources.GetObject("imgLightning.Image"), System.Drawing.Image)
        Me.imgLightning.Location = New System.Drawing.Point(54, 65)
        Me.imgLightning.Name = "imgLightning"
        Me.imgLightning.Size = New System.Drawing.Size(58, 16)
        Me.imgLightning.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgLightning.TabIndex = 30
        Me.imgLightning.TabStop = False
        Me.imgLightning.Visible = False
        '
        'imgHades1
        '
        Me.imgHades1.Image = CType(resources.GetObject("imgHades1.Image"), System.Drawing.Image)
        Me.imgHades1.Location = New System.Drawing.Point(926, 481)
        Me.imgHades1.Name = "imgHades1"
        Me.imgHades1.Size = New System.Drawing.Size(80, 112)
        Me.imgHades1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgHades1.TabIndex = 29
        Me.imgHades1.TabStop = False
        '
        'imgHades2
        '
        Me.imgHades2.Image = CType(resources.GetObject("imgHades2.Image"), System.Drawing.Image)
        Me.imgHades2.Location = New System.Drawing.Point(926, 481)
        Me.imgHades2.Name = "imgHades2"
        Me.imgHades2.Size = New System.Drawing.Size(80, 112)
        Me.imgHades2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgHades2.TabIndex = 28
        Me.imgHades2.TabStop = False
        Me.imgHades2.Visible = False
        '
        'imgArrow
        '
        Me.imgArrow.Image = CType(resources.GetObject("imgArrow.Image"), System.Drawing.Image)
        Me.imgArrow.Location = New System.Drawing.Point(878, 521)
        Me.imgArrow.Name = "imgArrow"
        Me.imgArrow.Size = New System.Drawing.Size(72, 6)
        Me.imgArrow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgArrow.TabIndex = 27
        Me.imgArrow.TabStop = False
        Me.imgArrow.Visible = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(222, 649)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(42, 122)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox12.TabIndex = 46
        Me.PictureBox12.TabStop = False
        '
        'tmrArrow
        '
        Me.tmrArrow.Interval = 1
        '
        'tmrHadesAction
        '
        Me.tmrHadesAction.Interval = 75
        '
        'tmrHadesAI
        '
        Me.tmrHadesAI.Enabled = True
        Me.tmrHadesAI.Interval = 150
        '
        'tmrLightning
        '
        Me.tmrLightning.Interval = 1
        '
        'tmrFire
        '
        Me.tmrFire.Interval = 20
        '
        'tmrMusic
        '
        Me.tmrMusic.Enabled = True
        Me.tmrMusic.Interval = 86000
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(928, 608)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 50
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(832, 608)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(100, 40)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 51
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(736, 608)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(100, 40)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 52
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(640, 608)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(100, 40)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 53
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(544, 608)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(100, 40)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 54
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(448, 608)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(100, 40)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 55
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(352, 608)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(100, 40)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 56
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(256, 608)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(100, 40)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 57
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(160, 608)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(100, 40)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 58
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(64, 608)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(100, 40)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 59
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(-32, 608)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(100, 40)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox11.TabIndex = 60
        Me.PictureBox11.TabStop = False
        '
        'frmHades
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        ' Mono scales a form whose default font measures wider than the designer's, and this
        ' screen's code moves its pictures to fixed pixel positions.
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1024, 780)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.imgBlueFire)
        Me.Controls.Add(Me.imgHades)
        Me.Controls.Add(Me.lblArrows)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.lblHadesLives)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.lblHercLives)
        Me.Controls.Add(Me.imgHorse)
        Me.Controls.Add(Me.imgLightning)
        Me.Controls.Add(Me.imgHades1)
        Me.Controls.Add(Me.imgHades2)
        Me.Controls.Add(Me.imgArrow)
        Me.Controls.Add(Me.PictureBox12)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmHades"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmHades"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
End Class
