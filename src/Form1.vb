''' <summary>
''' A calculator in which inputTextBox is both the entry and the display. Digit, point and sign
''' buttons append their captions to it. An operator parses the entry into num1, stores its caption
''' in oper and empties the box; equals then parses the second entry into num2 and writes the result
''' back. Single-value buttons parse the entry into num1 and replace it with their result, m
''' accumulates entries for recall, and Label1 mirrors the entry upside down.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Each single-value button also overwrites num1, so using one between an operator and equals
    ''' changes the first operand.
    ''' </summary>
    Dim num1, num2 As Decimal
    ''' <summary>
    ''' Not reset after equals, so pressing equals again reuses num1: 2 + 3 = gives 5, and a second
    ''' = gives 2 + 5 = 7.
    ''' </summary>
    Dim oper As String
    Dim m As Decimal

    Private Sub numberButton_Click(sender As Object, e As EventArgs) Handles decimalButton.Click, zeroButton.Click, oneButton.Click, twoButton.Click, threeButton.Click, fourButton.Click, fiveButton.Click, sixButton.Click, sevenButton.Click, eightButton.Click, nineButton.Click, negativeButton.Click
        ' Captions are appended without checks, so an entry such as 1.2.3 fails to parse later and
        ' counts as zero.
        inputTextBox.Text += sender.text
    End Sub
    Private Sub clearButton_Click(sender As Object, e As EventArgs) Handles clearButton.Click
        Clear()
    End Sub
    Private Sub Label1_Paint(sender As Object, e As PaintEventArgs) Handles Label1.Paint
        Label1.Text = ""
        ' Moving the origin to the bottom-right corner before rotating 180 degrees keeps the
        ' flipped text inside the label.
        e.Graphics.TranslateTransform(Label1.ClientSize.Width, Label1.ClientSize.Height)
        e.Graphics.RotateTransform(180)
        e.Graphics.DrawString(inputTextBox.Text, Label1.Font, Brushes.Black, Label1.ClientRectangle)
    End Sub
    Private Sub inputTextBox_TextChanged(sender As Object, e As EventArgs) Handles inputTextBox.TextChanged
        ' Invalidating the label repaints it, which redraws the flipped entry, also when it is emptied.
        Label1.Invalidate()
    End Sub
    Private Sub oper_Click(sender As Object, e As EventArgs) Handles addButton.Click, subtractButton.Click, multiplyButton.Click, divideButton.Click
        ' If the box is empty or unparsable, TryParse leaves num1 at zero, so pressing + on an
        ' empty box makes the first operand 0.
        Decimal.TryParse(inputTextBox.Text, num1)
        oper = sender.text
        Clear()
    End Sub
    Sub Clear()
        inputTextBox.Text = String.Empty
    End Sub

    Private Sub calculateButton_Click(sender As Object, e As EventArgs) Handles calculateButton.Click
        Decimal.TryParse(inputTextBox.Text, num2)
        Clear()
        Try
            Select Case oper
                Case "+"
                    inputTextBox.Text = Decimal.Add(num1, num2)
                Case "-"
                    inputTextBox.Text = Decimal.Subtract(num1, num2)
                Case "*"
                    inputTextBox.Text = Decimal.Multiply(num1, num2)
                Case "/"
                    inputTextBox.Text = Decimal.Divide(num1, num2)
                Case Else
                    ' With no operator chosen yet, "=" gives the entry back.
                    inputTextBox.Text = num2
            End Select
        Catch ex As ArithmeticException
            ' A zero second operand, or a result beyond Decimal's range, shows the error in place of a result.
            inputTextBox.Text = ex.Message
        End Try
    End Sub

    Private Sub sqrtButton_Click(sender As Object, e As EventArgs) Handles sqrtButton.Click
        Decimal.TryParse(inputTextBox.Text, num1)
        ' Math.Sqrt works on Double, so a negative entry yields NaN as the displayed text.
        inputTextBox.Text = Math.Sqrt(num1)
    End Sub

    Private Sub squaredButton_Click(sender As Object, e As EventArgs) Handles squaredButton.Click
        Decimal.TryParse(inputTextBox.Text, num1)
        Try
            ' Decimal tops out near 7.9E28, so squaring 1E15 (giving 1E30) throws and shows the
            ' message.
            inputTextBox.Text = Decimal.Multiply(num1, num1)
        Catch ex As OverflowException
            inputTextBox.Text = ex.Message
        End Try
    End Sub

    Private Sub piButton_Click(sender As Object, e As EventArgs) Handles piButton.Click
        Decimal.TryParse(inputTextBox.Text, num1)
        ' Multiplying a Decimal by Math.PI widens to Double, so the result carries Double
        ' precision.
        inputTextBox.Text = num1 * Math.PI
    End Sub

    Private Sub percentButton_Click(sender As Object, e As EventArgs) Handles percentButton.Click
        Decimal.TryParse(inputTextBox.Text, num1)
        ' Decimal division, so 25 becomes 0.25 exactly.
        inputTextBox.Text = num1 / 100
    End Sub

    Private Sub sinButton_Click(sender As Object, e As EventArgs) Handles sinButton.Click
        Decimal.TryParse(inputTextBox.Text, num1)
        ' The entry is taken as radians.
        inputTextBox.Text = Math.Sin(num1)
    End Sub

    Private Sub cosinButton_Click(sender As Object, e As EventArgs) Handles cosinButton.Click
        Decimal.TryParse(inputTextBox.Text, num1)
        inputTextBox.Text = Math.Cos(num1)
    End Sub

    Private Sub tanButton_Click(sender As Object, e As EventArgs) Handles tanButton.Click
        Decimal.TryParse(inputTextBox.Text, num1)
        inputTextBox.Text = Math.Tan(num1)
    End Sub

    Private Sub mplusButton_Click(sender As Object, e As EventArgs) Handles mplusButton.Click
        Decimal.TryParse(inputTextBox.Text, num1)
        ' Only adds to memory; the display is left unchanged.
        m += num1
    End Sub

    Private Sub cubedButton_Click(sender As Object, e As EventArgs) Handles cubedButton.Click
        Decimal.TryParse(inputTextBox.Text, num1)
        Try
            inputTextBox.Text = num1 * num1 * num1
        Catch ex As OverflowException
            inputTextBox.Text = ex.Message
        End Try
    End Sub

    Private Sub mRButton_Click(sender As Object, e As EventArgs) Handles mRButton.Click
        ' Recall replaces the entry with m's text rather than appending it.
        inputTextBox.Text = m
    End Sub

    Private Sub mCButton_Click(sender As Object, e As EventArgs) Handles mCButton.Click
        m = 0
    End Sub
End Class
