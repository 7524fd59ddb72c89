Partial Class frmBoss1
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmBoss1))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmb1 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmb2 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txt3 = New System.Windows.Forms.TextBox
        Me.txt4 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txt5 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.cmdSubmit = New System.Windows.Forms.Button
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.cmdPegasus = New System.Windows.Forms.Button
        Me.imgWrong3 = New System.Windows.Forms.PictureBox
        Me.imgWrong2 = New System.Windows.Forms.PictureBox
        Me.imgWrong1 = New System.Windows.Forms.PictureBox
        Me.imgCheck3 = New System.Windows.Forms.PictureBox
        Me.imgCheck2 = New System.Windows.Forms.PictureBox
        Me.imgCheck1 = New System.Windows.Forms.PictureBox
        Me.imgWrong5 = New System.Windows.Forms.PictureBox
        Me.imgWrong4 = New System.Windows.Forms.PictureBox
        Me.imgCheck5 = New System.Windows.Forms.PictureBox
        Me.imgCheck4 = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(144, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(872, 136)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Cyclops is running ramped throughout a city.  Hermes, God of Wisdom will tell you" & _
        " the secret to defeat the evil cyclops.  However, Hermes first requires you to a" & _
        "nswer 5 questions correctly."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(40, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(960, 88)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "What non-standard unit would you use to measure how far Hercules can throw a rock" & _
        "?               (Remember, Hercules is very strong!)"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 36)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "1)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb1
        '
        Me.cmb1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb1.Items.AddRange(New Object() {"Fingertip width", "Footprints", "House length"})
        Me.cmb1.Location = New System.Drawing.Point(112, 216)
        Me.cmb1.MaxDropDownItems = 3
        Me.cmb1.Name = "cmb1"
        Me.cmb1.Size = New System.Drawing.Size(176, 28)
        Me.cmb1.TabIndex = 37
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(48, 224)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 24)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "Answer:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 264)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 36)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "2)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(40, 264)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(768, 40)
        Me.Label5.TabIndex = 40
        Me.Label5.Text = "What standard unit would you use to measure the height of Cyclops?"
        '
        'cmb2
        '
        Me.cmb2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb2.Items.AddRange(New Object() {"cm", "m", "km"})
        Me.cmb2.Location = New System.Drawing.Point(112, 296)
        Me.cmb2.MaxDropDownItems = 3
        Me.cmb2.Name = "cmb2"
        Me.cmb2.Size = New System.Drawing.Size(176, 28)
        Me.cmb2.TabIndex = 42
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(48, 304)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 24)
        Me.Label6.TabIndex = 43
        Me.Label6.Text = "Answer:"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(0, 344)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 36)
        Me.Label7.TabIndex = 45
        Me.Label7.Text = "3)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(40, 344)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(960, 80)
        Me.Label8.TabIndex = 44
        Me.Label8.Text = "Hercules and Cyclops are 58 km apart.  Hercules runs 27 km towards cyclops and Cy" & _
        "clops walks 23 km towards Hercules.  How far apart are they?"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(40, 416)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 24)
        Me.Label10.TabIndex = 47
        Me.Label10.Text = "Answer:"
        '
        'txt3
        '
        Me.txt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3.Location = New System.Drawing.Point(112, 408)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(168, 26)
        Me.txt3.TabIndex = 48
        Me.txt3.Text = ""
        Me.txt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4
        '
        Me.txt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4.Location = New System.Drawing.Point(112, 544)
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(168, 26)
        Me.txt4.TabIndex = 52
        Me.txt4.Text = ""
        Me.txt4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(40, 544)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 24)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "Answer:"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(0, 456)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 36)
        Me.Label12.TabIndex = 50
        Me.Label12.Text = "4)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(40, 456)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(960, 88)
        Me.Label13.TabIndex = 49
        Me.Label13.Text = "Hercules and Cyclops are ready to battle.  They are 250 m apart.  If Hercules can" & _
        " throw a rock 78 m, how much closer does he have to move towards Cyclops to be a" & _
        "ble to reach him with the rock?"
        '
        'txt5
        '
        Me.txt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5.Location = New System.Drawing.Point(112, 680)
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(168, 26)
        Me.txt5.TabIndex = 56
        Me.txt5.Text = ""
        Me.txt5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(40, 688)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 24)
        Me.Label14.TabIndex = 55
        Me.Label14.Text = "Answer:"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(0, 592)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 36)
        Me.Label15.TabIndex = 54
        Me.Label15.Text = "5)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(40, 592)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(648, 88)
        Me.Label16.TabIndex = 53
        Me.Label16.Text = "Cyclops is 26 m tall.  His eye is 2 m below the top of his head.  How high must H" & _
        "ercules throw the rock to hit cyclops in the eye?"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(280, 680)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(32, 32)
        Me.Label17.TabIndex = 57
        Me.Label17.Text = "m"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(280, 544)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(32, 32)
        Me.Label18.TabIndex = 58
        Me.Label18.Text = "m"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(280, 408)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 32)
        Me.Label19.TabIndex = 59
        Me.Label19.Text = "km"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdSubmit
        '
        Me.cmdSubmit.BackColor = System.Drawing.Color.SteelBlue
        Me.cmdSubmit.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSubmit.Location = New System.Drawing.Point(376, 704)
        Me.cmdSubmit.Name = "cmdSubmit"
        Me.cmdSubmit.Size = New System.Drawing.Size(272, 64)
        Me.cmdSubmit.TabIndex = 60
        Me.cmdSubmit.Text = "Submit Answers"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 61
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(888, 632)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 62
        Me.PictureBox5.TabStop = False
        '
        'cmdPegasus
        '
        Me.cmdPegasus.BackColor = System.Drawing.Color.White
        Me.cmdPegasus.BackgroundImage = CType(resources.GetObject("cmdPegasus.BackgroundImage"), System.Drawing.Image)
        Me.cmdPegasus.Location = New System.Drawing.Point(952, 552)
        Me.cmdPegasus.Name = "cmdPegasus"
        Me.cmdPegasus.Size = New System.Drawing.Size(64, 72)
        Me.cmdPegasus.TabIndex = 70
        '
        'imgWrong3
        '
        Me.imgWrong3.Image = CType(resources.GetObject("imgWrong3.Image"), System.Drawing.Image)
        Me.imgWrong3.Location = New System.Drawing.Point(312, 408)
        Me.imgWrong3.Name = "imgWrong3"
        Me.imgWrong3.Size = New System.Drawing.Size(26, 30)
        Me.imgWrong3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWrong3.TabIndex = 73
        Me.imgWrong3.TabStop = False
        Me.imgWrong3.Visible = False
        '
        'imgWrong2
        '
        Me.imgWrong2.Image = CType(resources.GetObject("imgWrong2.Image"), System.Drawing.Image)
        Me.imgWrong2.Location = New System.Drawing.Point(288, 296)
        Me.imgWrong2.Name = "imgWrong2"
        Me.imgWrong2.Size = New System.Drawing.Size(26, 30)
        Me.imgWrong2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWrong2.TabIndex = 72
        Me.imgWrong2.TabStop = False
        Me.imgWrong2.Visible = False
        '
        'imgWrong1
        '
        Me.imgWrong1.Image = CType(resources.GetObject("imgWrong1.Image"), System.Drawing.Image)
        Me.imgWrong1.Location = New System.Drawing.Point(288, 216)
        Me.imgWrong1.Name = "imgWrong1"
        Me.imgWrong1.Size = New System.Drawing.Size(26, 30)
        Me.imgWrong1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWrong1.TabIndex = 71
        Me.imgWrong1.TabStop = False
        Me.imgWrong1.Visible = False
        '
        'imgCheck3
        '
        Me.imgCheck3.Image = CType(resources.GetObject("imgCheck3.Image"), System.Drawing.Image)
        Me.imgCheck3.Location = New System.Drawing.Point(312, 408)
        Me.imgCheck3.Name = "imgCheck3"
        Me.imgCheck3.Size = New System.Drawing.Size(26, 30)
        Me.imgCheck3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCheck3.TabIndex = 76
        Me.imgCheck3.TabStop = False
        Me.imgCheck3.Visible = False
        '
        'imgCheck2
        '
        Me.imgCheck2.Image = CType(resources.GetObject("imgCheck2.Image"), System.Drawing.Image)
        Me.imgCheck2.Location = New System.Drawing.Point(288, 296)
        Me.imgCheck2.Name = "imgCheck2"
        Me.imgCheck2.Size = New System.Drawing.Size(26, 30)
        Me.imgCheck2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCheck2.TabIndex = 75
        Me.imgCheck2.TabStop = False
        Me.imgCheck2.Visible = False
        '
        'imgCheck1
        '
        Me.imgCheck1.Image = CType(resources.GetObject("imgCheck1.Image"), System.Drawing.Image)
        Me.imgCheck1.Location = New System.Drawing.Point(288, 216)
        Me.imgCheck1.Name = "imgCheck1"
        Me.imgCheck1.Size = New System.Drawing.Size(26, 30)
        Me.imgCheck1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCheck1.TabIndex = 74
        Me.imgCheck1.TabStop = False
        Me.imgCheck1.Visible = False
        '
        'imgWrong5
        '
        Me.imgWrong5.Image = CType(resources.GetObject("imgWrong5.Image"), System.Drawing.Image)
        Me.imgWrong5.Location = New System.Drawing.Point(304, 680)
        Me.imgWrong5.Name = "imgWrong5"
        Me.imgWrong5.Size = New System.Drawing.Size(26, 30)
        Me.imgWrong5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWrong5.TabIndex = 78
        Me.imgWrong5.TabStop = False
        Me.imgWrong5.Visible = False
        '
        'imgWrong4
        '
        Me.imgWrong4.Image = CType(resources.GetObject("imgWrong4.Image"), System.Drawing.Image)
        Me.imgWrong4.Location = New System.Drawing.Point(304, 544)
        Me.imgWrong4.Name = "imgWrong4"
        Me.imgWrong4.Size = New System.Drawing.Size(26, 30)
        Me.imgWrong4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWrong4.TabIndex = 77
        Me.imgWrong4.TabStop = False
        Me.imgWrong4.Visible = False
        '
        'imgCheck5
        '
        Me.imgCheck5.Image = CType(resources.GetObject("imgCheck5.Image"), System.Drawing.Image)
        Me.imgCheck5.Location = New System.Drawing.Point(304, 680)
        Me.imgCheck5.Name = "imgCheck5"
        Me.imgCheck5.Size = New System.Drawing.Size(26, 30)
        Me.imgCheck5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCheck5.TabIndex = 81
        Me.imgCheck5.TabStop = False
        Me.imgCheck5.Visible = False
        '
        'imgCheck4
        '
        Me.imgCheck4.Image = CType(resources.GetObject("imgCheck4.Image"), System.Drawing.Image)
        Me.imgCheck4.Location = New System.Drawing.Point(304, 544)
        Me.imgCheck4.Name = "imgCheck4"
        Me.imgCheck4.Size = New System.Drawing.Size(26, 30)
        Me.imgCheck4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCheck4.TabIndex = 80
        Me.imgCheck4.TabStop = False
        Me.imgCheck4.Visible = False
        '
        'frmBoss1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1024, 780)
        Me.Controls.Add(Me.imgWrong5)
        Me.Controls.Add(Me.imgWrong4)
        Me.Controls.Add(Me.imgCheck5)
        Me.Controls.Add(Me.imgCheck4)
        Me.Controls.Add(Me.imgWrong3)
        Me.Controls.Add(Me.imgWrong2)
        Me.Controls.Add(Me.imgWrong1)
        Me.Controls.Add(Me.imgCheck3)
        Me.Controls.Add(Me.imgCheck2)
        Me.Controls.Add(Me.imgCheck1)
        Me.Controls.Add(Me.cmdPegasus)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.cmdSubmit)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txt5)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txt4)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txt3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cmb2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmb1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmBoss1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmBoss1"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmb1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents imgCheck2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdSubmit As System.Windows.Forms.Button
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents cmb2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmdPegasus As System.Windows.Forms.Button
    Friend WithEvents imgWrong3 As System.Windows.Forms.PictureBox
    Friend WithEvents imgWrong2 As System.Windows.Forms.PictureBox
    Friend WithEvents imgWrong1 As System.Windows.Forms.PictureBox
    Friend WithEvents imgCheck3 As System.Windows.Forms.PictureBox
    Friend WithEvents imgCheck1 As System.Windows.Forms.PictureBox
    Friend WithEvents imgWrong5 As System.Windows.Forms.PictureBox
    Friend WithEvents imgWrong4 As System.Windows.Forms.PictureBox
    Friend WithEvents imgCheck5 As System.Windows.Forms.PictureBox
    Friend WithEvents imgCheck4 As System.Windows.Forms.PictureBox
End Class
