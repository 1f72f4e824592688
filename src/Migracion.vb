' Windows Forms window that, on load, runs a two-step catalog migration through esperePlis1 by
' calling its delete-named method and then its add-named method. The form also holds connection
' objects for several Access databases, eight on a shared server path and two on the local drive,
' plus one MySQL connection. Creating these objects does not open them, and no code in this form
' opens any of them.
Imports System.Data.OleDb
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports QRCoder
Imports MySql
Imports MySql.Data
Imports MySql.Data.MySqlClient

Partial Public Class Migracion
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms

    Private conexart As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\SERVIDOR\AA.NET\Bases\Articulos.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Private conexartAA As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\SERVIDOR\AA.NET\Bases\Articulos.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Each AA2 connection points at the same database file name as its server counterpart, but on
    ''' the local C: drive instead of the server share.
    ''' </summary>
    Private conexartAA2 As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=C:\AA2.NET\Bases\Articulos.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Private conexcaj As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\SERVIDOR\AA.NET\Bases\CajaDiaria.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Private conexrem As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\SERVIDOR\AA.NET\Bases\Remitos.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
    Private conexhis As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\SERVIDOR\AA.NET\Bases\Historial.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Private conexhis2 As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=C:\AA2.NET\Bases\Historial.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Private conexcli As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\SERVIDOR\AA.NET\Bases\Clientes.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Private conexopc As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\SERVIDOR\AA.NET\Bases\Opcion.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Private conexcta As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\SERVIDOR\AA.NET\Bases\CtasCtes.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")

    ''' <summary>
    ''' With sslmode=Required, the MySQL connector will not connect unless the session can be
    ''' encrypted with TLS.
    ''' </summary>
    Private conexsql1 As New MySqlConnection("Server=203.0.113.10; Database=sucursal1; Uid=sucursal1; Pwd=YOUR_PASSWORD ;sslmode=Required;")

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form disposal still runs if disposing the designer
        ' components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the branch catalog with the Access one while esperePlis1 shows its progress.
    ''' </summary>
    Private Sub Migracion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        esperePlis1.Show()
        ' The delete-named step runs before the add-named one, and this handler does not catch an
        ' exception from either call.
        esperePlis1.EliminarDBArticulosSQL()
        esperePlis1.AgregarDBArticulosSQL()
    End Sub

End Class
