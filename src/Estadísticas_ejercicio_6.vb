''' <summary>
''' Fills the form's Ejercicio_6 dataset table from its table adapter when the form loads.
''' </summary>
Public Class Estadísticas_ejercicio_6

    ''' <summary>
    ''' Runs on the form's Load event, before the form is first shown.
    ''' </summary>
    Private Sub Estadísticas_ejercicio_6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Ejercicio_6TableAdapter.Fill(Me.Ejercicio_6DataSet1.Ejercicio_6)

    End Sub
End Class
