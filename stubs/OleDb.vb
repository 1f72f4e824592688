' Stand-in for the Jet OLE DB provider, which Mono does not implement (see README).
' Each Access file is served as a MariaDB database on 127.0.0.1 named after the file
' (Data Source ...\Articulos.mdb is database articulos), as user jet with no password;
' the SQL is handed to MySql.Data as it is. Only the members the program calls are here.
Imports MySql.Data.MySqlClient

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Conexion As MySqlConnection

        Public Sub New(connectionString As String)
            Dim jet As New Common.DbConnectionStringBuilder With {.ConnectionString = connectionString}
            Dim archivo As String = CStr(jet("Data Source"))
            archivo = archivo.Substring(archivo.LastIndexOfAny({"\"c, "/"c}) + 1)
            Dim base As String = IO.Path.GetFileNameWithoutExtension(archivo).ToLowerInvariant()
            Conexion = New MySqlConnection("Server=127.0.0.1;Database=" & base & ";Uid=jet;sslmode=none;")
        End Sub

        Public Sub Open()
            Conexion.Open()
        End Sub

        Public Sub Close()
            Conexion.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly adaptador As MySqlDataAdapter

        Public Sub New(selectCommand As String, connection As OleDbConnection)
            adaptador = New MySqlDataAdapter(selectCommand, connection.Conexion)
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            Return adaptador.Fill(dataTable)
        End Function
    End Class

End Namespace
