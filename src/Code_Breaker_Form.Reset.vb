' Resets the code-breaking board, ends a round and shows the hidden code. Reset_Form restores the
' palette and the Colours lookup table, greys every guess and indicator peg, sets the counters
' back to 1, draws a new four-number code and re-enables the inputs. It then hides the game
' buttons and shows the play mode choice. Start_Again does the reverse of that enabling step: it
' locks the board and leaves Restart visible and focused, and Restart_Click leads back into
' Reset_Form, so the two form a cycle. Reveal_Code turns each hidden number into a colour through
' Colours, so it relies on Reset_Form having filled Colours(1) to Colours(9).
Partial Public Class Code_Breaker_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts every piece of game state back to its starting value. Afterwards the inputs are enabled
    ''' but TryIt, GiveUp and Restart are hidden, so play waits on the mode choice shown at the end.
    ''' </summary>
    Private Sub Reset_Form()
        'Resets all the colours in the UI

        'Colour palette colours
        Colour1.FillColor = PINK
        Colour2.FillColor = RED
        Colour3.FillColor = ORANGE
        Colour4.FillColor = YELLOW
        Colour5.FillColor = GREEN
        Colour6.FillColor = PALE_BLUE
        Colour7.FillColor = DARK_BLUE
        Colour8.FillColor = PURPLE
        Colour9.FillColor = WHITE
        'Also reset the Colours array content
        Colours(1) = PINK
        ' Palette shape n and Colours(n) get the same colour, so a palette position and a code
        ' number name one colour. Only indexes 1 to 9 are set here, and the code numbers drawn
        ' below stay in that range, so Reveal_Code never reads an unset slot.
        Colours(2) = RED
        Colours(3) = ORANGE
        Colours(4) = YELLOW
        Colours(5) = GREEN
        Colours(6) = PALE_BLUE
        Colours(7) = DARK_BLUE
        Colours(8) = PURPLE
        Colours(9) = WHITE

        'Guesses colours
        Guess1.FillColor = GREY
        ' Guess shapes are named by a row prefix (none, 1, 2 up to 12) and a column digit 1 to 4.
        ' That gives 13 rows of four, and every one goes back to GREY, here column by column.
        Guess11.FillColor = GREY
        Guess21.FillColor = GREY
        Guess31.FillColor = GREY
        Guess41.FillColor = GREY
        Guess51.FillColor = GREY
        Guess61.FillColor = GREY
        Guess71.FillColor = GREY
        Guess81.FillColor = GREY
        Guess91.FillColor = GREY
        Guess101.FillColor = GREY
        Guess111.FillColor = GREY
        Guess121.FillColor = GREY
        Guess2.FillColor = GREY
        Guess12.FillColor = GREY
        Guess22.FillColor = GREY
        Guess32.FillColor = GREY
        Guess42.FillColor = GREY
        Guess52.FillColor = GREY
        Guess62.FillColor = GREY
        Guess72.FillColor = GREY
        Guess82.FillColor = GREY
        Guess92.FillColor = GREY
        Guess102.FillColor = GREY
        Guess112.FillColor = GREY
        Guess122.FillColor = GREY
        Guess3.FillColor = GREY
        Guess13.FillColor = GREY
        Guess23.FillColor = GREY
        Guess33.FillColor = GREY
        Guess43.FillColor = GREY
        Guess53.FillColor = GREY
        Guess63.FillColor = GREY
        Guess73.FillColor = GREY
        Guess83.FillColor = GREY
        Guess93.FillColor = GREY
        Guess103.FillColor = GREY
        Guess113.FillColor = GREY
        Guess123.FillColor = GREY
        Guess4.FillColor = GREY
        Guess14.FillColor = GREY
        Guess24.FillColor = GREY
        Guess34.FillColor = GREY
        Guess44.FillColor = GREY
        Guess54.FillColor = GREY
        Guess64.FillColor = GREY
        Guess74.FillColor = GREY
        Guess84.FillColor = GREY
        Guess94.FillColor = GREY
        Guess104.FillColor = GREY
        Guess114.FillColor = GREY
        Guess124.FillColor = GREY

        'Indicators colours
        Indicator11.FillColor = GREY
        ' Indicator names use only the prefixes 1 to 12, so there are 12 rows of four, one row
        ' fewer than the guess shapes. All of them are greyed the same way.
        Indicator21.FillColor = GREY
        Indicator31.FillColor = GREY
        Indicator41.FillColor = GREY
        Indicator51.FillColor = GREY
        Indicator61.FillColor = GREY
        Indicator71.FillColor = GREY
        Indicator81.FillColor = GREY
        Indicator91.FillColor = GREY
        Indicator101.FillColor = GREY
        Indicator111.FillColor = GREY
        Indicator121.FillColor = GREY
        Indicator12.FillColor = GREY
        Indicator22.FillColor = GREY
        Indicator32.FillColor = GREY
        Indicator42.FillColor = GREY
        Indicator52.FillColor = GREY
        Indicator62.FillColor = GREY
        Indicator72.FillColor = GREY
        Indicator82.FillColor = GREY
        Indicator92.FillColor = GREY
        Indicator102.FillColor = GREY
        Indicator112.FillColor = GREY
        Indicator122.FillColor = GREY
        Indicator13.FillColor = GREY
        Indicator23.FillColor = GREY
        Indicator33.FillColor = GREY
        Indicator43.FillColor = GREY
        Indicator53.FillColor = GREY
        Indicator63.FillColor = GREY
        Indicator73.FillColor = GREY
        Indicator83.FillColor = GREY
        Indicator93.FillColor = GREY
        Indicator103.FillColor = GREY
        Indicator113.FillColor = GREY
        Indicator123.FillColor = GREY
        Indicator14.FillColor = GREY
        Indicator24.FillColor = GREY
        Indicator34.FillColor = GREY
        Indicator44.FillColor = GREY
        Indicator54.FillColor = GREY
        Indicator64.FillColor = GREY
        Indicator74.FillColor = GREY
        Indicator84.FillColor = GREY
        Indicator94.FillColor = GREY
        Indicator104.FillColor = GREY
        Indicator114.FillColor = GREY
        Indicator124.FillColor = GREY

        'Give all the indicators the same central gradient style
        Indicator11.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        ' Every indicator gets the Central style whatever style it held before, so each new game
        ' starts with a uniform set of indicator shapes.
        Indicator21.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator31.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator41.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator51.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator61.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator71.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator81.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator91.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator101.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator111.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator121.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator12.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator22.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator32.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator42.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator52.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator62.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator72.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator82.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator92.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator102.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator112.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator122.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator13.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator23.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator33.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator43.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator53.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator63.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator73.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator83.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator93.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator103.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator113.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator123.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator14.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator24.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator34.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator44.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator54.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator64.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator74.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator84.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator94.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator104.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator114.FillGradientStyle = PowerPacks.FillGradientStyle.Central
        Indicator124.FillGradientStyle = PowerPacks.FillGradientStyle.Central

        'Set current colour to the first
        Current_Colour = 1
        'Set current try to the first
        Current_Try = 1
        'Set the SelectedColour candy to the first colour
        SelectedColour.FillColor = Colour1.FillColor

        'Regenerate Codes and reset Tries array to zero
        Call Randomize()
        ' Greying the four code pegs hides any code shown by Reveal_Code in the last game.
        Code1.FillColor = LIGHT_GREY
        ' The code pegs go to LIGHT_GREY rather than GREY, which keeps them apart from the guess
        ' and indicator pegs. SelectedColour was copied from Colour1 after the palette reset, so
        ' it shows PINK, in step with Current_Colour = 1.
        Code2.FillColor = LIGHT_GREY
        Code3.FillColor = LIGHT_GREY
        Code4.FillColor = LIGHT_GREY
        ' Randomize seeds Rnd from the system timer, so each reset draws a fresh code. Rnd gives a
        ' value from 0 up to but not including 1, so 9 * Rnd() + 1 lies from 1 up to 10, and Int
        ' cuts it to a whole number from 1 to 9. For example, 0.42 gives 4.78, then 4, which is
        ' YELLOW. The top value, 0.999, gives 9.991, then 9, which is WHITE.
        For code_no As Integer = 1 To 4
            ' A colour number 1 to 9, drawn for each slot on its own, so a code may repeat a colour.
            Codes(code_no) = CInt(Int(9 * Rnd() + 1))
            ' Tries is cleared over the same indexes 1 to 4 as Codes, so each of the four slots
            ' starts the new game at zero.
            Tries(code_no) = 0
        Next

        'Enable all the controls again
        Code1.Enabled = True
        ' These seventeen controls (four code pegs, the first row of guess pegs and the nine
        ' palette shapes) are exactly the ones Start_Again disables, so a reset undoes the
        ' end-of-round lock. The other guess rows are never toggled here.
        Code2.Enabled = True
        Code3.Enabled = True
        Code4.Enabled = True
        Guess1.Enabled = True
        Guess2.Enabled = True
        Guess3.Enabled = True
        Guess4.Enabled = True
        Colour1.Enabled = True
        Colour2.Enabled = True
        Colour3.Enabled = True
        Colour4.Enabled = True
        Colour5.Enabled = True
        Colour6.Enabled = True
        Colour7.Enabled = True
        Colour8.Enabled = True
        Colour9.Enabled = True
        'Hide the game buttons and show the play mode choice
        Restart.Visible = False
        ' With TryIt, GiveUp and Restart hidden and Start, Instructions and PlayModeBox shown, the
        ' board cannot be played until a mode is chosen. ModeMessage is emptied and hidden so no
        ' earlier mode text stays on screen.
        TryIt.Visible = False
        GiveUp.Visible = False
        Message.Text = ""
        PlayModeBox.Visible = True
        ModeMessage.Text = ""
        ModeMessage.Visible = False
        Start.Visible = True
        Instructions.Visible = True
        'Stop any timer action and hide the progress bar
        SPB.Visible = False
        ' Start_Again opens with the same two steps, so whichever of the two methods runs last
        ' leaves the timer off and the progress bar hidden.
        Timer.Enabled = False

    End Sub

    ''' <summary>
    ''' In the shown code, Restart only becomes visible in Start_Again, so this handler runs after a
    ''' round has ended. The Reset_Form call inside it hides Restart again.
    ''' </summary>
    Private Sub Restart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Restart.Click
        'Reset the form state
        Reset_Form()

        'Get rid of any UI focus
        Colour1.Focus()

        'Clear out the game again message
        Message.Text = ""
    End Sub

    ''' <summary>
    ''' Each code number from 1 to 9 indexes Colours, so with Codes(1) = 2 the first peg turns RED.
    ''' The pegs stay coloured until the next Reset_Form greys them.
    ''' </summary>
    Private Sub Reveal_Code()
        'Reveals the code by populating the answer building-line
        Code1.FillColor = Colours(Codes(1))
        Code2.FillColor = Colours(Codes(2))
        Code3.FillColor = Colours(Codes(3))
        Code4.FillColor = Colours(Codes(4))
    End Sub

    ''' <summary>
    ''' Ends a round by locking the board. It disables the same seventeen controls that Reset_Form
    ''' enables, hides TryIt and clears ModeMessage, then shows and focuses Restart. That leaves
    ''' Restart_Click, with its full reset, as the way into the next game.
    ''' </summary>
    Private Sub Start_Again()
        'Tidy up the display and start a new game

        'Stop any timer action and hide the progress bar
        SPB.Visible = False
        Timer.Enabled = False
        'Clear out the message indicating which game mode we are playing
        ModeMessage.Text = ""
        'Disable all the controls except the restart button
        Code1.Enabled = False
        Code2.Enabled = False
        Code3.Enabled = False
        Code4.Enabled = False
        Guess1.Enabled = False
        Guess2.Enabled = False
        Guess3.Enabled = False
        Guess4.Enabled = False
        Colour1.Enabled = False
        Colour2.Enabled = False
        Colour3.Enabled = False
        Colour4.Enabled = False
        Colour5.Enabled = False
        Colour6.Enabled = False
        Colour7.Enabled = False
        Colour8.Enabled = False
        Colour9.Enabled = False
        Restart.Visible = True
        TryIt.Visible = False
        'Focus on the restart button for a new game
        Restart.Focus()
    End Sub

End Class
