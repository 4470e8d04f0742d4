<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIni
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIni))
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblPue = New System.Windows.Forms.Label()
        Me.txtDatos = New System.Windows.Forms.TextBox()
        Me.btnLeer = New System.Windows.Forms.Button()
        Me.btnAbrir = New System.Windows.Forms.Button()
        Me.btnEnviaFestivos = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtDIasSemana = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtTiempo = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtUnidad = New System.Windows.Forms.TextBox()
        Me.btnSubirTrama = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtFestivos = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNocturnoFestivo = New System.Windows.Forms.TextBox()
        Me.txtAeropuerto = New System.Windows.Forms.TextBox()
        Me.txtPuertaPuerta = New System.Windows.Forms.TextBox()
        Me.txtMinima = New System.Windows.Forms.TextBox()
        Me.txtValUni = New System.Windows.Forms.TextBox()
        Me.txtBanderazo = New System.Windows.Forms.TextBox()
        Me.txtPulsos = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DTHora = New System.Windows.Forms.DateTimePicker()
        Me.DTFecha = New System.Windows.Forms.DateTimePicker()
        Me.txtNuevaTrama = New System.Windows.Forms.TextBox()
        Me.BtnCerrarPuerto = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 20
        Me.ListBox1.Location = New System.Drawing.Point(15, 64)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(86, 124)
        Me.ListBox1.TabIndex = 0
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'lblPue
        '
        Me.lblPue.AutoSize = True
        Me.lblPue.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblPue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPue.Location = New System.Drawing.Point(101, 33)
        Me.lblPue.Name = "lblPue"
        Me.lblPue.Size = New System.Drawing.Size(86, 20)
        Me.lblPue.TabIndex = 2
        Me.lblPue.Text = "Puerto N/A"
        '
        'txtDatos
        '
        Me.txtDatos.Location = New System.Drawing.Point(12, 22)
        Me.txtDatos.Multiline = True
        Me.txtDatos.Name = "txtDatos"
        Me.txtDatos.Size = New System.Drawing.Size(268, 99)
        Me.txtDatos.TabIndex = 3
        '
        'btnLeer
        '
        Me.btnLeer.Enabled = False
        Me.btnLeer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLeer.Location = New System.Drawing.Point(106, 148)
        Me.btnLeer.Name = "btnLeer"
        Me.btnLeer.Size = New System.Drawing.Size(187, 37)
        Me.btnLeer.TabIndex = 4
        Me.btnLeer.Text = "&Leer parametros"
        Me.btnLeer.UseVisualStyleBackColor = True
        '
        'btnAbrir
        '
        Me.btnAbrir.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAbrir.Enabled = False
        Me.btnAbrir.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAbrir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAbrir.Location = New System.Drawing.Point(105, 64)
        Me.btnAbrir.Name = "btnAbrir"
        Me.btnAbrir.Size = New System.Drawing.Size(187, 36)
        Me.btnAbrir.TabIndex = 5
        Me.btnAbrir.Text = "Abrir Puerto"
        Me.btnAbrir.UseVisualStyleBackColor = False
        '
        'btnEnviaFestivos
        '
        Me.btnEnviaFestivos.Enabled = False
        Me.btnEnviaFestivos.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnviaFestivos.Location = New System.Drawing.Point(343, 40)
        Me.btnEnviaFestivos.Name = "btnEnviaFestivos"
        Me.btnEnviaFestivos.Size = New System.Drawing.Size(235, 37)
        Me.btnEnviaFestivos.TabIndex = 9
        Me.btnEnviaFestivos.Text = "&Enviar Festivos"
        Me.btnEnviaFestivos.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(329, 423)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(113, 20)
        Me.Label11.TabIndex = 50
        Me.Label11.Text = "Dias Semana :"
        '
        'txtDIasSemana
        '
        Me.txtDIasSemana.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDIasSemana.Location = New System.Drawing.Point(550, 423)
        Me.txtDIasSemana.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDIasSemana.MaxLength = 2
        Me.txtDIasSemana.Name = "txtDIasSemana"
        Me.txtDIasSemana.Size = New System.Drawing.Size(68, 26)
        Me.txtDIasSemana.TabIndex = 39
        Me.txtDIasSemana.Text = "5"
        Me.txtDIasSemana.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(433, 340)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(61, 20)
        Me.Label10.TabIndex = 49
        Me.Label10.Text = "Tiempo"
        '
        'txtTiempo
        '
        Me.txtTiempo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTiempo.Location = New System.Drawing.Point(549, 340)
        Me.txtTiempo.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTiempo.MaxLength = 2
        Me.txtTiempo.Name = "txtTiempo"
        Me.txtTiempo.Size = New System.Drawing.Size(68, 26)
        Me.txtTiempo.TabIndex = 34
        Me.txtTiempo.Text = "23"
        Me.txtTiempo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(233, 302)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 20)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = "Unidad :"
        '
        'txtUnidad
        '
        Me.txtUnidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnidad.Location = New System.Drawing.Point(333, 298)
        Me.txtUnidad.Margin = New System.Windows.Forms.Padding(2)
        Me.txtUnidad.MaxLength = 1
        Me.txtUnidad.Name = "txtUnidad"
        Me.txtUnidad.Size = New System.Drawing.Size(68, 26)
        Me.txtUnidad.TabIndex = 30
        Me.txtUnidad.Text = "1"
        Me.txtUnidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnSubirTrama
        '
        Me.btnSubirTrama.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSubirTrama.Enabled = False
        Me.btnSubirTrama.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSubirTrama.ForeColor = System.Drawing.Color.Green
        Me.btnSubirTrama.Location = New System.Drawing.Point(348, 25)
        Me.btnSubirTrama.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSubirTrama.Name = "btnSubirTrama"
        Me.btnSubirTrama.Size = New System.Drawing.Size(235, 44)
        Me.btnSubirTrama.TabIndex = 41
        Me.btnSubirTrama.Text = "Subir Trama"
        Me.btnSubirTrama.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtFestivos)
        Me.GroupBox2.Controls.Add(Me.btnEnviaFestivos)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(31, 576)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(586, 101)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Trama de festivos"
        '
        'txtFestivos
        '
        Me.txtFestivos.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFestivos.Location = New System.Drawing.Point(16, 25)
        Me.txtFestivos.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFestivos.Multiline = True
        Me.txtFestivos.Name = "txtFestivos"
        Me.txtFestivos.Size = New System.Drawing.Size(307, 68)
        Me.txtFestivos.TabIndex = 13
        Me.txtFestivos.Text = "01010601240317041804010502062306300607081808131003111711081225120000000000000000"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(27, 379)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(137, 20)
        Me.Label8.TabIndex = 46
        Me.Label8.Text = "Nocturno Festivo :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(233, 340)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 20)
        Me.Label7.TabIndex = 45
        Me.Label7.Text = "Mínima :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(329, 383)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 20)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = "Aeropuerto :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(27, 419)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 20)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "Puerta a puerta :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(27, 340)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 20)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Valor Unidad :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(433, 302)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 20)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Pulsos :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(27, 300)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 20)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Banderazo :"
        '
        'txtNocturnoFestivo
        '
        Me.txtNocturnoFestivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNocturnoFestivo.Location = New System.Drawing.Point(224, 379)
        Me.txtNocturnoFestivo.Margin = New System.Windows.Forms.Padding(2)
        Me.txtNocturnoFestivo.MaxLength = 4
        Me.txtNocturnoFestivo.Name = "txtNocturnoFestivo"
        Me.txtNocturnoFestivo.Size = New System.Drawing.Size(68, 26)
        Me.txtNocturnoFestivo.TabIndex = 35
        Me.txtNocturnoFestivo.Text = "3500"
        Me.txtNocturnoFestivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAeropuerto
        '
        Me.txtAeropuerto.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAeropuerto.Location = New System.Drawing.Point(549, 383)
        Me.txtAeropuerto.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAeropuerto.MaxLength = 6
        Me.txtAeropuerto.Name = "txtAeropuerto"
        Me.txtAeropuerto.Size = New System.Drawing.Size(68, 26)
        Me.txtAeropuerto.TabIndex = 36
        Me.txtAeropuerto.Text = "7400"
        Me.txtAeropuerto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPuertaPuerta
        '
        Me.txtPuertaPuerta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPuertaPuerta.Location = New System.Drawing.Point(224, 419)
        Me.txtPuertaPuerta.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPuertaPuerta.MaxLength = 6
        Me.txtPuertaPuerta.Name = "txtPuertaPuerta"
        Me.txtPuertaPuerta.Size = New System.Drawing.Size(68, 26)
        Me.txtPuertaPuerta.TabIndex = 37
        Me.txtPuertaPuerta.Text = "1300"
        Me.txtPuertaPuerta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMinima
        '
        Me.txtMinima.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMinima.Location = New System.Drawing.Point(333, 339)
        Me.txtMinima.Margin = New System.Windows.Forms.Padding(2)
        Me.txtMinima.MaxLength = 3
        Me.txtMinima.Name = "txtMinima"
        Me.txtMinima.Size = New System.Drawing.Size(68, 26)
        Me.txtMinima.TabIndex = 32
        Me.txtMinima.Text = "50"
        Me.txtMinima.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValUni
        '
        Me.txtValUni.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValUni.Location = New System.Drawing.Point(156, 337)
        Me.txtValUni.Margin = New System.Windows.Forms.Padding(2)
        Me.txtValUni.MaxLength = 3
        Me.txtValUni.Name = "txtValUni"
        Me.txtValUni.Size = New System.Drawing.Size(68, 26)
        Me.txtValUni.TabIndex = 33
        Me.txtValUni.Text = "147"
        Me.txtValUni.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBanderazo
        '
        Me.txtBanderazo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBanderazo.Location = New System.Drawing.Point(156, 296)
        Me.txtBanderazo.Margin = New System.Windows.Forms.Padding(2)
        Me.txtBanderazo.MaxLength = 3
        Me.txtBanderazo.Name = "txtBanderazo"
        Me.txtBanderazo.Size = New System.Drawing.Size(68, 26)
        Me.txtBanderazo.TabIndex = 29
        Me.txtBanderazo.Text = vbCrLf & "28"
        Me.txtBanderazo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPulsos
        '
        Me.txtPulsos.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPulsos.Location = New System.Drawing.Point(549, 300)
        Me.txtPulsos.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPulsos.MaxLength = 4
        Me.txtPulsos.Name = "txtPulsos"
        Me.txtPulsos.Size = New System.Drawing.Size(68, 26)
        Me.txtPulsos.TabIndex = 31
        Me.txtPulsos.Text = vbCrLf & "250"
        Me.txtPulsos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DTHora)
        Me.GroupBox1.Controls.Add(Me.DTFecha)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(24, 216)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(597, 70)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Fecha y Hora"
        '
        'DTHora
        '
        Me.DTHora.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DTHora.Location = New System.Drawing.Point(350, 27)
        Me.DTHora.Name = "DTHora"
        Me.DTHora.Size = New System.Drawing.Size(227, 28)
        Me.DTHora.TabIndex = 2
        '
        'DTFecha
        '
        Me.DTFecha.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.DTFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTFecha.Location = New System.Drawing.Point(6, 27)
        Me.DTFecha.Name = "DTFecha"
        Me.DTFecha.Size = New System.Drawing.Size(272, 28)
        Me.DTFecha.TabIndex = 1
        '
        'txtNuevaTrama
        '
        Me.txtNuevaTrama.Location = New System.Drawing.Point(11, 25)
        Me.txtNuevaTrama.Multiline = True
        Me.txtNuevaTrama.Name = "txtNuevaTrama"
        Me.txtNuevaTrama.Size = New System.Drawing.Size(317, 58)
        Me.txtNuevaTrama.TabIndex = 7
        '
        'BtnCerrarPuerto
        '
        Me.BtnCerrarPuerto.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnCerrarPuerto.Enabled = False
        Me.BtnCerrarPuerto.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCerrarPuerto.Location = New System.Drawing.Point(106, 106)
        Me.BtnCerrarPuerto.Name = "BtnCerrarPuerto"
        Me.BtnCerrarPuerto.Size = New System.Drawing.Size(187, 36)
        Me.BtnCerrarPuerto.TabIndex = 51
        Me.BtnCerrarPuerto.Text = "Cerrar Puerto"
        Me.BtnCerrarPuerto.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtDatos)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(314, 64)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(303, 124)
        Me.GroupBox3.TabIndex = 52
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Trama Leida"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtNuevaTrama)
        Me.GroupBox4.Controls.Add(Me.btnSubirTrama)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(26, 474)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(591, 93)
        Me.GroupBox4.TabIndex = 53
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Nueva Trama"
        '
        'frmIni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(686, 713)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.BtnCerrarPuerto)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtDIasSemana)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtTiempo)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtUnidad)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNocturnoFestivo)
        Me.Controls.Add(Me.txtAeropuerto)
        Me.Controls.Add(Me.txtPuertaPuerta)
        Me.Controls.Add(Me.txtMinima)
        Me.Controls.Add(Me.txtValUni)
        Me.Controls.Add(Me.txtBanderazo)
        Me.Controls.Add(Me.txtPulsos)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnAbrir)
        Me.Controls.Add(Me.btnLeer)
        Me.Controls.Add(Me.lblPue)
        Me.Controls.Add(Me.ListBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmIni"
        Me.Text = "Taxímetro"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblPue As System.Windows.Forms.Label
    Friend WithEvents txtDatos As System.Windows.Forms.TextBox
    Friend WithEvents btnLeer As System.Windows.Forms.Button
    Friend WithEvents btnAbrir As System.Windows.Forms.Button
    Friend WithEvents btnEnviaFestivos As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtDIasSemana As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtTiempo As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtUnidad As System.Windows.Forms.TextBox
    Friend WithEvents btnSubirTrama As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtFestivos As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNocturnoFestivo As System.Windows.Forms.TextBox
    Friend WithEvents txtAeropuerto As System.Windows.Forms.TextBox
    Friend WithEvents txtPuertaPuerta As System.Windows.Forms.TextBox
    Friend WithEvents txtMinima As System.Windows.Forms.TextBox
    Friend WithEvents txtValUni As System.Windows.Forms.TextBox
    Friend WithEvents txtBanderazo As System.Windows.Forms.TextBox
    Friend WithEvents txtPulsos As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DTHora As System.Windows.Forms.DateTimePicker
    Friend WithEvents DTFecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtNuevaTrama As System.Windows.Forms.TextBox
    Friend WithEvents BtnCerrarPuerto As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox

End Class
