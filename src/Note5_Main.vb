' Shows the user's notes as a list of labels, reading window position, colors and font from
' option.ini and the notes from note.ini, both semicolon-separated files in the user's Note
' folder. Load places the window from the first two option fields and then clicks the refresh
' button, which rebuilds styling and labels. Adding a note rewrites note.ini and refreshes again.
' The control bar drags the window using the cursor offset saved on mouse down. Other buttons open
' separate forms or only swap hover colors.
Imports System.Text
Public Class Note5_Main
    ''' <summary>
    ''' True only between MouseDown and MouseUp on controlBar; winX and winY hold the cursor
    ''' position inside controlBar at the moment of pressing.
    ''' </summary>
    Private winMove As Boolean = False
    Private winX, winY As Int16
    Private Sub btn_close_Click(sender As Object, e As EventArgs) Handles btn_close.Click
        Note5_close.Show()
        Me.Close()
    End Sub
    Private Sub btn_close_MouseLeave(sender As Object, e As EventArgs) Handles btn_close.MouseLeave
        btn_close.ForeColor = Color.Red
    End Sub
    Private Sub btn_add_MouseEnter(sender As Object, e As EventArgs) Handles btn_add.MouseEnter
        btn_add.ForeColor = Color.FromArgb(0, 192, 0)
    End Sub
    Private Sub btn_add_MouseLeave(sender As Object, e As EventArgs) Handles btn_add.MouseLeave
        btn_add.ForeColor = Color.Green
    End Sub
    Private Sub btn_remove_MouseEnter(sender As Object, e As EventArgs) Handles btn_remove.MouseEnter
        btn_remove.ForeColor = Color.FromArgb(0, 192, 0)
    End Sub
    Private Sub btn_remove_MouseLeave(sender As Object, e As EventArgs) Handles btn_remove.MouseLeave
        btn_remove.ForeColor = Color.Green
    End Sub
    Private Sub btn_close_MouseEnter(sender As Object, e As EventArgs) Handles btn_close.MouseEnter
        btn_close.ForeColor = Color.FromArgb(255, 128, 128)
    End Sub
    Private Sub 設定ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 設定ToolStripMenuItem.Click
        Note5_Setting.Show()
    End Sub
    Private Sub btn_edit_MouseEnter(sender As Object, e As EventArgs) Handles btn_edit.MouseEnter
        btn_edit.ForeColor = Color.FromArgb(0, 192, 0)
    End Sub
    Private Sub btn_edit_MouseLeave(sender As Object, e As EventArgs) Handles btn_edit.MouseLeave
        btn_edit.ForeColor = Color.Green
    End Sub
    Private Sub Note5_Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '載入設定檔
        Dim filename As String = Environ("SystemDrive") & "\Users\" & Environ("UserName") & "\Note\option.ini"
        Dim res(4) As String 'location.x,location.y,body.backcolor,form.backcolor,body.font
        Dim optionText As String
        ' ReadAllText throws if option.ini is missing, so the form needs the file before it can
        ' load.
        optionText = My.Computer.FileSystem.ReadAllText(filename, System.Text.Encoding.Default)
        res = optionText.Split(";")
        ' The first two fields are converted implicitly to integers; a non-numeric value fails
        ' here.
        Location = New Point(res(0), res(1))
        ' Styling and note labels are built only by the refresh handler, so Load reuses it.
        btn_ReFresh.PerformClick()
    End Sub
    Private Sub controlBar_MouseUp(sender As Object, e As MouseEventArgs) Handles controlBar.MouseUp
        winMove = False
    End Sub
    Private Sub controlBar_MouseMove(sender As Object, e As MouseEventArgs) Handles controlBar.MouseMove
        If winMove = True Then
            ' Shifts the window by how far the cursor moved from where it was pressed, keeping the
            ' grabbed point under the cursor; pressed at X=10 and now at X=25 moves the window 15
            ' pixels right.
            Me.Location = New Point((Me.Location.X - winX + e.X), (Me.Location.Y - winY + e.Y))
        End If
    End Sub
    Private Sub controlBar_MouseDown(sender As Object, e As MouseEventArgs) Handles controlBar.MouseDown
        winMove = True
        winX = CShort(e.X)
        winY = CShort(e.Y)
    End Sub
    Private Sub btn_add_Click(sender As Object, e As EventArgs) Handles btn_add.Click
        '新增記錄
        Dim inputstring As String = Nothing
        inputstring = InputBox("提示：紀事中請不要使用半形的分號！", "新增記事")
        ' Comparing a String with Nothing by = treats an empty string as equal, so a cancelled or
        ' empty input writes nothing.
        If inputstring = Nothing Then
            '若輸入為空則不寫入
        Else
            Dim notefile As String = Environ("SystemDrive") & "\Users\" & Environ("UserName") & "\Note\note.ini"
            Dim notes(0) As String
            Dim noteText As String
            noteText = My.Computer.FileSystem.ReadAllText(notefile, System.Text.Encoding.Default)
            notes = noteText.Split(";")
            '寫入
            FileOpen(1, notefile, OpenMode.Output) '為了不讓分割時把最後一個空白段取出陣列所以開啟檔案  
            ' Stops at Length-2 to skip the empty piece after the trailing semicolon; "a;b;"
            ' splits into "a", "b", "" and is written back as "a;b;".
            For x As Integer = 0 To notes.Length - 2 Step 1
                Print(1, (notes(x)) + ";")
            Next

            ' Print adds no line break, so the file stays one line; a semicolon typed in the input
            ' becomes an extra note separator.
            Print(1, inputstring + ";")
            FileClose(1)
        End If
        btn_ReFresh.PerformClick()
    End Sub
    Private Sub btn_remove_Click(sender As Object, e As EventArgs) Handles btn_remove.Click
        Note5_Remove.Show()
    End Sub
    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        Note5_Edit.Show()
    End Sub
    Private Sub btn_ReFresh_Click(sender As Object, e As EventArgs) Handles btn_ReFresh.Click
        Dim filename As String = Environ("SystemDrive") & "\Users\" & Environ("UserName") & "\Note\option.ini"
        Dim notefile As String = Environ("SystemDrive") & "\Users\" & Environ("UserName") & "\Note\note.ini"
        Dim res(4) As String 'location.x,location.y,body.backcolor,form.backcolor,body.font
        Dim notes(0) As String
        Dim optionText As String, noteText As String
        optionText = My.Computer.FileSystem.ReadAllText(filename, System.Text.Encoding.Default)
        noteText = My.Computer.FileSystem.ReadAllText(notefile, System.Text.Encoding.Default)
        res = optionText.Split(";")
        notes = noteText.Split(";")
        Dim colorbk(2) As String
        Dim colorfm(2) As String
        ' A field without a comma is read as a color name, otherwise as red,green,blue values.
        colorbk = res(2).Split(",")
        colorfm = res(3).Split(",")

        '字體樣式
        Dim fontset(2) As String
        ' Expected as font name, FontStyle number and point size.
        fontset = res(4).Split(",")

        '基本樣式設定
        If colorbk.Length = 1 Then
            controlBar.BackColor = Color.FromName(colorbk(0))
            btn_add.BackColor = Color.FromName(colorbk(0))
            btn_remove.BackColor = Color.FromName(colorbk(0))
            btn_close.BackColor = Color.FromName(colorbk(0))
            btn_edit.BackColor = Color.FromName(colorbk(0))
        Else
            controlBar.BackColor = Color.FromArgb(colorbk(0), colorbk(1), colorbk(2))
            btn_add.BackColor = Color.FromArgb(colorbk(0), colorbk(1), colorbk(2))
            btn_remove.BackColor = Color.FromArgb(colorbk(0), colorbk(1), colorbk(2))
            btn_close.BackColor = Color.FromArgb(colorbk(0), colorbk(1), colorbk(2))
            btn_edit.BackColor = Color.FromArgb(colorbk(0), colorbk(1), colorbk(2))
        End If
        If colorfm.Length = 1 Then
            Me.BackColor = Color.FromName(colorfm(0))
        Else
            Me.BackColor = Color.FromArgb(colorfm(0), colorfm(1), colorfm(2))
        End If

        '字串讀取
        Dim labels(notes.Length - 2) As Label
        ' ToArray snapshots the list first, because disposing a label removes it from Controls
        ' while it is being enumerated.
        For Each old As Label In Controls.OfType(Of Label)().Where(Function(l) l.Name.StartsWith("note")).ToArray()
            old.Dispose()
        Next
        For c As Integer = 0 To notes.Length - 2 Step 1
            labels(c) = Controls("note" & c)
            labels(c) = New Label
            labels(c).Name = "note" & c
            Me.Controls.Add(labels(c))
            Dim style As FontStyle
            ' The numeric text is converted implicitly to the FontStyle enum value.
            style = fontset(1)
            ' Rows are 35 pixels apart starting at y=40, leaving the top strip for the control
            ' bar.
            labels(c).Location = New Point(5, ((c + 1) * 35) + 5)
            labels(c).AutoSize = False
            labels(c).Size = New Point(220, 20)
            labels(c).Font = New Font(fontset(0), CInt(fontset(2)), style)
            labels(c).Text = notes(c)
        Next
        '動態改變視窗長度
        If notes.Length - 1 <= 5 Then
            Me.Size = New Point(230, 210)
        Else
            If (notes.Length * 35) + 5 > My.Computer.Screen.Bounds.Height Then
                Me.Size = New Point(230, (My.Computer.Screen.Bounds.Height - 100))
                ' Moved only in the capped case.
                btn_close.Location = New Point(190, 8)
            Else
                Me.Size = New Point(230, (notes.Length * 35) + 5)
            End If
        End If
        '字型校正
        btn_add.Font = New Font("新細明體", 12, FontStyle.Regular)
        btn_remove.Font = New Font("新細明體", 12, FontStyle.Regular)
        btn_close.Font = New Font("新細明體", 12, FontStyle.Regular)
        btn_edit.Font = New Font("新細明體", 12, FontStyle.Regular)
    End Sub

End Class
