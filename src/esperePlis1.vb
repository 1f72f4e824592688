' Reads every row of the articulos table from an Access database through Jet OLE DB and shows it
' in the grid when the form loads, then copies those grid rows into the articulos table of a MySQL
' server. The grid is the only hand-off between the two databases, so the copy sends whatever the
' grid holds at that moment. Each method opens its connection field on entry and closes it in a
' Finally block, so neither connection stays open between calls. The insert routine also closes
' the form when it ends, whether it succeeds or fails.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient

Public Class esperePlis1

    ''' <summary>
    ''' Read only by Filtrar, which opens and closes it around a single fill.
    ''' </summary>
    Dim conexart As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\Servidor\AA.NET\Bases\Articulos.mdb;Jet OLEDB:Database Password=DB_PASSWORD")
    ''' <summary>
    ''' Shared by the delete and the insert routines; its connection string comes from application
    ''' settings.
    ''' </summary>
    Dim conexsql1 As New MySqlConnection(My.Settings.conexSQL1)

    Private Sub esperePlis1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The query does not use the argument, so the whole table is loaded into the grid.
        DataGridView1.DataSource = Filtrar("")
    End Sub

    Function Filtrar(ByVal busqueda As String) As DataTable

        ' The connection is opened before the Try, so only failures after it opens reach the
        ' Finally that closes it.
        conexart.Open()

        Dim tabla As New DataTable
        Dim adaptador As New OleDbDataAdapter("SELECT * FROM articulos", conexart)

        Try
            adaptador.Fill(tabla)
        Finally
            conexart.Close()
        End Try

        Return tabla

    End Function

    ''' <summary>
    ''' Removes every row of the server table with no filter, and nothing here restores those rows
    ''' if a later insert fails. No return value is set, so callers receive Nothing.
    ''' </summary>
    Function EliminarDBArticulosSQL()
        conexsql1.Open()
        Dim cmd5 As MySqlCommand

        cmd5 = New MySqlCommand("DELETE FROM articulos", conexsql1)
        Try
            cmd5.ExecuteNonQuery()
        Finally
            conexsql1.Close()
        End Try

    End Function

    Function AgregarDBArticulosSQL()
        conexsql1.Open()
        Dim cmd6 As MySqlCommand
        Dim Fila As New DataGridViewRow
        ProgressBar1.Visible = True
        ' The bar's maximum equals the grid row count, so with 3 rows it reaches 3 after the third
        ' successful insert.
        ProgressBar1.Maximum = DataGridView1.Rows.Count()
        ProgressBar1.Minimum = 0

        Try
            For Each Fila In DataGridView1.Rows
                Dim sql1 As String = "insert into articulos (cod_art,descripcion,codprov,codprov1,desprov,codrubro,desrubro,codlab,deslab,stock,stockmin," &
                        "fechaact,costo,flete,otros,va1,iva1,neto1,va2,iva2,neto2,codbarra,costototal) values (@cod_art,@descripcion,@codprov,@codprov1," &
                        "@desprov,@codrubro,@desrubro,@codlab,@deslab,@stock,@stockmin,@fechaact,@costo,@flete,@otros,@va1,@iva1,@neto1,@va2,@iva2,@neto2," &
                        "@codbarra,@costototal)"


                ' A new command is built for each row, and its parameters are bound by name to the
                ' placeholders above.
                cmd6 = New MySqlCommand(sql1, conexsql1)
                cmd6.Parameters.AddWithValue("@cod_art", Convert.ToString(Fila.Cells("cod_art").Value))
                cmd6.Parameters.AddWithValue("@descripcion", Convert.ToString(Fila.Cells("descripcion").Value))
                cmd6.Parameters.AddWithValue("@codprov", Convert.ToString(Fila.Cells("codprov").Value))
                cmd6.Parameters.AddWithValue("@codprov1", Convert.ToString(Fila.Cells("codprov1").Value))
                cmd6.Parameters.AddWithValue("@desprov", Convert.ToString(Fila.Cells("desprov").Value))
                cmd6.Parameters.AddWithValue("@codrubro", Convert.ToString(Fila.Cells("codrubro").Value))
                cmd6.Parameters.AddWithValue("@desrubro", Convert.ToString(Fila.Cells("desrubro").Value))
                cmd6.Parameters.AddWithValue("@codlab", Convert.ToString(Fila.Cells("codlab").Value))
                cmd6.Parameters.AddWithValue("@deslab", Convert.ToString(Fila.Cells("deslab").Value))
                cmd6.Parameters.AddWithValue("@stock", Convert.ToDouble(Fila.Cells("stock").Value))
                ' stock is sent as a number, while stockmin and fechaact are sent as text.
                cmd6.Parameters.AddWithValue("@stockmin", Convert.ToString(Fila.Cells("stockmin").Value))
                cmd6.Parameters.AddWithValue("@fechaact", Convert.ToString(Fila.Cells("fechaact").Value))
                cmd6.Parameters.AddWithValue("@costo", Convert.ToDouble(Fila.Cells("costo").Value))
                cmd6.Parameters.AddWithValue("@flete", Convert.ToDouble(Fila.Cells("flete").Value))
                cmd6.Parameters.AddWithValue("@otros", Convert.ToDouble(Fila.Cells("otros").Value))
                cmd6.Parameters.AddWithValue("@va1", Convert.ToDouble(Fila.Cells("va1").Value))
                cmd6.Parameters.AddWithValue("@iva1", Convert.ToDouble(Fila.Cells("iva1").Value))
                cmd6.Parameters.AddWithValue("@neto1", Convert.ToDouble(Fila.Cells("neto1").Value))
                cmd6.Parameters.AddWithValue("@va2", Convert.ToDouble(Fila.Cells("va2").Value))
                cmd6.Parameters.AddWithValue("@iva2", Convert.ToDouble(Fila.Cells("iva2").Value))
                cmd6.Parameters.AddWithValue("@neto2", Convert.ToDouble(Fila.Cells("neto2").Value))
                cmd6.Parameters.AddWithValue("@codbarra", Convert.ToString(Fila.Cells("codbarra").Value))
                cmd6.Parameters.AddWithValue("@costototal", Convert.ToDouble(Fila.Cells("costototal").Value))
                cmd6.ExecuteNonQuery()
                With ProgressBar1
                    .Value += 1
                End With

            Next
            ' Returning from inside the Try still runs the Finally, so the connection and the form
            ' close before the caller sees True.
            Return True
        Catch ex As Exception
            ' The copy stops at the first failing row, and rows already inserted stay on the
            ' server; the message names the error and the caller gets False.
            MsgBox("ERROR AL EXPORTAR ARTICULOS AL SERVIDOR SQL" & vbCrLf & ex.Message, vbCritical, "AVISO")
            Return False
        Finally
            conexsql1.Close()
            Me.Close()
        End Try

    End Function

End Class
