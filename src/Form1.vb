''' <summary>
''' Main window that starts the six exercise programs, watches the working folder for the results
''' they leave, and shows whether the serial port picked in ComboBox2 is present. On each timer
''' tick, if both tiempo.txt and ejercicio.txt exist, the first line of ejercicio.txt chooses a
''' registration form; before that form is shown, tiempo.txt is copied to tiempo1.txt and both
''' original files are deleted. The same tick rebuilds the port list and sets CheckBox1, and Button1
''' needs CheckBox1 checked before it starts an exercise. Form1_Load deletes leftover result files
''' so a previous run's results are not picked up on the first tick.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Guards the result handling in Timer1_Tick. It is cleared while the two files are read,
    ''' copied and deleted, and set back once the result is handled, so that a text matching no
    ''' exercise leaves the files for a later tick.
    ''' </summary>
    Dim entre As Boolean = True
    ''' <summary>
    ''' Both files are looked up by relative name, so they resolve against the current working
    ''' directory, the same place Timer1_Tick polls. Deleting them here keeps a stale pair from
    ''' opening a registration form as soon as the timer first fires.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Computer.FileSystem.FileExists("tiempo.txt") Then
            My.Computer.FileSystem.DeleteFile("tiempo.txt")
        End If
        If My.Computer.FileSystem.FileExists("ejercicio.txt") Then
            My.Computer.FileSystem.DeleteFile("ejercicio.txt")
        End If
    End Sub

    ''' <summary>
    ''' The statistics, about and instructions menu items show the default form instances, so a
    ''' second click reuses the same instance while it is open instead of creating a new one.
    ''' </summary>
    Private Sub Ejercicio1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ejercicio1ToolStripMenuItem.Click
        Estadísticas_ejercicio_1.Show()
    End Sub

    Private Sub Ejercicio2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ejercicio2ToolStripMenuItem.Click
        Estadísticas_ejercicio_2.Show()
    End Sub

    Private Sub Ejercicio3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ejercicio3ToolStripMenuItem.Click
        Estadísticas_ejercicio_3.Show()
    End Sub

    Private Sub Ejercicio4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ejercicio4ToolStripMenuItem.Click
        Estadísticas_ejercicio_4.Show()
    End Sub

    Private Sub Ejercicio5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ejercicio5ToolStripMenuItem.Click
        Estadísticas_ejercicio_5.Show()
    End Sub

    Private Sub Ejercicio6ToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ejercicio6ToolStripMenuItem.Click
        Estadísticas_ejercicio_6.Show()
    End Sub

    Private Sub VerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerToolStripMenuItem.Click
        ' Also bound to F1 in the designer. The help file is looked for in the program folder, and
        ' its path, which holds spaces, is quoted.
        Shell("explorer.exe """ & IO.Path.Combine(My.Application.Info.DirectoryPath, "Ayuda de SILAPH 3D.chm") & """", vbNormalFocus)
    End Sub

    Private Sub AcercaDeSILAPH3DToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeSILAPH3DToolStripMenuItem.Click
        Acerca_de_SILAPH3D.Show()
    End Sub

    ''' <summary>
    ''' Runs two independent jobs on every tick: first it consumes a finished exercise result if
    ''' there is one, then it refreshes the port list and the connection indicator.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim existe_tiempo, existe_ejercicio, existen_los_dos As Boolean
        If My.Computer.FileSystem.FileExists("tiempo.txt") Then
            existe_tiempo = True
        Else
            existe_tiempo = False
        End If
        If My.Computer.FileSystem.FileExists("ejercicio.txt") Then
            existe_ejercicio = True
        Else
            existe_ejercicio = False
        End If
        ' Both files must be present. If only one has been written so far, nothing is read and the
        ' check repeats on the next tick.
        If existe_ejercicio And existe_tiempo Then
            existen_los_dos = True
        Else
            existen_los_dos = False
        End If
        If existen_los_dos = True And entre = True Then
            entre = False
            Dim valor_archivo As String
            Dim reader As System.IO.StreamReader
            ' Only the first line is used. The reader is closed before the copy and deletes below,
            ' so the file is no longer held open when it is removed.
            reader = My.Computer.FileSystem.OpenTextFileReader("ejercicio.txt")
            valor_archivo = reader.ReadLine
            reader.Close()
            ' The comparison is exact and uses lower case, unlike the "Ejercicio N" texts in
            ' ComboBox1. An empty file makes ReadLine return Nothing, which VB compares as an
            ' empty string, so it matches no case and both files are left for a later tick.
            If valor_archivo = "ejercicio 1" Then
                ' Example: ejercicio.txt reads "ejercicio 3". tiempo.txt is copied over any older
                ' tiempo1.txt, both originals are deleted, and Registro_ejercicio_3 is shown. All
                ' six cases write the same tiempo1.txt name, so the registration form is the only
                ' thing that tells them apart.
                My.Computer.FileSystem.CopyFile("tiempo.txt", "tiempo1.txt", True)
                My.Computer.FileSystem.DeleteFile("ejercicio.txt")
                My.Computer.FileSystem.DeleteFile("tiempo.txt")
                ' The files are deleted before the form is shown. Because of that, later ticks
                ' that run while the form is open no longer see the pair and do not open it again.
                entre = True
                Registro_ejercicio_1.Show()
            End If
            If valor_archivo = "ejercicio 2" Then
                My.Computer.FileSystem.CopyFile("tiempo.txt", "tiempo1.txt", True)
                My.Computer.FileSystem.DeleteFile("ejercicio.txt")
                My.Computer.FileSystem.DeleteFile("tiempo.txt")
                entre = True
                Registro_ejercicio_2.Show()
            End If
            If valor_archivo = "ejercicio 3" Then
                My.Computer.FileSystem.CopyFile("tiempo.txt", "tiempo1.txt", True)
                My.Computer.FileSystem.DeleteFile("ejercicio.txt")
                My.Computer.FileSystem.DeleteFile("tiempo.txt")
                entre = True
                Registro_ejercicio_3.Show()
            End If
            If valor_archivo = "ejercicio 4" Then
                My.Computer.FileSystem.CopyFile("tiempo.txt", "tiempo1.txt", True)
                My.Computer.FileSystem.DeleteFile("ejercicio.txt")
                My.Computer.FileSystem.DeleteFile("tiempo.txt")
                entre = True
                Registro_ejercicio_4.Show()
            End If
            If valor_archivo = "ejercicio 5" Then
                My.Computer.FileSystem.CopyFile("tiempo.txt", "tiempo1.txt", True)
                My.Computer.FileSystem.DeleteFile("ejercicio.txt")
                My.Computer.FileSystem.DeleteFile("tiempo.txt")
                entre = True
                Registro_ejercicio_5.Show()
            End If
            If valor_archivo = "ejercicio 6" Then
                My.Computer.FileSystem.CopyFile("tiempo.txt", "tiempo1.txt", True)
                My.Computer.FileSystem.DeleteFile("ejercicio.txt")
                My.Computer.FileSystem.DeleteFile("tiempo.txt")
                entre = True
                Registro_ejercicio_6.Show()
            End If
            ' Reached whether or not a case matched, so an unrecognised text is read again on
            ' every tick until the files change or are removed.
            entre = True
        End If
        ' The port list is rebuilt from scratch each tick, so ports that appear or disappear show
        ' up within one interval.
        ComboBox2.Items.Clear()
        Dim port As String
        For Each port In My.Computer.Ports.SerialPortNames
            ComboBox2.Items.Add(port)
        Next
        ' The indicator is checked against a second enumeration taken through
        ' SerialPort.GetPortNames, not against the items just added to ComboBox2.
        Dim ports() As String = IO.Ports.SerialPort.GetPortNames
        Dim det As String
        ' The indicator goes red first, so that it is red with no ports at all as well.
        CheckBox1.Checked = False
        CheckBox1.ForeColor = Color.Red
        For Each det In ports
            ' The indicator goes green only when the port shown in ComboBox2 is among the present
            ' ports.
            If det = ComboBox2.Text Then
                CheckBox1.Checked = True
                CheckBox1.ForeColor = Color.Green
                Exit For
            End If
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' CheckBox1 is set only by Timer1_Tick. If it is unchecked, no program starts and the
        ' error replaces whatever description is in the label.
        If CheckBox1.CheckState = CheckState.Checked Then
            If ComboBox1.Text = "Ejercicio 1" Then
                ' Nivel1.exe through Nivel6.exe are started by relative name from the working
                ' directory. The process id that Shell returns is discarded, and these programs
                ' are the ones expected to write ejercicio.txt and tiempo.txt. A ComboBox1 text
                ' that matches none of the six cases starts nothing.
                Shell("Nivel1.exe", vbNormalFocus)
            End If
            If ComboBox1.Text = "Ejercicio 2" Then
                Shell("Nivel2.exe", vbNormalFocus)
            End If
            If ComboBox1.Text = "Ejercicio 3" Then
                Shell("Nivel3.exe", vbNormalFocus)
            End If
            If ComboBox1.Text = "Ejercicio 4" Then
                Shell("Nivel4.exe", vbNormalFocus)
            End If
            If ComboBox1.Text = "Ejercicio 5" Then
                Shell("Nivel5.exe", vbNormalFocus)
            End If
            If ComboBox1.Text = "Ejercicio 6" Then
                Shell("Nivel6.exe", vbNormalFocus)
            End If

        Else
            Label_descripcion.Text = "ERROR: La Interfaz Háptica no se encuentra conectada. Por favor conectela"

        End If
    End Sub

    ''' <summary>
    ''' The description label is shared with Button1's error message, so choosing an exercise clears
    ''' a previous error. A text that matches none of the six cases leaves the label unchanged.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Text = "Ejercicio 1" Then
            Label_descripcion.Text = "El Ejercicio 1 consiste en mover los 6 aros de la posición de inicio (izquierda) a la final (derecha) sin dejarlos caer. Posee un espejo en el piso, vista horizontal para mejorar la percepción de profundidad, los aros son relativamente quietos para hacer más sencilla su ubicación  el orificio de estos tiene un diámetro grande."
        End If
        If ComboBox1.Text = "Ejercicio 2" Then
            Label_descripcion.Text = "El Ejercicio 2 consiste en mover los 6 aros de la posición de inicio (izquierda) a la final (derecha) sin dejarlos caer. No posee un espejo en el piso, tiene vista horizontal para mejorar la percepción de profundidad, los aros tienen un movimiento adicional de girar un poco sobre su eje para dificultar su ubicación y el orificio de estos tiene un diámetro grande."
        End If
        If ComboBox1.Text = "Ejercicio 3" Then
            Label_descripcion.Text = "El Ejercicio 3 consiste en mover los 6 aros de la posición de inicio (izquierda) a la final (derecha) sin dejarlos caer. Posee un espejo en el piso, vista inclinada de 34° para dificultar la percepción de profundidad, los aros son relativamente quietos para hacer más sencilla su ubicación y el orificio de estos tiene un diámetro menor."
        End If
        If ComboBox1.Text = "Ejercicio 4" Then
            Label_descripcion.Text = "El Ejercicio 4 consiste en mover los 6 aros de la posición de inicio (izquierda) a la final (derecha) sin dejarlos caer. No posee un espejo en el piso, vista inclinada de 34° para dificultar la percepción de profundidad, los aros tienen un movimiento adicional de girar un poco sobre su eje para dificultar su ubicación y el orificio de estos tiene un diámetro menor."
        End If
        If ComboBox1.Text = "Ejercicio 5" Then
            Label_descripcion.Text = "El Ejercicio 5 consiste en mover los 6 aros de la posición de inicio (derecha) a la final (izquierda) sin dejarlos caer. Posee un espejo en el piso, vista invertida con una inclinación 17° para dificultar la percepción, los aros son relativamente quietos para hacer más sencilla su ubicación y el orificio del aro tiene un diámetro grande."
        End If
        If ComboBox1.Text = "Ejercicio 6" Then
            Label_descripcion.Text = "El Ejercicio 6 consiste en mover los 6 aros de la posición de inicio (derecha) a la final (izquierda) sin dejarlos caer. No posee un espejo en el piso, vista invertida con una inclinación 17° para dificultar la percepción, los aros tienen un movimiento adicional de girar un poco sobre su eje para dificultar su ubicación y el orificio del aro tiene un diámetro grande."
        End If
    End Sub

    Private Sub InstruccionesBásicasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstruccionesBásicasToolStripMenuItem.Click
        Instrucciones_basicas.Show()
    End Sub
End Class
