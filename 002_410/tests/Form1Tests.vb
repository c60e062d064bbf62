Public Class Form1Tests
    ' "банана" and "абака" hold exactly three «а»; "шалаш" two; "строка." holds a dot.
    Private Const Source As String = "банана и киви" & vbLf & "  просто   строка. тут " & vbLf & "абака шалаш" & vbLf & "мир"
    Private ReadOnly All As String() = {"банана и киви", "просто строка. тут", "абака шалаш", "мир"}
    Private ReadOnly Kept As String() = {"просто строка. тут", "мир"}

    ' The form as the program shows it, in a new working folder holding in.txt.
    Private Shared Function FormOver() As Лаб_4._10.Form1
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        IO.File.WriteAllText("in.txt", Source)
        Dim form As New Лаб_4._10.Form1()
        form.TextBox1.Text = "in"
        form.TextBox2.Text = "out"
        form.TextBox4.Text = "cnt"
        form.Show()
        Return form
    End Function

    ' Both buttons list every line in ListBox1 and the kept ones in ListBox2 and out.txt.
    Private Sub AssertFiltered(ByVal form As Лаб_4._10.Form1)
        Assert.Equal(All, form.ListBox1.Items.Cast(Of String)())
        Assert.Equal(Kept, form.ListBox2.Items.Cast(Of String)())
        Assert.Equal(Kept.Concat({""}), IO.File.ReadAllLines("out.txt"))
    End Sub

    <Fact>
    Public Sub StreamButtonListsFiltersWritesAndCounts()
        Dim form = FormOver()
        form.Button1.PerformClick()
        AssertFiltered(form)
        ' Lines read back from out.txt (the last index, 2) less the words holding a dot (1).
        Assert.Equal("1", form.TextBox3.Text)
        Assert.Equal({"1"}, IO.File.ReadAllLines("cnt.txt"))
        form.Close()
    End Sub

    <Fact>
    Public Sub DescriptorButtonFiltersInTheWorkingFolder()
        Dim form = FormOver()
        form.Button3.PerformClick()
        AssertFiltered(form)
        form.Close()
    End Sub

    <Fact>
    Public Sub BukvaCountsWordsWithExactlyThreeAOfEitherCase()
        Dim k As Integer = 7
        Dim form As New Лаб_4._10.Form1()
        form.bukva("АнАнАс аааа баба", k)
        Assert.Equal(1, k)
    End Sub

    <Fact>
    Public Sub TochkaCountsEachDottedWordOnce()
        Dim k As Integer = 0
        Dim form As New Лаб_4._10.Form1()
        form.tochka("a.b. c d.", k)
        Assert.Equal(2, k)
    End Sub
End Class
