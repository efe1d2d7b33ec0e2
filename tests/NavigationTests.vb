''' <summary>
''' The buttons of the welcome window (Form2) and the help window (Form4), reached from the start
''' as a user reaches them.
''' </summary>
Public Class NavigationTests

    Private Shared Function FormNamed(ByVal name As String) As Form
        Return CType(CallByName(My.MyProject.Forms, name, CallType.Get), Form)
    End Function

    Private Shared Sub ClickOn(ByVal form As String, ByVal button As String)
        CType(FormNamed(form).Controls(button), Button).PerformClick()
        Application.DoEvents()
    End Sub

    <Theory>
    <InlineData("Form2", "Button1", "Form3")>
    <InlineData("Form2", "Button2", "Form3")>
    <InlineData("Form2", "Button3", "Form4")>
    <InlineData("Form4", "Button1", "Form3")>
    <InlineData("Form4", "Button2", "Form3")>
    <InlineData("Form4", "Button3", "Form2")>
    Public Sub ButtonShowsTheWindowItNamesAndHidesItsOwn(ByVal owner As String, ByVal button As String, ByVal shown As String)
        OnUiThread(Sub()
                       StartMain()
                       If owner = "Form4" Then ClickOn("Form2", "Button3")
                       Assert.True(FormNamed(owner).Visible)
                       ClickOn(owner, button)
                       Assert.True(FormNamed(shown).Visible)
                       Assert.False(FormNamed(owner).Visible)
                   End Sub)
    End Sub

    <Theory>
    <InlineData("Button1", "RdNR", "Régulier")>
    <InlineData("Button2", "RdReg", "Non-Régulier")>
    Public Sub WelcomeButtonChoosesTheMode(ByVal button As String, ByVal before As String, ByVal mode As String)
        OnUiThread(Sub()
                       Dim main = StartMain()
                       Fill(main, before)
                       ClickOn("Form2", button)
                       Assert.Equal(mode, main.Text)
                   End Sub)
    End Sub
End Class
