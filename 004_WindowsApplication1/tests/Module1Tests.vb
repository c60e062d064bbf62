''' <summary>
''' The module's shared arrays are tested here. The constructor fills m and b with fixed values and
''' computes vir and ub before each test. Because the arrays are module-level, Form2 reads whatever
''' a test leaves in them.
''' </summary>
Public Class Module1Tests
    ' Ten cinemas of 5 x 150 seats at a price of 10; all sell 5 x 120 tickets but the third, which
    ' sells 5 x 50: its takings are 2500 and its loss 7500 - 2500 = 5000.
    Public Sub New()
        For cinema = 0 To 9
            For j = 0 To 4
                m(cinema, j) = 150
                b(cinema, j) = If(cinema = 2, 50, 120)
            Next j
        Next cinema
        viruchka(b, 10, vir)
        Ubitok(m, 10, vir, ub)
    End Sub

    <Fact>
    Public Sub TakingsAndLossesComeFromTicketsSeatsAndPrice()
        ' Cinema 0 sells 5 × 120 tickets at 10 for 6000, and its seats are worth 7500, so the loss
        ' is 1500.
        Assert.Equal(6000, vir(0))
        Assert.Equal(1500, ub(0))
        Assert.Equal(2500, vir(2))
        Assert.Equal(5000, ub(2))
    End Sub

    <Fact>
    Public Sub MatricesHoldWholeSeatsAndNoMoreTicketsThanSeats()
        vvodMatrMest(m)
        vvodMatrBil(m, b)
        For cinema = 0 To 9
            For j = 0 To 4
                Assert.InRange(m(cinema, j), 100, 200)
                ' The seat counts are whole numbers, so rounding leaves them unchanged.
                Assert.Equal(Math.Round(m(cinema, j)), m(cinema, j), 3)
                Assert.InRange(b(cinema, j), 0, m(cinema, j))
            Next j
        Next cinema
    End Sub

    <Fact>
    Public Sub SolveListsTheCinemasLosingMoreThanTheyTakeAndTheTotalLoss()
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        IO.File.WriteAllLines("kino.txt", {"Октябрь", "Россия", "Космос", "Победа", "Родина", "Мир", "Юность", "Заря", "Аврора", "Спутник"})
        Dim form = WindowsApplication1.My.MyProject.Forms.Form2
        form.Show()
        form.Button1.PerformClick()
        ' Only Космос loses more than it takes (5000 against 2500), and each listed name is
        ' followed by an empty line.
        Assert.Equal({"Космос", ""}, form.ListBox1.Items.Cast(Of String)())
        Assert.Equal("2500   " & vbCrLf & vbCrLf, form.TextBox3.Text)
        Assert.Equal("5000   " & vbCrLf & vbCrLf, form.TextBox4.Text)
        ' The total is every cinema's loss added up: nine at 1500 make 13500, plus 5000, giving
        ' 18500.
        Assert.Equal("18500", form.TextBox5.Text)
        ' Solving again, and then with a second cinema at a loss, shows only the new results.
        form.Button1.PerformClick()
        Assert.Equal({"Космос", ""}, form.ListBox1.Items.Cast(Of String)())
        For j = 0 To 4
            b(5, j) = 50
        Next j
        ' The sums are recomputed by hand so that Мир now shows 2500 taken and a loss of 5000.
        viruchka(b, 10, vir)
        Ubitok(m, 10, vir, ub)
        form.Button1.PerformClick()
        ' Both cinemas at a loss are listed in the order of kino.txt.
        Assert.Equal({"Космос", "", "Мир", ""}, form.ListBox1.Items.Cast(Of String)())
        Assert.Equal("5000   " & vbCrLf & vbCrLf & "5000   " & vbCrLf & vbCrLf, form.TextBox4.Text)
        form.Close()
    End Sub
End Class
