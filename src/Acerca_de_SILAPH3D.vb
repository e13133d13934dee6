''' <summary>
''' About window that, on loading, puts "Versión " and the application's version into Label2;
''' Button1 closes the window.
''' </summary>
Public Class Acerca_de_SILAPH3D

    Private Sub Acerca_de_SILAPH3D_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = "Versión " & My.Application.Info.Version.ToString
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
