Imports System.IO
Imports MnBLoc.My
Imports Xunit

Public Class Form1Tests

    ' Folder root\en and root\ru with strings.txt in each; paths are handed to the program
    ' with backslashes, as a user types them under Mono.
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    ''' <summary>
    ''' Writes both files, then drives the interface as a user would: it clicks ToolStripButton1,
    ''' then fills in and confirms the default Dialog1 instance.
    ''' </summary>
    Private Function Open(ByVal source As String, ByVal translation As String) As Form1
        Directory.CreateDirectory(Path.Combine(root, "en"))
        Directory.CreateDirectory(Path.Combine(root, "ru"))
        File.WriteAllText(Path.Combine(root, "en", "strings.txt"), source)
        File.WriteAllText(Path.Combine(root, "ru", "strings.txt"), translation)

        Dim f As Form1 = MyProject.Forms.Form1
        f.Show()
        f.ToolStripButton1.PerformClick()
        Dim d As Dialog1 = MyProject.Forms.Dialog1
        ' Replacing forward slashes keeps the path all backslashes, since Dialog1 joins the folder
        ' and the file name with a backslash.
        d.TextBox1.Text = root.Replace("/", "\") & "\en"
        d.TextBox2.Text = root.Replace("/", "\") & "\ru"
        d.TextBox3.Text = "strings.txt"
        d.OK_Button.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub ExitButtonClosesTheForm()
        Dim f As Form1 = MyProject.Forms.Form1
        f.Show()
        ' ToolStripButton3 must close and dispose the form.
        f.ToolStripButton3.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub LoadingFillsTheGridAndLogsRepeatedIds()
        Dim f As Form1 = Open("a|Apple" & vbLf & "it's|It is" & vbLf & "a|Again" & vbLf & "c|Cat" & vbLf,
                              "a|Яблоко" & vbLf & "it's|Это" & vbLf & "z|Зет" & vbLf)

        ' Each row flattens to id, source text, translation, tick and running number.
        Dim rows As String() = (From r As DataRow In f.DaSet1.DaTbl1.Rows
                                Select String.Join(",", r.ItemArray)).ToArray()
        ' Ids found in both files come ticked. The id c, found only in the source, and z, found
        ' only in the translation, come unticked. The repeated a keeps its first text, Apple, and
        ' the apostrophe in it's survives.
        Assert.Equal({"a,Apple,Яблоко,True,1", "it's,It is,Это,True,2", "c,Cat,,False,3", "z,,Зет,False,4"}, rows)
        Assert.Equal({"en\strings.txt str: 3 - a->Again", "  "}, File.ReadAllLines(Path.Combine(root, "dblstr.txt")))
        Assert.Equal(" Переводим en\strings.txt -> ru\strings.txt", f.TSLabel1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub SavingWritesTickedRowsAndKeepsABackup()
        Dim f As Form1 = Open("a|Apple" & vbLf & "b|Bob" & vbLf & "c|Cat" & vbLf,
                              "a|Яблоко" & vbLf & "b|Боб" & vbLf)
        Dim file As String = Path.Combine(root, "ru", "strings.txt")
        ' Unticks b and gives c a translation and a tick, so only a and c should be saved.
        f.DaSet1.DaTbl1.Rows(1)(3) = False
        f.DaSet1.DaTbl1.Rows(2)(2) = "Кот"
        f.DaSet1.DaTbl1.Rows(2)(3) = True

        f.ToolStripButton2.PerformClick()
        ' Saving writes only the ticked rows and keeps the previous file as .bak.
        Assert.Equal({"a|Яблоко", "c|Кот"}, IO.File.ReadAllLines(file))
        Assert.Equal({"a|Яблоко", "b|Боб"}, IO.File.ReadAllLines(file & ".bak"))

        ' A second save replaces the backup with the first save's output.
        f.ToolStripButton2.PerformClick()
        Assert.Equal({"a|Яблоко", "c|Кот"}, IO.File.ReadAllLines(file & ".bak"))
        f.Close()
    End Sub

End Class
