' Wraps one shared SQLite connection to DataBase.db in the startup folder, opened by the module's
' shared constructor, and builds SELECT queries over it that load results into DataTables. Every
' query helper reads Conn, so ChiudiConnessione and RiavviaConnessione change what later calls
' see. Higher-level helpers such as Estrai_Tab and Estrai_DumpTab assemble column lists and WHERE
' fragments, then pass them to the generic readers. The Populate_Grid routines copy DataTable rows
' into a MetroGrid by position.
Imports MetroFramework.Controls
Imports System.Data.SQLite

Module SQLiteDB
    Public Conn As SQLiteConnection ' Connessione
    Private ReadOnly Path_DB As String = System.IO.Path.Combine(Application.StartupPath, "DataBase.db") 'Percorso DB


    '------------------------------------------------------------------------------------------------------------------
    Sub New()
        ' DB Connection
        Conn = New SQLiteConnection(ConnectString.ToString())
        Conn.Open()
    End Sub

    Private Function ConnectString() As SQLiteConnectionStringBuilder ' String connessione
        ' ForeignKeys enforces foreign key constraints on this connection, and Wal selects
        ' write-ahead logging for the database file.
        Return New SQLiteConnectionStringBuilder() With {
        .DataSource = Path_DB, .ForeignKeys = True, .JournalMode = SQLiteJournalModeEnum.Wal,
        .Version = 3, .ReadOnly = False}
    End Function

    Friend Sub ChiudiConnessione()
        Conn.Close()
    End Sub

    Friend Sub RiavviaConnessione()
        ' Conn is replaced by a new object, so code still holding the old reference keeps a closed
        ' connection.
        Conn.Close()
        Conn = New SQLiteConnection(ConnectString.ToString())
        Conn.Open()
    End Sub

    Public Function Ottieni_Dato(ByVal TableName As String, ByVal d As String) As DataTable ' Funzione estrazione dati
        Dim Tab As New DataTable(TableName)
        Try
            ' "*" is left unquoted because quoting it would name a column. Any other value is one
            ' column name wrapped in double quotes, so d = "Scaler Duet" gives SELECT "Scaler
            ' Duet" FROM TableName.
            If d = "*" Then
                Using c As New SQLiteCommand("SELECT " & d & " FROM " & TableName, Conn)
                    Using reader As SQLiteDataReader = c.ExecuteReader()
                        Tab.Load(reader)
                    End Using
                End Using
            Else
                Using c As New SQLiteCommand("SELECT " & """" & d & """" & " FROM " & TableName, Conn)
                    Using reader As SQLiteDataReader = c.ExecuteReader()
                        Tab.Load(reader)
                    End Using
                End Using
            End If
            Return Tab
        Catch ex As Exception
            ' Any failure is rethrown as a plain Exception with the same message and the original
            ' as InnerException.
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
    Public Sub Populate_Grid(ByVal Grid As MetroGrid, ByVal Table As String) ' Popola MetroGRID
        ' The DataSource is cleared first because a data-bound grid does not accept Rows.Clear or
        ' Rows.Add. Values are added by position, so the grid's columns must already match the
        ' table's column order.
        Grid.DataSource = Nothing
        Grid.Rows.Clear()
        Dim Dt As DataTable = Ottieni_Dato(Table, "*")
        For Each row As DataRow In Dt.Rows
            Grid.Rows.Add(row.ItemArray)
        Next
    End Sub

    Public Sub Populate_Grid_New(ByVal Grid As MetroGrid, ByVal DT As DataTable) ' Popola MetroGRID
        Grid.DataSource = Nothing
        Grid.Rows.Clear()
        For Each row As DataRow In DT.Rows
            Grid.Rows.Add(row.ItemArray)
        Next
    End Sub
    Public Function Ottieni_Dato_Filtrato(ByVal TableName As String, ByVal d As String, ByVal cond1 As String, ByVal cond2 As String) As DataTable ' Funzione estrazione dati
        Dim Tab As New DataTable(TableName)
        Try
            ' d and TableName are inserted as written, so callers quote column names themselves.
            ' cond1 is bound as a parameter, with Nothing becoming an empty string. cond2 names a
            ' flag column, and a row is kept only where that column equals 'Y'.
            Using c As New SQLiteCommand("SELECT " & d & " FROM " & TableName & " WHERE  Type = @type AND """ & cond2 & """= 'Y'", Conn)
                c.Parameters.AddWithValue("@type", If(cond1, String.Empty))
                Using reader = c.ExecuteReader()
                    Tab.Load(reader)
                End Using
            End Using
            Return Tab
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
    Public Function Ottieni_Dato_Dump(ByVal TableName As String, ByVal d As String, ByVal cond1 As String) As DataTable ' Funzione estrazione dati
        Dim Tab As New DataTable(TableName)
        Try
            ' cond1 goes in right after an opening quote, so the caller closes that quote.
            ' Estrai_DumpTab uses this to append extra OR terms.
            Using c As New SQLiteCommand("SELECT " & d & " FROM " & TableName & " WHERE  Type = " & "'" & cond1, Conn)
                Using reader = c.ExecuteReader()
                    Tab.Load(reader)
                End Using
            End Using
            Return Tab
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Function Estrai_Tab(type As String, display As String, Param As String, Scaler As String) As DataTable
        Dim s As String = "Signed/Unsigned"
        ' Param and Scaler are quoted, and so is Signed/Unsigned because of its slash. The filter
        ' matches Type = type, keeping rows whose display column is 'Y'.
        Dim ColumnName As String = "ID, Address,""" + Param + """,Data,Unit,""" + Scaler + """,""" + s + """,Size"
        Return Ottieni_Dato_Filtrato("Device_Parameters", ColumnName, type, display)
    End Function
    Public Function Estrai_DumpTab(type As String, Param As String) As DataTable
        ' Param is inserted unquoted, so a name with spaces must arrive already quoted.
        Dim ColumnName As String = "ID, Address," + Param + ", Data"

        Select Case type
            Case "Generic"
                Estrai_DumpTab = Ottieni_Dato_Dump("Device_Parameters", ColumnName, type + "' OR Type ='GenericI' OR Type ='GenericO'")
            Case "Axis1"
                ' For type "Axis1" the WHERE clause becomes Type = 'Axis1' OR Type ='Axis1I' OR
                ' Type ='Axis1O'. Any type other than the three listed returns Nothing.
                Estrai_DumpTab = Ottieni_Dato_Dump("Device_Parameters", ColumnName, type + "' OR Type ='Axis1I' OR Type ='Axis1O'")
            Case "Axis2"
                Estrai_DumpTab = Ottieni_Dato_Dump("Device_Parameters", ColumnName, type + "' OR Type ='Axis2I' OR Type ='Axis2O'")
        End Select

    End Function
    Public Function Find_ObjectID(ByVal TableName As String, ByVal column As String, ByVal value As String) As Integer ' Funzione estrazione ID
        Dim Tab As New DataTable(TableName)
        Try
            Using c As New SQLiteCommand("SELECT ID FROM " & TableName & " WHERE " & """" & column & """" & "= @value", Conn)
                c.Parameters.AddWithValue("@value", If(value, String.Empty))
                Using reader = c.ExecuteReader()
                    Tab.Load(reader)
                End Using
            End Using
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
        ' Reads the first matching ID and subtracts one, so ID 5 gives 4. If no row matches,
        ' Rows(0) throws.
        Return Tab.Rows(0)(columnIndex:=0) - 1
    End Function
    Public Function Find_FromIDObject(ByVal TableName As String, ByVal column As String, ByVal value As String) As Object ' Funzione estrazione ID
        Dim Tab As New DataTable(TableName)
        Try
            Using c As New SQLiteCommand("SELECT " & """" & column & """" & " FROM " & TableName & " WHERE ID = @value", Conn)
                c.Parameters.AddWithValue("@value", If(value, String.Empty))
                Using reader = c.ExecuteReader()
                    Tab.Load(reader)
                End Using
            End Using
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
        ' Returns the requested column of the first row whose ID equals value, as an untyped
        ' Object. It throws if there is no such row.
        Return Tab.Rows(0)(columnIndex:=0)
    End Function

    Public Function InOut_Array(ByVal [column] As String) As String()
        Dim Tab As New DataTable
        Try
            ' NULL cells are dropped too, since comparing NULL with '-' is never true in SQLite.
            Using c As New SQLiteCommand("SELECT " & """" & [column] & """" & " FROM InOut_Functions WHERE """ & [column] & """" & "!= '-'", Conn)
                Using reader As SQLiteDataReader = c.ExecuteReader()
                    Tab.Load(reader)
                End Using
            End Using
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
        Return Tab.AsEnumerable().Select(Function(x) x.Field(Of String)([column]).ToString).ToArray
    End Function

    Public Function Scope_DuetArray(ByVal [Column] As String) As String()
        Dim Tab As New DataTable
        Try
            Using c As New SQLiteCommand("SELECT " & """" & [Column] & """" & " FROM Scope WHERE Axis = 'Generic' or Axis = 'Axis #1'", Conn)
                Using reader As SQLiteDataReader = c.ExecuteReader()
                    Tab.Load(reader)
                End Using
            End Using
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
        ' The Field type must match the stored values: "Scaler Duet" is read as Decimal and "ID"
        ' as Int32, and any other column as String. A mismatch makes Field throw
        ' InvalidCastException.
        If [Column] = "Scaler Duet" Then
            Return Tab.AsEnumerable().Select(Function(x) x.Field(Of Decimal)([Column]).ToString).ToArray
        ElseIf [Column] = "ID" Then
            Return Tab.AsEnumerable().Select(Function(x) x.Field(Of Int32)([Column]).ToString).ToArray
        Else
            Return Tab.AsEnumerable().Select(Function(x) x.Field(Of String)([Column]).ToString).ToArray
        End If
    End Function

End Module
