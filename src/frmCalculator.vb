Public Class frmCalculator

    '---ALL VARIABLES ARE DECLARED---
    Dim exitLoop As Boolean = False
    Dim exitProgram As Boolean = False
    '---THIS SUB CONTAINS CODE THAT CLOSES AND EXITS THE PROGRAM---
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' While a calculation runs, the DoEvents in its loop would take the quit message that
        ' Application.Exit posts, so the loop is stopped and clicks Exit again once it has ended.
        If Not btnCalculate.Enabled Then
            exitLoop = True
            exitProgram = True
            Exit Sub
        End If
        ' contains a message box with a contact email in case of any other problem.
        MsgBox("Thank You!" + vbNewLine + "For more information email contact@mail.example", MsgBoxStyle.Information, "Exit Application")
        Me.Close() 'closes the form of the main calculator 
        Application.Exit() ' leaves the program
    End Sub

    '---THIS SUB CONTAINS THE CODE THAT CALCULATES THE OUTPUT OF THE BESSEL FUNCTION---
    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click

        '---VARIABLES ARE DECLARED---
        Dim x As Decimal 'x is the initial x value entered by the user
        Dim xinc As Decimal 'xinc is the value of x in the loop, incremented by 0.1
        Dim xfin As Decimal 'xfin will be equal to the final x value entered by the user.
        Dim result As Double 'result will contain the result of the function
        Dim i As Integer 'will be the initial value of n, entered by the user.
        Dim ifin As Integer 'will be the final value of n, entered by the user.
        Dim m As Long 'will be the value of the parameter M
        Dim Recurrenceresults As Double 'will contain the result of the recurrence relation
        Dim Recur As Double 'will be the first values of the recurrence
        Dim recurInc As Double 'will be incremented until reaching n=0

        '---CATCHES ANY EXCEPTION---
        Try
            ' The text converts implicitly, so empty or non-numeric input throws and is caught
            ' below.
            x = txtx.Text
            xfin = txtx2.Text
            i = txtn.Text
            ifin = txtn2.Text
            m = CInt(txtm.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message + vbNewLine + "Try using different values for the parameters.", "Input Error!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtm.Clear() 'clears the value in the txtbox for M, so the program can be used again
            txtn.Clear() 'clears the txtbox for the values of alpha
            txtn2.Clear() 'clears the txt box for that second value of alpha
            txtResults.Clear() 'clears the output of the results so the program can be used again
            txtx.Clear() 'clears the values in the txtboxes for the x values
            txtx2.Clear()
            Exit Sub 'Exits the sub
        End Try

        '---INPUT RESTRICTION FOR THE ALPHA PARAMETER---
        If i < 0 Or ifin < 0 Or i > 15 Or ifin > 15 Then
            MsgBox("The values for the parameter alpha cannot be negative numbers or the values chosen might result in an overflow.", MsgBoxStyle.Exclamation, "Attention")
            txtn.Clear() 'clears the txt boxes for the alpha parameters
            txtn2.Clear()
            Exit Sub
        End If

        '---INPUT RESTRICTION FOR THE M PARAMETER---
        If m > 15 Or m < 0 Then
            MsgBox("The value entered for parameter M might result in an overflow or it cannot be a negative number." + vbNewLine + "Try a different value.", MsgBoxStyle.Information, "Attention")
            Exit Sub
        End If

        '---CLEARS THE TEXTBOX FOR THE RESULTS---
        txtResults.Clear()
        txtResults.AppendText(vbTab) 'a tab is added so that the second colum doesn't overlap with the header
        ' The same is done to the second textbox
        txtRec.Clear()
        txtRec.AppendText(vbTab)

        '---FOR LOOP FOR THE PRINTING OF THE HEADER IN THE TEXTBOX---
        For n As Short = i To ifin
            txtResults.AppendText("n=" + n.ToString + vbTab + vbTab) 'this will append the header, of each value of n from i to ifin(final values)
            txtRec.AppendText("n=" + n.ToString + vbTab + vbTab)
        Next

        '---CALCULATION OF THE FUNCTION---
        ' Resets the flag so a Stop clicked before this Calculate does not stop it at once.
        exitLoop = False
        btnCalculate.Enabled = False ' no second Calculate can start inside this one
        For xinc = x To xfin Step 0.1 'this will loop from the initial value of x until its final value by increments of 0.1
            ' Lets pending clicks run inside this loop. Without it, a Stop click would not be seen
            ' until the whole table was done.
            Application.DoEvents()
            If exitLoop = True Then
                Exit For
            End If
            txtResults.AppendText(vbNewLine + "x=" + xinc.ToString + vbTab) 'this will appends the x values along with an increment.
            txtRec.AppendText(vbNewLine + "x=" + xinc.ToString + vbTab)
            For n As Short = i To ifin 'this will loop the different values for alpha
                result = Math.Pow(xinc, n) * Sum(xinc, n, m) 'calculates the result of the function
                'The first two values of n will be saved for the recurrence
                If n = i Then
                    Recur = result
                    txtRec.AppendText(Format(result, "e") + vbTab) 'it saves the first value of the first column for the recurrence table
                End If

                If n = i + 1 Then
                    recurInc = result
                    txtRec.AppendText(Format(result, "e") + vbTab) 'it saves the first value of the second column for the recurrence table
                End If

                If n > i + 1 And xinc <> 0 Then ' this will add the separate part to the recurrence that fits the column
                    ' Each new column is built from the two columns before it. Recur holds the
                    ' column two back and recurInc holds the one before, and both shift one place
                    ' after every step. At x=0 the division is skipped, so that row of the
                    ' recurrence table holds only the first two columns.
                    Recurrenceresults = ((2 * (n - 1)) / xinc) * recurInc - (Recur)
                    Recur = recurInc
                    recurInc = Recurrenceresults
                    txtRec.AppendText(Format(Recurrenceresults, "e") + vbTab)
                End If

                txtResults.AppendText(Format(result, "e") + vbTab) 'the results are displayed in the textbox for the results, by appending them 

            Next
        Next
        btnCalculate.Enabled = True
        If exitProgram Then btnExit.PerformClick()
    End Sub

    'We take a look at the summation part of the Bessel Function
    Function Sum(x As Decimal, n As Short, m As Integer) As Double

        Sum = 0 ' The initial value will be set to zero
        ' Runs M+1 terms, so M=0 still gives one term.
        For k As Long = 0 To m ' the loop will run from k=0 
            ' This is term k of the truncated series, (-1)^k x^(2k) / (2^(2k+n) k! (n+k)!). For
            ' n=0, x=2 and M=1 the terms are 1 and -1, giving 0.
            Sum = Sum + (-1) ^ k * (x ^ (2 * k)) / ((2 ^ (2 * k + n)) * Factorial(k) * Factorial(n + k)) 'here we have the summation part
        Next

    End Function

    ''' <summary>
    ''' n must be a whole number of zero or more, or the recursion never reaches the zero case.
    ''' </summary>
    Function Factorial(n As Decimal) As Double
        ' If n=0 then n!=1
        If n = 0 Then
            Factorial = 1
        Else
            Try
                Factorial = n * Factorial(n - 1)
            Catch ex As Exception
                ' Catches the exception in case of an overflow error
                MessageBox.Show(ex.Message + vbNewLine + "Values of M or alpha resulted in an overflow.", "Overflow!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try

        End If
    End Function

    Private Sub btnStop_Click(sender As Object, e As EventArgs) Handles btnStop.Click
        ' The flag is checked once per x row, so the row in progress finishes first.
        exitLoop = True
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        '---CLEARS THE VALUES ENTERED BY THE USER---
        txtm.Clear()
        txtn.Clear()
        txtn2.Clear()
        txtResults.Clear()
        txtRec.Clear()
        txtx.Clear()
        txtx2.Clear()
    End Sub


End Class
