Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub cmd_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Search.Click
        'This program searches for a value within a list of values using For X to Y Step Z loops
        Dim user_search As Single 'Answer storage for searching grade
        Dim intX As Integer 'Counter variable
        Dim intSearchCount As Integer 'Search count (find # of times the value was found)
        Dim Grades(9) As Single 'Initializes array with 10 elements
        Grades(0) = 75 'Array values
        Grades(1) = 89
        Grades(2) = 67
        Grades(3) = 98
        Grades(4) = 67
        Grades(5) = 58
        Grades(6) = 79
        Grades(7) = 100
        Grades(8) = 93
        Grades(9) = 62

        'Program
        TextBox1.Clear() 'Clear the textbox contents
        ' Cancel or non-numeric text gives no grade, so nothing is searched.
        If Not Single.TryParse(InputBox("Enter the value of grade to be searched", "Grade Search Box"), user_search) Then Exit Sub 'Input

        'Create table
        TextBox1.AppendText("Grade" + vbTab + "Element Number" + vbCrLf)

        For intX = 0 To Grades.Length - 1 Step 1 'Search sequence
            ' Exact Single comparison: 67 matches two entries (elements 3 and 5), and 67.5 matches
            ' none.
            If Grades(intX) = user_search Then 'Check if entered grade is in the grades
                ' Positions are shown one-based, so the 98 stored at index 3 is reported as
                ' element 4.
                TextBox1.AppendText(Grades(intX) & vbTab & vbTab & (intX + 1) & vbCrLf) 'If so, print all the grades same as user input, then what element does the search value fall under
                intSearchCount = intSearchCount + 1 'Increase search count by 1
            End If

            ' Runs only on the last pass, after every element has been compared, and clearing also
            ' removes the header row.
            If intX = Grades.Length - 1 And intSearchCount = 0 Then 'If loop reaches the last element and intSearchCount remains 0 then:
                TextBox1.Clear() 'Clear the textbox
                MessageBox.Show("No match!") 'Show message that search doesn't have matches
            End If
        Next intX

    End Sub

    Private Sub cmd_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Exit.Click

        End 'Exit program

    End Sub
End Class
