Public Class Form1
    Dim alternatorInstance As Alternator

    Dim ones As Integer

    Dim zeros As Integer

    Public Sub New()
        InitializeComponent()
        AddHandler Me.Load, AddressOf Form1_Load
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        alternatorInstance = New Alternator
        ' Posted, so that the loop begins on the UI thread once Load has returned and the form shows.
        BeginInvoke(New MethodInvoker(AddressOf alternatorInstance.alternate))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Any value other than 1 counts as a zero.
        If alternatorInstance.currentValue = 1 Then
            ones += 1
        Else : zeros += 1
        End If

        labelZeros.Text = "Number of zeros: " + zeros.ToString
        labelOnes.Text = "Number of ones: " + ones.ToString

        TextBox1.Text &= vbCrLf + alternatorInstance.currentValue.ToString


    End Sub
End Class


Class Alternator

    Public currentValue As Integer

    Sub alternate()
        While Application.OpenForms.Count > 0
            If currentValue = 0 Then
                currentValue = 1
            Else : currentValue = 0
            End If
            ' DoEvents lets clicks run inside this loop, which lasts while a form is open; without it
            ' the form freezes. The value cannot change while a click handler runs.
            Application.DoEvents()
        End While
        ' The loop's DoEvents took the quit message, so the program ends here.
        End

    End Sub

End Class
