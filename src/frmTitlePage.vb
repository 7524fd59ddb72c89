' Serves as the game's entry screen. Main runs it as the application's main form, and mouse-over
' handlers swap the normal and highlighted button images. Load resets the shared progress values
' in Module1. Start hands control to the shared storyline form, and Exit ends the process.
Option Explicit On 
Option Strict On

Partial Public Class frmTitlePage

    <STAThread()> Public Shared Sub Main()
        Application.Run(New frmTitlePage())
    End Sub
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub


    ''' <summary>
    ''' The highlighted start image replaces the normal one, and PictureBox1's MouseMove restores
    ''' it.
    ''' </summary>
    Private Sub imgStart1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgStart1.MouseMove

        imgStart2.Visible = True
        imgStart1.Visible = False


    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove

        imgStart1.Visible = True
        imgStart2.Visible = False
        imgExit1.Visible = True
        imgExit2.Visible = False

    End Sub

    ''' <summary>
    ''' Hiding rather than closing keeps the main form, and so the application's message loop,
    ''' alive.
    ''' </summary>
    Private Sub imgStart2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgStart2.Click

        storyline.Show()
        Me.Hide()

    End Sub

    Private Sub frmTitlePage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Task = 0
        TaskCount = 0
        ProceedFlag = False

    End Sub


    Private Sub imgExit1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgExit1.MouseMove

        imgExit2.Visible = True
        imgExit1.Visible = False


    End Sub

    ''' <summary>
    ''' End stops the whole process at once, including every shared form.
    ''' </summary>
    Private Sub imgExit2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgExit2.Click
        End
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        boss1vid.Show()
        Me.Hide()

    End Sub
End Class
