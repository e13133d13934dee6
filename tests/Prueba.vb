<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in a working folder of its own, with the stand-ins of stubs/ first on PATH,
''' and closes the windows it opened and the interface stand-in it started.
''' </summary>
Public MustInherit Class Prueba
    Implements IDisposable

    Protected Shared ReadOnly Stubs As String = Path.GetFullPath(Path.Combine(New Uri(GetType(Prueba).Assembly.CodeBase).LocalPath, "../../../../../stubs"))
    Private ReadOnly carpetaAnterior As String = Environment.CurrentDirectory
    Protected ReadOnly Carpeta As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private interfaz As Process

    Protected Sub New()
        Directory.CreateDirectory(Carpeta)
        Environment.CurrentDirectory = Carpeta
        If Not Environment.GetEnvironmentVariable("PATH").StartsWith(Stubs) Then
            Environment.SetEnvironmentVariable("PATH", Stubs & ":" & Environment.GetEnvironmentVariable("PATH"))
        End If
        Environment.SetEnvironmentVariable("SILAPH3D_NIVEL_SEGUNDOS", "0")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each ventana As Form In Application.OpenForms.Cast(Of Form)().ToList()
            ventana.Close()
        Next
        If interfaz IsNot Nothing Then
            Process.Start("kill", "-TERM " & interfaz.Id).WaitForExit()
            interfaz.WaitForExit()
        End If
        Microsoft.Data.Sqlite.SqliteConnection.ClearAllPools()
        Environment.CurrentDirectory = carpetaAnterior
        Directory.Delete(Carpeta, True)
    End Sub

    ''' <summary>Form1 as the program starts it: made and shown.</summary>
    Protected Shared Function Principal() As Form1
        Dim ventana As New Form1()
        ventana.Show()
        Return ventana
    End Function

    ''' <summary>What Timer1 does once a second.</summary>
    Protected Shared Sub Tick(ByVal ventana As Form1)
        GetType(Form1).GetMethod("Timer1_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ventana, {ventana, EventArgs.Empty})
    End Sub

    Protected Shared Function Control(Of T As Control)(ByVal ventana As Form, ByVal nombre As String) As T
        Return CType(ventana.Controls(nombre), T)
    End Function

    ''' <summary>Clicks the menu item reached through the texts, as a user does.</summary>
    Protected Shared Sub Menú(ByVal ventana As Form, ByVal menú As String, ByVal elemento As String)
        Dim padre = ventana.MainMenuStrip.Items.Cast(Of ToolStripMenuItem)().Single(Function(i) i.Text = menú)
        padre.DropDownItems.Cast(Of ToolStripItem)().Single(Function(i) i.Text = elemento).PerformClick()
    End Sub

    Protected Shared Function Abierta(ByVal nombre As String) As Form
        Return Application.OpenForms.Cast(Of Form)().SingleOrDefault(Function(f) f.Name = nombre)
    End Function

    ''' <summary>Starts the stand-in of the haptic interface on the port and waits for its node.</summary>
    Protected Sub ConectarInterfaz(ByVal puerto As String)
        interfaz = Process.Start(Path.Combine(Stubs, "interfaz_haptica.sh"), puerto)
        Esperar(Function() IO.Ports.SerialPort.GetPortNames().Contains(puerto))
    End Sub

    Protected Shared Sub Esperar(ByVal condición As Func(Of Boolean))
        Dim límite = DateTime.Now.AddSeconds(10)
        While Not condición()
            If DateTime.Now > límite Then
                Throw New TimeoutException()
            End If
            Threading.Thread.Sleep(50)
        End While
    End Sub
End Class
