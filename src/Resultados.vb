Imports Microsoft.Data.Sqlite

''' <summary>
''' The results of one exercise, with the columns the grids bind by name.
''' </summary>
Public Class EjercicioDataTable
    Inherits DataTable

    ''' <summary>
    ''' The column order here must match the SELECT order in Fill, because Fill adds each row by
    ''' position. Id is Long because SQLite returns its INTEGER key as a 64-bit value, which is why
    ''' the tests expect 1L.
    ''' </summary>
    Public Sub New(ByVal nombre As String)
        MyBase.New(nombre)
        Columns.Add("Id", GetType(Long))
        Columns.Add("Nombre", GetType(String))
        Columns.Add("Apellido", GetType(String))
        Columns.Add("Tiempo", GetType(String))
        ' The column name has a space and an opening question mark, so every SQL statement that
        ' uses it wraps it in double quotes.
        Columns.Add("¿Prueba válida?", GetType(String))
    End Sub
End Class

''' <summary>
''' A data set holding one exercise's table. Each form's data set names one of these.
''' </summary>
Public Class EjercicioDataSet
    Inherits DataSet
    ''' <summary>
    ''' This is the single table in the set. Each subclass returns this same object from a property
    ''' named after the table, so a fill through that property lands in this set.
    ''' </summary>
    Protected ReadOnly Tabla As EjercicioDataTable

    ''' <summary>
    ''' Only subclasses can build a set. Each one passes the table name, and that name also becomes
    ''' the DataTable's name.
    ''' </summary>
    Protected Sub New(ByVal nombreTabla As String)
        Tabla = New EjercicioDataTable(nombreTabla)
        Tables.Add(Tabla)
    End Sub
End Class

''' <summary>
''' Reads and writes one exercise's table in the results database, SILAPH3D.db in the working
''' folder beside the result files. The table is created where it is missing.
''' </summary>
Public Class EjercicioTableAdapter
    ''' <summary>
    ''' The table name is joined straight into the SQL text of Abrir, Fill and Insert. It has to be
    ''' a bare SQLite identifier such as Ejercicio_1.
    ''' </summary>
    Private ReadOnly nombreTabla As String
    ''' <summary>
    ''' Nothing in this class sets it, so it starts as False. In that state Fill appends rows to
    ''' what the table already holds.
    ''' </summary>
    Public Property ClearBeforeFill As Boolean

    Protected Sub New(ByVal tabla As String)
        nombreTabla = tabla
    End Sub

    ''' <summary>
    ''' Each call opens a new connection to SILAPH3D.db, using a path relative to the current
    ''' directory. It creates the table if it is missing, so a Fill in a fresh folder returns 0
    ''' instead of failing. The caller owns the returned connection and must dispose it, as Fill and
    ''' Insert do with Using.
    ''' </summary>
    Private Function Abrir() As SqliteConnection
        Dim conexion As New SqliteConnection("Data Source=SILAPH3D.db")
        conexion.Open()
        Using comando As SqliteCommand = conexion.CreateCommand()
            ' AUTOINCREMENT makes the first row of a new table get Id 1, and ids are not reused
            ' after rows are deleted.
            comando.CommandText = "CREATE TABLE IF NOT EXISTS " & nombreTabla & " (Id INTEGER PRIMARY KEY AUTOINCREMENT, Nombre TEXT, Apellido TEXT, Tiempo TEXT, ""¿Prueba válida?"" TEXT)"
            comando.ExecuteNonQuery()
        End Using
        Return conexion
    End Function

    ''' <summary>
    ''' Returns only the number of rows read on this call, not the table's final count. For example,
    ''' one stored row filled twice with ClearBeforeFill off leaves 2 rows in the table, but each
    ''' call returns 1.
    ''' </summary>
    Public Function Fill(ByVal dataTable As DataTable) As Integer
        If ClearBeforeFill Then
            dataTable.Clear()
        End If
        Dim filas As Integer = 0
        Using conexion As SqliteConnection = Abrir(), comando As SqliteCommand = conexion.CreateCommand()
            ' ORDER BY Id returns the rows in the order they were inserted.
            comando.CommandText = "SELECT Id, Nombre, Apellido, Tiempo, ""¿Prueba válida?"" FROM " & nombreTabla & " ORDER BY Id"
            Using lector As SqliteDataReader = comando.ExecuteReader()
                While lector.Read()
                    ' The array is sized from FieldCount, which is 5 here, and GetValues fills it
                    ' in SELECT order. Rows.Add then maps the values by index onto
                    ' EjercicioDataTable's columns. A NULL in the database arrives as DBNull.
                    Dim valores(lector.FieldCount - 1) As Object
                    lector.GetValues(valores)
                    dataTable.Rows.Add(valores)
                    filas += 1
                End While
            End Using
        End Using
        Return filas
    End Function

    ''' <summary>
    ''' The four values are bound as parameters, never spliced into the SQL. The table name is the
    ''' only text that is concatenated.
    ''' </summary>
    Public Function Insert(ByVal Nombre As String, ByVal Apellido As String, ByVal Tiempo As String, ByVal PruebaVálida As String) As Integer
        Using conexion As SqliteConnection = Abrir(), comando As SqliteCommand = conexion.CreateCommand()
            comando.CommandText = "INSERT INTO " & nombreTabla & " (Nombre, Apellido, Tiempo, ""¿Prueba válida?"") VALUES (@Nombre, @Apellido, @Tiempo, @PruebaValida)"
            comando.Parameters.AddWithValue("@Nombre", Nombre)
            comando.Parameters.AddWithValue("@Apellido", Apellido)
            comando.Parameters.AddWithValue("@Tiempo", Tiempo)
            comando.Parameters.AddWithValue("@PruebaValida", PruebaVálida)
            ' Returns the number of rows affected, which is 1 after a successful insert. The Using
            ' block disposes the command and the connection before the value leaves the method.
            Return comando.ExecuteNonQuery()
        End Using
    End Function
