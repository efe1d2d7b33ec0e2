''' <summary>
''' Acts as a menu that hides itself and shows another form's default instance: Button1 and Button2
''' both open Form3, first checking its RdReg or RdNR radio button respectively, while Button3 opens
''' Form4.
''' </summary>
Public Class Form2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form3.RdReg.Checked = True
        Form3.Visible = True
        Me.Visible = False
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Visible = False
        Form3.RdNR.Checked = True
        Form3.Visible = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form4.Visible = True
        Me.Visible = False
    End Sub
End Class
