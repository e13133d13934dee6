''' <summary>
''' Shows the Ejercicio_1 rows and puts the first line of tiempo1.txt into TextBox3 on load. One
''' click inserts a row from the three text boxes and ComboBox1, refills the table and deletes the
''' three text files.
''' </summary>
Public Class Registro_ejercicio_1
    Private Sub Registro_ejercicio_1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Ejercicio_1TableAdapter.Fill(Me.Ejercicio_1DataSet.Ejercicio_1)
        Dim objReader2 As IO.StreamReader
        ' A missing tiempo1.txt makes this open throw.
        objReader2 = My.Computer.FileSystem.OpenTextFileReader("tiempo1.txt")
        TextBox3.Text = objReader2.ReadLine
        objReader2.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Ejercicio_1TableAdapter.Insert(TextBox1.Text, TextBox2.Text, TextBox3.Text, ComboBox1.Text)
        Me.Ejercicio_1TableAdapter.Fill(Me.Ejercicio_1DataSet.Ejercicio_1)
        If My.Computer.FileSystem.FileExists("tiempo.txt") Then
            My.Computer.FileSystem.DeleteFile("tiempo.txt")
        End If
        If My.Computer.FileSystem.FileExists("ejercicio.txt") Then
            My.Computer.FileSystem.DeleteFile("ejercicio.txt")
        End If
        ' Once deleted, loading this form again fails until tiempo1.txt exists again.
        If My.Computer.FileSystem.FileExists("tiempo1.txt") Then
            My.Computer.FileSystem.DeleteFile("tiempo1.txt")
        End If
        ' Blocks a second insert of the same row.
        Button1.Enabled = False
    End Sub

End Class
