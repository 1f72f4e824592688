Imports System.Data.Odbc
Imports System.Data.OleDb
Imports System.Net.Mail
Imports System.Drawing.Printing
Imports MySql.Data.MySqlClient
Partial Public Class Remitos
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Remitos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Name = "Remitos"
        Me.Text = "Remitos"
        Me.ResumeLayout(False)

    End Sub

    'CONEXIONES A BANCOS DE DATOS Y AL SERVIDOR DE SQL
    Dim conexart As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\SERVIDOR\AA.NET\Bases\Articulos.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Every Jet file lives on the same network share, so all workstations read and write shared
    ''' data.
    ''' </summary>
    Dim conexcaj As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\SERVIDOR\AA.NET\Bases\CajaDiaria.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim conexrem As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\SERVIDOR\AA.NET\Bases\Remitos.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
    Dim conexhis As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\SERVIDOR\AA.NET\Bases\Historial.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim conexcli As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\SERVIDOR\AA.NET\Bases\Clientes.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim conexopc As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\SERVIDOR\AA.NET\Bases\Opcion.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim conexcta As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\SERVIDOR\AA.NET\Bases\CtasCtes.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")

    ''' <summary>
    ''' sslmode=Required makes the connector refuse the connection unless the server accepts an
    ''' encrypted session.
    ''' </summary>
    Dim conexsql1 As New MySqlConnection("Server=203.0.113.10; Database=sucursal1; Uid=sucursal1; Pwd=YOUR_MYSQL_PASSWORD ;sslmode=Required;")

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose, not from a finalizer;
            ' components stays Nothing if the designer created none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is still disposed when disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub Remitos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = Today.ToShortDateString()
    End Sub

End Class
