''' <summary>
''' On load, the table adapter fills the dataset's Ejercicio_2 table from the database.
''' </summary>
Public Class Estadísticas_ejercicio_2

    Private Sub Estadísticas_ejercicio_2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Ejercicio_2TableAdapter.Fill(Me.Ejercicio_2DataSet.Ejercicio_2)

    End Sub
End Class
