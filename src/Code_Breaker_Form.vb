<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Code_Breaker_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Control fields are declared without New and hold Nothing until assigned, so no statement
    ''' that touches a control may come before InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even when disposing the container throws.
        Try
            ' AndAlso skips the call when components is Nothing. When disposing is False the call
            ' comes from finalization, where other managed objects must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Indicator41 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator42 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator44 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator43 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess43 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess44 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess42 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess41 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess31 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess32 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess34 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess33 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator33 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator34 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator32 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator31 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator11 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator12 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator14 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator13 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess13 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess14 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess12 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess11 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess21 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess22 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess24 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess23 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator23 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator24 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator22 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator21 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents RectangleShape8 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape9 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape10 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape11 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Code3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Code4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Code2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Code1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents RectangleShape13 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape14 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' Guess1 to Guess4 carry a single digit, so they stand outside the two-part numbering used by
    ''' Guess11 to Guess124.
    ''' </summary>
    Friend WithEvents Guess1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents SelectedColour As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Colour9 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Colour8 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Colour7 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Colour6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Colour5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Colour4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Colour3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Colour2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Colour1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents RectangleShape15 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Message As System.Windows.Forms.Label
    Friend WithEvents Instructions As System.Windows.Forms.Button
    Friend WithEvents RectangleShape16 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape17 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape18 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape19 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape29 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape20 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape21 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape22 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape23 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape24 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape25 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape26 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape27 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape28 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape30 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Start As System.Windows.Forms.Button
    ''' <summary>
    ''' Inside this class the bare name Timer means this field, hiding both the Timer type and the
    ''' Visual Basic Timer function; reach those by their full names.
    ''' </summary>
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents PlayModeBox As System.Windows.Forms.GroupBox
    Friend WithEvents Fiendish As System.Windows.Forms.RadioButton
    Friend WithEvents Difficult As System.Windows.Forms.RadioButton
    Friend WithEvents Easy As System.Windows.Forms.RadioButton
    Friend WithEvents ModeMessage As System.Windows.Forms.Label
    Friend WithEvents SPB As SmoothProgressBar.SmoothProgressBar
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    'Declares the colours used
    Public PINK As System.Drawing.Color = Color.HotPink
    ''' <summary>
    ''' Field initializers run after the base constructor and before InitializeComponent, so these
    ''' colours already hold their values when designer code runs. They are Public fields, not
    ''' Const, so any code can reassign them. The names do not always match the framework colour:
    ''' PALE_BLUE is CadetBlue and SAGE is Teal.
    ''' </summary>
    Public RED As System.Drawing.Color = Color.Red
    Public GREEN As System.Drawing.Color = Color.Green
    Public YELLOW As System.Drawing.Color = Color.Yellow
    Public DARK_BLUE As System.Drawing.Color = Color.DarkBlue
    Public PURPLE As System.Drawing.Color = Color.Purple
    Public PALE_BLUE As System.Drawing.Color = Color.CadetBlue
    Public WHITE As System.Drawing.Color = Color.White
    Public ORANGE As System.Drawing.Color = Color.Orange
    Public LIGHT_GREY As System.Drawing.Color = Color.LightGray
    Public GREY As System.Drawing.Color = Color.DarkGray
    Public SAGE As System.Drawing.Color = Color.Teal

    'Declares the variables to be used in program
    Public Current_Colour As Integer
    ''' <summary>
    ''' Integer fields start at 0, so Current_Try and Play_Mode read 0 until code sets them.
    ''' </summary>
    Public Current_Try As Integer
    Public Play_Mode As Integer
    Public New_Width As Integer
    ''' <summary>
    ''' VB array bounds are upper limits, so Codes(4) holds five elements, indices 0 to 4, for a
    ''' four-slot code; one index is spare, at 0 or at 4 depending on how the code counts.
    ''' </summary>
    Public Codes(4) As Integer
    ''' <summary>
    ''' Tries(4) likewise has five elements, indices 0 to 4, not four.
    ''' </summary>
    Public Tries(4) As Integer
    ''' <summary>
    ''' Colours(9) has ten elements, indices 0 to 9, while the palette shapes run Colour1 to Colour9
    ''' and twelve colour fields are declared above.
    ''' </summary>
    Public Colours(9) As System.Drawing.Color
    ''' <summary>
    ''' Typed as Object, so member calls on Bar are late-bound: they compile only with Option Strict
    ''' Off, and a wrong member name fails at run time, not at build time.
    ''' </summary>
    Public Bar As Object

End Class
