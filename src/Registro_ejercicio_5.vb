''' <summary>
''' Loads the Ejercicio_5 table and shows the first line of tiempo1.txt. On Button1, it saves one
''' row and deletes three text files.
''' </summary>
Public Class Registro_ejercicio_5

    Private Sub Registro_ejercicio_5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Ejercicio_5TableAdapter.Fill(Me.Ejercicio_5DataSet1.Ejercicio_5)

        Dim objetoreader As System.IO.StreamReader
        ' tiempo1.txt is resolved against the working directory, and OpenTextFileReader throws if
        ' the file is missing.
        objetoreader = My.Computer.FileSystem.OpenTextFileReader("tiempo1.txt")

        'LEEMOS EL FICHERO----------------------------------------------------
        TextBox3.Text = objetoreader.ReadLine()

        objetoreader.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Ejercicio_5TableAdapter.Insert(TextBox1.Text, TextBox2.Text, TextBox3.Text, ComboBox1.Text)

        ' Insert writes straight to the database, so refilling is what makes the new row appear in
        ' the dataset.
        Me.Ejercicio_5TableAdapter.Fill(Me.Ejercicio_5DataSet1.Ejercicio_5)

        If My.Computer.FileSystem.FileExists("tiempo.txt") Then
            My.Computer.FileSystem.DeleteFile("tiempo.txt")
        End If

        If My.Computer.FileSystem.FileExists("ejercicio.txt") Then
            My.Computer.FileSystem.DeleteFile("ejercicio.txt")
        End If

        If My.Computer.FileSystem.FileExists("tiempo1.txt") Then
            My.Computer.FileSystem.DeleteFile("tiempo1.txt")
        End If


        ' Disabling the button allows only one insert per form load. tiempo1.txt is now deleted,
        ' so the next Load needs it recreated.
        Button1.Enabled = False

    End Sub
End Class
