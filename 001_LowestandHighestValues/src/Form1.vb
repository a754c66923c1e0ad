''' <summary>
''' Fills a ten-score array, lists each score in the text box, then finds the smallest by a linear
''' scan and appends it; the second button ends the program.
''' </summary>
Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub cmd_Display_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Display.Click
        ' Clearing first stops repeated clicks from stacking output.
        TextBox1.Clear()
        Dim Scores() As Single
        Dim lowest As Single
        Dim i As Integer

        ReDim Scores(9)
        Scores(0) = 75
        Scores(1) = 89
        Scores(2) = 67
        Scores(3) = 98
        Scores(4) = 67
        Scores(5) = 58
        Scores(6) = 79
        Scores(7) = 100
        Scores(8) = 93
        Scores(9) = 62

        For i = 0 To UBound(Scores)
            TextBox1.AppendText(CStr(Scores(i)) & ControlChars.CrLf)
        Next i

        ' Seeding with the first score makes the minimum come from the data, so the scan starts at
        ' index 1; tracing 75, 67, 58 leaves 58.
        lowest = Scores(0)

        For i = 1 To UBound(Scores)
            If Scores(i) < lowest Then lowest = Scores(i)
        Next i

        TextBox1.AppendText(ControlChars.CrLf)

        TextBox1.AppendText("The lowest value in the array is " & CStr(lowest))

    End Sub

    ''' <summary>
    ''' End stops the whole application at once.
    ''' </summary>
    Private Sub cmd_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Exit.Click
        End
    End Sub
End Class
