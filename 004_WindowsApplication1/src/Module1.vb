Imports System.IO
Module Module1
  Public F1 As Form1
  Public F2 As Form2
  Public m(9, 4) As Single                   'Среднее число проданных мест - матр нач
  Public b(9, 4) As Single                   'Размер выручки в долллаарах - матр бил
  Public vir(9) As Single                    'Размер выручки в долллаарах - мест
  Public ub(9) As Single                     'Размер убытка в долллаарах - мест
  Public ub1(9) As Single                    'Размер убытка в долллаарах - мест выходной массив убытков
  Public vir1(9) As Single                   'Размер выручки в долллаарах - мест выходной массив убытков
  Public i As Integer = -1
  Public sumMest(9) As Single
  Public p As Integer
  Public sum As Single                       ' сумма убытков по всем мест
  Public line As String
  Sub SrStoim(ByRef st As Single)            'Средн стоимость билета
    'Ст в доллаарах
    Try
      ' A non-numeric entry fails the conversion, and st then keeps its previous value.
      st = InputBox("Введите среднюю стоимость билета")   'Стоимость билета
    Catch ex As Exception
      MsgBox("Не введена средняя стоимость")
    End Try
  End Sub
  Sub vvodMatrMest(ByRef m(,) As Single)   ' м - матр кинотеатов и мест
    Dim i, j As Integer
    Randomize() '[0;100) , [100 ;200 )
    For i = 0 To 9
      For j = 0 To 4
        ' Rounding to two decimals gives whole seats from 100 to 200 inclusive; 0.537 becomes
        ' 0.54, giving 154.
        m(i, j) = 100 * CSng(Format(Rnd(100), "0.00")) + 100
      Next j
    Next i
  End Sub
  Sub vivodMatrMest(ByRef m(,) As Single, ByRef a As String)
    Dim i, j As Integer
    For i = 0 To 9
      For j = 0 To 4
        a = a & Format(m(i, j), "000") & Space(3)
      Next j
      a = a & vbCrLf
    Next i
  End Sub
  Sub vvodMatrBil(ByRef m(,) As Single, ByRef b(,) As Single) 'Старая
    '№ кинотеатра № света - дневной обьем продаж проданных мест в кинотеатре в долларах
    Dim i, j As Integer
    Randomize() ' [0, 1)
    For i = 0 To 9
      For j = 0 To 4
        b(i, j) = 200 * CSng(Format(Rnd(100), "0.00")) 'расчет выручки каждого кинотеатра 
        ' Sold seats never exceed available seats: 166 drawn against 140 available becomes 140.
        If b(i, j) > m(i, j) Then b(i, j) = m(i, j)
      Next j
    Next i
  End Sub
  Sub vivodMatrBil(ByRef b(,) As Single, ByRef a As String)
    Dim i, j As Integer
    For i = 0 To 9
      For j = 0 To 4
        a = a & Format(b(i, j), "000") & Space(3)
      Next j
      a = a & vbCrLf
    Next i
  End Sub
  Sub viruchka(ByVal b(,) As Single, ByVal st As Single, ByRef vir() As Single)
    Dim i, j As Integer
    For i = 0 To 9
      vir(i) = 0
      For j = 0 To 4
        vir(i) = vir(i) + b(i, j)
      Next j
      vir(i) = vir(i) * st
    Next i
  End Sub
  Sub Ubitok(ByVal m(,) As Single, ByVal st As Single, ByVal vir() As Single, ByRef ub() As Single)
    Dim i, j As Integer
    For i = 0 To 9
      ub(i) = 0
      For j = 0 To 4
        ub(i) = ub(i) + m(i, j)
      Next j
      ' Loss is the price of the unsold seats, so vir must come from viruchka with the same st:
      ' 750 seats, 600 sold, price 10 gives 7500 - 6000 = 1500.
      ub(i) = ub(i) * st - vir(i)
    Next i
  End Sub
  Sub SumUb(ByVal ub() As Single, ByRef sum As Single)
    Dim i As Integer
    sum = 0
    For i = 0 To 9
      sum = sum + ub(i)
    Next i
  End Sub


  Sub vivodVirOrUb(ByRef vir() As Single, ByRef a As String)
    Dim i As Integer = 0
    For i = 0 To UBound(vir)
      ' The blank line keeps each value level with its list box row, which is followed by an empty
      ' item.
      a = a & CStr(vir(i)) & Space(3) & vbCrLf & vbCrLf
    Next i
  End Sub
  Sub deletevir(ByVal vir() As Single, ByRef vir1() As Single)
    Dim i, k As Integer
    k = -1
    ' A former run has shrunk vir1 to its own count, so it gets room for all ten again.
    ReDim vir1(9)
    For i = 0 To 9
      ' Same test as deleteub and read2, so vir1, ub1 and the listed names stay in the same order.
      If ub(i) > vir(i) Then
        k = k + 1
        vir1(k) = vir(i)
      End If
    Next i
    ' With no match k stays -1 and the array becomes empty.
    ReDim Preserve vir1(k) 'изменение количества ячеек массива с сохранением
  End Sub
  Sub deleteub(ByVal ub() As Single, ByRef ub1() As Single)
    Dim i, k As Integer
    k = -1
    ReDim ub1(9)
    For i = 0 To 9
      If ub(i) > vir(i) Then
        k = k + 1
        ub1(k) = ub(i)
      End If
    Next i
    ReDim Preserve ub1(k) 'изменение количества ячеек массива с сохранением
  End Sub
  Sub read1(ByVal i As Integer)
    Dim sr As StreamReader
    sr = New StreamReader("kino.txt")
    Do While Not sr.EndOfStream
      line = sr.ReadLine
      Form1.ListBox1.Items.Add(line)
      Form1.ListBox1.Items.Add("")
    Loop
    sr.Close()
  End Sub
  Sub read2(ByVal i As Integer)
    Dim sr As StreamReader
    Dim str As String
    sr = New StreamReader("kino.txt")
    ' Each run lists and counts its cinemas anew, in place of the former run's.
    Form2.ListBox1.Items.Clear()
    p = 0
    Do While Not sr.EndOfStream
      ' Incremented before use, so the starting value must be one below the first cinema index.
      i = i + 1
      str = sr.ReadLine
      If ub(i) > vir(i) Then
        Form2.ListBox1.Items.Add(str)
        Form2.ListBox1.Items.Add("")
        p = p + 1
      End If
    Loop
    If p = 0 Then MsgBox("Убытков в кинотеатрах нет")
    sr.Close()
  End Sub
End Module
