' Part of the SQLite stand-in for the Access database EnergiDB2003.mdb.
Option Strict Off
Option Explicit On

Namespace EnDSTableAdapters
    
    ''' <summary>
    ''' Shared by the three adapters of EnDS. Mono.Data.Sqlite does not expand |DataDirectory| in a
    ''' connection string, so it is done here from the AppDomain value that ADO.NET would use (the
    ''' program's folder when it is not set), and the folder is created. SkapaTabeller runs
    ''' EnDS.sql from the program's folder, which creates the database file and its missing tables.
    ''' </summary>
    Friend Class EnDSDatabas
        
        Friend Shared Function Anslutningstext(ByVal anslutning As String) As String
            Dim datamapp As String = CType(Global.System.AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If (datamapp Is Nothing) Then
                datamapp = Global.System.AppDomain.CurrentDomain.BaseDirectory
            End If
            datamapp = datamapp.Replace("\"c, Global.System.IO.Path.DirectorySeparatorChar)
            Global.System.IO.Directory.CreateDirectory(datamapp)
            Return anslutning.Replace("|DataDirectory|", datamapp).Replace("\"c, Global.System.IO.Path.DirectorySeparatorChar)
        End Function
        
        Friend Shared Sub SkapaTabeller(ByVal connection As Global.Mono.Data.Sqlite.SqliteConnection)
            Dim command As Global.Mono.Data.Sqlite.SqliteCommand = connection.CreateCommand()
            command.CommandText = Global.System.IO.File.ReadAllText(Global.System.IO.Path.Combine(Global.System.AppDomain.CurrentDomain.BaseDirectory, "EnDS.sql"))
            connection.Open()
            Try
                command.ExecuteNonQuery()
            Finally
                connection.Close()
            End Try
        End Sub
    End Class
End Namespace
