Public Class how2

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub how2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Form1 was only hidden, so the same calculator comes back with its result. This runs for
        ' the window's own close button too, so the program is never left with no window.
        Form1.Show()
    End Sub
End Class
