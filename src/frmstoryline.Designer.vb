<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmstoryline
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdBegin = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(112, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(800, 440)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Hades, lord of the underworld, wants to rule Mount Olympus. Only Hercules can stop him, but first he must learn to measure as the gods do. Phil will teach him on a journey across Greece: at each station Hercules learns about length, perimeter or area. On the way he must outwit the Cyclops and the Centaur, open the gate to the underworld and, riding Pegasus, fight Hades himself."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdBegin
        '
        Me.cmdBegin.BackColor = System.Drawing.Color.SteelBlue
        Me.cmdBegin.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBegin.ForeColor = System.Drawing.Color.White
        Me.cmdBegin.Location = New System.Drawing.Point(420, 600)
        Me.cmdBegin.Name = "cmdBegin"
        Me.cmdBegin.Size = New System.Drawing.Size(184, 40)
        Me.cmdBegin.TabIndex = 1
        Me.cmdBegin.Text = "Begin Adventure!"
        '
        'frmstoryline
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1024, 780)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdBegin)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Name = "frmstoryline"
        Me.Text = "frmstoryline"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdBegin As System.Windows.Forms.Button
End Class
