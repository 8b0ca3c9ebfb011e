''' <summary>
''' Loads the five ";"-separated option values into text boxes and, on confirm, overwrites
''' option.ini with them in the same order plus a trailing ";". It then closes and reshows the main
''' window so that it rereads the values. Load expects at least five fields in the file.
''' </summary>
Public Class Note5_Setting
    Dim optionPath As String = Environ("SystemDrive") & "\Users\" & Environ("UserName") & "\Note\option.ini"
    Private Sub Note5_Setting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim res(4) As String 'location.x,location.y,body.backcolor,form.backcolor,body.font
        res = My.Computer.FileSystem.ReadAllText(optionPath, System.Text.Encoding.Default).Split(";")
        txt_x.Text = res(0)
        txt_y.Text = res(1)
        txt_bar.Text = res(2)
        txt_form.Text = res(3)
        txt_font.Text = res(4)
    End Sub

    Private Sub btn_settingSure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_settingSure.Click
        FileOpen(1, optionPath, OpenMode.Output)
        Print(1, txt_x.Text & ";" & txt_y.Text & ";" & txt_bar.Text & ";" & txt_form.Text & ";" & txt_font.Text & ";")
        FileClose(1)
        Note5_Main.Close()
        Note5_Main.Show()
        Me.Close()
    End Sub
End Class
