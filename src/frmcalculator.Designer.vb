<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmcalculator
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
        Me.txtDisplay = New System.Windows.Forms.TextBox
        Me.cmd7 = New System.Windows.Forms.Button
        Me.cmd8 = New System.Windows.Forms.Button
        Me.cmd9 = New System.Windows.Forms.Button
        Me.cmd4 = New System.Windows.Forms.Button
        Me.cmd5 = New System.Windows.Forms.Button
        Me.cmd6 = New System.Windows.Forms.Button
        Me.cmd1 = New System.Windows.Forms.Button
        Me.cmd2 = New System.Windows.Forms.Button
        Me.cmd3 = New System.Windows.Forms.Button
        Me.cmd0 = New System.Windows.Forms.Button
        Me.cmdPoint = New System.Windows.Forms.Button
        Me.cmdEquals = New System.Windows.Forms.Button
        Me.cmdDivide = New System.Windows.Forms.Button
        Me.cmdMultiply = New System.Windows.Forms.Button
        Me.cmdSubtract = New System.Windows.Forms.Button
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdClear = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtDisplay
        '
        Me.txtDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDisplay.Location = New System.Drawing.Point(8, 8)
        Me.txtDisplay.Name = "txtDisplay"
        Me.txtDisplay.Size = New System.Drawing.Size(172, 26)
        Me.txtDisplay.TabIndex = 0
        Me.txtDisplay.ReadOnly = True
        Me.txtDisplay.Text = "0"
        Me.txtDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmd7
        '
        Me.cmd7.BackColor = System.Drawing.Color.Gainsboro
        Me.cmd7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd7.ForeColor = System.Drawing.Color.Black
        Me.cmd7.Location = New System.Drawing.Point(8, 48)
        Me.cmd7.Name = "cmd7"
        Me.cmd7.Size = New System.Drawing.Size(40, 40)
        Me.cmd7.TabIndex = 1
        Me.cmd7.Text = "7"
        '
        'cmd8
        '
        Me.cmd8.BackColor = System.Drawing.Color.Gainsboro
        Me.cmd8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd8.ForeColor = System.Drawing.Color.Black
        Me.cmd8.Location = New System.Drawing.Point(52, 48)
        Me.cmd8.Name = "cmd8"
        Me.cmd8.Size = New System.Drawing.Size(40, 40)
        Me.cmd8.TabIndex = 2
        Me.cmd8.Text = "8"
        '
        'cmd9
        '
        Me.cmd9.BackColor = System.Drawing.Color.Gainsboro
        Me.cmd9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd9.ForeColor = System.Drawing.Color.Black
        Me.cmd9.Location = New System.Drawing.Point(96, 48)
        Me.cmd9.Name = "cmd9"
        Me.cmd9.Size = New System.Drawing.Size(40, 40)
        Me.cmd9.TabIndex = 3
        Me.cmd9.Text = "9"
        '
        'cmd4
        '
        Me.cmd4.BackColor = System.Drawing.Color.Gainsboro
        Me.cmd4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd4.ForeColor = System.Drawing.Color.Black
        Me.cmd4.Location = New System.Drawing.Point(8, 92)
        Me.cmd4.Name = "cmd4"
        Me.cmd4.Size = New System.Drawing.Size(40, 40)
        Me.cmd4.TabIndex = 4
        Me.cmd4.Text = "4"
        '
        'cmd5
        '
        Me.cmd5.BackColor = System.Drawing.Color.Gainsboro
        Me.cmd5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd5.ForeColor = System.Drawing.Color.Black
        Me.cmd5.Location = New System.Drawing.Point(52, 92)
        Me.cmd5.Name = "cmd5"
        Me.cmd5.Size = New System.Drawing.Size(40, 40)
        Me.cmd5.TabIndex = 5
        Me.cmd5.Text = "5"
        '
        'cmd6
        '
        Me.cmd6.BackColor = System.Drawing.Color.Gainsboro
        Me.cmd6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd6.ForeColor = System.Drawing.Color.Black
        Me.cmd6.Location = New System.Drawing.Point(96, 92)
        Me.cmd6.Name = "cmd6"
        Me.cmd6.Size = New System.Drawing.Size(40, 40)
        Me.cmd6.TabIndex = 6
        Me.cmd6.Text = "6"
        '
        'cmd1
        '
        Me.cmd1.BackColor = System.Drawing.Color.Gainsboro
        Me.cmd1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd1.ForeColor = System.Drawing.Color.Black
        Me.cmd1.Location = New System.Drawing.Point(8, 136)
        Me.cmd1.Name = "cmd1"
        Me.cmd1.Size = New System.Drawing.Size(40, 40)
        Me.cmd1.TabIndex = 7
        Me.cmd1.Text = "1"
        '
        'cmd2
        '
        Me.cmd2.BackColor = System.Drawing.Color.Gainsboro
        Me.cmd2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd2.ForeColor = System.Drawing.Color.Black
        Me.cmd2.Location = New System.Drawing.Point(52, 136)
        Me.cmd2.Name = "cmd2"
        Me.cmd2.Size = New System.Drawing.Size(40, 40)
        Me.cmd2.TabIndex = 8
        Me.cmd2.Text = "2"
        '
        'cmd3
        '
        Me.cmd3.BackColor = System.Drawing.Color.Gainsboro
        Me.cmd3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd3.ForeColor = System.Drawing.Color.Black
        Me.cmd3.Location = New System.Drawing.Point(96, 136)
        Me.cmd3.Name = "cmd3"
        Me.cmd3.Size = New System.Drawing.Size(40, 40)
        Me.cmd3.TabIndex = 9
        Me.cmd3.Text = "3"
        '
        'cmd0
        '
        Me.cmd0.BackColor = System.Drawing.Color.Gainsboro
        Me.cmd0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd0.ForeColor = System.Drawing.Color.Black
        Me.cmd0.Location = New System.Drawing.Point(8, 180)
        Me.cmd0.Name = "cmd0"
        Me.cmd0.Size = New System.Drawing.Size(40, 40)
        Me.cmd0.TabIndex = 10
        Me.cmd0.Text = "0"
        '
        'cmdPoint
        '
        Me.cmdPoint.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdPoint.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPoint.ForeColor = System.Drawing.Color.Black
        Me.cmdPoint.Location = New System.Drawing.Point(52, 180)
        Me.cmdPoint.Name = "cmdPoint"
        Me.cmdPoint.Size = New System.Drawing.Size(40, 40)
        Me.cmdPoint.TabIndex = 11
        Me.cmdPoint.Text = "."
        '
        'cmdEquals
        '
        Me.cmdEquals.BackColor = System.Drawing.Color.SteelBlue
        Me.cmdEquals.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEquals.ForeColor = System.Drawing.Color.White
        Me.cmdEquals.Location = New System.Drawing.Point(96, 180)
        Me.cmdEquals.Name = "cmdEquals"
        Me.cmdEquals.Size = New System.Drawing.Size(40, 40)
        Me.cmdEquals.TabIndex = 12
        Me.cmdEquals.Text = "="
        '
        'cmdDivide
        '
        Me.cmdDivide.BackColor = System.Drawing.Color.SteelBlue
        Me.cmdDivide.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDivide.ForeColor = System.Drawing.Color.White
        Me.cmdDivide.Location = New System.Drawing.Point(140, 48)
        Me.cmdDivide.Name = "cmdDivide"
        Me.cmdDivide.Size = New System.Drawing.Size(40, 40)
        Me.cmdDivide.TabIndex = 13
        Me.cmdDivide.Text = "/"
        '
        'cmdMultiply
        '
        Me.cmdMultiply.BackColor = System.Drawing.Color.SteelBlue
        Me.cmdMultiply.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMultiply.ForeColor = System.Drawing.Color.White
        Me.cmdMultiply.Location = New System.Drawing.Point(140, 92)
        Me.cmdMultiply.Name = "cmdMultiply"
        Me.cmdMultiply.Size = New System.Drawing.Size(40, 40)
        Me.cmdMultiply.TabIndex = 14
        Me.cmdMultiply.Text = "x"
        '
        'cmdSubtract
        '
        Me.cmdSubtract.BackColor = System.Drawing.Color.SteelBlue
        Me.cmdSubtract.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSubtract.ForeColor = System.Drawing.Color.White
        Me.cmdSubtract.Location = New System.Drawing.Point(140, 136)
        Me.cmdSubtract.Name = "cmdSubtract"
        Me.cmdSubtract.Size = New System.Drawing.Size(40, 40)
        Me.cmdSubtract.TabIndex = 15
        Me.cmdSubtract.Text = "-"
        '
        'cmdAdd
        '
        Me.cmdAdd.BackColor = System.Drawing.Color.SteelBlue
        Me.cmdAdd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdd.ForeColor = System.Drawing.Color.White
        Me.cmdAdd.Location = New System.Drawing.Point(140, 180)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(40, 40)
        Me.cmdAdd.TabIndex = 16
        Me.cmdAdd.Text = "+"
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.Color.Firebrick
        Me.cmdClear.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.Color.White
        Me.cmdClear.Location = New System.Drawing.Point(8, 224)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(172, 32)
        Me.cmdClear.TabIndex = 17
        Me.cmdClear.Text = "C"
        '
        'frmcalculator
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(188, 264)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtDisplay)
        Me.Controls.Add(Me.cmd7)
        Me.Controls.Add(Me.cmd8)
        Me.Controls.Add(Me.cmd9)
        Me.Controls.Add(Me.cmd4)
        Me.Controls.Add(Me.cmd5)
        Me.Controls.Add(Me.cmd6)
        Me.Controls.Add(Me.cmd1)
        Me.Controls.Add(Me.cmd2)
        Me.Controls.Add(Me.cmd3)
        Me.Controls.Add(Me.cmd0)
        Me.Controls.Add(Me.cmdPoint)
        Me.Controls.Add(Me.cmdEquals)
        Me.Controls.Add(Me.cmdDivide)
        Me.Controls.Add(Me.cmdMultiply)
        Me.Controls.Add(Me.cmdSubtract)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdClear)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(836, 0)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.Name = "frmcalculator"
        Me.Text = "frmcalculator"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtDisplay As System.Windows.Forms.TextBox
    Friend WithEvents cmd7 As System.Windows.Forms.Button
    Friend WithEvents cmd8 As System.Windows.Forms.Button
    Friend WithEvents cmd9 As System.Windows.Forms.Button
    Friend WithEvents cmd4 As System.Windows.Forms.Button
    Friend WithEvents cmd5 As System.Windows.Forms.Button
    Friend WithEvents cmd6 As System.Windows.Forms.Button
    Friend WithEvents cmd1 As System.Windows.Forms.Button
    Friend WithEvents cmd2 As System.Windows.Forms.Button
    Friend WithEvents cmd3 As System.Windows.Forms.Button
    Friend WithEvents cmd0 As System.Windows.Forms.Button
    Friend WithEvents cmdPoint As System.Windows.Forms.Button
    Friend WithEvents cmdEquals As System.Windows.Forms.Button
    Friend WithEvents cmdDivide As System.Windows.Forms.Button
    Friend WithEvents cmdMultiply As System.Windows.Forms.Button
    Friend WithEvents cmdSubtract As System.Windows.Forms.Button
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdClear As System.Windows.Forms.Button
End Class
