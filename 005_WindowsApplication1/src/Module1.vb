Imports System.Array
Module Module1
    Public F1 As Form1
    Public F2 As Form2
    Public k, s As Integer
    Public m(,), b(,) As Integer
    Public naz() As String
    Public vir() As Single    'Выручка по каждому кинотеатру
    Public ub() As Single     'Убыток по каждому кинотеатру
    Public line As String
    Public ListBox1 As ListBox
    '!Подпрограмма, которая универсальна для печати массивов 
    Sub VivodMasStr(ByVal a() As String, ByRef z As String)
        Dim i As Integer
        z = ""
        For i = 0 To UBound(a)
            z = z & a(i) & vbCrLf & vbCrLf
        Next
    End Sub
    '! Процедура, которая вводит среднюю стоимость билета.
    Sub SrStoim(ByRef st As Single)
        ' Empty or non-numeric input fails the conversion to Single, and st then keeps its value.
        Try
            st = InputBox("Введите среднюю стоимость билета")
        Catch ex As Exception
            MsgBox("Не введена средняя стоимость")
        End Try
    End Sub
    '!Процедура, которая вводит количество мест в кинотеатрах.
    Sub vvodMatrMest(ByRef m(,) As Single)
        Dim i, j As Integer
        Randomize()
        For i = 0 To 9
            For j = 0 To 4
                ' Rnd lies in [0,1), and rounding to two decimals gives seat counts from 100 to
                ' 200, e.g. 0.537 becomes 0.54, then 154.
                m(i, j) = CSng(Format(Rnd(100), "0.00")) * 100 + 100
            Next j
        Next i

    End Sub
    '!Процедура, которая печатает количество мест в кинотеатрах.
    Sub vivodMatrMest(ByVal m(,) As Single, ByRef a As String)
        Dim i, j As Integer
        For i = 0 To 9
            For j = 0 To 4
                a = a & Format(m(i, j), "000") & Space(3)
            Next j
            a = a & vbCrLf & vbCrLf
        Next i
    End Sub
    '!Процедура, которая вводит количество билетов в кинотеатре.
    Sub vvodMatrBil(ByVal m(,) As Single, ByRef b(,) As Single)
        Dim i, j As Integer
        Randomize()
        For i = 0 To 9
            For j = 0 To 4
                ' Tickets span 0 to 200 but are capped at the seat count, so m must be filled
                ' first.
                b(i, j) = CSng(Format(Rnd(100), "0.00")) * 200
                If b(i, j) > m(i, j) Then b(i, j) = m(i, j)
            Next j
        Next i

    End Sub
    '!Процедура, которая вводпечатает количество билетов в кинотеатре.
    Sub vivodMatrBil(ByVal b(,) As Single, ByRef a As String)
        Dim i, j As Integer
        For i = 0 To 9
            For j = 0 To 4
                a = a & Format(b(i, j), "000") & Space(3)
            Next j
            a = a & vbCrLf & vbCrLf
        Next i
    End Sub
    '!Процедура, которая вычисляет выручку по каждому кинотеатру.
    Sub viruchka(ByVal b(,) As Single, ByVal st As Single, ByRef vir() As Single)
        Dim i, j As Integer
        For i = 0 To 9
            vir(i) = 0
            For j = 0 To 4
                vir(i) = vir(i) + b(i, j)
            Next j
            ' Ticket total times the average price, e.g. 600 tickets at 250 gives 150000.
            vir(i) = vir(i) * st
        Next i
    End Sub
    '!Процедура, которая вычисляет убыток по каждому кинотеатру.
    Sub Ubitok(ByVal m(,) As Single, ByVal st As Single, ByVal vir() As Single, ByRef ub() As Single)
        Dim i, j As Integer
        For i = 0 To 9
            ub(i) = 0
            For j = 0 To 4
                ub(i) = ub(i) + m(i, j)
            Next j
            ' All seats times the price, minus takings, is the value of unsold seats, e.g. 750
            ' seats at 250 less 150000 gives 37500. vir must be computed first.
            ub(i) = ub(i) * st - vir(i)
        Next i
    End Sub
    '!Процедура, которая вывод массив выручки или убытка.
    Sub vivodVirOrUb(ByRef vir() As Single, ByRef a3 As String)
        Dim i As Integer
        For i = 0 To UBound(vir)
            ' Appends to a3, so the caller clears it first.
            a3 = a3 & vir(i) & Space(3) & vbCrLf & vbCrLf
        Next i
    End Sub

    Sub read1()
        Dim i As Integer = 0
        Dim parse As FileIO.TextFieldParser
        parse = New FileIO.TextFieldParser("kino.txt", System.Text.Encoding.Default)
        Do While Not parse.EndOfData
            ' The blank item after each cinema matches the blank line after each value in the
            ' takings and loss boxes.
            Form1.ListBox1.Items.Add(parse.ReadLine())

            Form1.ListBox1.Items.Add("")

        Loop
        parse.Close()

    End Sub

    Sub read2()
        Dim i As Integer = 0
        Dim parse As FileIO.TextFieldParser
        ' The names are kept in naz by cinema, and Form2 lists them in its own order.
        ReDim naz(9)
        parse = New FileIO.TextFieldParser("kino.txt", System.Text.Encoding.Default)
        Do While Not parse.EndOfData
            naz(i) = parse.ReadLine()
            i = i + 1
        Loop
        parse.Close()

    End Sub
End Module
