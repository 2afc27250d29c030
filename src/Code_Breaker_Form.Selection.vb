Partial Public Class Code_Breaker_Form
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Clicking a palette peg sets Current_Colour to its position 1 to 9 and copies its FillColor
  ''' into SelectedColour. GuessSelect_Click later reads both, so they must always change together.
  ''' </summary>
  Private Sub ColourSelect_Click(sender As Object, e As EventArgs) Handles Colour6.Click, Colour5.Click, Colour4.Click, Colour3.Click, Colour2.Click, Colour1.Click, Colour7.Click, Colour8.Click, Colour9.Click
    ' A visible Start button stands for "no game running", so clicks are refused until Start is
    ' pressed.
    If Start.Visible = True Then
      Message.Text = "Tsk, game not started - Press the start button"
      Beep()
    Else
      Dim tempname As String
      ' This handler is shared by all nine palette shapes, so the sender is matched by Name.
      tempname = CType(sender, Microsoft.VisualBasic.PowerPacks.OvalShape).Name
      If tempname = Colour1.Name Then
        ' The number must equal the index of the same colour in Colours, which Reset_Form fills in
        ' palette order. Reveal_Code paints the code from Colours(Codes(n)), and TryIt_Click
        ' compares these numbers with Codes.
        Current_Colour = 1
        SelectedColour.FillColor = Colour1.FillColor
      ElseIf tempname = Colour2.Name Then
        Current_Colour = 2
        SelectedColour.FillColor = Colour2.FillColor
      ElseIf tempname = Colour3.Name Then
        Current_Colour = 3
        SelectedColour.FillColor = Colour3.FillColor
      ElseIf tempname = Colour4.Name Then
        Current_Colour = 4
        SelectedColour.FillColor = Colour4.FillColor
      ElseIf tempname = Colour5.Name Then
        Current_Colour = 5
        SelectedColour.FillColor = Colour5.FillColor
      ElseIf tempname = Colour6.Name Then
        Current_Colour = 6
        SelectedColour.FillColor = Colour6.FillColor
      ElseIf tempname = Colour7.Name Then
        Current_Colour = 7
        SelectedColour.FillColor = Colour7.FillColor
      ElseIf tempname = Colour8.Name Then
        Current_Colour = 8
        SelectedColour.FillColor = Colour8.FillColor
      ElseIf tempname = Colour9.Name Then
        Current_Colour = 9
        SelectedColour.FillColor = Colour9.FillColor
      End If
      ' Focus moves to Guess1 after the pick, even if no name matched.
      Guess1.Focus()
    End If
  End Sub

  ''' <summary>
  ''' End stops the program at once, without raising the form's closing events.
  ''' </summary>
  Private Sub Finish_Click(sender As Object, e As EventArgs) Handles Finish.Click
    End
  End Sub

  Private Sub Code_Breaker_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    ' Reset_Form deals the first code and shows the Start button and the play mode choice, so the
    ' game stays idle until Start is pressed.
    Reset_Form()
    ' Double buffering stops the Power Packs shapes from flickering when they repaint.
    Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.DoubleBuffer, True)
    Me.UpdateStyles()
  End Sub

  Private Sub GiveUp_Click(sender As Object, e As EventArgs) Handles GiveUp.Click
    Instructions.Visible = True
    ' The code is painted before Start_Again disables the pegs. GiveUp is hidden afterwards, since
    ' Start_Again only shows Restart and hides TryIt.
    Reveal_Code()
    Start_Again()
    GiveUp.Visible = False
    Message.Text = "Sorry you gave up - better luck next time"
  End Sub

  ''' <summary>
  ''' TryIt_Click also calls this with Guess1 to Guess4 as sender to fill empty slots when Play_Mode
  ''' is not 0, so each gap takes whatever colour is selected, which is colour 1 just after
  ''' Reset_Form.
  ''' </summary>
  Private Sub GuessSelect_Click(sender As Object, e As EventArgs) Handles Guess2.Click, Guess1.Click, Guess4.Click, Guess3.Click
    If Start.Visible = True Then
      Message.Text = "Tsk, game not started - Press the start button"
      Beep()
    Else
      Dim tempname As String
      tempname = CType(sender, Microsoft.VisualBasic.PowerPacks.OvalShape).Name
      If tempname = Guess1.Name Then
        Guess1.FillColor = SelectedColour.FillColor
        ' Tries keeps the palette index rather than the colour, so palette order must match the
        ' index numbers set in ColourSelect_Click.
        Tries(1) = Current_Colour
      ElseIf tempname = Guess2.Name Then
        Guess2.FillColor = SelectedColour.FillColor
        Tries(2) = Current_Colour
      ElseIf tempname = Guess3.Name Then
        Guess3.FillColor = SelectedColour.FillColor
        Tries(3) = Current_Colour
      ElseIf tempname = Guess4.Name Then
        Guess4.FillColor = SelectedColour.FillColor
        Tries(4) = Current_Colour
      End If
    End If
  End Sub

End Class
