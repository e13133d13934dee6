''' <summary>
''' Fills the Ejercicio_1 dataset table from its table adapter when the form loads.
''' </summary>
Public Class Estadísticas_ejercicio_1

    Private Sub Estadísticas_ejercicio_1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Ejercicio_1TableAdapter.Fill(Me.Ejercicio_1DataSet.Ejercicio_1)

    End Sub
End Class
