' Mono's Windows Forms is not thread-safe, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    ' The calculator the program opens: My.Forms' default instance, which how2 shows again.
    Private ReadOnly calc As Form = Global.Calculator37.My.MyProject.Forms.Form1

    ''' <summary>
    ''' xUnit builds a new instance for each test, but calc is the same shared form every time, so
    ''' its boxes keep values from earlier tests. Tests that check txtResult set it themselves
    ''' first.
    ''' </summary>
    Public Sub New()
        calc.Show()
    End Sub

    Private Function Box(name As String) As TextBox
        Return DirectCast(calc.Controls(name), TextBox)
    End Function

    ' Clicks the button and returns the caption of the message box that the click raised, if any.
    Private Shared Function Click(frm As Form, name As String) As String
        Dim caption As String = Nothing
        ' PerformClick does not return until a modal message box is closed. This timer ticks on
        ' the same UI thread while that box runs, finds the box and closes it.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    ' Only the first modal form found is closed. If no box appears, caption stays
                    ' Nothing.
                    If open.Modal Then
                        caption = open.Text
                        open.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        DirectCast(frm.Controls(name), Button).PerformClick()
        ' The timer is disposed so it cannot close a dialog raised in a later test.
        timer.Dispose()
        Return caption
    End Function

    <Theory>
    <InlineData("btnPlus", "2.5", "4", "6.5")>
    <InlineData("btnMinus", "2.5", "4", "-1.5")>
    <InlineData("btnTimes", "2.5", "4", "10.0")>
    <InlineData("btnDivision", "10", "4", "2.5")>
    <InlineData("btnSqr", "1.5", "", "2.25")>
    <InlineData("btnSqrt", "6.25", "", "2.5")>
    <InlineData("btnCeil", "-2.5", "", "-2")>
    <InlineData("btnFloor", "-2.5", "", "-3")>
    Public Sub OperationShowsResultAndEmptiesBoxes(button As String, val1 As String, val2 As String, expected As String)
        Box("txtVal1").Text = val1
        Box("txtVal2").Text = val2
        ' Nothing here means the operation raised no message box.
        Assert.Null(Click(calc, button))
        Assert.Equal(expected, Box("txtResult").Text)
        Assert.Equal("", Box("txtVal1").Text)
        Assert.Equal("", Box("txtVal2").Text)
    End Sub

    <Fact>
    Public Sub PiButtonsFillTheirBoxes()
        Click(calc, "btnPi1")
        Click(calc, "btnPi2")
        Assert.Equal("3.1415926535", Box("txtVal1").Text)
        Assert.Equal("3.1415926535", Box("txtVal2").Text)
        Click(calc, "btnPlus")
        ' The expected sum keeps its trailing zero, because the result is compared as text.
        Assert.Equal("6.2831853070", Box("txtResult").Text)
    End Sub

    <Fact>
    Public Sub InfoHidesCalculatorAndBackShowsItWithItsResult()
        Box("txtResult").Text = "6.5"
        Click(calc, "btnInfo")
        Dim info As Form = Application.OpenForms("how2")
        Assert.False(calc.Visible)
        Assert.True(info.Visible)
        ' Closing how2 raises its FormClosed handler, which shows Form1 again.
        Click(info, "btnBack")
        Assert.True(calc.Visible)
        Assert.Null(Application.OpenForms("how2"))
        Assert.Equal("6.5", Box("txtResult").Text)
    End Sub

    <Theory>
    <InlineData("btnPlus", "abc", "4")>
    <InlineData("btnPlus", "", "4")>
    <InlineData("btnDivision", "1", "0")>
    Public Sub BadInputRaisesErrorAndKeepsResult(button As String, val1 As String, val2 As String)
        ' "7" marks the old result. A failed operation must leave it untouched, yet it still
        ' empties both input boxes.
        Box("txtResult").Text = "7"
        Box("txtVal1").Text = val1
        Box("txtVal2").Text = val2
        Assert.Equal("Error!", Click(calc, button))
        Assert.Equal("7", Box("txtResult").Text)
        Assert.Equal("", Box("txtVal1").Text)
        Assert.Equal("", Box("txtVal2").Text)
    End Sub
End Class
