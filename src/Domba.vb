''' <summary>
''' A control that models a growing animal whose hunger and thirst rise on timers and whose growth
''' is driven by feeding and watering. Mulai starts the hunger, thirst and condition timers. Eat and
''' Drink draw on the parent form's Grass and Water controls, lower the need bars and add
''' experience. They then call Grow, which turns every 100 experience into a stage up to 3, resizes
''' the picture, and ends the game at Adult with full experience. Timer3 derives the condition that
''' gates Cut. Cut spends the wool gauge, and Timer4 refills it.
''' </summary>
Public Class Domba

    Private vHunger As Integer
    Private vThirst As Integer
    Private vCond As String
    ''' <summary>
    ''' Starts full so the first shave needs no wait; Cut_Click resets it to 0 and Timer4 refills
    ''' it.
    ''' </summary>
    Private vGauge As Integer = 100

    Friend vExp As Integer
    ''' <summary>
    ''' Growth stage from 0 (Baby) to 3 (Adult); it sets the picture size, and at 0 it keeps shaving
    ''' disabled.
    ''' </summary>
    Friend vStat As Integer

    Private Sub Domba_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Grow()

    End Sub

    Friend Sub Grow()

        Dim x As Integer
        Dim y As Integer

        ' Each call promotes at most one stage: at stage 1 with vExp 104, the result is stage 2
        ' with vExp 4.
        If vExp >= 100 Then

            If vStat < 3 Then

                vExp -= 100
                vStat += 1

            ElseIf vStat = 3 Then

                vExp = 100
                Form1.Done()

                MessageBox.Show("Your Score : " & Form1.Pts.Text, "Result")
                Me.ParentForm.Close()

            End If

        End If

        ' Set after the rollover so the bar always receives a value from 0 to 100.
        ProgressBar3.Value = vExp

        Select Case vStat

            Case 0
                Label2.Text = "Baby"
                x = 80
                y = 80

            Case 1
                Label2.Text = "Junior"
                x = 110
                y = 110

            Case 2
                Label2.Text = "Senior"
                x = 140
                y = 140

            Case 3
                Label2.Text = "Adult"
                x = 170
                y = 170

        End Select

        PictureBox1.Width = x
        PictureBox1.Height = y

    End Sub

    Friend Sub Eat()

        For Each x As Control In Me.ParentForm.Controls

            If x.Name = "Grass" Then

                Dim vUse As Integer = 20

                ' The hunger bar and the Grass control's Text must both exceed 20, and Text must
                ' hold a number. At exactly 20, eating is refused: hunger 20 with grass 50 shows
                ' "No Eating Yet".
                If ProgressBar1.Value > vUse And x.Text > vUse Then

                    ProgressBar1.Value -= vUse
                    x.Text -= vUse
                    vExp += 12
                    Grow()


                ElseIf ProgressBar1.Value <= vUse And x.Text > vUse Then
                    MsgBox("No Eating Yet")

                ElseIf ProgressBar1.Value > vUse And x.Text <= vUse Then
                    MsgBox("Please replant the grass")
                ElseIf ProgressBar1.Value <= vUse And x.Text <= vUse Then
                    MsgBox("Not Yet")
                End If

            End If

        Next

    End Sub

    Friend Sub Drink()

        For Each x As Control In Me.ParentForm.Controls

            If x.Name = "Water" Then

                Dim vUse As Integer = 25

                ' Same rule as Eat but with a threshold of 25; a drink gives 8 experience against
                ' 12 for a meal.
                If ProgressBar2.Value > vUse And x.Text > vUse Then

                    ProgressBar2.Value -= vUse
                    x.Text -= vUse
                    vExp += 8
                    Grow()


                ElseIf ProgressBar2.Value <= vUse And x.Text > vUse Then
                    MsgBox("No Drinking Yet")

                ElseIf ProgressBar2.Value > vUse And x.Text <= vUse Then
                    MsgBox("Please refill the water")

                ElseIf ProgressBar2.Value <= vUse And x.Text <= vUse Then
                    MsgBox("Not Yet")

                End If



            End If

        Next

    End Sub

    Friend Sub Shave()

        Dim vWool As New Wool
        vWool.vCnd = vCond

        ' The Wool always receives the current condition but is only added after stage 0, placed
        ' 20 pixels below Label9.
        If vStat > 0 Then

            Me.Controls.Add(vWool)

            vWool.Left = Label9.Left
            vWool.Top = Label9.Bottom + 20

        End If

    End Sub


    Private Sub Cut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cut.Click

        ' Shaving needs a full gauge; at 5 per Timer4 tick, the next shave waits 20 ticks.
        If vGauge = 100 Then

            Shave()
            vGauge = 0
            Timer4.Enabled = True

        Else
            MsgBox("Wool is not ready to be shaved yet")

        End If

    End Sub


    Private Sub Adjust()

        ProgressBar1.Top = PictureBox1.Bottom + 20
        ProgressBar2.Top = ProgressBar1.Top + 30

    End Sub

    Friend Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        If ProgressBar1.Value < 100 Then

            ' Rises in steps of 5 toward 100, and vHunger mirrors the bar.
            ProgressBar1.Value += 5
            vHunger = ProgressBar1.Value

        End If

    End Sub

    
    Friend Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        If ProgressBar2.Value < 100 Then

            ' A drink takes 25, so steps of 10 can overshoot; thirst stops at 100 as hunger does.
            ProgressBar2.Value = Math.Min(ProgressBar2.Value + 10, 100)
            vThirst = ProgressBar2.Value

        End If

    End Sub

    Friend Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        ' The Weak test reduces to both bars below 100, so Sick means either bar is at 100 or
        ' above. Example: hunger 55 with thirst 40 gives Weak.
        If (ProgressBar1.Value <= 50 And ProgressBar2.Value <= 50) Then

            vCond = "Normal"

        ElseIf (ProgressBar1.Value < 100 And ProgressBar2.Value <= 50) Or (ProgressBar1.Value <= 50 And ProgressBar2.Value < 100) Or (ProgressBar1.Value < 100 And ProgressBar2.Value < 100) Then

            vCond = "Weak"

        Else

            vCond = "Sick"

        End If

        Label3.Text = vCond

        ' Cut stays disabled while the animal is sick or still a Baby.
        If vCond = "Sick" Or vStat = 0 Then

            Cut.Enabled = False

        Else

            Cut.Enabled = True

        End If

    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        If vGauge < 100 Then

            vGauge += 5
            ProgressBar4.Value = vGauge

        Else
            ' Reached on the tick after the gauge hits 100, stopping the refill until the next
            ' cut.
            Timer4.Enabled = False
        End If

    End Sub


    Public Sub Mulai()

        ' Timer4 is left off here because only Cut_Click starts it.
        Timer1.Enabled = True
        Timer2.Enabled = True
        Timer3.Enabled = True

    End Sub

End Class
