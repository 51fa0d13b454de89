''' <summary>
''' A clicker game: a button adds coins scaled by a multiplier, and two upgrades trade coins for a
''' larger multiplier or for automatic coins each second. Timer1 and Timer2 start each other,
''' one-second apart. Timer1 records the coin balance as a snapshot and Timer2 adds the assist
''' income. Timer3 reports the gain since that snapshot as coins per second. All handlers share and
''' refresh the same fields and labels.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Coin balance, kept fractional because the multiplier grows in tenths; labels show it
    ''' rounded.
    ''' </summary>
    Dim Clicks As Decimal
    Dim clickin As Integer
    Dim ClickMultiplier As Decimal = 1

    Dim ClickMultipliercost As Integer = 5
    Dim ClickAssists As Decimal = 0
    Dim ClickAssistcost As Integer = 5
    ''' <summary>
    ''' Timer1 snapshot of the balance; Timer3 stores its current reading in the second field and
    ''' the difference in the third.
    ''' </summary>
    Dim ClickPerSecond1 As Integer
    Dim ClickPerSecond2 As Integer
    Dim ClickPerSecond3 As Integer

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Clicks = Clicks + (1 * ClickMultiplier)
        Coins.Text = "Coins: " & Math.Round(Clicks, 0)
    End Sub


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Interval = 1000
        Timer1.Start()
        Timer3.Start()

    End Sub

    Private Sub clickmulb1_Click(sender As Object, e As EventArgs) Handles clickmulb1.Click

        If Clicks >= ClickMultipliercost Then

            Clicks = Clicks - ClickMultipliercost
            ' Also lowering the snapshot by the cost stops a purchase from showing as a drop in
            ' CPS.
            ClickPerSecond1 = ClickPerSecond1 - ClickMultipliercost
            ClickMultiplier = ClickMultiplier + 0.1
            ' The cost grows by 6.7992 and is rounded, so 5 becomes 12, then 19.
            ClickMultipliercost = Math.Round(ClickMultipliercost + 6.7992, 0)
            clickmul.Text = "Click Multiplier: " & ClickMultiplier
            clickmulb1.Text = "Click Multiplier Cost: " & ClickMultipliercost
            Coins.Text = "Coins: " & Math.Round(Clicks, 0)

        End If

    End Sub

    Private Sub ClickAssist_Click(sender As Object, e As EventArgs) Handles ClickAssist.Click
        If Clicks >= ClickAssistcost Then

            Clicks = Clicks - ClickAssistcost
            ClickPerSecond1 = ClickPerSecond1 - ClickAssistcost
            ClickAssists = ClickAssists + 1
            ' Grows faster than the multiplier cost: 5 becomes 19, then 33.
            ClickAssistcost = Math.Round(ClickAssistcost + 13.7992, 0)
            Clickassistpersec.Text = "Click Assist Per Sec: " & ClickAssists
            ClickAssist.Text = "Click Assist Cost: " & ClickAssistcost
            Clickassistpersec.Text = "Click Assist Pre Sec: " & ClickAssists
            Coins.Text = "Coins: " & Math.Round(Clicks, 0)

        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ClickPerSecond1 = Clicks
        Timer1.Interval = 1000
        Timer1.Enabled = True

        Coins.Text = "Coins: " & Math.Round(Clicks, 0)
        coinspersec.Text = "CPS: " & Math.Round(ClickPerSecond3, 0)
        Timer2.Start()

    End Sub


    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Timer2.Interval = 1000
        If ClickAssists > 0 Then
            ' Each assist adds one coin per tick, and the multiplier does not apply to it.
            Clicks = Clicks + ClickAssists
        End If

        Timer2.Enabled = True
        Coins.Text = "Coins: " & Math.Round(Clicks, 0)
        Timer1.Start()

    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        ClickPerSecond2 = Clicks
        ' The gain since the last Timer1 snapshot, so assist income and manual clicks both count.
        ClickPerSecond3 = ClickPerSecond2 - ClickPerSecond1
        coinspersec.Text = "CPS: " & Math.Round(ClickPerSecond3, 0)
    End Sub

End Class
