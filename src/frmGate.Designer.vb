Partial Class frmGate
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
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdCheck As System.Windows.Forms.Button
    Friend WithEvents txtanswerc As System.Windows.Forms.TextBox
    Friend WithEvents imgwrong3 As System.Windows.Forms.PictureBox
    Friend WithEvents imgcheck3 As System.Windows.Forms.PictureBox
    Friend WithEvents txtanswerb As System.Windows.Forms.TextBox
    Friend WithEvents imgwrong2 As System.Windows.Forms.PictureBox
    Friend WithEvents imgcheck2 As System.Windows.Forms.PictureBox
    Friend WithEvents txtanswera As System.Windows.Forms.TextBox
    Friend WithEvents lblunits As System.Windows.Forms.Label
    Friend WithEvents imgWrong1 As System.Windows.Forms.PictureBox
    Friend WithEvents imgCheck1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdContinue As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmGate))
        Me.cmdCheck = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtanswerc = New System.Windows.Forms.TextBox
        Me.imgwrong3 = New System.Windows.Forms.PictureBox
        Me.imgcheck3 = New System.Windows.Forms.PictureBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtanswerb = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.imgwrong2 = New System.Windows.Forms.PictureBox
        Me.imgcheck2 = New System.Windows.Forms.PictureBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtanswera = New System.Windows.Forms.TextBox
        Me.lblunits = New System.Windows.Forms.Label
        Me.imgWrong1 = New System.Windows.Forms.PictureBox
        Me.imgCheck1 = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.cmdContinue = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cmdCheck
        '
        Me.cmdCheck.BackColor = System.Drawing.Color.SaddleBrown
        Me.cmdCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCheck.Location = New System.Drawing.Point(384, 416)
        Me.cmdCheck.Name = "cmdCheck"
        Me.cmdCheck.Size = New System.Drawing.Size(248, 48)
        Me.cmdCheck.TabIndex = 2
        Me.cmdCheck.Text = "Check"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(64, 472)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 24)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "A"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(64, 496)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(216, 216)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 5
        Me.PictureBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(352, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 24)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "B"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(688, 496)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(280, 240)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 7
        Me.PictureBox3.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(720, 472)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 24)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "C"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(360, 104)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(318, 149)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(40, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(968, 48)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "What is the area of each shape?"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(800, 432)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 24)
        Me.Label16.TabIndex = 112
        Me.Label16.Text = "Answer:"
        '
        'txtanswerc
        '
        Me.txtanswerc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtanswerc.Location = New System.Drawing.Point(800, 464)
        Me.txtanswerc.Name = "txtanswerc"
        Me.txtanswerc.Size = New System.Drawing.Size(48, 26)
        Me.txtanswerc.TabIndex = 111
        Me.txtanswerc.Text = ""
        '
        'imgwrong3
        '
        Me.imgwrong3.Image = CType(resources.GetObject("imgwrong3.Image"), System.Drawing.Image)
        Me.imgwrong3.Location = New System.Drawing.Point(888, 432)
        Me.imgwrong3.Name = "imgwrong3"
        Me.imgwrong3.Size = New System.Drawing.Size(26, 30)
        Me.imgwrong3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgwrong3.TabIndex = 108
        Me.imgwrong3.TabStop = False
        Me.imgwrong3.Visible = False
        '
        'imgcheck3
        '
        Me.imgcheck3.Image = CType(resources.GetObject("imgcheck3.Image"), System.Drawing.Image)
        Me.imgcheck3.Location = New System.Drawing.Point(888, 432)
        Me.imgcheck3.Name = "imgcheck3"
        Me.imgcheck3.Size = New System.Drawing.Size(26, 30)
        Me.imgcheck3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgcheck3.TabIndex = 109
        Me.imgcheck3.TabStop = False
        Me.imgcheck3.Visible = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(648, 216)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 24)
        Me.Label14.TabIndex = 107
        Me.Label14.Text = "Answer:"
        '
        'txtanswerb
        '
        Me.txtanswerb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtanswerb.Location = New System.Drawing.Point(648, 240)
        Me.txtanswerb.Name = "txtanswerb"
        Me.txtanswerb.Size = New System.Drawing.Size(48, 26)
        Me.txtanswerb.TabIndex = 106
        Me.txtanswerb.Text = ""
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(704, 248)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 24)
        Me.Label15.TabIndex = 105
        Me.Label15.Text = "cm"
        '
        'imgwrong2
        '
        Me.imgwrong2.Image = CType(resources.GetObject("imgwrong2.Image"), System.Drawing.Image)
        Me.imgwrong2.Location = New System.Drawing.Point(728, 216)
        Me.imgwrong2.Name = "imgwrong2"
        Me.imgwrong2.Size = New System.Drawing.Size(26, 30)
        Me.imgwrong2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgwrong2.TabIndex = 103
        Me.imgwrong2.TabStop = False
        Me.imgwrong2.Visible = False
        '
        'imgcheck2
        '
        Me.imgcheck2.Image = CType(resources.GetObject("imgcheck2.Image"), System.Drawing.Image)
        Me.imgcheck2.Location = New System.Drawing.Point(728, 216)
        Me.imgcheck2.Name = "imgcheck2"
        Me.imgcheck2.Size = New System.Drawing.Size(26, 30)
        Me.imgcheck2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgcheck2.TabIndex = 104
        Me.imgcheck2.TabStop = False
        Me.imgcheck2.Visible = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(120, 432)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 24)
        Me.Label13.TabIndex = 102
        Me.Label13.Text = "Answer:"
        '
        'txtanswera
        '
        Me.txtanswera.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtanswera.Location = New System.Drawing.Point(120, 456)
        Me.txtanswera.Name = "txtanswera"
        Me.txtanswera.Size = New System.Drawing.Size(48, 26)
        Me.txtanswera.TabIndex = 101
        Me.txtanswera.Text = ""
        '
        'lblunits
        '
        Me.lblunits.BackColor = System.Drawing.Color.Transparent
        Me.lblunits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblunits.Location = New System.Drawing.Point(176, 464)
        Me.lblunits.Name = "lblunits"
        Me.lblunits.Size = New System.Drawing.Size(128, 24)
        Me.lblunits.TabIndex = 100
        Me.lblunits.Text = "Square units"
        '
        'imgWrong1
        '
        Me.imgWrong1.Image = CType(resources.GetObject("imgWrong1.Image"), System.Drawing.Image)
        Me.imgWrong1.Location = New System.Drawing.Point(200, 424)
        Me.imgWrong1.Name = "imgWrong1"
        Me.imgWrong1.Size = New System.Drawing.Size(26, 30)
        Me.imgWrong1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWrong1.TabIndex = 98
        Me.imgWrong1.TabStop = False
        Me.imgWrong1.Visible = False
        '
        'imgCheck1
        '
        Me.imgCheck1.Image = CType(resources.GetObject("imgCheck1.Image"), System.Drawing.Image)
        Me.imgCheck1.Location = New System.Drawing.Point(200, 424)
        Me.imgCheck1.Name = "imgCheck1"
        Me.imgCheck1.Size = New System.Drawing.Size(26, 30)
        Me.imgCheck1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCheck1.TabIndex = 99
        Me.imgCheck1.TabStop = False
        Me.imgCheck1.Visible = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(856, 472)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 24)
        Me.Label17.TabIndex = 110
        Me.Label17.Text = "cm"
        '
        'cmdContinue
        '
        Me.cmdContinue.BackColor = System.Drawing.Color.SaddleBrown
        Me.cmdContinue.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdContinue.Location = New System.Drawing.Point(384, 488)
        Me.cmdContinue.Name = "cmdContinue"
        Me.cmdContinue.Size = New System.Drawing.Size(248, 48)
        Me.cmdContinue.TabIndex = 113
        Me.cmdContinue.Text = "Enter"
        Me.cmdContinue.Visible = False
        '
        'frmGate
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1024, 780)
        Me.Controls.Add(Me.cmdContinue)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtanswerc)
        Me.Controls.Add(Me.imgwrong3)
        Me.Controls.Add(Me.imgcheck3)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtanswerb)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.imgwrong2)
        Me.Controls.Add(Me.imgcheck2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtanswera)
        Me.Controls.Add(Me.lblunits)
        Me.Controls.Add(Me.imgWrong1)
        Me.Controls.Add(Me.imgCheck1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdCheck)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmGate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmGate"
        Me.ResumeLayout(False)

    End Sub

End Class
