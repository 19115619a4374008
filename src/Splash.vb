''' <summary>
''' Clicking the button opens the Chatbox form, then hides this splash form without closing it.
''' </summary>
Public Class Splash

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Chatbox.Show()
        Me.Hide()
    End Sub
End Class
