' Scores one four-slot guess against the hidden code and updates the board. TryIt_Click first
' makes sure every slot in Tries has a colour, either by refusing or by filling gaps through
' GuessSelect_Click, depending on Play_Mode. It then paints the guess onto row Current_Try through
' Fill_Guess and counts exact matches before colour-only matches on scratch copies of Codes and
' Tries. Next it fills red then white indicators and ends the game on a win or after row 12.
' Otherwise it advances Current_Try and, when Play_Mode is above 0, resets the SPB countdown bar.
Partial Public Class Code_Breaker_Form
    Inherits Form

    Private Sub TryIt_Click(sender As Object, e As EventArgs) Handles TryIt.Click
        ' Static arrays keep their contents between clicks, but each click overwrites slots 1 to 4
        ' before reading them, and slot 0 is never used.
        Static Code_Left(4) As Integer
        Static Try_Left(4) As Integer
        'Check each guess has a colour selected
        Dim Col As Integer
        For Col = 1 To 4
            ' A value of 0 in Tries means no colour has been chosen for that slot, so real colour
            ' values must be nonzero.
            If Tries(Col) = 0 Then
                ' Play_Mode 0 rejects a partial guess. Any other mode calls GuessSelect_Click with
                ' that slot's control as sender, and the code expects that call to set the missing
                ' entry in Tries.
                If Play_Mode = 0 Then
                    'Ask for all colours to be selected
                    Beep()
                    Message.Text = "Please select all 4 colours"
                    Exit Sub
                Else
                    'Otherwise fill any gaps
                    Select Case Col
                        Case 1
                            Call GuessSelect_Click(Guess1, e)
                        Case 2
                            Call GuessSelect_Click(Guess2, e)
                        Case 3
                            Call GuessSelect_Click(Guess3, e)
                        Case 4
                            Call GuessSelect_Click(Guess4, e)
                    End Select
                End If
            End If
        Next
        'All colours should now be set so try them
        Message.Text = ""

        'Mark guess with preferred colour
        Call Fill_Guess(String.Format("Guess{0}1", Current_Try), Guess1.FillColor)
        ' Row controls are named Guess{try}{slot}, so try 10, slot 3 gives "Guess103".
        Call Fill_Guess(String.Format("Guess{0}2", Current_Try), Guess2.FillColor)
        Call Fill_Guess(String.Format("Guess{0}3", Current_Try), Guess3.FillColor)
        Call Fill_Guess(String.Format("Guess{0}4", Current_Try), Guess4.FillColor)

        'Copy Codes and tries so that they can be marked off
        For Col = 1 To 4
            ' Scoring zeroes entries to mark them used, so it works on copies and leaves Codes and
            ' Tries untouched for later clicks.
            Code_Left(Col) = Codes(Col)
            Try_Left(Col) = Tries(Col)
        Next

        'Check for precise matches
        Dim Precise As Integer = 0
        ' Exact matches are counted first so that a correctly placed peg is never used up by the
        ' colour-only pass. For example, code 1,2,3,4 against guess 1,1,2,2 gives 1 exact match at
        ' slot 1, then 1 colour match from guess slot 3 against code slot 2.
        For Col = 1 To 4
            If Try_Left(Col) = Code_Left(Col) Then
                Precise = Precise + 1
                Try_Left(Col) = 0
                Code_Left(Col) = 0
            End If
        Next

        'Check for hits on colour
        Dim Colour As Integer = 0
        For Col = 1 To 4
            ' Slots already matched exactly are skipped.
            If Try_Left(Col) > 0 Then
                Dim Check As Integer
                For Check = 1 To 4
                    If Try_Left(Col) = Code_Left(Check) Then
                        Colour = Colour + 1
                        Try_Left(Col) = 0
                        Code_Left(Check) = 0
                        ' Leaving the loop here makes each guess peg consume at most one code peg,
                        ' so duplicates are not counted twice.
                        Exit For
                    End If
                Next
            End If
        Next

        If Precise = 4 Then
            'All done, stop the game
            Call Reveal_Code()
            Call Start_Again()
            GiveUp.Visible = False
            If Current_Try = 1 Then
                Message.Text = "Well Done! - You cracked it first time"
            Else
                Message.Text = "Well Done! - You cracked it in " & Current_Try & " attempts"
            End If
        End If
        If Precise > 0 Then
            'Fill red
            For Col = 1 To Precise
                ' Red pegs take indicator positions 1 to Precise and white pegs take the positions
                ' after them, so the positions do not show which slot matched. For example, 1 red
                ' and 1 white fill Indicator{t}1 red and Indicator{t}2 white.
                Call Fill_Indicator(String.Format("Indicator{0}{1}", Current_Try, Col), RED)
            Next
        End If
        If Colour > 0 Then
            'Fill white
            For Col = Precise + 1 To Precise + Colour
                Call Fill_Indicator(String.Format("Indicator{0}{1}", Current_Try, Col), WHITE)
            Next
        End If
        ' Returning here stops a winning try from advancing the row or showing the loss message.
        If Precise = 4 Then Exit Sub
        Current_Try = Current_Try + 1
        ' The board has 12 rows, which matches the Guess11 to Guess124 cases in Fill_Guess.
        If Current_Try > 12 Then
            'Game over - no tries left
            Beep()
            Call Reveal_Code()
            Call Start_Again()
            GiveUp.Visible = False
            Message.Text = "Too bad! You didn't crack it this time. Play again?"
        Else
            Message.Text = Precise & " right colour right place, " & Colour & " right colour wrong place"
            ' The countdown bar is shown only when Play_Mode is above 0, and it restarts full at
            ' 100 with green colours for each new try.
            If Play_Mode > 0 Then
                'Start the countdown bar
                SPB.Visible = True
                SPB.Value = 100
                SPB.ProgressBarTopColor = Color.Lime
                SPB.ProgressBarBottomColor = Color.Green
            End If
        End If
    End Sub

    ''' <summary>
    ''' Guess is compared against fixed control names, and a name that matches no case changes
    ''' nothing.
    ''' </summary>
    Private Sub Fill_Guess(ByVal Guess As Object, ByVal Colour As Object)
        'Fill the next guess indicator with the proposed colour

        Select Case Guess

            Case "Guess11"
                Guess11.FillColor = Colour
            Case "Guess12"
                Guess12.FillColor = Colour
            Case "Guess13"
                Guess13.FillColor = Colour
            Case "Guess14"
                Guess14.FillColor = Colour

            Case "Guess21"
                Guess21.FillColor = Colour
            Case "Guess22"
                Guess22.FillColor = Colour
            Case "Guess23"
                Guess23.FillColor = Colour
            Case "Guess24"
                Guess24.FillColor = Colour

            Case "Guess31"
                Guess31.FillColor = Colour
            Case "Guess32"
                Guess32.FillColor = Colour
            Case "Guess33"
                Guess33.FillColor = Colour
            Case "Guess34"
                Guess34.FillColor = Colour

            Case "Guess41"
                Guess41.FillColor = Colour
            Case "Guess42"
                Guess42.FillColor = Colour
            Case "Guess43"
                Guess43.FillColor = Colour
            Case "Guess44"
                Guess44.FillColor = Colour

            Case "Guess51"
                Guess51.FillColor = Colour
            Case "Guess52"
                Guess52.FillColor = Colour
            Case "Guess53"
                Guess53.FillColor = Colour
            Case "Guess54"
                Guess54.FillColor = Colour

            Case "Guess61"
                Guess61.FillColor = Colour
            Case "Guess62"
                Guess62.FillColor = Colour
            Case "Guess63"
                Guess63.FillColor = Colour
            Case "Guess64"
                Guess64.FillColor = Colour

            Case "Guess71"
                Guess71.FillColor = Colour
            Case "Guess72"
                Guess72.FillColor = Colour
            Case "Guess73"
                Guess73.FillColor = Colour
            Case "Guess74"
                Guess74.FillColor = Colour

            Case "Guess81"
                Guess81.FillColor = Colour
            Case "Guess82"
                Guess82.FillColor = Colour
            Case "Guess83"
                Guess83.FillColor = Colour
            Case "Guess84"
                Guess84.FillColor = Colour

            Case "Guess91"
                Guess91.FillColor = Colour
            Case "Guess92"
                Guess92.FillColor = Colour
            Case "Guess93"
                Guess93.FillColor = Colour
            Case "Guess94"
                Guess94.FillColor = Colour

            Case "Guess101"
                Guess101.FillColor = Colour
            Case "Guess102"
                Guess102.FillColor = Colour
            Case "Guess103"
                Guess103.FillColor = Colour
            Case "Guess104"
                Guess104.FillColor = Colour

            Case "Guess111"
                Guess111.FillColor = Colour
            Case "Guess112"
                Guess112.FillColor = Colour
            Case "Guess113"
                Guess113.FillColor = Colour
            Case "Guess114"
                Guess114.FillColor = Colour

            Case "Guess121"
                Guess121.FillColor = Colour
            Case "Guess122"
                Guess122.FillColor = Colour
            Case "Guess123"
                Guess123.FillColor = Colour
            Case "Guess124"
                Guess124.FillColor = Colour

        End Select

    End Sub

End Class
