' Windows Forms under Mono crashes when tests run in parallel.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives frmCalculator as a user would: fills its boxes, clicks its buttons and reads its tables.
''' A timer closes every message box the form opens and keeps its caption.
''' </summary>
Public Class CalculatorTests
    Implements IDisposable

    Private ReadOnly form As New frmCalculator
    Private ReadOnly captions As New List(Of String)
    Private WithEvents boxCloser As New Timer With {.Interval = 50, .Enabled = True}

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        boxCloser.Dispose()
        form.Close()
    End Sub

    Private Sub boxCloser_Tick(sender As Object, e As EventArgs) Handles boxCloser.Tick
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            If open IsNot form Then
                captions.Add(open.Text)
                open.Close()
            End If
        Next
    End Sub

    Private Sub Calculate(x As String, x2 As String, n As String, n2 As String, m As String)
        form.txtx.Text = x
        form.txtx2.Text = x2
        form.txtn.Text = n
        form.txtn2.Text = n2
        form.txtm.Text = m
        form.btnCalculate.PerformClick()
    End Sub

    ''' <summary>Does a step once, about the given milliseconds later, from whichever message loop runs then.</summary>
    Private Sub Later(milliseconds As Integer, stepToDo As Action)
        Dim once As New Timer With {.Interval = milliseconds, .Enabled = True}
        AddHandler once.Tick, Sub()
                                  once.Stop()
                                  stepToDo()
                              End Sub
    End Sub

    <Fact>
    Sub CalculateFillsTheSeriesTable()
        Calculate("0", "1", "0", "1", "10")
        Dim rows = form.txtResults.Lines
        Assert.Equal(12, rows.Length)
        Assert.Contains("n=0", rows(0))
        Assert.Contains("n=1", rows(0))
        Assert.Equal("x=1.0" + vbTab + "7.651977e-001" + vbTab + "4.400506e-001" + vbTab, rows(11))
        ' α and M at 15 take factorials up to 30!, and x=300 gives a value past 1E+30.
        Calculate("1", "1", "15", "15", "15")
        Assert.Equal("x=1" + vbTab + "2.297532e-017" + vbTab, form.txtResults.Lines(1))
        Calculate("300", "300", "0", "0", "10")
        Assert.Equal("x=300" + vbTab + "2.514036e+030" + vbTab, form.txtResults.Lines(1))
        Assert.Empty(captions)
    End Sub

    <Fact>
    Sub CalculateClickedWhileRunningIsNotTaken()
        Later(1, Sub() Calculate("0", "1", "0", "1", "10"))
        Calculate("0", "20", "0", "1", "10")
        Assert.Equal(202, form.txtResults.Lines.Length)
    End Sub

    <Fact>
    Sub RecurrenceTableAgreesWithTheSeries()
        Calculate("0", "1", "0", "3", "10")
        Assert.Equal(form.txtResults.Lines(11), form.txtRec.Lines(11))
    End Sub

    <Fact>
    Sub ClearEmptiesEveryField()
        Calculate("0", "1", "0", "1", "10")
        form.btnClear.PerformClick()
        For Each box In {form.txtx, form.txtx2, form.txtn, form.txtn2, form.txtm, form.txtResults, form.txtRec}
            Assert.Equal("", box.Text)
        Next
    End Sub

    <Fact>
    Sub StopCutsTheTableShortAndTheNextCalculateRunsInFull()
        Later(1, AddressOf form.btnStop.PerformClick)
        Calculate("0", "100", "0", "1", "10")
        Assert.InRange(form.txtResults.Lines.Length, 1, 1001)
        Calculate("0", "1", "0", "1", "10")
        Assert.Equal(12, form.txtResults.Lines.Length)
    End Sub

    <Fact>
    Sub ExitSaysGoodbyeAndClosesTheForm()
        ' Runs the form as the program does, so the loop that Application.Exit ends is this one.
        ' Exit is clicked while a long table is being written, which must stop with the form.
        Later(50, Sub()
                      Later(50, AddressOf form.btnExit.PerformClick)
                      Calculate("0", "100", "0", "1", "10")
                  End Sub)
        Application.Run(form)
        Assert.Equal({"Exit Application"}, captions)
        Assert.True(form.IsDisposed)
        Assert.InRange(form.txtResults.Lines.Length, 1, 1001)
    End Sub

    <Fact>
    Sub NonNumericInputGivesInputErrorAndClearsTheFields()
        Calculate("0", "one", "0", "1", "10")
        Assert.Equal({"Input Error!"}, captions)
        For Each box In {form.txtx, form.txtx2, form.txtn, form.txtn2, form.txtm}
            Assert.Equal("", box.Text)
        Next
    End Sub

    <Fact>
    Sub AlphaOutOfRangeGivesAttentionAndClearsTheAlphaBoxes()
        Calculate("0", "1", "0", "16", "10")
        Assert.Equal({"Attention"}, captions)
        Assert.Equal("", form.txtn.Text)
        Assert.Equal("", form.txtn2.Text)
        Assert.Equal("", form.txtResults.Text)
    End Sub

    <Fact>
    Sub MOutOfRangeGivesAttention()
        Calculate("0", "1", "0", "1", "16")
        Assert.Equal({"Attention"}, captions)
        Assert.Equal("", form.txtResults.Text)
    End Sub
End Class
