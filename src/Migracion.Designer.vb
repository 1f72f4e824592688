Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports QRCoder
Imports System.Net.Mail
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Migracion
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtFecha = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.txtHermoso = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.btnCerrar = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.btnActualizarPrecio = New System.Windows.Forms.Button()
        Me.btnAgregarArticulo = New System.Windows.Forms.Button()
        Me.Text13 = New System.Windows.Forms.TextBox()
        Me.Text15 = New System.Windows.Forms.TextBox()
        Me.Text10 = New System.Windows.Forms.TextBox()
        Me.Text11 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.text12 = New System.Windows.Forms.TextBox()
        Me.text17 = New System.Windows.Forms.TextBox()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.lblNeto = New System.Windows.Forms.Label()
        Me.lblIva = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.btnRemito = New System.Windows.Forms.Button()
        Me.btnAgregarCliente = New System.Windows.Forms.Button()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.btnImprimir = New System.Windows.Forms.Button()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.txtRemito = New System.Windows.Forms.TextBox()
        Me.btnBuscaRem = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnConvertDolar = New System.Windows.Forms.Button()
        Me.btnWWW = New System.Windows.Forms.Button()
        Me.btnActuDolar = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtDolar = New System.Windows.Forms.TextBox()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.btnListado = New System.Windows.Forms.Button()
        Me.btnAnular = New System.Windows.Forms.Button()
        Me.lblTipoComp = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblTotalCDesc = New System.Windows.Forms.Label()
        Me.txtDesc = New System.Windows.Forms.TextBox()
        Me.txtCosto = New System.Windows.Forms.TextBox()
        Me.lblCostoTotal = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtGancedo = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtFecha
        '
        Me.txtFecha.Location = New System.Drawing.Point(12, 12)
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New System.Drawing.Size(100, 20)
        Me.txtFecha.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(118, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(324, 129)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(6, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 23)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Label6"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(112, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 23)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Label5"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(218, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 23)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Label4"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Label3"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(112, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Label2"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(218, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Label1"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(6, 77)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(100, 20)
        Me.TextBox7.TabIndex = 6
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(112, 77)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 7
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(218, 77)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 8
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(6, 103)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 9
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(112, 103)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 10
        '
        'txtHermoso
        '
        Me.txtHermoso.Location = New System.Drawing.Point(448, 12)
        Me.txtHermoso.Name = "txtHermoso"
        Me.txtHermoso.Size = New System.Drawing.Size(100, 20)
        Me.txtHermoso.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(554, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 23)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Label8"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.TextBox15)
        Me.GroupBox2.Controls.Add(Me.TextBox14)
        Me.GroupBox2.Controls.Add(Me.TextBox10)
        Me.GroupBox2.Controls.Add(Me.TextBox11)
        Me.GroupBox2.Controls.Add(Me.TextBox12)
        Me.GroupBox2.Controls.Add(Me.TextBox13)
        Me.GroupBox2.Location = New System.Drawing.Point(660, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(324, 158)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(6, 19)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Button2"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(87, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 23)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Label9"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(193, 19)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 23)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Label10"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(6, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 23)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Label11"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(112, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 23)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Label12"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(218, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 23)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Label13"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(6, 77)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 23)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Label14"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(112, 77)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(100, 20)
        Me.TextBox15.TabIndex = 7
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(218, 77)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(100, 20)
        Me.TextBox14.TabIndex = 8
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(6, 106)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(100, 20)
        Me.TextBox10.TabIndex = 9
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(112, 106)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(100, 20)
        Me.TextBox11.TabIndex = 10
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(218, 106)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(100, 20)
        Me.TextBox12.TabIndex = 11
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(6, 132)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.TabIndex = 12
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(12, 176)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 5
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(139, 176)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 23)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "Label15"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(245, 176)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton2.TabIndex = 7
        Me.RadioButton2.Text = "RadioButton2"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(355, 176)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton1.TabIndex = 8
        Me.RadioButton1.Text = "RadioButton1"
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(465, 176)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelar.TabIndex = 9
        Me.btnCancelar.Text = "Cancelar"
        '
        'DataGridView3
        '
        Me.DataGridView3.Location = New System.Drawing.Point(546, 176)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(240, 150)
        Me.DataGridView3.TabIndex = 10
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(792, 176)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(75, 23)
        Me.btnCerrar.TabIndex = 11
        Me.btnCerrar.Text = "Cerrar"
        '
        'DataGridView2
        '
        Me.DataGridView2.Location = New System.Drawing.Point(12, 332)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(240, 150)
        Me.DataGridView2.TabIndex = 12
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(258, 332)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8.TabIndex = 13
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(364, 332)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(100, 20)
        Me.TextBox9.TabIndex = 14
        '
        'btnActualizarPrecio
        '
        Me.btnActualizarPrecio.Location = New System.Drawing.Point(470, 332)
        Me.btnActualizarPrecio.Name = "btnActualizarPrecio"
        Me.btnActualizarPrecio.Size = New System.Drawing.Size(135, 23)
        Me.btnActualizarPrecio.TabIndex = 15
        Me.btnActualizarPrecio.Text = "Actualizar Precio"
        '
        'btnAgregarArticulo
        '
        Me.btnAgregarArticulo.Location = New System.Drawing.Point(611, 332)
        Me.btnAgregarArticulo.Name = "btnAgregarArticulo"
        Me.btnAgregarArticulo.Size = New System.Drawing.Size(128, 23)
        Me.btnAgregarArticulo.TabIndex = 16
        Me.btnAgregarArticulo.Text = "Agregar Articulo"
        '
        'Text13
        '
        Me.Text13.Location = New System.Drawing.Point(745, 332)
        Me.Text13.Name = "Text13"
        Me.Text13.Size = New System.Drawing.Size(100, 20)
        Me.Text13.TabIndex = 17
        '
        'Text15
        '
        Me.Text15.Location = New System.Drawing.Point(851, 332)
        Me.Text15.Name = "Text15"
        Me.Text15.Size = New System.Drawing.Size(100, 20)
        Me.Text15.TabIndex = 18
        '
        'Text10
        '
        Me.Text10.Location = New System.Drawing.Point(12, 488)
        Me.Text10.Name = "Text10"
        Me.Text10.Size = New System.Drawing.Size(100, 20)
        Me.Text10.TabIndex = 19
        '
        'Text11
        '
        Me.Text11.Location = New System.Drawing.Point(118, 488)
        Me.Text11.Name = "Text11"
        Me.Text11.Size = New System.Drawing.Size(100, 20)
        Me.Text11.TabIndex = 20
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(224, 488)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 23)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "Label16"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(330, 488)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 23)
        Me.Label17.TabIndex = 22
        Me.Label17.Text = "Label17"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(436, 488)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(100, 20)
        Me.TextBox18.TabIndex = 23
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(542, 488)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 23)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "Label19"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(648, 488)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(100, 20)
        Me.TextBox20.TabIndex = 25
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(754, 488)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 23)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "Label18"
        '
        'DataGridView1
        '
        Me.DataGridView1.Location = New System.Drawing.Point(12, 517)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(240, 150)
        Me.DataGridView1.TabIndex = 27
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(258, 517)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 23)
        Me.Label20.TabIndex = 28
        Me.Label20.Text = "Label20"
        '
        'text12
        '
        Me.text12.Location = New System.Drawing.Point(364, 517)
        Me.text12.Name = "text12"
        Me.text12.Size = New System.Drawing.Size(100, 20)
        Me.text12.TabIndex = 29
        '
        'text17
        '
        Me.text17.Location = New System.Drawing.Point(470, 517)
        Me.text17.Name = "text17"
        Me.text17.Size = New System.Drawing.Size(100, 20)
        Me.text17.TabIndex = 30
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(576, 517)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(100, 23)
        Me.lblTotal.TabIndex = 31
        Me.lblTotal.Text = "Total"
        '
        'lblNeto
        '
        Me.lblNeto.Location = New System.Drawing.Point(682, 517)
        Me.lblNeto.Name = "lblNeto"
        Me.lblNeto.Size = New System.Drawing.Size(100, 23)
        Me.lblNeto.TabIndex = 32
        Me.lblNeto.Text = "Neto"
        '
        'lblIva
        '
        Me.lblIva.Location = New System.Drawing.Point(788, 517)
        Me.lblIva.Name = "lblIva"
        Me.lblIva.Size = New System.Drawing.Size(100, 23)
        Me.lblIva.TabIndex = 33
        Me.lblIva.Text = "Iva"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(894, 517)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 23)
        Me.Label24.TabIndex = 34
        Me.Label24.Text = "Label24"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(12, 673)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 23)
        Me.Label21.TabIndex = 35
        Me.Label21.Text = "Label21"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(118, 673)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(100, 20)
        Me.TextBox16.TabIndex = 36
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(224, 673)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(100, 20)
        Me.TextBox17.TabIndex = 37
        '
        'btnRemito
        '
        Me.btnRemito.Location = New System.Drawing.Point(330, 673)
        Me.btnRemito.Name = "btnRemito"
        Me.btnRemito.Size = New System.Drawing.Size(75, 23)
        Me.btnRemito.TabIndex = 38
        Me.btnRemito.Text = "Remito"
        '
        'btnAgregarCliente
        '
        Me.btnAgregarCliente.Location = New System.Drawing.Point(411, 673)
        Me.btnAgregarCliente.Name = "btnAgregarCliente"
        Me.btnAgregarCliente.Size = New System.Drawing.Size(121, 23)
        Me.btnAgregarCliente.TabIndex = 39
        Me.btnAgregarCliente.Text = "Agregar Cliente"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(538, 673)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(100, 20)
        Me.TextBox19.TabIndex = 40
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(644, 673)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(100, 20)
        Me.TextBox21.TabIndex = 41
        '
        'btnImprimir
        '
        Me.btnImprimir.Location = New System.Drawing.Point(750, 673)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(75, 23)
        Me.btnImprimir.TabIndex = 42
        Me.btnImprimir.Text = "Imprimir"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(831, 673)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(100, 20)
        Me.TextBox22.TabIndex = 43
        '
        'txtRemito
        '
        Me.txtRemito.Location = New System.Drawing.Point(12, 702)
        Me.txtRemito.Name = "txtRemito"
        Me.txtRemito.Size = New System.Drawing.Size(100, 20)
        Me.txtRemito.TabIndex = 44
        '
        'btnBuscaRem
        '
        Me.btnBuscaRem.Location = New System.Drawing.Point(118, 702)
        Me.btnBuscaRem.Name = "btnBuscaRem"
        Me.btnBuscaRem.Size = New System.Drawing.Size(79, 23)
        Me.btnBuscaRem.TabIndex = 45
        Me.btnBuscaRem.Text = "Busca Rem"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(203, 702)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(100, 23)
        Me.Label31.TabIndex = 46
        Me.Label31.Text = "Label31"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(309, 702)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 23)
        Me.Label25.TabIndex = 47
        Me.Label25.Text = "Label25"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnConvertDolar)
        Me.GroupBox3.Controls.Add(Me.btnWWW)
        Me.GroupBox3.Controls.Add(Me.btnActuDolar)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.txtDolar)
        Me.GroupBox3.Location = New System.Drawing.Point(415, 702)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(292, 77)
        Me.GroupBox3.TabIndex = 48
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'btnConvertDolar
        '
        Me.btnConvertDolar.Location = New System.Drawing.Point(6, 19)
        Me.btnConvertDolar.Name = "btnConvertDolar"
        Me.btnConvertDolar.Size = New System.Drawing.Size(107, 23)
        Me.btnConvertDolar.TabIndex = 0
        Me.btnConvertDolar.Text = "Convert Dolar"
        '
        'btnWWW
        '
        Me.btnWWW.Location = New System.Drawing.Point(119, 19)
        Me.btnWWW.Name = "btnWWW"
        Me.btnWWW.Size = New System.Drawing.Size(75, 23)
        Me.btnWWW.TabIndex = 1
        Me.btnWWW.Text = "WWW"
        '
        'btnActuDolar
        '
        Me.btnActuDolar.Location = New System.Drawing.Point(200, 19)
        Me.btnActuDolar.Name = "btnActuDolar"
        Me.btnActuDolar.Size = New System.Drawing.Size(86, 23)
        Me.btnActuDolar.TabIndex = 2
        Me.btnActuDolar.Text = "Actu Dolar"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(6, 48)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 23)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "Label26"
        '
        'txtDolar
        '
        Me.txtDolar.Location = New System.Drawing.Point(112, 48)
        Me.txtDolar.Name = "txtDolar"
        Me.txtDolar.Size = New System.Drawing.Size(100, 20)
        Me.txtDolar.TabIndex = 4
        '
        'DataGridView4
        '
        Me.DataGridView4.Location = New System.Drawing.Point(713, 702)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(240, 150)
        Me.DataGridView4.TabIndex = 49
        '
        'btnListado
        '
        Me.btnListado.Location = New System.Drawing.Point(12, 858)
        Me.btnListado.Name = "btnListado"
        Me.btnListado.Size = New System.Drawing.Size(75, 23)
        Me.btnListado.TabIndex = 50
        Me.btnListado.Text = "Listado"
        '
        'btnAnular
        '
        Me.btnAnular.Location = New System.Drawing.Point(93, 858)
        Me.btnAnular.Name = "btnAnular"
        Me.btnAnular.Size = New System.Drawing.Size(75, 23)
        Me.btnAnular.TabIndex = 51
        Me.btnAnular.Text = "Anular"
        '
        'lblTipoComp
        '
        Me.lblTipoComp.Location = New System.Drawing.Point(174, 858)
        Me.lblTipoComp.Name = "lblTipoComp"
        Me.lblTipoComp.Size = New System.Drawing.Size(100, 23)
        Me.lblTipoComp.TabIndex = 52
        Me.lblTipoComp.Text = "Tipo Comp"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(280, 858)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(104, 24)
        Me.CheckBox1.TabIndex = 53
        Me.CheckBox1.Text = "CheckBox1"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(390, 858)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 54
        Me.Button4.Text = "Button4"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(471, 858)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 55
        Me.Button5.Text = "Button5"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(552, 858)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 56
        Me.Button6.Text = "Button6"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(633, 858)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 23)
        Me.Label7.TabIndex = 57
        Me.Label7.Text = "Label7"
        '
        'lblTotalCDesc
        '
        Me.lblTotalCDesc.Location = New System.Drawing.Point(739, 858)
        Me.lblTotalCDesc.Name = "lblTotalCDesc"
        Me.lblTotalCDesc.Size = New System.Drawing.Size(100, 23)
        Me.lblTotalCDesc.TabIndex = 58
        Me.lblTotalCDesc.Text = "Total CDesc"
        '
        'txtDesc
        '
        Me.txtDesc.Location = New System.Drawing.Point(845, 858)
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Size = New System.Drawing.Size(100, 20)
        Me.txtDesc.TabIndex = 59
        '
        'txtCosto
        '
        Me.txtCosto.Location = New System.Drawing.Point(12, 888)
        Me.txtCosto.Name = "txtCosto"
        Me.txtCosto.Size = New System.Drawing.Size(100, 20)
        Me.txtCosto.TabIndex = 60
        '
        'lblCostoTotal
        '
        Me.lblCostoTotal.Location = New System.Drawing.Point(118, 888)
        Me.lblCostoTotal.Name = "lblCostoTotal"
        Me.lblCostoTotal.Size = New System.Drawing.Size(100, 23)
        Me.lblCostoTotal.TabIndex = 61
        Me.lblCostoTotal.Text = "Costo Total"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(224, 888)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 23)
        Me.Label22.TabIndex = 62
        Me.Label22.Text = "Label22"
        '
        'txtGancedo
        '
        Me.txtGancedo.Location = New System.Drawing.Point(330, 888)
        Me.txtGancedo.Name = "txtGancedo"
        Me.txtGancedo.Size = New System.Drawing.Size(100, 20)
        Me.txtGancedo.TabIndex = 63
        '
        'Migracion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1006, 923)
        Me.Controls.Add(Me.txtGancedo)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.lblCostoTotal)
        Me.Controls.Add(Me.txtCosto)
        Me.Controls.Add(Me.txtDesc)
        Me.Controls.Add(Me.lblTotalCDesc)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.lblTipoComp)
        Me.Controls.Add(Me.btnAnular)
        Me.Controls.Add(Me.btnListado)
        Me.Controls.Add(Me.DataGridView4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.btnBuscaRem)
        Me.Controls.Add(Me.txtRemito)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.btnAgregarCliente)
        Me.Controls.Add(Me.btnRemito)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.lblIva)
        Me.Controls.Add(Me.lblNeto)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.text17)
        Me.Controls.Add(Me.text12)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Text11)
        Me.Controls.Add(Me.Text10)
        Me.Controls.Add(Me.Text15)
        Me.Controls.Add(Me.Text13)
        Me.Controls.Add(Me.btnAgregarArticulo)
        Me.Controls.Add(Me.btnActualizarPrecio)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtHermoso)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtFecha)
        Me.Name = "Migracion"
        Me.Text = "Migracion"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    ''' <summary>
    ''' Declaring controls WithEvents lets Handles clauses attach to them, and removing it from a
    ''' control breaks every handler written against that control.
    ''' </summary>
    Friend WithEvents txtFecha As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents txtHermoso As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label15 As Label
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents btnCancelar As Button
    Friend WithEvents DataGridView3 As DataGridView
    Friend WithEvents btnCerrar As Button
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents btnActualizarPrecio As System.Windows.Forms.Button
    Friend WithEvents btnAgregarArticulo As System.Windows.Forms.Button
    Friend WithEvents Text13 As System.Windows.Forms.TextBox
    Friend WithEvents Text15 As System.Windows.Forms.TextBox
    Friend WithEvents Text10 As System.Windows.Forms.TextBox
    Friend WithEvents Text11 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents TextBox20 As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Label20 As Label
    Friend WithEvents text12 As TextBox
    Friend WithEvents text17 As TextBox
    Friend WithEvents lblTotal As Label
    Friend WithEvents lblNeto As Label
    Friend WithEvents lblIva As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents btnRemito As Button
    Friend WithEvents btnAgregarCliente As Button
    Friend WithEvents TextBox19 As TextBox
    Friend WithEvents TextBox21 As TextBox
    Friend WithEvents btnImprimir As Button
    Friend WithEvents TextBox22 As TextBox
    Friend WithEvents txtRemito As TextBox
    Friend WithEvents btnBuscaRem As Button
    Friend WithEvents Label31 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents btnConvertDolar As Button
    Friend WithEvents btnWWW As Button
    Friend WithEvents btnActuDolar As Button
    Friend WithEvents Label26 As Label
    Friend WithEvents txtDolar As TextBox
    Friend WithEvents DataGridView4 As DataGridView
    Friend WithEvents btnListado As Button
    Friend WithEvents btnAnular As Button
    Friend WithEvents lblTipoComp As Label
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents lblTotalCDesc As Label
    Friend WithEvents txtDesc As TextBox
    Friend WithEvents txtCosto As TextBox
    Friend WithEvents lblCostoTotal As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents txtGancedo As TextBox

    ' Variables para articulos traidos de la base de datos.
    Dim cantidad As Double
    ''' <summary>
    ''' These are form fields, so their values carry over from one event to the next. A running sum
    ''' continues into the next note unless it is set back to zero first. Double arithmetic is
    ''' binary, so money sums can land a fraction of a cent off and need rounding before display or
    ''' storage.
    ''' </summary>
    Dim unitarioconiva, precioconiva, iva, unitariosiniva, preciosiniva As Double
    Dim ivaunitario, totalconiva, totalsiniva, ivatotal As Double
    Dim preciocosto, preciocostototal As Double
    Dim preciocontadounitario As Double
    Dim preciocontadototal As Double
    Dim itc, itcart, itctotal As Double
    ''' <summary>
    ''' At 21%, a net of 100 carries 21 of VAT for a total of 121. At 10.5%, the same net carries
    ''' 10.5 for a total of 110.5.
    ''' </summary>
    Dim iva10, iva10tot, neto10, iva21, iva21tot, neto21 As Double

    ' Variables utilizadas para carga general de articulos
    Dim BaseImp105, Importe105, BaseImp21, Importe21, TotalCliente, TotalRemito As Double
    Dim ArtCDesc, TotalCDesc As Double

End Class