End Class

' Each form got its own data set when a table was dragged onto it; all of them stand over the
' table and adapter above.

Public Class Ejercicio_1DataSet
    Inherits EjercicioDataSet

    Public Sub New()
        MyBase.New("Ejercicio_1")
    End Sub

    ''' <summary>
    ''' Returns the shared Tabla every time. Binding a grid and filling through this property
    ''' therefore touch the same object.
    ''' </summary>
    Public ReadOnly Property Ejercicio_1 As EjercicioDataTable
        Get
            Return Tabla
        End Get
    End Property
End Class

Namespace Ejercicio_1DataSetTableAdapters
    ''' <summary>
    ''' The table name passed here must equal the one its data set uses, so that the form fills the
    ''' same table it displays.
    ''' </summary>
    Public Class Ejercicio_1TableAdapter
        Inherits EjercicioTableAdapter

        Public Sub New()
            MyBase.New("Ejercicio_1")
        End Sub
    End Class
End Namespace

Public Class Ejercicio_2DataSet
    Inherits EjercicioDataSet

    Public Sub New()
        MyBase.New("Ejercicio_2")
    End Sub

    Public ReadOnly Property Ejercicio_2 As EjercicioDataTable
        Get
            Return Tabla
        End Get
    End Property
End Class

Namespace Ejercicio_2DataSetTableAdapters
    Public Class Ejercicio_2TableAdapter
        Inherits EjercicioTableAdapter

        Public Sub New()
            MyBase.New("Ejercicio_2")
        End Sub
    End Class
End Namespace

Public Class Ejercicio_3DataSet
    Inherits EjercicioDataSet

    Public Sub New()
        MyBase.New("Ejercicio_3")
    End Sub

    Public ReadOnly Property Ejercicio_3 As EjercicioDataTable
        Get
            Return Tabla
        End Get
    End Property
End Class

