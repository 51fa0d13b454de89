' The game's jobs, through Form1 as the program shows it. Run under a display (xvfb-run).
Public Class Form1Tests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with a fresh form and zero
    ''' coins.
    ''' </summary>
    Private ReadOnly Form As New Form1()

    Public Sub New()
        Form.Show()
    End Sub

    ''' <summary>
    ''' Looks a control up by its Name, so renaming a control on the form breaks these tests.
    ''' </summary>
    Private Function Text(name As String) As String
        Return Form.Controls(name).Text
    End Function

    Private Sub Press(name As String, Optional times As Integer = 1)
        For i = 1 To times
            DirectCast(Form.Controls(name), Button).PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Polls for up to 15 seconds, pumping the message loop with DoEvents so the form keeps working
    ''' while the test thread waits; on timeout the final assert reports the actual text.
    ''' </summary>
    Private Sub WaitFor(name As String, expected As String)
        Dim stopAt = Date.Now.AddSeconds(15)
        While Text(name) <> expected AndAlso Date.Now < stopAt
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Assert.Equal(expected, Text(name))
    End Sub

    <Fact>
    Public Sub ProgramStartsAndStaysUp()
        Dim info As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ClickerTest.exe") & """") With {
            .UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True}
        Using program = Process.Start(info)
            ' True only if the program exited within 5 seconds, which counts as a failure; a
            ' program still running is killed.
            Dim exitedEarly = program.WaitForExit(5000)
            If Not exitedEarly Then program.Kill()
            Dim output = program.StandardOutput.ReadToEnd() & program.StandardError.ReadToEnd()
            Assert.False(exitedEarly, output)
            Assert.DoesNotContain("Exception", output)
        End Using
    End Sub

    <Fact>
    Public Sub ClickMeAddsOneCoin()
        Press("Button1")
        Assert.Equal("Coins: 1", Text("Coins"))
    End Sub

    <Fact>
    Public Sub BuyingAMultiplierPaysItsCostAndRaisesItBySeven()
        ' Five coins buy the first multiplier at cost 5, leaving 0, and the cost becomes 5 + 7 =
        ' 12.
        Press("Button1", 5)
        Press("clickmulb1")
        Assert.Equal("Click Multiplier: 1.1", Text("clickmul"))
        Assert.Equal("Click Multiplier Cost: 12", Text("clickmulb1"))
        Assert.Equal("Coins: 0", Text("Coins"))

        ' With 0 coins the purchase must change nothing.
        Press("clickmulb1")
        Assert.Equal("Click Multiplier: 1.1", Text("clickmul"))

        ' Each click now adds 1.1; 5.5 coins show rounded.
        Press("Button1", 5)
        Assert.Equal("Coins: 6", Text("Coins"))
        ' The balance is 5.5 + 6 × 1.1 = 12.1, so buying at 12 leaves 0.1, which shows as 0; the
        ' next cost is 12 + 7 = 19.
        Press("Button1", 6)
        Press("clickmulb1")
        Assert.Equal("Click Multiplier: 1.2", Text("clickmul"))
        Assert.Equal("Click Multiplier Cost: 19", Text("clickmulb1"))
        Assert.Equal("Coins: 0", Text("Coins"))
    End Sub

    <Fact>
    Public Sub BuyingAnAssistPaysItsCostAndRaisesItByFourteen()
        Press("Button1", 5)
        Press("ClickAssist")
        Assert.EndsWith(": 1", Text("Clickassistpersec"))
        Assert.Equal("Click Assist Cost: 19", Text("ClickAssist"))
        Assert.Equal("Coins: 0", Text("Coins"))

        ' With 0 coins left, this press must leave the cost unchanged.
        Press("ClickAssist")
        Assert.Equal("Click Assist Cost: 19", Text("ClickAssist"))

        ' Nineteen clicks at multiplier 1 pay exactly the cost of 19; the next cost is 19 + 14 =
        ' 33.
        Press("Button1", 19)
        Press("ClickAssist")
        Assert.EndsWith(": 2", Text("Clickassistpersec"))
        Assert.Equal("Click Assist Cost: 33", Text("ClickAssist"))
        Assert.Equal("Coins: 0", Text("Coins"))
    End Sub

    <Fact>
    Public Sub AnAssistEarnsACoinEachSecondAndShowsAsCps()
        Press("Button1", 5)
        Press("ClickAssist")
        WaitFor("Coins", "Coins: 1")
        WaitFor("coinspersec", "CPS: 1")
    End Sub

End Class
