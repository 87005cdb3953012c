Imports System.Windows.Forms

''' <summary>
''' Copies the two typed folders and the file name into the main form's fields, builds the source
''' file path from the first folder and the file name, then has the main form parse before closing.
''' </summary>
Public Class Dialog1

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        'передаем значения в главную форму и загружаем файлы
        Form1.dir1 = TextBox1.Text
        Form1.dir2 = TextBox2.Text
        Form1.fl = TextBox3.Text
        Form1.fil1 = Form1.dir1 & "\" & Form1.fl

        Form1.Razbor()
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

End Class
