Public Class Module1Tests
    ' Ten cinemas of 5 x 150 seats at a price of 10, each selling 5 x 120 tickets but the third,
    ' which sells 5 x 50, and the eighth, 5 x 30: takings 6000 and loss 1500, the third 2500 and
    ' 5000, the eighth 1500 and 6000.
    Private ReadOnly names As String() = {"Октябрь", "Россия", "Космос", "Победа", "Родина", "Мир", "Юность", "Заря", "Аврора", "Спутник"}

    Public Sub New()
        Dim mest(9, 4), bil(9, 4) As Single
        For cinema = 0 To 9
            For j = 0 To 4
                mest(cinema, j) = 150
                bil(cinema, j) = If(cinema = 2, 50, If(cinema = 7, 30, 120))
            Next j
        Next cinema
        ReDim vir(9), ub(9)
        viruchka(bil, 10, vir)
        Ubitok(mest, 10, vir, ub)
    End Sub

    <Fact>
    Public Sub TakingsAndLossesComeFromTicketsSeatsAndPrice()
        Assert.Equal({6000.0F, 6000, 2500, 6000, 6000, 6000, 6000, 1500, 6000, 6000}, vir)
        Assert.Equal({1500.0F, 1500, 5000, 1500, 1500, 1500, 1500, 6000, 1500, 1500}, ub)
    End Sub

    ' Form2 as the program shows it, over a kino.txt in a new working folder.
    Private Function Results() As Form2
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        IO.File.WriteAllLines("kino.txt", names)
        Dim form = WindowsApplication1.My.MyProject.Forms.Form2
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub SolveListsTheCinemasLosingMoreThanTheyTakeByLossAndTheTotalLoss()
        Dim form = Results()
        ' A second click shows the same results, not the names twice.
        For Each click In {1, 2}
            form.Button1.PerformClick()
            Assert.Equal({"Заря", "", "Космос", ""}, form.ListBox1.Items.Cast(Of String)())
            Assert.Equal("1500   " & vbCrLf & vbCrLf & "2500   " & vbCrLf & vbCrLf, form.TextBox3.Text)
            Assert.Equal("6000   " & vbCrLf & vbCrLf & "5000   " & vbCrLf & vbCrLf, form.TextBox4.Text)
            Assert.Equal("23000", form.TextBox5.Text)
        Next click
        form.Close()
    End Sub

    <Fact>
    Public Sub RepeatClearsTheResultsAndTheNextPassIsNotDoubled()
        Dim form = Results()
        form.Button1.PerformClick()
        form.Button3.PerformClick()
        Assert.Empty(form.ListBox1.Items)
        Assert.Equal("", form.TextBox3.Text & form.TextBox4.Text & form.TextBox5.Text)
        Assert.False(form.Visible)
        form.Show()
        form.Button1.PerformClick()
        Assert.Equal(4, form.ListBox1.Items.Count)
        form.Close()
    End Sub
End Class
