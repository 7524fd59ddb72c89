Module Module1


    ''' <summary>
    ''' Module fields are built on first use of the module, so the title page's Load creates every
    ''' screen at once; each stays a single reused instance.
    ''' </summary>
    Public storyline As New frmstoryline
    Public taskintro As New frmtaskintro
    Public calculator As New frmcalculator
    Public titlepage As New frmTitlePage
    Public draw As New frmDraw
    Public map As New frmMap
    Public gate As New frmGate
    Public Task As Integer
    Public task1 As New frmtask1
    Public task2 As New frmtask2
    Public task3 As New frmtask3
    Public task4 As New frmtask4
    Public task5 As New frmtask5
    Public task6 As New frmtask6
    Public task7 As New frmtask7
    Public task8 As New frmtask8
    Public task9 As New frmtask9
    Public boss1 As New frmBoss1
    Public boss12 As New frmBoss1Second
    Public boss1vid As New frmBoss1Vid
    Public boss2 As New frmBoss2
    Public boss2second As New frmBoss2Second
    Public boss2vid As New frmboss2vid
    Public hadesprep As New frmHadesPrep
    Public finish As New frmFinish
    ''' <summary>
    ''' PlaySound plays one sound per process, so separate instances do not overlap; a new call cuts
    ''' off the current one.
    ''' </summary>
    Public sound As New SoundClass
    Public sound1 As New SoundClass
    Public sound2 As New SoundClass
    Public sound3 As New SoundClass
    Public sound4 As New SoundClass
    Public sound5 As New SoundClass
    Public ProceedFlag As Boolean
    Public TaskCount As Integer


    'CLASS NAME: SoundClass
    'PURPOSE: PURELY SOUND EFFECTS


    Class SoundClass

#Region "vars"

        Declare Auto Function PlaySound Lib "winmm.dll" (ByVal name As String, ByVal hmod As Integer, ByVal flags As Integer) As Integer

        'The following constants are passed as the third parameter to the PlaySound function above
        Public Const SND_SYNC As Integer = &H0 'play synchronously (default)
        Public Const SND_ASYNC As Integer = &H1 'play asynchronously
        Public Const SND_FILENAME As Integer = &H20000 'name is a file name
        Public Const SND_RESOURCE As Integer = &H40004 'name is a resource name or atom	

#End Region

#Region "event handlers"

        Sub PlaySoundFile(ByVal filename As String)
            ' Returns at once; the result is ignored, so a failed play goes unreported.
            PlaySound(filename, 0, SND_ASYNC)
        End Sub

#End Region

    End Class 'class

End Module
