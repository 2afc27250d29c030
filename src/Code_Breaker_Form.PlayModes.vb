Imports System.Random
Imports System.Media

Partial Public Class Code_Breaker_Form
    Inherits System.Windows.Forms.Form

#Region "Start Screen Buttons"

    Private Sub Instructions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Instructions.Click
        Instructions_Form.Show()
        ' Hidden rather than closed, so this form and its state stay alive.
        Me.Hide()
    End Sub

    Private Sub Easy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Easy.CheckedChanged
        '//Sets the playing mode to easy
        Play_Mode = 0
        Start.Visible = True
        ' Choosing a mode stops any running countdown and hides the bar until Start is clicked.
        Timer.Enabled = False
        SPB.Visible = False
    End Sub

    Private Sub Difficult_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Difficult.CheckedChanged
        '//Sets the playing mode to difficult
        Play_Mode = 1
        Start.Visible = True
        Timer.Enabled = False
        SPB.Visible = False
    End Sub

    Private Sub Fiendish_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fiendish.CheckedChanged
        '//Sets the playing mode to fiendish
        Play_Mode = 2
        Start.Visible = True
        Timer.Enabled = False
        SPB.Visible = False
    End Sub

    Private Sub Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Start.Click

        '//Removes the start screen buttons
        Instructions.Visible = False
        Start.Visible = False
        PlayModeBox.Visible = False

        '//Brings in relevent screen controls
        ModeMessage.Visible = True
        TryIt.Visible = True
        GiveUp.Visible = True
        Message.Text = ""

        Select Case Play_Mode
            Case 0
                ModeMessage.Width = 368
                ModeMessage.Text = "  Easy mode. We're not really very adventurous are we?"
                SPB.Visible = False
                Timer.Enabled = False
            Case 1
                ModeMessage.Width = 245
                ModeMessage.Text = "Difficult mode. Could be quite tricky!"
                SPB.Visible = True
                ' Refill before enabling the timer so the countdown starts from full and passes
                ' the colour thresholds in order.
                SPB.Value = 100
                '//Sets the progress bar's initial values
                SPB.ProgressBarTopColor = Color.Lime
                SPB.ProgressBarBottomColor = Color.Green
                ' 100 ticks of 100 ms gives a 10-second countdown.
                Timer.Interval = 100
                Timer.Enabled = True
            Case 2
                ModeMessage.Width = 245
                ModeMessage.Text = "Fiendish mode. Hold onto your hat!!"
                SPB.Visible = True
                SPB.Value = 100
                '//Sets the progress bar's initial values
                SPB.ProgressBarTopColor = Color.Lime
                SPB.ProgressBarBottomColor = Color.Green
                ' 100 ticks of 50 ms gives a 5-second countdown, twice as fast as difficult mode.
                Timer.Interval = 50
                Timer.Enabled = True
        End Select

    End Sub

#End Region

#Region "Progress Bar Control"

    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        '//Decreases the progress bar's value
        SPB.Value -= 1

        '//Changes the progress bar's color depending on its value (red at low values)
        Select Case SPB.Value
            ' Value drops by exactly 1 each tick, so each exact-match case fires once per
            ' countdown: orange at 50, red at 25.
            Case 50
                SPB.ProgressBarTopColor = Color.FromArgb(255, 192, 128)
                SPB.ProgressBarBottomColor = Color.FromArgb(192, 64, 0)
            Case 25
                SPB.ProgressBarTopColor = Color.FromArgb(255, 128, 128)
                SPB.ProgressBarBottomColor = Color.FromArgb(192, 0, 0)
            ' Reaching 0 submits the current guess, then the bar refills to 100 while the timer
            ' stays enabled, so a new countdown starts at once.
            Case 0
                '//If the timer reaches zero, it changes the progress bar's color back to the starting values, resets to max, and clicks TryIt for the user (Game Over!)
                SPB.ProgressBarTopColor = Color.Lime
                SPB.ProgressBarBottomColor = Color.Green
                Beep()
                TryIt_Click(sender, e)
                SPB.Value = 100
        End Select
    End Sub
#End Region

End Class