Namespace Ejercicio_3DataSetTableAdapters
    Public Class Ejercicio_3TableAdapter
        Inherits EjercicioTableAdapter

        Public Sub New()
            MyBase.New("Ejercicio_3")
        End Sub
    End Class
End Namespace

Public Class Ejercicio_4DataSet
    Inherits EjercicioDataSet

    Public Sub New()
        MyBase.New("Ejercicio_4")
    End Sub

    Public ReadOnly Property Ejercicio_4 As EjercicioDataTable
        Get
            Return Tabla
        End Get
    End Property
End Class

Namespace Ejercicio_4DataSetTableAdapters
    Public Class Ejercicio_4TableAdapter
        Inherits EjercicioTableAdapter

        Public Sub New()
            MyBase.New("Ejercicio_4")
        End Sub
    End Class
End Namespace

Public Class Ejercicio_5DataSet
    Inherits EjercicioDataSet

    Public Sub New()
        MyBase.New("Ejercicio_4")
    End Sub

    Public ReadOnly Property Ejercicio_4 As EjercicioDataTable
        Get
            Return Tabla
        End Get
    End Property
End Class

Namespace Ejercicio_5DataSetTableAdapters
    Public Class Ejercicio_4TableAdapter
        Inherits EjercicioTableAdapter

        Public Sub New()
            MyBase.New("Ejercicio_4")
        End Sub
    End Class
End Namespace

''' <summary>
''' Ejercicio_5DataSet1 and Ejercicio_5DataSet2 each hold their own in-memory copy. Their adapters
''' read and write the same Ejercicio_5 database table.
''' </summary>
Public Class Ejercicio_5DataSet1
    Inherits EjercicioDataSet

    Public Sub New()
        MyBase.New("Ejercicio_5")
    End Sub

    Public ReadOnly Property Ejercicio_5 As EjercicioDataTable
        Get
            Return Tabla
        End Get
    End Property
End Class

Namespace Ejercicio_5DataSet1TableAdapters
    Public Class Ejercicio_5TableAdapter
        Inherits EjercicioTableAdapter

        Public Sub New()
            MyBase.New("Ejercicio_5")
        End Sub
    End Class
End Namespace

Public Class Ejercicio_5DataSet2
    Inherits EjercicioDataSet

    Public Sub New()
        MyBase.New("Ejercicio_5")
    End Sub

    Public ReadOnly Property Ejercicio_5 As EjercicioDataTable
        Get
            Return Tabla
        End Get
    End Property
End Class

Namespace Ejercicio_5DataSet2TableAdapters
    Public Class Ejercicio_5TableAdapter
        Inherits EjercicioTableAdapter

        Public Sub New()
            MyBase.New("Ejercicio_5")
        End Sub
    End Class
End Namespace

''' <summary>
''' Ejercicio_6DataSet and Ejercicio_6DataSet1 hold separate in-memory tables over the one
''' Ejercicio_6 database table.
''' </summary>
Public Class Ejercicio_6DataSet
    Inherits EjercicioDataSet

    Public Sub New()
        MyBase.New("Ejercicio_6")
    End Sub

    Public ReadOnly Property Ejercicio_6 As EjercicioDataTable
        Get
            Return Tabla
        End Get
    End Property
End Class

Namespace Ejercicio_6DataSetTableAdapters
    Public Class Ejercicio_6TableAdapter
        Inherits EjercicioTableAdapter

        Public Sub New()
            MyBase.New("Ejercicio_6")
        End Sub
    End Class
End Namespace

Public Class Ejercicio_6DataSet1
    Inherits EjercicioDataSet

    Public Sub New()
        MyBase.New("Ejercicio_6")
    End Sub

    Public ReadOnly Property Ejercicio_6 As EjercicioDataTable
        Get
            Return Tabla
        End Get
    End Property
End Class

Namespace Ejercicio_6DataSet1TableAdapters
    Public Class Ejercicio_6TableAdapter
        Inherits EjercicioTableAdapter

        Public Sub New()
            MyBase.New("Ejercicio_6")
        End Sub
    End Class
End Namespace
