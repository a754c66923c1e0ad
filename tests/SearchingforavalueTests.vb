''' <summary>
''' Tests the grade search by clicking its button while a timer answers each dialog the click opens.
''' A dialog with a text box gets the grade typed in and its accept button pressed; any other dialog
''' is counted as a message and closed. Each test checks the result box, with line breaks shown as
''' "|", and the message count.
''' </summary>
Public Class SearchingforavalueTests
    Private messages As Integer

    ' Answers the modal input box with grade and closes any message box, from a timer started before the click.
    Private Function Search(grade As String) As String
        Using form As New Searching_for_a_value.Form1(), answerer As New Timer With {.Interval = 100}
            AddHandler answerer.Tick,
                Sub()
                    ' ToList takes a copy because closing a form changes OpenForms during the
                    ' loop.
                    For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If open Is form Then Continue For
                        Dim box = open.Controls.OfType(Of TextBox)().FirstOrDefault()
                        If box Is Nothing Then
                            messages += 1
                            open.Close()
                        Else
                            box.Text = grade
                            open.AcceptButton.PerformClick()
                        End If
                    Next
                End Sub
            form.Show()
            answerer.Start()
            ' This click returns only after the modal dialogs close, and the timer's ticks still
            ' run inside their message loop.
            CType(form.Controls("cmd_Search"), Button).PerformClick()
            Return form.Controls("TextBox1").Text.Replace(vbCrLf, "|")
        End Using
    End Function

    <Fact>
    Public Sub SearchListsEveryMatchWithItsElementNumber()
        Assert.Equal("Grade" & vbTab & "Element Number|67" & vbTab & vbTab & "3|67" & vbTab & vbTab & "5|", Search("67"))
        Assert.Equal(0, messages)
    End Sub

    <Fact>
    Public Sub SearchWithoutMatchClearsTheBoxAndShowsAMessage()
        Assert.Equal("", Search("50"))
        Assert.Equal(1, messages)
    End Sub

    <Fact>
    Public Sub SearchWithoutANumberLeavesTheBoxEmpty()
        Assert.Equal("", Search("abc"))
        Assert.Equal(0, messages)
    End Sub
End Class
