' Each test shows a new Form1, as the program starts it, and clicks its buttons with PerformClick.
Public Class Form1Tests

    ''' <summary>
    ''' Showing the form creates its controls before any click; each caller disposes it through
    ''' Using.
    ''' </summary>
    Private Shared Function Shown() As Form1
        Dim form As New Form1
        form.Show()
        Return form
    End Function

    ' Clicks the buttons named in the space-separated list and returns the display.
    Private Shared Function Press(ByVal form As Form1, ByVal buttons As String) As String
        ' Only single spaces separate names; a double space yields an empty name, which the key
        ' lookup fails to find, so the click throws.
        For Each name As String In buttons.Split(" "c)
            ' Controls finds only direct children of the form by name, so every button named here
            ' must sit directly on the form.
            CType(form.Controls(name), Button).PerformClick()
        Next
        Return form.Controls("txtDisplay").Text
    End Function

    <Fact>
    Public Sub StartShowsZero()
        Using form As Form1 = Shown()
            Assert.Equal("QuaroRex", form.Text)
            Assert.Equal("0", form.Controls("txtDisplay").Text)
        End Using
    End Sub

    <Theory>
    <InlineData("btnInput1 btnInput2 btnInput3 btnInput4 btnInput5 btnInput6 btnInput7 btnInput8 btnInput9 btnInput0", "1234567890")>
    <InlineData("btnInput1 btnDecimal btnInput5 btnDecimal btnInput2", "1.52")>
    <InlineData("btnInput5 btnClear", "0")>
    <InlineData("btnInput2 btnAdd btnInput3 btnEqual btnMultiply btnInput4 btnEqual", "20")>
    <InlineData("btnInput2 btnAdd btnInput3 btnEqual btnInput4", "4")>
    <InlineData("btnInput5 btnEqual", "5")>
    <InlineData("btnInput1 btnInput2 btnSubtract btnInput5 btnEqual", "7")>
    <InlineData("btnInput7 btnDivide btnInput2 btnEqual", "3.5")>
    <InlineData("btnInput9 btnSQRT", "3")>
    <InlineData("btnInput1 btnInput2 btnSquare", "144")>
    <InlineData("btnInput5 btnPosNeg", "-5")>
    <InlineData("btnInput3 btnPosNeg btnAbsolute", "3")>
    Public Sub ButtonsShowTheResult(ByVal buttons As String, ByVal expected As String)
        Using form As Form1 = Shown()
            Assert.Equal(expected, Press(form, buttons))
        End Using
    End Sub

    <Theory>
    <InlineData("btnTAN")>
    <InlineData("btnSIN")>
    <InlineData("btnCOS")>
    Public Sub TrigonometryTakesRadians(ByVal button As String)
        ' Math.Tan, Sin and Cos take radians, so 45 means 45 radians; the expected text is the
        ' Double's default ToString form.
        Dim expected As Double = If(button = "btnTAN", Math.Tan(45), If(button = "btnSIN", Math.Sin(45), Math.Cos(45)))
        Using form As Form1 = Shown()
            Assert.Equal(expected.ToString, Press(form, "btnInput4 btnInput5 " & button))
        End Using
    End Sub

    <Fact>
    Public Sub TextThatIsNoNumberShowsTheError()
        Using form As Form1 = Shown(), timer As New Timer With {.Interval = 200}
            Dim boxes As New List(Of String)
            ' MsgBox is modal: the timer runs inside its loop, notes the message of Mono's box and closes it.
            AddHandler timer.Tick, Sub()
                                       For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                           ' The box's private field is read by reflection, so
                                           ' this only works where the message box form has that
                                           ' field.
                                           If open IsNot form Then boxes.Add(open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(open)) : open.Close()
                                       Next
                                   End Sub
            timer.Start()
            ' Text that cannot be parsed as a number makes the Add click raise the error box.
            form.Controls("txtDisplay").Text = "abc"
            Press(form, "btnAdd")
            ' Exactly one box with this message must have appeared.
            Assert.Equal({"There is an error"}, boxes)
        End Using
    End Sub
End Class
