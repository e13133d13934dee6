' Loads the Ejercicio_5 table into the form's Ejercicio_5DataSet2 through its table adapter when
' the form opens.
Imports System.Data.OleDb
Public Class Estadísticas_ejercicio_5

    Private Sub Estadísticas_ejercicio_5_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Ejercicio_5TableAdapter.Fill(Me.Ejercicio_5DataSet2.Ejercicio_5)

    End Sub
End Class
