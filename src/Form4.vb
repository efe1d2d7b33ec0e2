''' <summary>
''' Hides itself and shows another form whenever one of its buttons is clicked.
''' </summary>
Public Class Form4

    ''' <summary>
    ''' Wired to both Button1 and Button2, so either one switches to Form3.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click
        Form3.Visible = True : Me.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form2.Visible = True : Me.Visible = False
    End Sub
End Class
