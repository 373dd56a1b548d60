''' <summary>One test for each job in JOBS.md, through the shown Form1.</summary>
Public Class JobTests

    <Fact>
    Sub StartShowsMenuOverGame()
        ' Checks the opening screen. The menu is at child index 0, the front of the z-order, so it
        ' sits over the game, and every picture must be loaded.
        Play(Sub(f)
                 Assert.Equal("Ranch Master", f.Text)
                 Assert.True(f.Visible AndAlso f.Menu1.Visible)
                 Assert.Equal(0, f.Controls.GetChildIndex(f.Menu1))
                 Assert.NotNull(f.Icon)
                 Assert.NotNull(f.Menu1.BackgroundImage)
                 Assert.NotNull(f.Menu1.Board1.BackgroundImage)
                 Assert.NotNull(f.Domba1.PictureBox1.Image)
                 ' Wait pumps messages until the menu has painted. Then a bright point at x 420
                 ' and a dark one at x 465 on the same row show the divider line.
                 Wait(Function() Shade(f.Menu1, 420, 150) > 0.5)
                 Assert.True(Shade(f.Menu1, 465, 150) < 0.5, "divider line")
             End Sub)
    End Sub

    <Fact>
    Sub MenuHighlightsLabelUnderPointer()
        Play(Sub(f)
                 ' Game.Raise calls OnMouseHover and OnMouseLeave directly, so no real pointer is
                 ' needed. Each label must turn ForestGreen and then go back to Black.
                 For Each vLabel As Label In {f.Menu1.Start, f.Menu1.Credits, f.Menu1.Quit}
                     Raise(vLabel, "OnMouseHover")
                     Assert.Equal(Color.ForestGreen, vLabel.ForeColor)
                     Raise(vLabel, "OnMouseLeave")
                     Assert.Equal(Color.Black, vLabel.ForeColor)
                 Next
             End Sub)
    End Sub

    <Fact>
    Sub StartGameResetsAndStartsTheSheep()
        Play(Sub(f)
                 ' Nine meals and counters set to 7 come first, so the assertions below show that
                 ' Start resets each value rather than finding it already at its start value.
                 Feed(f, 9)
                 For Each vCounter As Label In {f.Grass, f.Water, f.GW, f.WW, f.C1, f.C2, f.C3, f.Pts}
                     vCounter.Text = 7
                 Next
                 Start(f)
                 Assert.Equal({"100", "100", "0", "0", "0", "0", "0", "0"}, {f.Grass.Text, f.Water.Text, f.GW.Text, f.WW.Text, f.C1.Text, f.C2.Text, f.C3.Text, f.Pts.Text})
                 Assert.Equal("Baby", f.Domba1.Label2.Text)
                 Assert.False(f.Menu1.Visible)
                 Assert.True(f.Domba1.Timer1.Enabled AndAlso f.Domba1.Timer2.Enabled AndAlso f.Domba1.Timer3.Enabled)
                 ' Waits for the sheep control to paint a dark point at (300, 444) once the menu
                 ' hides.
                 Wait(Function() Shade(f.Domba1, 300, 444) < 0.5)
             End Sub)
    End Sub

    <Fact>
    Sub CreditsShowTheBoard()
        Play(Sub(f)
                 ' Credits hide the brand and show the board, whose text must mention Sheep.
                 Raise(f.Menu1.Credits, "OnClick")
                 Assert.False(f.Menu1.Brand.Visible)
                 Assert.True(f.Menu1.Board1.Visible AndAlso f.Menu1.Board1.Panel1.Visible)
                 Assert.Contains("Sheep", f.Menu1.Board1.Label1.Text)
             End Sub)
    End Sub

    <Fact>
    Sub QuitEndsTheProgram()
        Play(Sub(f)
                 ' Quit disposes Form1 itself, so the handler in Play finds it disposed and skips
                 ' its own Close.
                 Raise(f.Menu1.Quit, "OnClick")
                 Assert.True(f.IsDisposed)
             End Sub)
    End Sub

    <Fact>
    Sub NeedsGrowOverTimeUpTo100()
        Play(Sub(f)
                 Dim d As Domba = f.Domba1
                 Start(f)
                 ' The need timers start at 5 s, 10 s and 1 s. They are checked first and then cut
                 ' to 10 ms, so that bars starting at 95 reach the cap of 100 quickly.
                 Assert.Equal({5000, 10000, 1000}, {d.Timer1.Interval, d.Timer2.Interval, d.Timer3.Interval})
                 d.ProgressBar1.Value = 95
                 d.ProgressBar2.Value = 95
                 d.Timer1.Interval = 10
                 d.Timer2.Interval = 10
                 d.Timer3.Interval = 10
                 ' The wait also needs the condition to read Sick, and a sick sheep must not be
                 ' shaveable.
                 Wait(Function() d.ProgressBar1.Value = 100 AndAlso d.ProgressBar2.Value = 100 AndAlso d.Label3.Text = "Sick")
                 Assert.False(d.Cut.Enabled)
             End Sub)
    End Sub

    <Fact>
    Sub FeedUsesGrassAndGivesExp()
        Play(Sub(f)
                 ' With hunger at 50, one meal takes it to 30, gives 12 experience and leaves the
                 ' field at 80.
                 f.Domba1.ProgressBar1.Value = 50
                 f.Eat.PerformClick()
                 Assert.Equal({30, 12}, {f.Domba1.ProgressBar1.Value, f.Domba1.ProgressBar3.Value})
                 Assert.Equal("80", f.Grass.Text)
             End Sub)
    End Sub

    <Fact>
    Sub DrinkUsesWaterAndGivesExp()
        Play(Sub(f)
                 ' A drink takes thirst from 50 to 25 and leaves the well at 75. It gives 8
                 ' experience, against 12 for a meal.
                 f.Domba1.ProgressBar2.Value = 50
                 f.Drink.PerformClick()
                 Assert.Equal({25, 8}, {f.Domba1.ProgressBar2.Value, f.Domba1.ProgressBar3.Value})
                 Assert.Equal("75", f.Water.Text)
             End Sub)
    End Sub

    <Fact>
    Sub SheepGrowsUpAndTheGameEnds()
        Play(Sub(f)
                 Dim d As Domba = f.Domba1
                 Start(f)
                 For Each vStage As String In {"Junior", "Senior", "Adult"}
                     ' The first stage needs one meal more than the next two, because of the
                     ' experience carried over, as the note below works out.
                     Feed(f, If(vStage = "Junior", 9, 8))
                     Assert.Equal(vStage, d.Label2.Text)
                 Next
                 ' 9 meals make 108 (Junior with 8), 8 more 104 (Senior with 4), 8 more 100 (Adult with 0).
                 Assert.Equal({0, 170}, {d.ProgressBar3.Value, d.PictureBox1.Width})
                 ' Eight more meals bring experience to 96. The single meal inside Said then
                 ' passes 100, which ends the game.
                 Feed(f, 8)
                 f.Pts.Text = 350
                 ' Said reads the result box's caption and its private msgbox_text field, then
                 ' closes the box so the test can go on.
                 Assert.Equal(("Result", "Your Score : 350"), Said(Sub() Feed(f, 1)))
                 ' At the end the game stops all three need timers and disposes the form.
                 Assert.False(d.Timer1.Enabled OrElse d.Timer2.Enabled OrElse d.Timer3.Enabled)
                 Assert.True(f.IsDisposed)
             End Sub)
    End Sub

    <Fact>
    Sub ReplantRefillsTheField()
        Play(Sub(f)
                 ' The field refills on a 200 ms timer. Sowing at 24 grass is accepted, and it
                 ' disables both eating and sowing until the field is back at 100.
                 Assert.Equal(200, f.Timer1.Interval)
                 f.Grass.Text = 24
                 f.Sow.PerformClick()
                 Assert.False(f.Eat.Enabled OrElse f.Sow.Enabled)
                 ' A 1 ms interval lets Wait see the refill finish quickly. When it ends, both
                 ' buttons are enabled again.
                 f.Timer1.Interval = 1
                 Wait(Function() f.Eat.Enabled)
                 Assert.Equal("100", f.Grass.Text)
                 Assert.True(f.Sow.Enabled)
             End Sub)
    End Sub

    <Fact>
    Sub RefillFillsTheWell()
        Play(Sub(f)
                 ' The well refills on a 100 ms timer. Drawing at 29 water is accepted, while 30
                 ' is refused in RuleTests.
                 Assert.Equal(100, f.Timer2.Interval)
                 f.Water.Text = 29
                 f.Draw.PerformClick()
                 Assert.False(f.Drink.Enabled OrElse f.Draw.Enabled)
                 f.Timer2.Interval = 1
                 Wait(Function() f.Drink.Enabled)
                 Assert.Equal("100", f.Water.Text)
                 Assert.True(f.Draw.Enabled)
             End Sub)
    End Sub

    <Fact>
    Sub ShaveMakesWoolAndRefillsTheGauge()
        Play(Sub(f)
                 Dim d As Domba = f.Domba1
                 Start(f)
                 ' Nine meals make the sheep Junior. With both needs at zero, the next Timer3 tick
                 ' gives Normal and enables Cut.
                 Feed(f, 9)
                 d.ProgressBar1.Value = 0
                 d.ProgressBar2.Value = 0
                 d.Timer3.Interval = 10
                 Wait(Function() d.Label3.Text = "Normal" AndAlso d.Cut.Enabled)
                 d.Cut.PerformClick()
                 Dim vWool As Wool = d.Controls.OfType(Of Wool).Single()
                 ' Wool from this Normal sheep has vType 2 and appears 20 pixels below Label9,
                 ' left-aligned with it.
                 Assert.Equal(2, vWool.vType)
                 Assert.Equal({d.Label9.Left, d.Label9.Bottom + 20}, {vWool.Left, vWool.Top})
                 ' Shaving starts Timer4 at one second. The test waits until it has refilled
                 ' ProgressBar4 to 100 and stopped itself.
                 Assert.True(d.Timer4.Enabled)
                 Assert.Equal(1000, d.Timer4.Interval)
                 d.Timer4.Interval = 10
                 Wait(Function() d.ProgressBar4.Value = 100 AndAlso Not d.Timer4.Enabled)
             End Sub)
    End Sub

    <Fact>
    Sub WoolGoesToInventoryByItsQuality()
        Play(Sub(f)
                 Dim d As Domba = f.Domba1
                 Start(f)
                 Feed(f, 9)
                 d.Timer3.Interval = 10
                 d.Timer4.Interval = 10
                 ' One shave at hunger 60 gives a Weak sheep and one at hunger 0 a Normal one.
                 ' Single() works only because clicking each wool's picture disposes it before the
                 ' next shave.
                 For Each vHunger As Integer In {60, 0}
                     d.ProgressBar1.Value = vHunger
                     d.ProgressBar2.Value = 0
                     ' Waiting for Timer4 to stop makes sure the shave gauge is full again before
                     ' the next cut.
                     Wait(Function() d.Label3.Text = If(vHunger = 60, "Weak", "Normal") AndAlso d.Cut.Enabled AndAlso Not d.Timer4.Enabled)
                     d.Cut.PerformClick()
                     Dim vWool As Wool = d.Controls.OfType(Of Wool).Single()
                     Raise(vWool.PictureBox1, "OnClick")
                     Assert.True(vWool.IsDisposed)
                 Next
                 ' The two qualities go to separate counters, one wool each.
                 Assert.Equal({"1", "1"}, {f.GW.Text, f.WW.Text})
             End Sub)
    End Sub

    <Fact>
    Sub ClothTradesWoolForPoints()
        Play(Sub(f)
                 ' Three of each wool are exactly enough for one cloth from each button, which
                 ' together bring the points to 750.
                 f.GW.Text = 3
                 f.WW.Text = 3
                 f.Button2.PerformClick()
                 f.Button3.PerformClick()
                 f.Button4.PerformClick()
                 Assert.Equal({"0", "0", "1", "1", "1", "750"}, {f.GW.Text, f.WW.Text, f.C1.Text, f.C2.Text, f.C3.Text, f.Pts.Text})
             End Sub)
    End Sub

    <Fact>
    Sub ExitShowsTheScoreAndCloses()
        Play(Sub(f)
                 f.Pts.Text = 450
                 ' The exit button shows the score under the caption Result before the form
                 ' closes.
                 Assert.Equal(("Result", "Your Score : 450"), Said(Sub() f.Out.PerformClick()))
                 Assert.True(f.IsDisposed)
             End Sub)
    End Sub

End Class
