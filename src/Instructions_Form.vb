Public Class Instructions_Form

    Private Sub Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Back.Click
        'Brings back the game window, hidden as it was left, and closes the instructions
        Code_Breaker_Form.Show()
        Me.Close()
    End Sub

End Class
