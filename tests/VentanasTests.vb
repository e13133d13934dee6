''' <summary>The statistics, record and help windows, opened as Form1 opens them.</summary>
Public Class VentanasTests
    Inherits Prueba

    ''' <summary>
    ''' Cell 1 is the Nombre column, following EjercicioDataTable's column order.
    ''' </summary>
    Private Shared Function Nombres(ByVal ventana As Form) As String()
        Return Control(Of DataGridView)(ventana, "DataGridView1").Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray()
    End Function

    Private Shared Function Adaptador(ByVal n As Integer) As Object
        ' First takes the first type with the matching name. Where two adapters share a name, they
        ' also share a table name, so the same database table is used. Calls on the returned
        ' Object are late-bound.
        Return Activator.CreateInstance(GetType(Form1).Assembly.GetTypes().First(Function(t) t.Name = "Ejercicio_" & n & "TableAdapter"))
    End Function

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    <InlineData(4)>
    <InlineData(5)>
    <InlineData(6)>
    Public Sub Estadísticas_lista_los_resultados_de_su_ejercicio(ByVal n As Integer)
        ' The second exercise wraps around from 6 to 1, so every run stores a row in one other
        ' table. For n = 6, 6 Mod 6 + 1 gives 1; for n = 1, it gives 2.
        For Each otro In {n, n Mod 6 + 1}
            Adaptador(otro).Insert("Ana " & otro, "Pérez", "1", "Si")
        Next
        Menú(Principal(), "Estadísticas", "Ejercicio " & n)
        Assert.Equal({"Ana " & n}, Nombres(Abierta("Estadísticas_ejercicio_" & n)))
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    <InlineData(4)>
    <InlineData(5)>
    <InlineData(6)>
    Public Sub Un_resultado_llega_a_su_registro_y_Enviar_lo_guarda(ByVal n As Integer)
        ' One tick copies tiempo.txt's first line into tiempo1.txt, removes both input files and
        ' opens the record window, which reads tiempo1.txt. Clicking Send stores the row, refills
        ' the grid, deletes tiempo1.txt and disables the button.
        Dim ventana = Principal()
        ' The trailing vbCrLf is dropped when lines are read, so the time still compares equal to
        ' "12.5".
        File.WriteAllText("tiempo.txt", "12.5" & vbCrLf)
        File.WriteAllText("ejercicio.txt", "ejercicio " & n & vbCrLf)
        Tick(ventana)
        Assert.Equal("12.5", File.ReadAllLines("tiempo1.txt")(0))
        Assert.False(File.Exists("tiempo.txt") OrElse File.Exists("ejercicio.txt"))
        Dim registro = Abierta("Registro_ejercicio_" & n)
        Assert.Equal("12.5", Control(Of TextBox)(registro, "TextBox3").Text)
        Control(Of TextBox)(registro, "TextBox1").Text = "Ana"
        Control(Of TextBox)(registro, "TextBox2").Text = "Pérez"
        Control(Of ComboBox)(registro, "ComboBox1").SelectedItem = "Si"
        Dim enviar = Control(Of Button)(registro, "Button1")
        enviar.PerformClick()
        Assert.Equal({"Ana"}, Nombres(registro))
        Assert.False(enviar.Enabled)
        Assert.Empty(Directory.GetFiles(Carpeta, "*.txt"))
        Dim tabla As New EjercicioDataTable("Ejercicio_" & n)
        Adaptador(n).Fill(tabla)
        ' The working folder's database is new, so the stored row comes back with Id 1.
        Assert.Equal(New Object() {1L, "Ana", "Pérez", "12.5", "Si"}, tabla.Rows(0).ItemArray)
    End Sub

    ''' <summary>
    ''' Each tick sees only one of the two result files. No tiempo1.txt and no record window show
    ''' that both files must be present at the same tick.
    ''' </summary>
    <Fact>
    Public Sub Con_un_solo_archivo_de_resultado_no_se_lee_nada()
        Dim ventana = Principal()
        File.WriteAllText("ejercicio.txt", "ejercicio 2")
        Tick(ventana)
        File.Delete("ejercicio.txt")
        File.WriteAllText("tiempo.txt", "3")
        Tick(ventana)
        Assert.False(File.Exists("tiempo1.txt"))
        Assert.Null(Abierta("Registro_ejercicio_2"))
    End Sub

    <Fact>
    Public Sub Ayuda_abre_las_instrucciones_y_la_ventana_acerca_de()
        Dim ventana = Principal()
        Menú(ventana, "Ayuda", "Instrucciones Básicas")
        Assert.Equal("INSTRUCCIONES BÁSICAS", Control(Of Label)(Abierta("Instrucciones_basicas"), "Label1").Text)
        Menú(ventana, "Ayuda", "Acerca de SILAPH 3D")
        Dim acerca = Abierta("Acerca_de_SILAPH3D")
        ' Contains is used because the label also carries the "Versión " prefix.
        Assert.Contains(GetType(Form1).Assembly.GetName().Version.ToString(), Control(Of Label)(acerca, "Label2").Text)
        Control(Of Button)(acerca, "Button1").PerformClick()
        ' Button1 closes the About window, so the window is no longer among the open forms.
        Assert.Null(Abierta("Acerca_de_SILAPH3D"))
    End Sub
End Class
