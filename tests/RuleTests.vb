''' <summary>The rules, refusals and error paths that the jobs rest on.</summary>
Public Class RuleTests

    <Fact>
    Sub FeedAndDrinkRefuseWithoutNeedOrSupply()
        Play(Sub(f)
                 Dim d As Domba = f.Domba1
                 ' Hunger 20 is too low to eat and 20 grass is too little. When both fail, the
                 ' text is Not Yet rather than either single refusal.
                 For Each vCase In {(20, 100, "No Eating Yet"), (50, 20, "Please replant the grass"), (20, 20, "Not Yet")}
                     d.ProgressBar1.Value = vCase.Item1
                     f.Grass.Text = vCase.Item2
                     Assert.Equal(vCase.Item3, Said(Sub() f.Eat.PerformClick()).Text)
                 Next
                 ' Drinking follows the same pattern, with thirst and water at 25 as the refused
                 ' values.
                 For Each vCase In {(25, 100, "No Drinking Yet"), (50, 25, "Please refill the water"), (25, 25, "Not Yet")}
                     d.ProgressBar2.Value = vCase.Item1
                     f.Water.Text = vCase.Item2
                     Assert.Equal(vCase.Item3, Said(Sub() f.Drink.PerformClick()).Text)
                 Next
                 ' Refusals leave the last case's thirst and water unchanged and give no
                 ' experience.
                 Assert.Equal({25, 25, 0}, {d.ProgressBar2.Value, CInt(f.Water.Text), d.ProgressBar3.Value})
             End Sub)
    End Sub

    <Fact>
    Sub ReplantAndRefillRefuseWhileSupplyLasts()
        Play(Sub(f)
                 ' 25 grass and 30 water are still too much to renew, while 24 and 29 are accepted
                 ' in JobTests. No refill timer starts and both need buttons stay enabled.
                 f.Grass.Text = 25
                 f.Water.Text = 30
                 Assert.Equal("The field is not sowed yet", Said(Sub() f.Sow.PerformClick()).Text)
                 Assert.Equal("The well is not pumped yet", Said(Sub() f.Draw.PerformClick()).Text)
                 Assert.False(f.Timer1.Enabled OrElse f.Timer2.Enabled)
                 Assert.True(f.Eat.Enabled AndAlso f.Drink.Enabled)
             End Sub)
    End Sub

    <Fact>
    Sub ConditionFollowsHungerAndThirst()
        Play(Sub(f)
                 Dim d As Domba = f.Domba1
                 Dim Seen = Function(vHunger As Integer, vThirst As Integer) As String
                                d.ProgressBar1.Value = vHunger
                                d.ProgressBar2.Value = vThirst
                                ' Calling the tick directly updates the condition at once, without
                                ' waiting for Timer3.
                                d.Timer3_Tick(Nothing, EventArgs.Empty)
                                Return d.Label3.Text & If(d.Cut.Enabled, " cut", "")
                            End Function
                 ' A Baby sheep at 50/50 is Normal but cannot be shaved. After nine meals, 55 on
                 ' either need or 95 on both gives Weak, and 100 on either need gives Sick, which
                 ' also disables Cut.
                 Assert.Equal("Normal", Seen(50, 50))
                 Feed(f, 9)
                 Assert.Equal({"Normal cut", "Weak cut", "Weak cut", "Weak cut", "Sick", "Sick"},
                              {Seen(50, 50), Seen(55, 0), Seen(0, 55), Seen(95, 95), Seen(100, 0), Seen(0, 100)})
             End Sub)
    End Sub

    <Fact>
    Sub ShaveWaitsForAFullGauge()
        Play(Sub(f)
                 Dim d As Domba = f.Domba1
                 Feed(f, 9)
                 ' One tick enables Cut. The first cut empties the gauge, so the second is refused
                 ' and only one wool exists.
                 d.Timer3_Tick(Nothing, EventArgs.Empty)
                 d.Cut.PerformClick()
                 Assert.Equal("Wool is not ready to be shaved yet", Said(Sub() d.Cut.PerformClick()).Text)
                 Assert.Single(d.Controls.OfType(Of Wool))
             End Sub)
    End Sub

    <Fact>
    Sub ClothNeedsEnoughWool()
        Play(Sub(f)
                 ' Each case leaves one wool kind short for its button: Button2 fails at 0 GW,
                 ' Button3 at 1 GW or 0 WW, and Button4 at 1 WW.
                 For Each vCase In {(0, 9, f.Button2), (1, 9, f.Button3), (9, 0, f.Button3), (9, 1, f.Button4)}
                     f.GW.Text = vCase.Item1
                     f.WW.Text = vCase.Item2
                     Assert.Equal("Not enough materials", Said(Sub() vCase.Item3.PerformClick()).Text)
                 Next
                 ' No refused attempt grants cloth or points.
                 Assert.Equal({"0", "0", "0", "0"}, {f.C1.Text, f.C2.Text, f.C3.Text, f.Pts.Text})
             End Sub)
    End Sub

End Class
