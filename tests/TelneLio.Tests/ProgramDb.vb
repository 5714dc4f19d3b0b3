Imports System.IO

Module ProgramDb

    ''' <summary>
    ''' DataBase.db lies beside TelneLio.exe; Application.StartupPath here is the test host's folder, so the
    ''' connection is pointed at the program's file (and the empty one it opened there is removed).
    ''' </summary>
    Public Sub Use()
        Dim pathDb = GetType(TelneLio.SQLiteDB).GetField("Path_DB", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        Dim db = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DataBase.db")
        Dim stray = CStr(pathDb.GetValue(Nothing))
        If stray <> db Then
            pathDb.SetValue(Nothing, db)
            TelneLio.SQLiteDB.RiavviaConnessione()
            File.Delete(stray)
        End If
    End Sub
End Module
