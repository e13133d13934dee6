''' <summary>
''' On load, the table adapter fills the dataset's Ejercicio_3 table from the database.
''' </summary>
Public Class Estadísticas_ejercicio_3

    Private Sub Estadísticas_ejercicio_3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Ejercicio_3TableAdapter.Fill(Me.Ejercicio_3DataSet.Ejercicio_3)

    End Sub
End Class
