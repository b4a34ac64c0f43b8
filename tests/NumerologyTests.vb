' Drives the Numerology window as the program makes it, under the display that the README's test
' command gives.
Public Class NumerologyTests

    ' Shows a new window for the action, then closes it for good, so that no window of this process
    ' is left under the display.
    Private Shared Sub Shown(action As Action(Of Numerology))
        Using form As New Numerology()
            form.Show()
            Application.DoEvents()
            action(form)
        End Using
        Application.DoEvents()
    End Sub

    Private Shared Sub Click(form As Form, button As String)
        CType(form.Controls(button), Button).PerformClick()
    End Sub

    Private Shared Function Generate(name As String) As String()
        Dim result As String() = Nothing
        Shown(Sub(form)
                  form.Controls("TextBox1").Text = name
                  Click(form, "Button1")
                  result = {form.Controls("TextBox2").Text, form.Controls("TextBox3").Text}
              End Sub)
        Return result
    End Function

    <Fact>
    Public Sub StartOpensTheWindowWithItsIcon()
        Assert.Equal(GetType(Numerology), GetType(Numerology).Assembly.EntryPoint.DeclaringType)
        Shown(Sub(form)
                  Assert.True(form.Visible)
                  Assert.Equal("Numerology", form.Text)
                  Assert.Equal(16, form.Icon.Width)
              End Sub)
    End Sub

    <Fact>
    Public Sub GenerateScoresTheName()
        Assert.Equal({"35", "8"}, Generate("John Smith"))
    End Sub

    <Fact>
    Public Sub ResetEmptiesAllFields()
        Shown(Sub(form)
                  form.Controls("TextBox1").Text = "John Smith"
                  Click(form, "Button1")
                  Click(form, "Button2")
                  For Each box In {"TextBox1", "TextBox2", "TextBox3"}
                      Assert.Equal("", form.Controls(box).Text)
                  Next
              End Sub)
    End Sub

    <Fact>
    Public Sub ExitEndsTheProcess()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TalveLin.exe")
        Using program = Process.Start("mono", """" & exe & """")
            Try
                Process.Start("xdotool", "search --sync --name ^Exit$ mousemove --window %1 10 10 click 1").WaitForExit(10000)
                Assert.True(program.WaitForExit(5000))
                Assert.Equal(0, program.ExitCode)
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    ' Totals up to 8 stay; above that, one digit pass, or two when the first gives more than 8.
    ' Case does not matter and what is not a listed letter adds nothing.
    <Theory>
    <InlineData("amy", "6", "6")>
    <InlineData("Ada Lovelace", "39", "3")>
    <InlineData("R2-D2!", "6", "6")>
    <InlineData("abcdefghijklmnopqrstuvwxyz ABCDEFGHIJKLMNOPQRSTUVWXYZ", "206", "8")>
    Public Sub GenerateRules(name As String, sum As String, number As String)
        Assert.Equal({sum, number}, Generate(name))
    End Sub

    <Fact>
    Public Sub FocusEnteringGenerateRefreshesTheResult()
        Shown(Sub(form)
                  form.Controls("TextBox1").Text = "amy"
                  form.Controls("Button1").Focus()
                  Application.DoEvents()
                  Assert.Equal("6", form.Controls("TextBox3").Text)
              End Sub)
    End Sub
End Class
