''' <summary>The results database under the data sets and table adapters the forms bind to.</summary>
Public Class ResultadosTests
    Inherits Prueba

    ''' <summary>
    ''' The first insert into a new database gets Id 1L, and the row returns in column order.
    ''' Ejercicio_3 is created empty by its own Fill, so that Fill returns 0.
    ''' </summary>
    <Fact>
    Public Sub Una_fila_insertada_vuelve_con_su_Id_solo_en_su_tabla()
        Dim adaptador As New Ejercicio_2DataSetTableAdapters.Ejercicio_2TableAdapter()
        adaptador.Insert("Ana", "Pérez", "12.5", "Si")
        Dim datos As New Ejercicio_2DataSet()
        Assert.Equal(1, adaptador.Fill(datos.Ejercicio_2))
        Assert.Equal(New Object() {1L, "Ana", "Pérez", "12.5", "Si"}, datos.Ejercicio_2.Rows(0).ItemArray)
        Dim otros As New Ejercicio_3DataSet()
        Assert.Equal(0, New Ejercicio_3DataSetTableAdapters.Ejercicio_3TableAdapter().Fill(otros.Ejercicio_3))
        Assert.Empty(otros.Ejercicio_3.Rows)
    End Sub

    ''' <summary>
    ''' With ClearBeforeFill on, two fills still leave the one stored row once. With it off, a third
    ''' fill appends a copy, giving 2 rows.
    ''' </summary>
    <Fact>
    Public Sub Volver_a_llenar_reemplaza_las_filas_solo_con_ClearBeforeFill()
        Dim adaptador As New Ejercicio_6DataSetTableAdapters.Ejercicio_6TableAdapter()
        adaptador.Insert("Ana", "Pérez", "12.5", "No")
        Dim datos As New Ejercicio_6DataSet()
        adaptador.ClearBeforeFill = True
        adaptador.Fill(datos.Ejercicio_6)
        adaptador.Fill(datos.Ejercicio_6)
        Assert.Single(datos.Ejercicio_6.Rows)
        adaptador.ClearBeforeFill = False
        adaptador.Fill(datos.Ejercicio_6)
        Assert.Equal(2, datos.Ejercicio_6.Rows.Count)
    End Sub
End Class
