<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmtask6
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmtask6))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtanswera = New System.Windows.Forms.TextBox
        Me.lblunita = New System.Windows.Forms.Label
        Me.imgCheck1 = New System.Windows.Forms.PictureBox
        Me.imgWrong1 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtanswerb = New System.Windows.Forms.TextBox
        Me.lblunitb = New System.Windows.Forms.Label
        Me.imgCheck2 = New System.Windows.Forms.PictureBox
        Me.imgWrong2 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtanswerc = New System.Windows.Forms.TextBox
        Me.lblunitc = New System.Windows.Forms.Label
        Me.imgCheck3 = New System.Windows.Forms.PictureBox
        Me.imgWrong3 = New System.Windows.Forms.PictureBox
        Me.cmdCheck = New System.Windows.Forms.Button
        Me.cmdContinue = New System.Windows.Forms.Button
        Me.cmdPegasus = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(96, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(832, 48)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Finding a Missing Side"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkOrchid
        Me.Label2.Location = New System.Drawing.Point(96, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(832, 80)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Hint:  take the sides you know away from the perimeter."
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(96, 256)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(832, 32)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Questions:  Find the missing side"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(96, 304)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(560, 64)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "a) A square has a perimeter of 36 cm. How long is one side?"
        '
        'txtanswera
        '
        Me.txtanswera.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtanswera.Location = New System.Drawing.Point(672, 304)
        Me.txtanswera.Name = "txtanswera"
        Me.txtanswera.Size = New System.Drawing.Size(64, 26)
        Me.txtanswera.TabIndex = 4
        '
        'lblunita
        '
        Me.lblunita.BackColor = System.Drawing.Color.White
        Me.lblunita.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblunita.Location = New System.Drawing.Point(736, 308)
        Me.lblunita.Name = "lblunita"
        Me.lblunita.Size = New System.Drawing.Size(48, 24)
        Me.lblunita.TabIndex = 5
        Me.lblunita.Text = "cm"
        '
        'imgCheck1
        '
        Me.imgCheck1.Image = CType(resources.GetObject("imgCheck1.Image"), System.Drawing.Image)
        Me.imgCheck1.Location = New System.Drawing.Point(784, 304)
        Me.imgCheck1.Name = "imgCheck1"
        Me.imgCheck1.Size = New System.Drawing.Size(26, 30)
        Me.imgCheck1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCheck1.TabIndex = 6
        Me.imgCheck1.TabStop = False
        Me.imgCheck1.Visible = False
        '
        'imgWrong1
        '
        Me.imgWrong1.Image = CType(resources.GetObject("imgWrong1.Image"), System.Drawing.Image)
        Me.imgWrong1.Location = New System.Drawing.Point(784, 304)
        Me.imgWrong1.Name = "imgWrong1"
        Me.imgWrong1.Size = New System.Drawing.Size(26, 30)
        Me.imgWrong1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWrong1.TabIndex = 7
        Me.imgWrong1.TabStop = False
        Me.imgWrong1.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(96, 376)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(560, 64)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "b) A rectangle has a perimeter of 20 m and a length of 6 m. What is its width?"
        '
        'txtanswerb
        '
        Me.txtanswerb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtanswerb.Location = New System.Drawing.Point(672, 376)
        Me.txtanswerb.Name = "txtanswerb"
        Me.txtanswerb.Size = New System.Drawing.Size(64, 26)
        Me.txtanswerb.TabIndex = 9
        '
        'lblunitb
        '
        Me.lblunitb.BackColor = System.Drawing.Color.White
        Me.lblunitb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblunitb.Location = New System.Drawing.Point(736, 380)
        Me.lblunitb.Name = "lblunitb"
        Me.lblunitb.Size = New System.Drawing.Size(48, 24)
        Me.lblunitb.TabIndex = 10
        Me.lblunitb.Text = "m"
        '
        'imgCheck2
        '
        Me.imgCheck2.Image = CType(resources.GetObject("imgCheck2.Image"), System.Drawing.Image)
        Me.imgCheck2.Location = New System.Drawing.Point(784, 376)
        Me.imgCheck2.Name = "imgCheck2"
        Me.imgCheck2.Size = New System.Drawing.Size(26, 30)
        Me.imgCheck2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCheck2.TabIndex = 11
        Me.imgCheck2.TabStop = False
        Me.imgCheck2.Visible = False
        '
        'imgWrong2
        '
        Me.imgWrong2.Image = CType(resources.GetObject("imgWrong2.Image"), System.Drawing.Image)
        Me.imgWrong2.Location = New System.Drawing.Point(784, 376)
        Me.imgWrong2.Name = "imgWrong2"
        Me.imgWrong2.Size = New System.Drawing.Size(26, 30)
        Me.imgWrong2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWrong2.TabIndex = 12
        Me.imgWrong2.TabStop = False
        Me.imgWrong2.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(96, 448)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(560, 64)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "c) A triangle has a perimeter of 15 cm. Two sides are 4 cm and 5 cm. How long is the third side?"
        '
        'txtanswerc
        '
        Me.txtanswerc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtanswerc.Location = New System.Drawing.Point(672, 448)
        Me.txtanswerc.Name = "txtanswerc"
        Me.txtanswerc.Size = New System.Drawing.Size(64, 26)
        Me.txtanswerc.TabIndex = 14
        '
        'lblunitc
        '
        Me.lblunitc.BackColor = System.Drawing.Color.White
        Me.lblunitc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblunitc.Location = New System.Drawing.Point(736, 452)
        Me.lblunitc.Name = "lblunitc"
        Me.lblunitc.Size = New System.Drawing.Size(48, 24)
        Me.lblunitc.TabIndex = 15
        Me.lblunitc.Text = "cm"
        '
        'imgCheck3
        '
        Me.imgCheck3.Image = CType(resources.GetObject("imgCheck3.Image"), System.Drawing.Image)
        Me.imgCheck3.Location = New System.Drawing.Point(784, 448)
        Me.imgCheck3.Name = "imgCheck3"
        Me.imgCheck3.Size = New System.Drawing.Size(26, 30)
        Me.imgCheck3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCheck3.TabIndex = 16
        Me.imgCheck3.TabStop = False
        Me.imgCheck3.Visible = False
        '
        'imgWrong3
        '
        Me.imgWrong3.Image = CType(resources.GetObject("imgWrong3.Image"), System.Drawing.Image)
        Me.imgWrong3.Location = New System.Drawing.Point(784, 448)
        Me.imgWrong3.Name = "imgWrong3"
        Me.imgWrong3.Size = New System.Drawing.Size(26, 30)
        Me.imgWrong3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWrong3.TabIndex = 17
        Me.imgWrong3.TabStop = False
        Me.imgWrong3.Visible = False
        '
        'cmdCheck
        '
        Me.cmdCheck.BackColor = System.Drawing.Color.SteelBlue
        Me.cmdCheck.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCheck.ForeColor = System.Drawing.Color.White
        Me.cmdCheck.Location = New System.Drawing.Point(96, 544)
        Me.cmdCheck.Name = "cmdCheck"
        Me.cmdCheck.Size = New System.Drawing.Size(184, 40)
        Me.cmdCheck.TabIndex = 18
        Me.cmdCheck.Text = "Check"
        '
        'cmdContinue
        '
        Me.cmdContinue.BackColor = System.Drawing.Color.SteelBlue
        Me.cmdContinue.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdContinue.ForeColor = System.Drawing.Color.White
        Me.cmdContinue.Location = New System.Drawing.Point(296, 544)
        Me.cmdContinue.Name = "cmdContinue"
        Me.cmdContinue.Size = New System.Drawing.Size(184, 40)
        Me.cmdContinue.TabIndex = 19
        Me.cmdContinue.Text = "Continue Adventure!"
        Me.cmdContinue.Visible = False
        '
        'cmdPegasus
        '
        Me.cmdPegasus.BackColor = System.Drawing.Color.White
        Me.cmdPegasus.BackgroundImage = CType(resources.GetObject("cmdPegasus.BackgroundImage"), System.Drawing.Image)
        Me.cmdPegasus.Location = New System.Drawing.Point(864, 544)
        Me.cmdPegasus.Name = "cmdPegasus"
        Me.cmdPegasus.Size = New System.Drawing.Size(64, 72)
        Me.cmdPegasus.TabIndex = 20
        '
        'frmtask6
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1024, 780)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtanswera)
        Me.Controls.Add(Me.lblunita)
        Me.Controls.Add(Me.imgCheck1)
        Me.Controls.Add(Me.imgWrong1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtanswerb)
        Me.Controls.Add(Me.lblunitb)
        Me.Controls.Add(Me.imgCheck2)
        Me.Controls.Add(Me.imgWrong2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtanswerc)
        Me.Controls.Add(Me.lblunitc)
        Me.Controls.Add(Me.imgCheck3)
        Me.Controls.Add(Me.imgWrong3)
        Me.Controls.Add(Me.cmdCheck)
        Me.Controls.Add(Me.cmdContinue)
        Me.Controls.Add(Me.cmdPegasus)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Name = "frmtask6"
        Me.Text = "frmtask6"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtanswera As System.Windows.Forms.TextBox
    Friend WithEvents lblunita As System.Windows.Forms.Label
    Friend WithEvents imgCheck1 As System.Windows.Forms.PictureBox
    Friend WithEvents imgWrong1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtanswerb As System.Windows.Forms.TextBox
    Friend WithEvents lblunitb As System.Windows.Forms.Label
    Friend WithEvents imgCheck2 As System.Windows.Forms.PictureBox
    Friend WithEvents imgWrong2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtanswerc As System.Windows.Forms.TextBox
    Friend WithEvents lblunitc As System.Windows.Forms.Label
    Friend WithEvents imgCheck3 As System.Windows.Forms.PictureBox
    Friend WithEvents imgWrong3 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCheck As System.Windows.Forms.Button
    Friend WithEvents cmdContinue As System.Windows.Forms.Button
    Friend WithEvents cmdPegasus As System.Windows.Forms.Button
End Class
