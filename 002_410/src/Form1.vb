Public Class Form1
    'Формирование исходного текстового файла
    Public Function vvod(ByVal T As ListBox) As String
        vvod = T.Text
    End Function

    ''' <summary>
    ''' Sets k to the number of words in line with exactly three letters «а», capital or small; a
    ''' line is kept only when k is 0. Example: "банана и" gives k = 1.
    ''' </summary>
    Public Sub bukva(ByVal line As String, ByRef k As Integer)
        Dim i As Integer, j As Integer, kol1 As Integer, elem() As String
        k = 0
        elem = Split(line, " ")
        For i = 0 To UBound(elem)      'Перебираем слова линий
            With elem(i)               '*Подсчеты для одного слова
                kol1 = .Length
                j = 0
                For i1 = 0 To kol1 - 1
                    If .Substring(i1, 1) = "А" Or .Substring(i1, 1) = "а" Then j = j + 1
                Next i1
                '*Конец подсчетов для одного слова
                If j = 3 Then k = k + 1
            End With
        Next i
    End Sub

    ''' <summary>
    ''' Unlike bukva, k is not reset here: this adds the number of words holding at least one dot to
    ''' whatever the caller passed in.
    ''' </summary>
    Public Sub tochka(ByVal line As String, ByRef k As Integer)
        Dim i As Integer, j As Integer, kol1 As Integer, elem() As String, i1 As Integer
        elem = Split(line, " ")
        For i = 0 To UBound(elem)      'Перебираем слова линий
            With elem(i)               '*Подсчеты для одного слова
                kol1 = .Length
                j = 0
                For i1 = 0 To kol1 - 1
                    If .Substring(i1, 1) = "." Then j = j + 1
                Next i1
                '*Конец подсчетов для одного слова
                If j > 0 Then k = k + 1
            End With
        Next i
    End Sub

    Public Sub DelProb(ByRef S As String)
        S = S.Trim                         'убираем пробелы вначале и конце строки
        ' One Replace pass turns four spaces into two, so it repeats until none remain, e.g. "a
        ' b" → "a  b" → "a b". Together with Trim this keeps Split from producing empty words.
        Do While S.IndexOf("  ") >= 0      'Заменяем два пробела на один
            S = S.Replace("  ", " ")
        Loop
    End Sub

    'Чтение из файла строк исходного текстового файла,
    'удовлетворяющих заданию.
    Public Sub read(ByVal filename As String, ByRef S As String, ByRef P As String)
        ' S and P are appended to and never cleared, so the caller must pass empty strings. The
        ' list boxes are not cleared between runs either.
        Dim st As IO.StreamReader
        Dim LLine As String, k As Integer
        Try
            'Открываем файл на чтение
            st = New IO.StreamReader(filename)
            Do While Not st.EndOfStream
                LLine = st.ReadLine

                'Конвертируем строку
                DelProb(LLine)

                'Записываем строку в исходный файл
                S = S & LLine & ControlChars.NewLine

                'Выводим строку в панель листбокс :)
                ListBox1.Items.Add(LLine)  '*

                'Записываем строку в результатирующий файл
                bukva(LLine, k)
                If k = 0 Then
                    P = P & LLine & ControlChars.NewLine
                    'Выводим строку в панель листбокс :)
                    ListBox2.Items.Add(LLine) '*
                End If
            Loop
            st.Close()   'Закрываем поток после успешного чтения
        Catch ex As Exception
            MsgBox("Невозможно прочитать данные из файла")
            ' Nothing tells the caller that no result is to be written from a failed read.
            P = Nothing
        End Try
    End Sub

    Public Sub read1(ByVal filename As String, ByRef P As String, ByRef k As Integer, ByRef z As Integer)
        Dim st As IO.StreamReader
        Dim LLine As String
        Try
            'Открываем файл на чтение
            st = New IO.StreamReader(filename)
            ' Starting at -1 makes z end as the index of the last line read. An empty file leaves
            ' -1.
            z = -1
            Do While Not st.EndOfStream
                LLine = st.ReadLine
                z = z + 1
                DelProb(LLine)
                tochka(LLine, k)
            Loop
            st.Close()   'Закрываем поток после успешного чтения
        Catch ex As Exception
            MsgBox("Невозможно прочитать данные из файла")
        End Try
    End Sub

    'Запись строки в файл
    Public Sub write(ByVal filename As String, ByVal P As String)
        Dim out As IO.StreamWriter

        ' An existing file is never overwritten. On a repeated run the earlier result stays, and
        ' read1 reads that file.
        If IO.File.Exists(filename) Then
            MsgBox("Файл " & filename & " уже существует")
            Exit Sub
        End If
        'Открываем файл на запись
        out = New IO.StreamWriter(filename)
        ' P already ends with a line break, so WriteLine leaves one extra empty line at the end of
        ' the file.
        out.WriteLine(P)
        'Любой буфер сбрасывается перед закрытием
        out.Flush()
        out.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim string1, string2 As String, P As String, z As Integer, k As Integer, z1 As Integer, filename1, filename2, filename3 As String
        P = ""
        string1 = ""
        filename1 = TextBox1.Text & ".txt"
        filename2 = TextBox2.Text & ".txt"
        filename3 = TextBox4.Text & ".txt"
        'Считываем исходный текстовый файл
        read(filename1, string1, P)
        If P Is Nothing Then Exit Sub

        'Записываем строки, удовлетворяющие заданию, в файл  результатов
        write(filename2, P)
        ' This must run after write, because it reads back that file. Because of the extra empty
        ' line, z1 equals the number of kept lines: 2 kept lines give 3 lines read and z1 = 2.
        read1(filename2, P, z, z1)
        ' Example: z1 = 2 and 1 dotted word give 2 - 1 = 1.
        z = z1 - z
        TextBox3.Text = z
        write(filename3, z)

    End Sub

    Public Sub readdes(ByVal filename1 As String, ByRef S As String, ByRef P As String)
        Dim LLine As String, k As Integer

        Try
            'Открываем файл на чтение
            FileOpen(1, filename1, OpenMode.Input)
            Do While Not EOF(1)
                LLine = LineInput(1)

                'Конвертируем строку
                DelProb(LLine)

                'Записываем строку в исходный файл
                S = S & LLine & ControlChars.NewLine

                'Выводим строку в панель листбокс :)
                vivod(LLine, ListBox1) '*

                'Записываем строку в результатирующий файл
                bukva(LLine, k)
                If k = 0 Then
                    P = P & LLine & ControlChars.NewLine
                    vivod(LLine, ListBox2) '*
                End If

            Loop
        Catch ex As Exception
            MsgBox("Невозможно прочитать данные из файла")
            P = Nothing
        Finally
            FileClose(1)
        End Try
    End Sub

    Public Sub writedes(ByVal filename2 As String, ByVal P As String)
        If filename2 <> "" Then
            ' OpenMode.Output replaces an existing file, unlike write, which refuses to.
            FileOpen(2, filename2, OpenMode.Output)
            PrintLine(2, P)
            FileClose(2)
        End If
    End Sub

    Public Sub vivod(ByVal line As String, ByVal LB As ListBox)
        LB.Items.Add(line)
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim string1, string2 As String, P As String, filename1, filename2 As String
        P = ""
        string1 = ""
        filename1 = TextBox1.Text & ".txt"
        filename2 = TextBox2.Text & ".txt"
        'Считываем исходный текстовый файл
        readdes(filename1, string1, P)
        If P Is Nothing Then Exit Sub
        'Записываем строки, удовлетворяющие заданию, в файл  результатов
        writedes(filename2, P)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub
End Class
