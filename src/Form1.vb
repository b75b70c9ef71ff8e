''' <summary>
''' A two-operand calculator form in which each operation button reads txtVal1 (and txtVal2 for the
''' four binary operators), converts the text with CDec, and writes the result into txtResult. Every
''' operation handler then clears both inputs, whether or not the calculation succeeded. Text that
''' CDec cannot convert raises InvalidCastException and shows the "use numbers" message. Any other
''' exception, such as overflow or division by zero, shows the generic message and leaves txtResult
''' unchanged. The Pi buttons pre-fill an input box, and the info button swaps this form for how2.
''' </summary>
Public Class Form1

    Private Sub btnPlus_Click(sender As Object, e As EventArgs) Handles btnPlus.Click
        Try
            ' CDec fails on empty or non-numeric text with InvalidCastException, so a blank
            ' txtVal1 or txtVal2 goes to the first Catch, not the second.
            txtResult.Text = CDec(txtVal1.Text) + CDec(txtVal2.Text)
        Catch ex As InvalidCastException
            MessageBox.Show("Please use numbers.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("An unknown error has occured. Please try again.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' This runs after the Try block on success and on failure alike, so a failed entry is
        ' wiped and must be retyped, while txtResult still shows the previous result.
        txtVal1.Text = ""
        txtVal2.Text = ""
    End Sub

    Private Sub btnMinus_Click(sender As Object, e As EventArgs) Handles btnMinus.Click
        Try
            txtResult.Text = CDec(txtVal1.Text) - CDec(txtVal2.Text)
        Catch ex As InvalidCastException
            MessageBox.Show("Please use numbers", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("An unknown error has occured. Please try again.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        txtVal1.Text = ""
        txtVal2.Text = ""
    End Sub

    Private Sub btnTimes_Click(sender As Object, e As EventArgs) Handles btnTimes.Click
        Try
            txtResult.Text = CDec(txtVal1.Text) * CDec(txtVal2.Text)
        Catch ex As InvalidCastException
            MessageBox.Show("Please use numbers", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("An unknown error has occured. Please try again.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        txtVal1.Text = ""
        txtVal2.Text = ""
    End Sub

    Private Sub btnDivision_Click(sender As Object, e As EventArgs) Handles btnDivision.Click
        Try
            ' Decimal division by zero throws DivideByZeroException, which only the general Catch
            ' handles. For example, 1 / 0 shows the unknown-error message rather than a result.
            txtResult.Text = CDec(txtVal1.Text) / CDec(txtVal2.Text)
        Catch ex As InvalidCastException
            MessageBox.Show("Please use numbers", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("An unknown error has occured. Please try again.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        txtVal1.Text = ""
        txtVal2.Text = ""
    End Sub

    Private Sub btnSqr_Click(sender As Object, e As EventArgs) Handles btnSqr.Click
        Try
            ' Math.Pow takes Double, so the Decimal is widened and the result is a Double. For
            ' example, 1.5 gives 2.25. txtVal2 is ignored here but is still cleared below.
            txtResult.Text = Math.Pow(CDec(txtVal1.Text), 2)
        Catch ex As InvalidCastException
            MessageBox.Show("Please use numbers", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("An unknown error has occured. Please try again.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        txtVal1.Text = ""
        txtVal2.Text = ""
    End Sub

    Private Sub btnSqrt_Click(sender As Object, e As EventArgs) Handles btnSqrt.Click
        Try
            ' Math.Sqrt returns NaN for a negative input instead of throwing, so neither Catch
            ' runs and NaN is displayed.
            txtResult.Text = Math.Sqrt(CDec(txtVal1.Text))
        Catch ex As InvalidCastException
            MessageBox.Show("Please use numbers", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("An unknown error has occured. Please try again.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        txtVal1.Text = ""
        txtVal2.Text = ""
    End Sub

    Private Sub btnCeil_Click(sender As Object, e As EventArgs) Handles btnCeil.Click
        Try
            ' Math.Ceiling rounds toward positive infinity, so -2.5 gives -2 and 2.1 gives 3.
            txtResult.Text = Math.Ceiling(CDec(txtVal1.Text))
        Catch ex As InvalidCastException
            MessageBox.Show("Please use numbers", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("An unknown error has occured. Please try again.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        txtVal1.Text = ""
        txtVal2.Text = ""
    End Sub

    Private Sub btnFloor_Click(sender As Object, e As EventArgs) Handles btnFloor.Click
        Try
            ' Math.Floor rounds toward negative infinity, so -2.5 gives -3 and 2.9 gives 2.
            txtResult.Text = Math.Floor(CDec(txtVal1.Text))
        Catch ex As InvalidCastException
            MessageBox.Show("Please use numbers", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("An unknown error has occured. Please try again.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        txtVal1.Text = ""
        txtVal2.Text = ""
    End Sub

    Private Sub btnPi1_Click(sender As Object, e As EventArgs) Handles btnPi1.Click
        ' This only fills the input box. The value is parsed by CDec when an operation button is
        ' pressed, like typed text.
        txtVal1.Text = "3.1415926535"
    End Sub
    Private Sub btnPi2_Click(sender As Object, e As EventArgs) Handles btnPi2.Click
        txtVal2.Text = "3.1415926535"
    End Sub
    Private Sub btnInfo_Click(sender As Object, e As EventArgs) Handles btnInfo.Click
        ' Hide keeps this form and its field values alive rather than disposing it.
        Me.Hide()
        how2.Show()
    End Sub
End Class
