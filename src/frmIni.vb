' Lists the machine's serial ports, opens the chosen one at 9600 baud with no parity, and
' exchanges bracketed text commands with the device on it. Reading sends "[R]" and then a timer
' polls the port, adding incoming text to sTmp until a ">" arrives. Opening a port also builds a
' fixed-width frame from the form's fields and date and time pickers, which is sent wrapped as
' "[E...]"; holidays go as "[F...]". Closing the port, which also happens before every open,
' disables the read and send buttons until a port opens again.
Imports System.IO.Ports

Public Class frmIni
    Public cPuerto As String
    Dim SP As New SerialPort
    ''' <summary>
    ''' Reply text gathered across timer ticks, shown in txtDatos; a read resets it and a failed
    ''' poll or send clears it.
    ''' </summary>
    Public sTmp
    Const CARINI = "["
    Const CARFIN = "]"

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        GetSerialPortNames()
    End Sub
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Try
            ' ReadExisting returns only what is buffered so far, so a reply may arrive over
            ' several ticks and is joined here.
            sTmp += SP.ReadExisting
            txtDatos.Text = sTmp
            ' The timer stops once ">" appears anywhere in the gathered text; until then it keeps
            ' polling.
            If InStr(sTmp, ">") > 0 Then
                Timer1.Enabled = False
            End If
        Catch ex As Exception
            MsgBox("error" & vbCrLf & ex.Message)
            sTmp = ""
        End Try

    End Sub


    Private Sub btnLeer_Click(sender As System.Object, e As System.EventArgs) Handles btnLeer.Click
        sTmp = ""
        txtDatos.Text = sTmp
        ' WriteLine adds the port's NewLine after the CR, so the device receives "[R]", CR, then
        ' the NewLine text.
        SP.WriteLine(CARINI & "R" & CARFIN & vbCr)
        Timer1.Enabled = True

    End Sub

    Private Sub abrirPuerto()
        Try
            ' Closes any previously open port before SP is replaced, so the old one is not left
            ' open.
            finalizar()
            ' OpenSerialPort returns a port that is already open, so the message below is normally
            ' skipped; any failure, such as no port chosen, lands in the Catch and marks the label
            ' red.
            SP = My.Computer.Ports.OpenSerialPort(cPuerto, 9600, Parity.None)
            If (Not SP.IsOpen) Then
                SP.Open()
                MessageBox.Show("Puerto serie abierto: " & SP.PortName)
            Else
            End If
            lblPue.BackColor = Color.Green
            btnLeer.Enabled = True
            BtnCerrarPuerto.Enabled = True
            ' Fills txtNuevaTrama from the current fields and enables the frame upload button.
            CargarTrama()
        Catch ex As Exception
            lblPue.BackColor = Color.Red
            btnLeer.Enabled = False
        End Try

    End Sub

    Private Sub finalizar() Handles BtnCerrarPuerto.Click

        If SP.IsOpen Then
            SP.Close()
        End If
        ' The label turns gray only if the port actually ended up closed.
        If Not SP.IsOpen Then
            lblPue.BackColor = Color.Gray
        End If
        Timer1.Enabled = False
        btnLeer.Enabled = False
        btnSubirTrama.Enabled = False
        btnEnviaFestivos.Enabled = False
    End Sub
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        cPuerto = ListBox1.SelectedItem.ToString
        lblPue.Text = cPuerto
    End Sub

    Public Sub SendSerialData(ByVal data As String)

        Try
            SP.WriteLine(data)
        Catch ex As Exception
            MsgBox("error" & vbCrLf & ex.Message)
            sTmp = ""
        Finally


        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when at least one port name was found; btnAbrir is enabled on the same
    ''' condition.
    ''' </summary>
    Function GetSerialPortNames() As Boolean
        Dim puerto As String
        Dim bEncontrado As Boolean = False
        ListBox1.Items.Clear()
        For Each puerto In My.Computer.Ports.SerialPortNames
            ListBox1.Items.Add(puerto)
            bEncontrado = True
        Next
        If ListBox1.Items.Count > 0 Then
            btnAbrir.Enabled = True
        Else
            btnAbrir.Enabled = False
            bEncontrado = False
        End If
        Return bEncontrado
    End Function

    Private Sub ListBox1_MouseUp(sender As Object, e As Windows.Forms.MouseEventArgs) Handles ListBox1.MouseUp
        If ListBox1.SelectedItem IsNot Nothing Then
            cPuerto = ListBox1.SelectedItem.ToString
        End If
    End Sub

    Private Sub btnAbrir_Click(sender As System.Object, e As System.EventArgs) Handles btnAbrir.Click
        abrirPuerto()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
        frmFechaHora.cTrama = txtDatos.Text
        frmFechaHora.Show()
    End Sub

    Private Sub btnEnviaTrama_Click(sender As System.Object, e As System.EventArgs)
        Dim cEnv As String = CARINI & "E" & txtNuevaTrama.Text & CARFIN
        SP.WriteLine(cEnv & vbCr)
    End Sub

    Private Sub btnEnviaFestivos_Click(sender As System.Object, e As System.EventArgs) Handles btnEnviaFestivos.Click
        Dim cEnv As String = CARINI & "F" & txtFestivos.Text & CARFIN

        SP.WriteLine(cEnv & vbCr)
    End Sub

    Private Sub btnSubirTrama_Click(sender As System.Object, e As System.EventArgs) Handles btnSubirTrama.Click
        ' SubirTrama y actualizarla
        CargarTrama()
        ' The frame is rebuilt from the fields just before sending, so any hand edits to
        ' txtNuevaTrama are replaced.
        Dim cEnv As String = CARINI & "E" & txtNuevaTrama.Text & CARFIN
        SP.WriteLine(cEnv & vbCr)
    End Sub

    Private Sub frmIni_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        GetSerialPortNames()
    End Sub

    ''' <summary>
    ''' Frame layout in order: numeric fields of widths 4, 1, 4, 2, 3, 2, 5, 6, 6, then yyMMdd, a
    ''' 2-digit days field, HHmmss and "A", giving 48 characters when every value fits its width.
    ''' </summary>
    Private Function CargarTrama() As String
        Dim cValor As String = ""
        Dim ival As Integer = 0
        Dim dFecha As Date = DTFecha.Value
        Dim dHora As Date = DTHora.Value
        ' A field whose text does not parse is written as zeros at its width (TryParse leaves 0 in
        ' ival). A leading CR LF, as in the default texts, counts as whitespace and still parses.
        Integer.TryParse(txtBanderazo.Text, ival)
        cValor = cValor & convertirTexto(ival, 4)
        Integer.TryParse(txtUnidad.Text, ival)
        cValor = cValor & convertirTexto(ival, 1)
        Integer.TryParse(txtPulsos.Text, ival)
        cValor = cValor & convertirTexto(ival, 4)

        Integer.TryParse(txtMinima.Text, ival)
        cValor = cValor & convertirTexto(ival, 2)
        Integer.TryParse(txtValUni.Text, ival)
        cValor = cValor & convertirTexto(ival, 3)
        Integer.TryParse(txtTiempo.Text, ival)
        cValor = cValor & convertirTexto(ival, 2)

        Integer.TryParse(txtNocturnoFestivo.Text, ival)
        cValor = cValor & convertirTexto(ival, 5)
        Integer.TryParse(txtAeropuerto.Text, ival)
        cValor = cValor & convertirTexto(ival, 6)
        Integer.TryParse(txtPuertaPuerta.Text, ival)
        cValor = cValor & convertirTexto(ival, 6)

        cValor = cValor & dFecha.ToString("yy")
        cValor = cValor & dFecha.ToString("MM")
        cValor = cValor & dFecha.ToString("dd")
        Integer.TryParse(txtDIasSemana.Text, ival)
        cValor = cValor & convertirTexto(ival, 2)

        ' HH gives the 24-hour clock, so 3 PM is written "15".
        cValor = cValor & dHora.ToString("HH")
        cValor = cValor & dHora.ToString("mm")
        cValor = cValor & dHora.ToString("ss")
        cValor = cValor & "A"

        txtNuevaTrama.Text = cValor
        btnSubirTrama.Enabled = True
        ' Holidays can be sent only after a frame is built and the holiday text is longer than 5
        ' characters.
        If txtFestivos.Text.Length > 5 Then
            btnEnviaFestivos.Enabled = True
        End If

        Return cValor
    End Function

    Private Function convertirTexto(ByVal iValor As Integer, ByVal nCantidadDeDigitos As Integer) As String
        ' The "D" format pads with leading zeros but never truncates: 7 with width 4 gives "0007",
        ' 12345 gives "12345" and widens the frame, and -7 gives "-0007".
        Return iValor.ToString("D" & nCantidadDeDigitos.ToString)
    End Function
End Class
