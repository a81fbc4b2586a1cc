Public Class Form1Tests

    ' Runs a Form1 by Application.Run on a UI thread of its own and waits until it shows.
    ' The form is left open: closing it ends the process.
    Private Shared Function StartForm() As Form1
        Dim form As Form1 = Nothing
        Dim shown As New ManualResetEvent(False)
        Dim ui As New Thread(Sub()
                                 form = New Form1
                                 AddHandler form.Shown, Sub() shown.Set()
                                 Application.Run(form)
                             End Sub)
        ui.IsBackground = True
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        Assert.True(shown.WaitOne(30000), "the window did not show")
        Return form
    End Function

    Private Shared Function Read(ByVal form As Form1, ByVal name As String) As String
        Return CStr(form.Invoke(New Func(Of String)(Function() form.Controls(name).Text)))
    End Function

    ' Clicks "Simulate coin toss" n times, at uneven intervals, and returns the list of outcomes.
    Private Shared Function Toss(ByVal form As Form1, ByVal n As Integer) As String()
        Dim button As Button = CType(form.Controls("Button1"), Button)
        For i As Integer = 1 To n
            form.Invoke(New MethodInvoker(AddressOf button.PerformClick))
            Thread.Sleep(i Mod 3)
        Next
        Return Read(form, "TextBox1").Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Fact()>
    Public Sub StartShowsTheWindowWithTheAlternatorRunning()
        Dim form As Form1 = StartForm()
        Assert.Equal("Random Process", CStr(form.Invoke(New Func(Of String)(Function() form.Text))))
        Dim outcomes As String() = Toss(form, 40)
        Assert.Contains("0", outcomes)
        Assert.Contains("1", outcomes)
    End Sub

    <Fact()>
    Public Sub CoinTossCountsAgreeWithTheListOfOutcomes()
        Dim form As Form1 = StartForm()
        Dim outcomes As String() = Toss(form, 40)
        Assert.Equal(40, outcomes.Length)
        Assert.Equal("Number of zeros: " & outcomes.Count(Function(o) o = "0"), Read(form, "labelZeros"))
        Assert.Equal("Number of ones: " & outcomes.Count(Function(o) o = "1"), Read(form, "labelOnes"))
    End Sub

End Class
