''' <summary>
''' Adds or subtracts two whole numbers typed into one of two pairs of text boxes and shows the
''' result, or an error message, in the label for that pair. One pair is computed by the form's own
''' AddThem and SubtractThem functions, and the other by a NumberMachine created on each click. Both
''' paths parse the text into the shared Int16 fields before computing. Text that is not a number
''' shows "Not a number", and a value outside the Int16 range shows "Out of range". Each Clear
''' button empties its pair and its label and puts the cursor back in the pair's first box, and End
''' closes the form.
''' </summary>
Public Class Form1
    '  Master Declarations
    Dim firstNumber, secondNumber As Int16, myAnswer As Integer
    Private Sub btnAddF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddF.Click
        ' CSng throws on empty or non-numeric text; the Single is then rounded into Int16, so 2.5
        ' becomes 2 and 3.5 becomes 4.
        Try
            firstNumber = CSng(txtThird.Text)
            secondNumber = CSng(txtFourth.Text)
            ' The Integer result is converted implicitly to text for the label.
            lblFunctionAnswer.Text = AddThem(firstNumber, secondNumber)
        Catch ex As InvalidCastException
            lblFunctionAnswer.Text = "Not a number"
        Catch ex As OverflowException
            lblFunctionAnswer.Text = "Out of range"
        End Try

    End Sub

    Private Sub btnSubtractF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubtractF.Click
        Try
            firstNumber = CSng(txtThird.Text)
            secondNumber = CSng(txtFourth.Text)
            lblFunctionAnswer.Text = SubtractThem(firstNumber, secondNumber)
        Catch ex As InvalidCastException
            lblFunctionAnswer.Text = "Not a number"
        Catch ex As OverflowException
            lblFunctionAnswer.Text = "Out of range"
        End Try
    End Sub
    Private Function AddThem(ByVal x As Int16, ByVal y As Int16) As Integer
        ' Integer arithmetic, so 30000 + 20000 returns 50000.
        Return CInt(x) + y
    End Function
    Private Function SubtractThem(ByVal x As Int16, ByVal y As Int16) As Integer
        ' Widening x to Integer first keeps the subtraction out of Int16, so -32768 - 1 returns
        ' -32769 instead of overflowing.
        Return CInt(x) - y
    End Function

    Private Sub btnClearF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearF.Click
        txtThird.Clear()
        txtFourth.Clear()
        lblFunctionAnswer.Text = ""
        ' Focus returns the cursor to the first box, ready for the next entry.
        txtThird.Focus()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The machine is created inside the handler, so no instance is kept between clicks.
        Dim myMachine As New NumberMachine()
        ' CInt accepts values beyond Int16, but narrowing into firstNumber then throws for them,
        ' e.g. 40000.
        Try
            firstNumber = CInt(txtFirst.Text)
            secondNumber = CInt(txtSecond.Text)
            myAnswer = myMachine.DoAddition(firstNumber, secondNumber)
            lblClassAnswer.Text = myAnswer
        Catch ex As InvalidCastException
            lblClassAnswer.Text = "Not a number"
        Catch ex As OverflowException
            lblClassAnswer.Text = "Out of range"
        End Try
    End Sub

    Private Sub btnSubtract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubtract.Click
        Dim myMachine As New NumberMachine()
        Try
            firstNumber = CInt(txtFirst.Text)
            secondNumber = CInt(txtSecond.Text)
            myAnswer = myMachine.DoSubtraction(firstNumber, secondNumber)
            lblClassAnswer.Text = myAnswer
        Catch ex As InvalidCastException
            lblClassAnswer.Text = "Not a number"
        Catch ex As OverflowException
            lblClassAnswer.Text = "Out of range"
        End Try
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtFirst.Clear()
        txtSecond.Clear()
        lblClassAnswer.Text = ""
        txtFirst.Focus()

    End Sub

    Private Sub btnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnd.Click
        ' Closing the startup form ends the application.
        Me.Close()
    End Sub

End Class
