Partial Public Class frmTitlePage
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
    Friend WithEvents imgExit2 As System.Windows.Forms.PictureBox
    Friend WithEvents imgExit1 As System.Windows.Forms.PictureBox
    Friend WithEvents imgStart1 As System.Windows.Forms.PictureBox
    Friend WithEvents imgStart2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmTitlePage))
        Me.imgExit2 = New System.Windows.Forms.PictureBox
        Me.imgExit1 = New System.Windows.Forms.PictureBox
        Me.imgStart1 = New System.Windows.Forms.PictureBox
        Me.imgStart2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'imgExit2
        '
        Me.imgExit2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgExit2.Image = CType(resources.GetObject("imgExit2.Image"), System.Drawing.Image)
        Me.imgExit2.Location = New System.Drawing.Point(120, 512)
        Me.imgExit2.Name = "imgExit2"
        Me.imgExit2.Size = New System.Drawing.Size(122, 48)
        Me.imgExit2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgExit2.TabIndex = 12
        Me.imgExit2.TabStop = False
        Me.imgExit2.Visible = False
        '
        'imgExit1
        '
        Me.imgExit1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgExit1.Image = CType(resources.GetObject("imgExit1.Image"), System.Drawing.Image)
        Me.imgExit1.Location = New System.Drawing.Point(120, 512)
        Me.imgExit1.Name = "imgExit1"
        Me.imgExit1.Size = New System.Drawing.Size(123, 49)
        Me.imgExit1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgExit1.TabIndex = 11
        Me.imgExit1.TabStop = False
        '
        'imgStart1
        '
        Me.imgStart1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgStart1.Image = CType(resources.GetObject("imgStart1.Image"), System.Drawing.Image)
        Me.imgStart1.Location = New System.Drawing.Point(116, 446)
        Me.imgStart1.Name = "imgStart1"
        Me.imgStart1.Size = New System.Drawing.Size(175, 52)
        Me.imgStart1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgStart1.TabIndex = 9
        Me.imgStart1.TabStop = False
        '
        'imgStart2
        '
        Me.imgStart2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgStart2.Image = CType(resources.GetObject("imgStart2.Image"), System.Drawing.Image)
        Me.imgStart2.Location = New System.Drawing.Point(116, 446)
        Me.imgStart2.Name = "imgStart2"
        Me.imgStart2.Size = New System.Drawing.Size(175, 52)
        Me.imgStart2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgStart2.TabIndex = 10
        Me.imgStart2.TabStop = False
        Me.imgStart2.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1024, 780)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'frmTitlePage
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1024, 780)
        Me.Controls.Add(Me.imgStart2)
        Me.Controls.Add(Me.imgExit2)
        Me.Controls.Add(Me.imgExit1)
        Me.Controls.Add(Me.imgStart1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmTitlePage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form2"
        Me.ResumeLayout(False)

    End Sub

End Class
