Partial Public Class frmtask2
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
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
    Friend WithEvents imgCheck3 As System.Windows.Forms.PictureBox
    Friend WithEvents imgCheck2 As System.Windows.Forms.PictureBox
    Friend WithEvents imgCheck1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdPegasus As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmtask2))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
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
        Me.imgCheck3 = New System.Windows.Forms.PictureBox
        Me.imgCheck2 = New System.Windows.Forms.PictureBox
        Me.imgCheck1 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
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
        Me.Panel1.Location = New System.Drawing.Point(-6, 624)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1048, 204)
        Me.Panel1.TabIndex = 13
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
        Me.Label2.Text = "Hint:  Length is the distance from one end of a line to the other end."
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
        Me.PictureBox5.Location = New System.Drawing.Point(896, 8)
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
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(392, 96)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(241, 40)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 29
        Me.PictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(96, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(832, 44)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Length of a Line Using Standard Units"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(88, 208)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(848, 32)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Standard Units:   A specific length used to measure other distances."
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(224, 248)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(600, 32)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "examples:  centimetre , metre , kilometre"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkOrchid
        Me.Label3.Location = New System.Drawing.Point(94, 288)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(848, 32)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Centimetre or (cm) : 1 cm = approximately width of your finger tip"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkOrchid
        Me.Label5.Location = New System.Drawing.Point(96, 328)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(848, 32)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "Metre or (m) :           1 m = 100 cm"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkOrchid
        Me.Label7.Location = New System.Drawing.Point(96, 368)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(848, 32)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "Kilometre or (km) :   1 km = 1000 m "
        '
        'imgWrong3
        '
        Me.imgWrong3.Image = CType(resources.GetObject("imgWrong3.Image"), System.Drawing.Image)
        Me.imgWrong3.Location = New System.Drawing.Point(720, 592)
        Me.imgWrong3.Name = "imgWrong3"
        Me.imgWrong3.Size = New System.Drawing.Size(26, 30)
        Me.imgWrong3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWrong3.TabIndex = 62
        Me.imgWrong3.TabStop = False
        Me.imgWrong3.Visible = False
        '
        'imgWrong2
        '
        Me.imgWrong2.Image = CType(resources.GetObject("imgWrong2.Image"), System.Drawing.Image)
        Me.imgWrong2.Location = New System.Drawing.Point(504, 592)
        Me.imgWrong2.Name = "imgWrong2"
        Me.imgWrong2.Size = New System.Drawing.Size(26, 32)
        Me.imgWrong2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWrong2.TabIndex = 61
        Me.imgWrong2.TabStop = False
        Me.imgWrong2.Visible = False
        '
        'imgWrong1
        '
        Me.imgWrong1.Image = CType(resources.GetObject("imgWrong1.Image"), System.Drawing.Image)
        Me.imgWrong1.Location = New System.Drawing.Point(272, 592)
        Me.imgWrong1.Name = "imgWrong1"
        Me.imgWrong1.Size = New System.Drawing.Size(26, 30)
        Me.imgWrong1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWrong1.TabIndex = 60
        Me.imgWrong1.TabStop = False
        Me.imgWrong1.Visible = False
        '
        'cmdContinue
        '
        Me.cmdContinue.BackColor = System.Drawing.Color.SteelBlue
        Me.cmdContinue.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdContinue.ForeColor = System.Drawing.Color.White
        Me.cmdContinue.Location = New System.Drawing.Point(744, 496)
        Me.cmdContinue.Name = "cmdContinue"
        Me.cmdContinue.Size = New System.Drawing.Size(184, 40)
        Me.cmdContinue.TabIndex = 59
        Me.cmdContinue.Text = "Continue Adventure!"
        Me.cmdContinue.Visible = False
        '
        'cmdCheck
        '
        Me.cmdCheck.BackColor = System.Drawing.Color.SteelBlue
        Me.cmdCheck.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCheck.ForeColor = System.Drawing.Color.White
        Me.cmdCheck.Location = New System.Drawing.Point(744, 448)
        Me.cmdCheck.Name = "cmdCheck"
        Me.cmdCheck.Size = New System.Drawing.Size(184, 40)
        Me.cmdCheck.TabIndex = 58
        Me.cmdCheck.Text = "Check"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(344, 568)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(160, 40)
        Me.Label11.TabIndex = 57
        Me.Label11.Text = "b) the length of Phil's horn is 12"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbC
        '
        Me.cmbC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbC.Items.AddRange(New Object() {"cm", "m", "km"})
        Me.cmbC.Location = New System.Drawing.Point(640, 592)
        Me.cmbC.MaxDropDownItems = 3
        Me.cmbC.Name = "cmbC"
        Me.cmbC.Size = New System.Drawing.Size(64, 28)
        Me.cmbC.TabIndex = 56
        '
        'cmbB
        '
        Me.cmbB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbB.Items.AddRange(New Object() {"cm", "m", "km"})
        Me.cmbB.Location = New System.Drawing.Point(424, 592)
        Me.cmbB.MaxDropDownItems = 3
        Me.cmbB.Name = "cmbB"
        Me.cmbB.Size = New System.Drawing.Size(64, 28)
        Me.cmbB.TabIndex = 54
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(536, 568)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(200, 40)
        Me.Label10.TabIndex = 55
        Me.Label10.Text = "c) the length of Pegasus's wingspan is 4"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(112, 568)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(192, 40)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "a) the length of Hercules sword is 1 "
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(96, 408)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(776, 32)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "Questions:  Choose an appropriate unit to measure the length"
        '
        'cmbA
        '
        Me.cmbA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbA.Items.AddRange(New Object() {"cm", "m", "km"})
        Me.cmbA.Location = New System.Drawing.Point(192, 592)
        Me.cmbA.MaxDropDownItems = 3
        Me.cmbA.Name = "cmbA"
        Me.cmbA.Size = New System.Drawing.Size(64, 28)
        Me.cmbA.TabIndex = 51
        '
        'imgCheck3
        '
        Me.imgCheck3.Image = CType(resources.GetObject("imgCheck3.Image"), System.Drawing.Image)
        Me.imgCheck3.Location = New System.Drawing.Point(720, 592)
        Me.imgCheck3.Name = "imgCheck3"
        Me.imgCheck3.Size = New System.Drawing.Size(26, 30)
        Me.imgCheck3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCheck3.TabIndex = 65
        Me.imgCheck3.TabStop = False
        Me.imgCheck3.Visible = False
        '
        'imgCheck2
        '
        Me.imgCheck2.Image = CType(resources.GetObject("imgCheck2.Image"), System.Drawing.Image)
        Me.imgCheck2.Location = New System.Drawing.Point(504, 592)
        Me.imgCheck2.Name = "imgCheck2"
        Me.imgCheck2.Size = New System.Drawing.Size(26, 32)
        Me.imgCheck2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCheck2.TabIndex = 64
        Me.imgCheck2.TabStop = False
        Me.imgCheck2.Visible = False
        '
        'imgCheck1
        '
        Me.imgCheck1.Image = CType(resources.GetObject("imgCheck1.Image"), System.Drawing.Image)
        Me.imgCheck1.Location = New System.Drawing.Point(272, 592)
        Me.imgCheck1.Name = "imgCheck1"
        Me.imgCheck1.Size = New System.Drawing.Size(26, 30)
        Me.imgCheck1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCheck1.TabIndex = 63
        Me.imgCheck1.TabStop = False
        Me.imgCheck1.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(168, 440)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(96, 120)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 66
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(360, 440)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(112, 128)
        Me.PictureBox3.TabIndex = 67
        Me.PictureBox3.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(560, 440)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(176, 128)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 68
        Me.PictureBox7.TabStop = False
        '
        'cmdPegasus
        '
        Me.cmdPegasus.BackColor = System.Drawing.Color.White
        Me.cmdPegasus.BackgroundImage = CType(resources.GetObject("cmdPegasus.BackgroundImage"), System.Drawing.Image)
        Me.cmdPegasus.Location = New System.Drawing.Point(864, 544)
        Me.cmdPegasus.Name = "cmdPegasus"
        Me.cmdPegasus.Size = New System.Drawing.Size(64, 72)
        Me.cmdPegasus.TabIndex = 69
        '
        'frmtask2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1024, 780)
        Me.Controls.Add(Me.cmdPegasus)
        Me.Controls.Add(Me.imgWrong1)
        Me.Controls.Add(Me.imgCheck1)
        Me.Controls.Add(Me.cmbB)
        Me.Controls.Add(Me.cmbA)
        Me.Controls.Add(Me.cmbC)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.imgWrong3)
        Me.Controls.Add(Me.imgWrong2)
        Me.Controls.Add(Me.cmdContinue)
        Me.Controls.Add(Me.cmdCheck)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.imgCheck3)
        Me.Controls.Add(Me.imgCheck2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmtask2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmtask2"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
