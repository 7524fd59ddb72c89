Partial Class frmtask8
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
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents imgWrong3 As System.Windows.Forms.PictureBox
    Friend WithEvents imgWrong2 As System.Windows.Forms.PictureBox
    Friend WithEvents imgWrong1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbC As System.Windows.Forms.ComboBox
    Friend WithEvents cmbB As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbA As System.Windows.Forms.ComboBox
    Friend WithEvents imgCheck3 As System.Windows.Forms.PictureBox
    Friend WithEvents imgCheck2 As System.Windows.Forms.PictureBox
    Friend WithEvents imgCheck1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdContinue As System.Windows.Forms.Button
    Friend WithEvents cmdCheck As System.Windows.Forms.Button
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cmdPegasus As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmtask8))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.imgWrong3 = New System.Windows.Forms.PictureBox
        Me.imgWrong2 = New System.Windows.Forms.PictureBox
        Me.imgWrong1 = New System.Windows.Forms.PictureBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmbC = New System.Windows.Forms.ComboBox
        Me.cmbB = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbA = New System.Windows.Forms.ComboBox
        Me.imgCheck3 = New System.Windows.Forms.PictureBox
        Me.imgCheck2 = New System.Windows.Forms.PictureBox
        Me.imgCheck1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdContinue = New System.Windows.Forms.Button
        Me.cmdCheck = New System.Windows.Forms.Button
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.cmdPegasus = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.PictureBox7)
        Me.Panel1.Controls.Add(Me.PictureBox8)
        Me.Panel1.Location = New System.Drawing.Point(0, 624)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1048, 204)
        Me.Panel1.TabIndex = 115
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label15.Location = New System.Drawing.Point(200, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(464, 32)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "1 m = 100 cm "
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label14.Location = New System.Drawing.Point(200, 56)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(464, 32)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "1 km = 1000 m"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label12.Location = New System.Drawing.Point(200, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(464, 32)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Hint:  Remember"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(144, 8)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(544, 136)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 5
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Gainsboro
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(896, 8)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 2
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Gainsboro
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 1
        Me.PictureBox8.TabStop = False
        '
        'imgWrong3
        '
        Me.imgWrong3.Image = CType(resources.GetObject("imgWrong3.Image"), System.Drawing.Image)
        Me.imgWrong3.Location = New System.Drawing.Point(528, 568)
        Me.imgWrong3.Name = "imgWrong3"
        Me.imgWrong3.Size = New System.Drawing.Size(26, 30)
        Me.imgWrong3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWrong3.TabIndex = 124
        Me.imgWrong3.TabStop = False
        Me.imgWrong3.Visible = False
        '
        'imgWrong2
        '
        Me.imgWrong2.Image = CType(resources.GetObject("imgWrong2.Image"), System.Drawing.Image)
        Me.imgWrong2.Location = New System.Drawing.Point(528, 536)
        Me.imgWrong2.Name = "imgWrong2"
        Me.imgWrong2.Size = New System.Drawing.Size(26, 30)
        Me.imgWrong2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWrong2.TabIndex = 123
        Me.imgWrong2.TabStop = False
        Me.imgWrong2.Visible = False
        '
        'imgWrong1
        '
        Me.imgWrong1.Image = CType(resources.GetObject("imgWrong1.Image"), System.Drawing.Image)
        Me.imgWrong1.Location = New System.Drawing.Point(528, 504)
        Me.imgWrong1.Name = "imgWrong1"
        Me.imgWrong1.Size = New System.Drawing.Size(26, 30)
        Me.imgWrong1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWrong1.TabIndex = 122
        Me.imgWrong1.TabStop = False
        Me.imgWrong1.Visible = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(160, 536)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(192, 24)
        Me.Label11.TabIndex = 121
        Me.Label11.Text = "b) Bridge across a river? "
        '
        'cmbC
        '
        Me.cmbC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbC.Items.AddRange(New Object() {"Square centimetre", "Square metre", "Square kilometre"})
        Me.cmbC.Location = New System.Drawing.Point(352, 568)
        Me.cmbC.MaxDropDownItems = 3
        Me.cmbC.Name = "cmbC"
        Me.cmbC.Size = New System.Drawing.Size(176, 28)
        Me.cmbC.TabIndex = 120
        '
        'cmbB
        '
        Me.cmbB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbB.Items.AddRange(New Object() {"Square centimetre", "Square metre", "Square kilometre"})
        Me.cmbB.Location = New System.Drawing.Point(352, 536)
        Me.cmbB.MaxDropDownItems = 3
        Me.cmbB.Name = "cmbB"
        Me.cmbB.Size = New System.Drawing.Size(176, 28)
        Me.cmbB.TabIndex = 118
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(160, 568)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(200, 24)
        Me.Label10.TabIndex = 119
        Me.Label10.Text = "c) The country of Greece"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(160, 504)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(192, 24)
        Me.Label9.TabIndex = 117
        Me.Label9.Text = "a) Herc Dollar Bill ?"
        '
        'cmbA
        '
        Me.cmbA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbA.Items.AddRange(New Object() {"Square centimetre", "Square metre", "Square kilometre"})
        Me.cmbA.Location = New System.Drawing.Point(352, 504)
        Me.cmbA.MaxDropDownItems = 3
        Me.cmbA.Name = "cmbA"
        Me.cmbA.Size = New System.Drawing.Size(176, 28)
        Me.cmbA.TabIndex = 116
        '
        'imgCheck3
        '
        Me.imgCheck3.Image = CType(resources.GetObject("imgCheck3.Image"), System.Drawing.Image)
        Me.imgCheck3.Location = New System.Drawing.Point(528, 568)
        Me.imgCheck3.Name = "imgCheck3"
        Me.imgCheck3.Size = New System.Drawing.Size(26, 30)
        Me.imgCheck3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCheck3.TabIndex = 127
        Me.imgCheck3.TabStop = False
        Me.imgCheck3.Visible = False
        '
        'imgCheck2
        '
        Me.imgCheck2.Image = CType(resources.GetObject("imgCheck2.Image"), System.Drawing.Image)
        Me.imgCheck2.Location = New System.Drawing.Point(528, 536)
        Me.imgCheck2.Name = "imgCheck2"
        Me.imgCheck2.Size = New System.Drawing.Size(26, 30)
        Me.imgCheck2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCheck2.TabIndex = 126
        Me.imgCheck2.TabStop = False
        Me.imgCheck2.Visible = False
        '
        'imgCheck1
        '
        Me.imgCheck1.Image = CType(resources.GetObject("imgCheck1.Image"), System.Drawing.Image)
        Me.imgCheck1.Location = New System.Drawing.Point(528, 504)
        Me.imgCheck1.Name = "imgCheck1"
        Me.imgCheck1.Size = New System.Drawing.Size(26, 30)
        Me.imgCheck1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCheck1.TabIndex = 125
        Me.imgCheck1.TabStop = False
        Me.imgCheck1.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(208, 440)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(728, 48)
        Me.Label1.TabIndex = 128
        Me.Label1.Text = "What square unit would you use the measure each area with, square centimeter, squ" & _
        "are meter, or square kilometer  "
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(80, 440)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 32)
        Me.Label2.TabIndex = 129
        Me.Label2.Text = "Questions: "
        '
        'cmdContinue
        '
        Me.cmdContinue.BackColor = System.Drawing.Color.SteelBlue
        Me.cmdContinue.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdContinue.ForeColor = System.Drawing.Color.White
        Me.cmdContinue.Location = New System.Drawing.Point(608, 552)
        Me.cmdContinue.Name = "cmdContinue"
        Me.cmdContinue.Size = New System.Drawing.Size(184, 40)
        Me.cmdContinue.TabIndex = 191
        Me.cmdContinue.Text = "Continue Adventure!"
        Me.cmdContinue.Visible = False
        '
        'cmdCheck
        '
        Me.cmdCheck.BackColor = System.Drawing.Color.SteelBlue
        Me.cmdCheck.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCheck.ForeColor = System.Drawing.Color.White
        Me.cmdCheck.Location = New System.Drawing.Point(608, 504)
        Me.cmdCheck.Name = "cmdCheck"
        Me.cmdCheck.Size = New System.Drawing.Size(184, 40)
        Me.cmdCheck.TabIndex = 190
        Me.cmdCheck.Text = "Check"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(392, 96)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(240, 40)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 192
        Me.PictureBox5.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(88, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(832, 64)
        Me.Label3.TabIndex = 193
        Me.Label3.Text = "Measuring Area with Square Centimetres, Square Metres, and Square Kilometres "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkOrchid
        Me.Label4.Location = New System.Drawing.Point(88, 232)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(488, 24)
        Me.Label4.TabIndex = 194
        Me.Label4.Text = "Square Centimetre - A standard unit for measuring area"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkOrchid
        Me.Label5.Location = New System.Drawing.Point(88, 296)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(488, 24)
        Me.Label5.TabIndex = 195
        Me.Label5.Text = "Square Metre - A standard unit for measuring area"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkOrchid
        Me.Label6.Location = New System.Drawing.Point(88, 360)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(488, 24)
        Me.Label6.TabIndex = 196
        Me.Label6.Text = "Square Kilometre - A standard unit for measuring area"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(664, 232)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(272, 48)
        Me.Label7.TabIndex = 197
        Me.Label7.Text = "A square with sides 1 cm has an area of 1 square centimetre"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(664, 304)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(272, 48)
        Me.Label8.TabIndex = 198
        Me.Label8.Text = "A square with sides 1 m has an area of 1 square metre"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(664, 376)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(272, 48)
        Me.Label13.TabIndex = 199
        Me.Label13.Text = "A square with sides 1 km has an area of 1 square kilometre"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdPegasus
        '
        Me.cmdPegasus.BackColor = System.Drawing.Color.White
        Me.cmdPegasus.BackgroundImage = CType(resources.GetObject("cmdPegasus.BackgroundImage"), System.Drawing.Image)
        Me.cmdPegasus.Location = New System.Drawing.Point(864, 544)
        Me.cmdPegasus.Name = "cmdPegasus"
        Me.cmdPegasus.Size = New System.Drawing.Size(64, 72)
        Me.cmdPegasus.TabIndex = 200
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(560, 208)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(114, 76)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 201
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(560, 280)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(114, 76)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 202
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(560, 352)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(114, 76)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 203
        Me.PictureBox3.TabStop = False
        '
        'frmtask8
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1024, 780)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.cmdPegasus)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.cmdContinue)
        Me.Controls.Add(Me.cmdCheck)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.imgWrong3)
        Me.Controls.Add(Me.imgWrong2)
        Me.Controls.Add(Me.imgWrong1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cmbC)
        Me.Controls.Add(Me.cmbB)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cmbA)
        Me.Controls.Add(Me.imgCheck3)
        Me.Controls.Add(Me.imgCheck2)
        Me.Controls.Add(Me.imgCheck1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmtask8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmtask8"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
