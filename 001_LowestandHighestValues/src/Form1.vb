Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub cmd_Display_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Display.Click
        TextBox1.Clear()
        Dim Array1Double() As Single
        Dim lowest As Single
        Dim i As Integer

        ' Upper bound 9 gives ten elements, indices 0 to 9.
        ReDim Array1Double(9)
        Array1Double(0) = 75
        Array1Double(1) = 89
        Array1Double(2) = 67
        Array1Double(3) = 98
        Array1Double(4) = 67
        Array1Double(5) = 58
        Array1Double(6) = 79
        Array1Double(7) = 100
        Array1Double(8) = 93
        Array1Double(9) = 62

        For i = 0 To UBound(Array1Double)
            TextBox1.AppendText(CStr(Array1Double(i)) & ControlChars.CrLf)
        Next i

        ' Seeding from element 0 lets the scan start at 1; an empty array would fail here.
        lowest = Array1Double(0)

        For i = 1 To UBound(Array1Double)
            ' Strict less-than keeps the first of equal values; for these scores the result is 58.
            If Array1Double(i) < lowest Then lowest = Array1Double(i)
        Next i

        TextBox1.AppendText(ControlChars.CrLf)

        TextBox1.AppendText("The lowest value in the array is " & CStr(lowest))

    End Sub

    Private Sub cmd_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Exit.Click
        End
    End Sub
End Class
