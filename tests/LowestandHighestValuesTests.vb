' Forms made on two threads at once crash fontconfig under Mono.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class LowestandHighestValuesTests
    <Fact>
    Public Sub DisplayTwiceShowsTheScoresAndTheLowestOnce()
        Using form As New Lowest_and_Highest_Values.Form1()
            form.Show()
            CType(form.Controls("cmd_Display"), Button).PerformClick()
            ' A second click must replace the text rather than append to it, since the expected
            ' string holds the scores and the lowest value only once.
            CType(form.Controls("cmd_Display"), Button).PerformClick()
            ' Line breaks become "|", so "||" is a blank line between the scores and the result.
            Assert.Equal("75|89|67|98|67|58|79|100|93|62||The lowest value in the array is 58",
                         form.Controls("TextBox1").Text.Replace(vbCrLf, "|"))
        End Using
    End Sub
End Class
