Public Class Note5_close
    Dim fadePercent As Short = 100
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        fadePercent -= 2
        ' Fades out as the splash fades in; this is the last form, so closing it ends the program.
        If fadePercent <= 0 Then
            Me.Close()
        Else
            Me.Opacity = fadePercent / 100
            Me.Refresh()
        End If
    End Sub
End Class
