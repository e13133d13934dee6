''' <summary>The main window's own jobs, and what it hands on to the stand-ins of stubs/.</summary>
Public Class Form1Tests
    Inherits Prueba

    ''' <summary>
    ''' Leftover tiempo.txt and ejercicio.txt in the working folder must be gone once the window is
    ''' made and shown, even before any timer tick. Their contents do not matter.
    ''' </summary>
    <Fact>
    Public Sub El_inicio_borra_los_resultados_que_quedaron()
        File.WriteAllText("tiempo.txt", "9")
        File.WriteAllText("ejercicio.txt", "ejercicio 1")
        Dim ventana = Principal()
        Assert.False(File.Exists("tiempo.txt"))
        Assert.False(File.Exists("ejercicio.txt"))
        Assert.Equal("SILAPH 3D", ventana.Text)
    End Sub

    ''' <summary>
    ''' Runs once for each value of n from 1 to 6. Selecting the item text "Ejercicio n" must change
    ''' the description label to one that names that exercise.
    ''' </summary>
    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    <InlineData(4)>
    <InlineData(5)>
    <InlineData(6)>
    Public Sub Escoger_un_ejercicio_muestra_su_descripción(ByVal n As Integer)
        Dim ventana = Principal()
        Control(Of ComboBox)(ventana, "ComboBox1").SelectedItem = "Ejercicio " & n
        Assert.StartsWith("El Ejercicio " & n & " consiste", Control(Of Label)(ventana, "Label_descripcion").Text)
    End Sub

    ''' <summary>
    ''' The port "/dev/ttyUSB77" starts with the real port's name but is not a port. Seeing the box
    ''' unchecked and red after it shows that the tick matches the chosen text exactly against the
    ''' port list, not as a prefix.
    ''' </summary>
    <Fact>
    Public Sub El_indicador_sigue_al_puerto_escogido()
        ConectarInterfaz("/dev/ttyUSB7")
        Dim ventana = Principal()
        Dim puertos = Control(Of ComboBox)(ventana, "ComboBox2")
        Dim indicador = Control(Of CheckBox)(ventana, "CheckBox1")
        puertos.Text = "/dev/ttyUSB7"
        Tick(ventana)
        Assert.Contains("/dev/ttyUSB7", puertos.Items.Cast(Of String)())
        Assert.True(indicador.Checked)
        Assert.Equal(Drawing.Color.Green, indicador.ForeColor)
        puertos.Text = "/dev/ttyUSB77"
        Tick(ventana)
        Assert.False(indicador.Checked)
        Assert.Equal(Drawing.Color.Red, indicador.ForeColor)
    End Sub

    ''' <summary>
    ''' No interface is started here. The one-second sleep gives any late start time to write
    ''' tiempo.txt, so the file's absence shows that nothing ran.
    ''' </summary>
    <Fact>
    Public Sub Iniciar_sin_la_interfaz_muestra_el_error_y_no_inicia_nada()
        Dim ventana = Principal()
        Control(Of ComboBox)(ventana, "ComboBox1").SelectedItem = "Ejercicio 1"
        Control(Of Button)(ventana, "Button1").PerformClick()
        Assert.StartsWith("ERROR: La Interfaz Háptica no se encuentra conectada", Control(Of Label)(ventana, "Label_descripcion").Text)
        Threading.Thread.Sleep(1000)
        Assert.False(File.Exists("tiempo.txt"))
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    <InlineData(4)>
    <InlineData(5)>
    <InlineData(6)>
    Public Sub Iniciar_con_la_interfaz_lleva_el_resultado_del_ejercicio_a_su_registro(ByVal n As Integer)
        ' The first tick makes the chosen port known to the window before Button1 is clicked.
        ' Esperar allows up to ten seconds for the run to produce ejercicio.txt.
        ConectarInterfaz("/dev/ttyUSB7")
        Dim ventana = Principal()
        Control(Of ComboBox)(ventana, "ComboBox2").Text = "/dev/ttyUSB7"
        Tick(ventana)
        Control(Of ComboBox)(ventana, "ComboBox1").SelectedItem = "Ejercicio " & n
        Control(Of Button)(ventana, "Button1").PerformClick()
        Esperar(Function() File.Exists("ejercicio.txt"))
        ' The time is read before the next tick, because that tick consumes tiempo.txt while
        ' opening the exercise's record window.
        Dim tiempo = File.ReadAllLines("tiempo.txt")(0)
        Tick(ventana)
        Assert.Equal(tiempo, Control(Of TextBox)(Abierta("Registro_ejercicio_" & n), "TextBox3").Text)
    End Sub

    <Fact>
    Public Sub Ver_la_ayuda_pide_el_archivo_de_ayuda_al_explorador()
        Dim registro = Path.Combine(Carpeta, "ayuda.log")
        ' The test then waits for the log named by this variable to end with a line of ": "
        ' followed by the full path of the .chm file beside the program's assembly.
        Environment.SetEnvironmentVariable("SILAPH3D_AYUDA_LOG", registro)
        Menú(Principal(), "Ayuda", "Ver la Ayuda")
        Dim ayuda = Path.Combine(Path.GetDirectoryName(GetType(Form1).Assembly.Location), "Ayuda de SILAPH 3D.chm")
        Esperar(Function() File.Exists(registro) AndAlso File.ReadAllText(registro).EndsWith(": " & ayuda & vbLf))
    End Sub

    ''' <summary>
    ''' Capital "Ejercicio 1" does not match, so the tick opens nothing and leaves tiempo.txt in
    ''' place. Once ejercicio.txt is rewritten in lowercase, the next tick opens the record, so the
    ''' match is case-sensitive.
    ''' </summary>
    <Fact>
    Public Sub Un_ejercicio_txt_que_no_coincide_no_detiene_los_resultados_siguientes()
        Dim ventana = Principal()
        File.WriteAllText("tiempo.txt", "7.5")
        File.WriteAllText("ejercicio.txt", "Ejercicio 1")
        Tick(ventana)
        Assert.Null(Abierta("Registro_ejercicio_1"))
        Assert.True(File.Exists("tiempo.txt"))
        File.WriteAllText("ejercicio.txt", "ejercicio 1")
        Tick(ventana)
        Assert.NotNull(Abierta("Registro_ejercicio_1"))
    End Sub
End Class
