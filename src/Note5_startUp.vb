Imports System.IO
Public Class Note5_startUp
    Dim fadePercent As Short = 0
    ''' <summary>
    ''' All three paths point to a Note folder under the current user's profile, built from
    ''' environment variables when the form is created.
    ''' </summary>
    Dim dirPath As String = Environ("SystemDrive") & "\Users\" & Environ("UserName") & "\Note"
    Dim optionPath As String = Environ("SystemDrive") & "\Users\" & Environ("UserName") & "\Note\option.ini"
    Dim notePath As String = Environ("SystemDrive") & "\Users\" & Environ("UserName") & "\Note\note.ini"
    Private Sub Note5_startUp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The folder must exist before the files below can be opened for output.
        If My.Computer.FileSystem.DirectoryExists(dirPath) Then
        Else
            My.Computer.FileSystem.CreateDirectory(dirPath)
        End If
        If My.Computer.FileSystem.FileExists(optionPath) Then
        Else
            ' Defaults are written only when the file is missing, so saved options are kept, and
            ' file number 1 is closed before the note file reuses it.
            FileOpen(1, optionPath, OpenMode.Output)
            Print(1, 0 & ";" & 0 & ";" & "192, 192, 0" & ";" & "255, 255, 192" & ";" & "新細明體, 0, 15;")
            FileClose(1)
        End If
        If My.Computer.FileSystem.FileExists(notePath) Then
        Else
            ' Only a missing note file is created, empty; an existing one is left untouched.
            FileOpen(1, notePath, OpenMode.Output)
            Print(1, "")
            FileClose(1)
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        fadePercent += 2
        ' Opacity reaches 1 at fadePercent = 100; ticks from there to 130 hold the splash fully
        ' visible before the main window opens, about 65 ticks in all.
        If fadePercent >= 130 Then
            Note5_Main.Show()
            Me.Close()
        Else
            ' On the twentieth tick fadePercent is 40, giving Opacity 0.4.
            Me.Opacity = fadePercent / 100
            Me.Refresh()
        End If
    End Sub
End Class
