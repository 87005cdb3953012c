Imports System.Data
Imports System.Text
Imports System.Windows.Forms.DataGridView
Imports System.Windows.Forms

Public Class Form1

    Public dir1 As String = String.Empty
    Public dir2 As String = String.Empty
    Public fil1 As String = String.Empty
    Public fil2 As String = String.Empty
    Public filo As String = String.Empty
    Public fl As String = String.Empty 'интересуюший нас файл перевода strings.txt

    Public readValue As String

    '_______________________________________________________________________________________

    Private Sub DirName()

        fil2 = dir2 & "\" & fl

        'параметры файлов вывод   
        Dim i As Int32 = fil1.LastIndexOf("\")
        ' Keeps two characters before the last backslash, e.g. "...\en\strings.txt" gives
        ' "en\strings.txt"; the path needs at least two characters before that backslash.
        Dim s2 As String = fil1.Substring(i - 2)
        i = fil2.LastIndexOf("\")
        Dim s1 As String = fil2.Substring(i - 2)

        ' The duplicate log goes in the parent of dir1, e.g. "C:\lang\en" gives
        ' "C:\lang\dblstr.txt".
        filo = dir1.Substring(0, dir1.LastIndexOf("\")) & "\dblstr.txt"

        TSLabel1.Text = " Переводим " & s2 & " -> " & s1
        TSLabel1.Visible = True
        StatusStrip1.Refresh()

    End Sub

    '_______________________________________________________________________________________
    Public Sub Razbor()
        '1. разбиваем файл перевода на временные массивы - как сделать он будет разбит на relplacement.txt (в этих вне всяких сомнений раздробленные фразы и слова)

        '2. проверяем начальный абзац strings.txt на совпадение с relplacement.txt (если строки не совпадают выдаем замечание пользователю)

        '--------------------------------------------------------------------------------------------
        '       1. читаем строчку в файле перевода -0
        '2.если значение не пустое, разбиваем на переменные "en\strings.txt str: X XXXXXX | YYYYYY" 
        '3. проверяем наличие Х-й строчки с "en\strings.txt str: X XXXXXX | YYYYYY" в нашей таблице после того как определили "ID значение Х в XXXXXX сохраняем 
        '4. если наличие - записываем перевод на  YYYYYY
        '5. если отсутствие - дописываем строки.
        '6*. проверяем на взаимные пересечения (ЗЗЫЫ она же есть.. )
        '--------------------------------------------------------------------------------------------

        Dim dr As System.Array
        Dim sr As IO.StreamReader = New IO.StreamReader(fil1)
        Dim wr As IO.StreamWriter = Nothing
        Dim sr1 As IO.StreamReader = Nothing
        Try

            ' DirName must run before the log writer opens, because it sets filo.
            DirName()

            Dim hit As Integer
            Dim row As System.Data.DataRow
            ' Appends, so each load adds to the log; a blank line separates runs.
            wr = New IO.StreamWriter(filo, True) ' + append

            TSLabel1.Text = " Подождите... обработка "
            StatusStrip1.Refresh()

            ' Clearing first keeps a second load from merging with rows from the previous one.
            DaSet1.DaTbl1.Clear()  'сначала очищаем нашу таблицу 
            ' Case-sensitive so IDs that differ only in letter case stay separate rows.
            DaSet1.DaTbl1.CaseSensitive = True

            Dim j As Integer = 0
            Dim logLine As String
            Dim st As String = sr.ReadLine()
            Dim k As Integer = 1 'счетчик строк
            Dim l As Integer = 1

            Dim id, idFilter As String
            Dim newRow As DataRow
            ' Reading stops at end of file or at the first empty line, and later lines are ignored.
            Do Until st = ""
                ' Splits at the last "|", so an ID may contain "|" but the text may not. A line
                ' without "|" makes Substring throw.
                j = st.LastIndexOf("|")
                newRow = DaSet1.DaTbl1.NewRow
                newRow(0) = st.Substring(0, j) 'part before 
                newRow(1) = st.Substring(j + 1) ' after
                newRow(3) = False
                newRow(4) = l
                id = st.Substring(0, j) 'part before 
                ' Quotes are doubled for the Select filter, e.g. ID a'b becomes ID='a''b'.
                idFilter = "ID='" & id.Replace("'", "''") & "'"
                dr = DaSet1.DaTbl1.Select(idFilter)
                ' GetUpperBound is -1 for an empty result, meaning the ID is new.
                hit = dr.GetUpperBound(0)
                If hit = -1 Then
                    DaSet1.DaTbl1.Rows.Add(newRow)
                    l = l + 1
                Else
                    ' Only the first occurrence of an ID is kept. Later ones go to the log with their
                    ' line number k.
                    logLine = ("en\" & fil1.Substring(fil1.LastIndexOf("\") + 1) & " str:" & Str(k) & " - " & newRow(0).ToString() & "->" & newRow(1).ToString())
                    wr.WriteLine(logLine)
                End If
                st = sr.ReadLine
                k = k + 1
            Loop
            sr.Close()
            wr.WriteLine("  ") 'разделяющая строка
            wr.Close()
            'конец проверка дублирующих строчек
            '=================================================================

            'сохраняем загрузку нашего файла перевода
            sr1 = New IO.StreamReader(fil2)

            st = sr1.ReadLine()
            Do Until st = "" 'пока пустая строка - загружаем строки
                j = st.LastIndexOf("|")
                id = st.Substring(0, j) 'part before 
                idFilter = "ID='" & id.Replace("'", "''") & "'" 'частичная ид-ка строки 
                dr = DaSet1.DaTbl1.Select(idFilter)
                hit = dr.GetUpperBound(0)
                If hit > -1 Then ' - т.е. найден. 
                    ' Only the first matching row takes the translation, and it is marked for saving.
                    row = dr(0)
                    row(2) = st.Substring(j + 1) ' after
                    row(3) = True
                Else
                    ' An ID found only in the translation gets a row with no source, left unmarked.
                    newRow = DaSet1.DaTbl1.NewRow
                    newRow(0) = st.Substring(0, j)
                    newRow(2) = st.Substring(j + 1) ' after
                    newRow(3) = False
                    newRow(4) = l
                    l = l + 1
                    DaSet1.DaTbl1.Rows.Add(newRow)
                End If

                st = sr1.ReadLine
            Loop
            sr1.Close()
        Finally
            sr.Close()
            If wr IsNot Nothing Then wr.Close()
            If sr1 IsNot Nothing Then sr1.Close()
        End Try
        '------------------------------------------------------------
        'конец загрузки  - проверки
        '-----------------------------------------------------------

        DirName()


        RichTextBox1.Enabled = True
        RichTextBox2.Enabled = True
        DataGridView1.Visible = True
        DataGridView1.Show()
    End Sub

    '_______________________________________________________________________________________

    Private Sub SavP()

        Dim row As DataRow
        Dim i As Integer
        Dim rowCount As Integer

        '------------------Бложка сохранения
        Dim filbak As String
        filbak = fil2
        filbak = filbak + ".bak"

        ' Rename fails if the target exists, so the old backup is removed first.
        If My.Computer.FileSystem.FileExists(filbak) Then
            My.Computer.FileSystem.DeleteFile(filbak)
        End If
        Rename(fil2, filbak)
        '-------------------

        Dim sw As IO.StreamWriter
        sw = New IO.StreamWriter(fil2, False, System.Text.Encoding.UTF8)

        Dim delm As String
        delm = "|"

        Dim line As String
        rowCount = DaSet1.DaTbl1.Rows.Count
        For i = 0 To rowCount - 1
            row = DaSet1.DaTbl1.Rows(i)
            line = ""
            ' Only checked rows are written, in table order, as ID|translation, the same format
            ' the load reads.
            If row.Item(3) Then ' проверяем, стоит ли в галочке
                line = row.Item(0).ToString() & delm & row.Item(2).ToString()
                sw.WriteLine(line)
            End If
        Next i

        sw.Close()

        TSLabel1.Text = "Файл " & fl & " успешно сохранен."
        StatusStrip1.Refresh()

    End Sub

    '_______________________________________________________________________________________

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Me.Close()

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        readValue = My.Computer.Registry.GetValue _
            ("HKEY_LOCAL_MACHINE\SOFTWARE\Mount&Blade", "", Nothing)

        'значения по настройке
        Dialog1.TextBox1.Text = dir1
        Dialog1.TextBox2.Text = dir2
        Dialog1.TextBox3.Text = fl

        Dialog1.Show()

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        'Запускаем на сохранение

        SavP()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DaTbl1BS_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DaTbl1BS.CurrentChanged

    End Sub
End Class
