''' <summary>
''' Runs a small farming game on one form. Sow and Draw start timers that raise the Grass and Water
''' counters by one per tick up to 100, and lock the matching Eat/Drink and Sow/Draw buttons until
''' the counter is full. Eat and Drink hand off to Domba1. Three buttons spend the counts in GW and
''' WW for points in Pts. Redo calls Done to stop Domba1's timers, then restores every counter. All
''' counters live in control text, which is converted to a number for each comparison and arithmetic
''' step.
''' </summary>
Public Class Form1
    Private Sub Sow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sow.Click
        ' Refilling is allowed only once grass has dropped below 25: the text is compared as a
        ' number, so "30" is refused and "24" starts the refill.
        If Grass.Text >= 25 Then
            MsgBox("The field is not sowed yet")
        Else
            ' Eat and Sow stay disabled until Timer1_Tick reaches 100, so the field can't be eaten
            ' or re-sown while it refills.
            Timer1.Enabled = True
            Eat.Enabled = False
            Sow.Enabled = False
        End If
    End Sub

    Private Sub Draw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Draw.Click
        ' Follows the same rule as Sow, with a threshold of 30.
        If Water.Text >= 30 Then
            MsgBox("The well is not pumped yet")
        Else
            Timer2.Enabled = True
            Drink.Enabled = False
            Draw.Enabled = False
        End If
    End Sub

    Private Sub Eat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Eat.Click
        Domba1.Eat()
    End Sub

    Private Sub Drink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Drink.Click
        Domba1.Drink()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Grass.Text < 100 Then
            ' The text is parsed, raised by one and written back, so a refill from 24 takes 76
            ' ticks to reach 100.
            Grass.Text += 1
        Else
            ' At 100 the refill ends and the buttons disabled in Sow_Click are unlocked.
            Timer1.Enabled = False
            Eat.Enabled = True
            Sow.Enabled = True
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If Water.Text < 100 Then
            Water.Text += 1
        Else
            Timer2.Enabled = False
            Drink.Enabled = True
            Draw.Enabled = True
        End If
    End Sub
    Sub Redo()
        ' Domba1's timers are stopped before vStat is reset and Grow is called.
        Done()
        Sow.Enabled = True
        Draw.Enabled = True
        Domba1.vStat = 0
        Domba1.Grow()
        Grass.Text = 100
        Water.Text = 100
        GW.Text = 0
        WW.Text = 0
        C1.Text = 0
        C2.Text = 0
        C3.Text = 0
        Pts.Text = 0
    End Sub
    Sub Done()
        Domba1.Timer1.Enabled = False
        Domba1.Timer2.Enabled = False
        Domba1.Timer3.Enabled = False
        Domba1.Timer4.Enabled = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Costs one GW for 100 points.
        If GW.Text >= 1 And WW.Text >= 0 Then
            GW.Text -= 1
            C1.Text += 1
            Pts.Text += 100
        Else
            MsgBox("Not enough materials")
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Costs two GW and one WW for 250 points.
        If GW.Text >= 2 And WW.Text >= 1 Then
            GW.Text -= 2
            WW.Text -= 1
            C2.Text += 1
            Pts.Text += 250
        Else
            MsgBox("Not enough materials")
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Costs two WW for 400 points.
        If GW.Text >= 0 And WW.Text >= 2 Then
            WW.Text -= 2
            C3.Text += 1
            Pts.Text += 400
        Else
            MsgBox("Not enough materials")
        End If
    End Sub

    Private Sub Out_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Out.Click
        ' The text of Pts is shown as the final score before the form closes.
        MessageBox.Show("Your Score : " + Pts.Text, "Result")
        Me.Close()
    End Sub
End Class
