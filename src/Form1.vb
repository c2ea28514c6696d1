Public Class Form1
    '--------Program Variables
    Dim gdblFirstNumber As Double
    ''' <summary>
    ''' Holds the operation key read by subDoTheMath. Each button's string must match its Case label
    ''' there exactly; subtraction uses "Subtract", and with no key yet = shows the number as it is.
    ''' </summary>
    Dim gstrMathToPerform As String 'Multiplication||Subtraction||Addition||Division

    ''' <summary>
    ''' When False, the next digit or decimal replaces the display instead of adding to it. The
    ''' operator buttons and each result set it False, so after 12 and + the next 3 shows "3", not "123".
    ''' </summary>
    Dim gboolAppendDisplay As Boolean

    'Displays the desired input by checking if gboolAppendDisplay is appending to the textbox
    'This needs to be done so "8" (GL HF) isn't "888888888888" (take a break)
    Private Sub subUpdateDisplay(ByVal strInput As String)
        Try
            ' A display of "0" is only a placeholder, so the first input replaces it. Pressing 5
            ' then 3 gives "53", not "053".
            If txtDisplay.Text = "0" Then
                gboolAppendDisplay = False
            End If
            If gboolAppendDisplay Then
                txtDisplay.Text = txtDisplay.Text & strInput
            Else
                txtDisplay.Text = strInput
            End If
            ' Any input after the first one appends to the display.
            gboolAppendDisplay = True

        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    'Subroutine Does the math using the textbox and converts to double then performs mathToPerform operation gDblFirstNumber|textBoxNumber
    'And assigns it to the textbox
    Private Sub subDoTheMath()
        Dim dbl2ndNumber As Double
        Dim dblAnswer As Double
        Try
            ' Worked example: with first number 12, key "Subtract" and display 5, the answer is 7.
            ' Text that is not a number makes this conversion throw, which the catch reports.
            dbl2ndNumber = Convert.ToDouble(txtDisplay.Text)
            Select Case gstrMathToPerform
                Case "Addition"
                    dblAnswer = gdblFirstNumber + dbl2ndNumber
                Case "Subtract"
                    dblAnswer = gdblFirstNumber - dbl2ndNumber
                Case "Multiplication"
                    dblAnswer = gdblFirstNumber * dbl2ndNumber
                Case "Division"
                    dblAnswer = gdblFirstNumber / dbl2ndNumber
                ' SQRT, SQUARE, TAN, SIN, COS, POSNEG and ABS use only the shown number and ignore gdblFirstNumber.
                ' Pressing = afterwards runs the same one-number operation again on the new
                ' result.
                Case "SQRT"
                    ' A negative number gives NaN rather than an exception, so the catch does not
                    ' run and "NaN" is shown.
                    dblAnswer = Math.Sqrt(dbl2ndNumber)
                Case "TAN"
                    ' Math.Tan takes radians, so entering 45 does not give 1.
                    dblAnswer = Math.Tan(dbl2ndNumber)
                Case "POSNEG"
                    dblAnswer = dbl2ndNumber * -1
                Case "SQUARE"
                    dblAnswer = dbl2ndNumber * dbl2ndNumber
                Case "SIN"
                    dblAnswer = Math.Sin(dbl2ndNumber)
                Case "COS"
                    dblAnswer = Math.Cos(dbl2ndNumber)
                Case "ABS"
                    dblAnswer = Math.Abs(dbl2ndNumber)
                Case Else
                    dblAnswer = dbl2ndNumber
            End Select
            ' The answer stays in the display, so a following operator uses it as the next first
            ' number. For example, 2 + 3 = shows 5, then * 4 = gives 20. A digit starts a new number.
            txtDisplay.Text = dblAnswer.ToString
            gboolAppendDisplay = False
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'calls subClearDisplay() to "reset" the textbox
            subClearDisplay()
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    'Resets the textbox to "0"
    Private Sub subClearDisplay()
        Try
            txtDisplay.Text = "0"
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

#Region "Number btn Click"

    'These subs call subUpdateDisplay(STRING) with the corrosponding number as a parameter

    Private Sub btnInput0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInput0.Click
        Try
            subUpdateDisplay("0")
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub btnInput1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInput1.Click
        Try
            subUpdateDisplay("1")
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub btnInput2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInput2.Click
        Try
            subUpdateDisplay("2")
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub btnInput3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInput3.Click
        Try
            subUpdateDisplay("3")
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub btnInput4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInput4.Click
        Try
            subUpdateDisplay("4")
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub btnInput5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInput5.Click
        Try
            subUpdateDisplay("5")
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub btnInput6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInput6.Click
        Try
            subUpdateDisplay("6")
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub btnInput7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInput7.Click
        Try
            subUpdateDisplay("7")
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub btnInput8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInput8.Click
        Try
            subUpdateDisplay("8")
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub


    Private Sub btnInput9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInput9.Click
        Try
            subUpdateDisplay("9")
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub
#End Region

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Try
            'Clears the display
            subClearDisplay()
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub


    '///////////////////////////////////////////////////////////////////////////////////////////////////////////////////
    'All the subs Below assign their function to the operation variable, and set the first number os subDoTheMath() works 
    '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////

    Private Sub btnMultiply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMultiply.Click
        Try
            ' The key is set before the conversion. If the display is not a number, the new
            ' operation stays pending with the old first number.
            gstrMathToPerform = "Multiplication"
            gdblFirstNumber = Convert.ToDouble(txtDisplay.Text)
            ' The next digit starts the second number instead of extending the first.
            gboolAppendDisplay = False
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub btnSQRT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSQRT.Click
        Try
            gstrMathToPerform = "SQRT"
            subDoTheMath()
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub btnEquals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEqual.Click
        Try
            subDoTheMath()
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub btnDecimal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecimal.Click
        Try
            'Does not allow more than 1 decimal in the number being typed since there can only be 1 decimal
            If gboolAppendDisplay AndAlso txtDisplay.Text.Contains(".") Then
                Beep()
            Else
                'if there is not a decimal then add it
                subUpdateDisplay(".")
            End If
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' End stops the process at once, without the normal form closing sequence.
        Try
            'exit button
            End
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub btnTAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTAN.Click
        Try
            gstrMathToPerform = "TAN"
            subDoTheMath()
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            gstrMathToPerform = "Addition"
            gdblFirstNumber = Convert.ToDouble(txtDisplay.Text)
            gboolAppendDisplay = False
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub btnPosNeg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPosNeg.Click
        Try
            gstrMathToPerform = "POSNEG"
            subDoTheMath()
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub btnSubtract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubtract.Click
        Try
            gstrMathToPerform = "Subtract"
            gdblFirstNumber = Convert.ToDouble(txtDisplay.Text)
            gboolAppendDisplay = False
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub btnDivide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDivide.Click
        Try
            gstrMathToPerform = "Division"
            gdblFirstNumber = Convert.ToDouble(txtDisplay.Text)
            gboolAppendDisplay = False
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub btnSquare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSquare.Click
        Try
            gstrMathToPerform = "SQUARE"
            subDoTheMath()
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub btnSIN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSIN.Click
        Try
            gstrMathToPerform = "SIN"
            subDoTheMath()
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub btnCOS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCOS.Click
        Try
            gstrMathToPerform = "COS"
            subDoTheMath()
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub

    Private Sub btnAbsolute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbsolute.Click
        Try
            gstrMathToPerform = "ABS"
            subDoTheMath()
        Catch ex As Exception
            MsgBox("There is an error")
        End Try
    End Sub
End Class
