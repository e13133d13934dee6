''' <summary>
''' Fills the Ejercicio_4 dataset table through its table adapter when the form loads.
''' </summary>
Public Class Estadísticas_ejercicio_4

    Private Sub Estadísticas_ejercicio_4_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Ejercicio_4TableAdapter.Fill(Me.Ejercicio_4DataSet.Ejercicio_4)

    End Sub
End Class
