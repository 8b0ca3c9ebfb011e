''' <summary>
''' Shows each note from note.ini under the user's profile folder in its own text box, and on
''' confirm writes every box's text back in the same order, each followed by ";". The confirm
''' handler reads the array that load filled, so load must run first. The main window is then closed
''' and shown again, which gives a fresh default instance that rereads the file.
''' </summary>
Public Class Note5_Edit
    Dim note(0) As TextBox
    Private Sub Note5_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ini, originNote As String
        Dim tmpNote(0) As String
        ini = Environ("SystemDrive") & "\Users\" & Environ("UserName") & "\Note\note.ini"

        originNote = My.Computer.FileSystem.ReadAllText(ini, System.Text.Encoding.Default)
        tmpNote = originNote.Split(";")
        ' The empty element after the last ";" gets no box, as in Note5_Remove.
        ReDim note(tmpNote.Length - 2)
        For i As Integer = 0 To tmpNote.Length - 2
            note(i) = New TextBox
            Me.Controls.Add(note(i))
            note(i).Name = "Item" & i
            ' Boxes are 30 pixels apart, starting at y = 10: item 0 is at 10 and item 1 at 40.
            note(i).Location = New Point(10, (i + 1) * 30 - 20)
            note(i).Size = New Point(250, 20)
            note(i).Font = New Font("新細明體", 12)
            note(i).Text = tmpNote(i)
        Next
    End Sub

    Private Sub btn_editSure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_editSure.Click
        Dim ini As String
        ini = Environ("SystemDrive") & "\Users\" & Environ("UserName") & "\Note\note.ini"

        FileOpen(1, ini, OpenMode.Output)
        For i As Integer = 0 To note.Length - 1
            Print(1, note(i).Text & ";")
        Next
        FileClose(1)
        Note5_Main.Close()
        Note5_Main.Show()
        Me.Close()
    End Sub
End Class
