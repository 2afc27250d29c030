<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Instructions_Form
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Rules = New System.Windows.Forms.TextBox
        Me.Back = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Rules
        '
        Me.Rules.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Rules.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rules.Location = New System.Drawing.Point(12, 12)
        Me.Rules.Multiline = True
        Me.Rules.Name = "Rules"
        Me.Rules.ReadOnly = True
        Me.Rules.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Rules.Size = New System.Drawing.Size(350, 490)
        Me.Rules.TabIndex = 1
        Me.Rules.TabStop = False
        Me.Rules.Text = "The computer has hidden a code of four pegs, each one of nine colours. A colour may be used more than once." & vbCrLf & vbCrLf & _
            "Pick a colour from the palette, then click a peg of the Guess row to place it there. When the guess is ready, press Test Guess!" & vbCrLf & vbCrLf & _
            "The guess is copied onto the board and marked with a red peg for each right colour in the right place, then a white peg for each right colour in the wrong place." & vbCrLf & vbCrLf & _
            "You have twelve tries to crack the code. Give Up? shows the code, and Play Again? starts a new game." & vbCrLf & vbCrLf & _
            "Choose the difficulty, then press Start:" & vbCrLf & _
            "Easy - no time limit, but all 4 colours must be chosen." & vbCrLf & _
            "Difficult - ten seconds for each guess." & vbCrLf & _
            "Fiendish - five seconds for each guess." & vbCrLf & _
            "When the time runs out the guess is tested as it stands, any empty peg taking the selected colour."
        '
        'Back
        '
        Me.Back.BackColor = System.Drawing.SystemColors.Control
        Me.Back.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Back.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Back.Location = New System.Drawing.Point(143, 516)
        Me.Back.Name = "Back"
        Me.Back.Size = New System.Drawing.Size(89, 23)
        Me.Back.TabIndex = 0
        Me.Back.Text = "Back to Game"
        Me.Back.UseVisualStyleBackColor = False
        '
        'Instructions_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.ClientSize = New System.Drawing.Size(374, 555)
        Me.ControlBox = False
        Me.Controls.Add(Me.Back)
        Me.Controls.Add(Me.Rules)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Instructions_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Code Breaker - Instructions"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Rules As System.Windows.Forms.TextBox
    Friend WithEvents Back As System.Windows.Forms.Button
End Class
