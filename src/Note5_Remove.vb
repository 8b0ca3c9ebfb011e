''' <summary>
''' Lets the user tick entries to delete from a semicolon-separated note file in the current user's
''' Note folder. Load builds one checkbox per entry, with checkbox i matching entry i of the split
''' text. The confirm button rereads the file and rewrites it with only the unticked entries. It
''' then reopens the main form, so the file must not change between the two reads.
''' </summary>
Public Class Note5_Remove
    Dim note(0) As CheckBox
    Private Sub Note5_Remove_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ini, originNote As String
        Dim tmpNote(0) As String
        ini = Environ("SystemDrive") & "\Users\" & Environ("UserName") & "\Note\note.ini"

        originNote = My.Computer.FileSystem.ReadAllText(ini, System.Text.Encoding.Default)
        tmpNote = originNote.Split(";")
        ' The trailing ";" yields an empty last piece, so "a;b;" splits into 3 and gets boxes
        ' 0..1.
        ReDim note(tmpNote.Length - 2)
        For i As Integer = 0 To tmpNote.Length - 2
            note(i) = Me.Controls.Item("note" & i)
            note(i) = New CheckBox
            Me.Controls.Add(note(i))
            note(i).Name = "Item" & i
            ' Rows sit 30 pixels apart, starting at y = 10.
            note(i).Location = New Point(10, (i + 1) * 30 - 20)
            note(i).AutoSize = False
            note(i).Size = New Point(250, 20)
            note(i).Font = New Font("新細明體", 12)
            note(i).Text = tmpNote(i)
        Next
    End Sub

    Private Sub btn_removeSure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_removeSure.Click
        Dim ini, originNote As String
        Dim tmpNote(0) As String
        ini = Environ("SystemDrive") & "\Users\" & Environ("UserName") & "\Note\note.ini"

        originNote = My.Computer.FileSystem.ReadAllText(ini, System.Text.Encoding.Default)
        tmpNote = originNote.Split(";")

        ' Output mode truncates the file, so the text read above is the only copy while writing.
        FileOpen(1, ini, OpenMode.Output)
        For i As Integer = 0 To tmpNote.Length - 2
            If note(i).Checked = False Then
                ' Re-adding ";" keeps the format Load expects.
                Print(1, tmpNote(i) & ";")
            End If
        Next
        FileClose(1)
        Note5_Main.Close()
        Note5_Main.Show()
        Me.Close()
    End Sub
End Class
