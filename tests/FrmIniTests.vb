' Drives frmIni through its own controls against the taxímetro stand-in on /dev/ttyUSB0
' (stubs/taximetro.sh), reading what the stand-in received from the file named by TAXIMETRO_LOG.
Imports System.Drawing
Imports System.IO
Imports System.IO.Ports
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' xUnit builds a new instance for each test, so every test starts from a fresh form, and Dispose
''' closes the port so the next test can open the same device again.
''' </summary>
Public Class FrmIniTests
    Implements IDisposable

    Const PUERTO = "/dev/ttyUSB0"
    ' The frame of the form's defaults for 2026-03-07 14:05:09.
    Const TRAMA = "00281025050147230350000740000130026030705140509A"
    Private frm As New TaximetroInteligente.frmIni()

    ''' <summary>
    ''' The date and time are set before the port is opened because opening builds the frame in
    ''' txtNuevaTrama from them. The form is shown before the port is selected in the list.
    ''' </summary>
    Private Sub Abrir()
        frm.DTFecha.Value = New Date(2026, 3, 7)
        frm.DTHora.Value = New Date(2026, 3, 7, 14, 5, 9)
        frm.Show()
        frm.ListBox1.SelectedItem = PUERTO
        frm.btnAbrir.PerformClick()
    End Sub

    ''' <summary>
    ''' Pumps the message loop so the form's handlers run. After ten seconds it stops waiting
    ''' without failing, leaving the verdict to the caller's own assertion.
    ''' </summary>
    Private Sub Esperar(condicion As Func(Of Boolean))
        Dim hasta = Date.Now.AddSeconds(10)
        While Not condicion() AndAlso Date.Now < hasta
            Application.DoEvents()
            Thread.Sleep(50)
        End While
    End Sub

    ' Waits until the last lines the stand-in received are these.
    Private Sub EsperarRecibido(ParamArray lineas() As String)
        ' Re-reads the log on every poll and keeps its last N lines in their original order. While
        ' fewer than N lines exist, the array is shorter and cannot match.
        Dim ultimas As Func(Of String()) =
            Function() File.ReadAllLines(Environment.GetEnvironmentVariable("TAXIMETRO_LOG")).Reverse().Take(lineas.Length).Reverse().ToArray()
        Esperar(Function() ultimas().SequenceEqual(lineas))
        ' Asserting after the wait means a timeout reports the lines actually received.
        Assert.Equal(lineas, ultimas())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frm.BtnCerrarPuerto.PerformClick()
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub MuestraListaElPuertoYHabilitaAbrir()
        frm.Show()
        Application.DoEvents()
        Assert.Contains(PUERTO, frm.ListBox1.Items.Cast(Of Object).Select(Function(p) p.ToString()))
        Assert.True(frm.btnAbrir.Enabled)
    End Sub

    <Fact>
    Public Sub AbrirPuertoHabilitaLosTrabajosYCargaLaTrama()
        ' With no port chosen the open fails and the label turns red.
        frm.Show()
        ' No port is selected yet, so this open fails.
        frm.btnAbrir.PerformClick()
        Assert.Equal(Color.Red, frm.lblPue.BackColor)
        Abrir()
        Assert.Equal(PUERTO, frm.lblPue.Text)
        Assert.Equal(Color.Green, frm.lblPue.BackColor)
        Assert.True(frm.btnLeer.Enabled AndAlso frm.BtnCerrarPuerto.Enabled AndAlso frm.btnSubirTrama.Enabled)
        Assert.Equal(TRAMA, frm.txtNuevaTrama.Text)
        ' Opening again closes the port that was open.
        Dim anterior As SerialPort = GetType(TaximetroInteligente.frmIni).GetField("SP", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm)
        ' The port captured through the private field must be closed by the second open, while the
        ' label stays green for the new one.
        frm.btnAbrir.PerformClick()
        Assert.False(anterior.IsOpen)
        Assert.Equal(Color.Green, frm.lblPue.BackColor)
    End Sub

    <Fact>
    Public Sub LeerParametrosMuestraLaRespuestaHastaElMayor()
        Abrir()
        ' The frame is uploaded first because the meter answers "[R]" with its last frame, which
        ' would otherwise be empty.
        frm.btnSubirTrama.PerformClick()
        frm.btnLeer.PerformClick()
        Esperar(Function() frm.txtDatos.Text.Contains(">"))
        Assert.Equal(TRAMA & ">", frm.txtDatos.Text)
    End Sub

    <Fact>
    Public Sub SubirTramaEnviaLaTramaDeAnchoFijo()
        Abrir()
        frm.btnSubirTrama.PerformClick()
        EsperarRecibido("[E" & TRAMA & "]")
        ' With the time empty, that field is written as "00" at offsets 14 and 15. The rest of the
        ' frame keeps its place, so the frame has a fixed width.
        frm.txtTiempo.Text = ""
        frm.btnSubirTrama.PerformClick()
        EsperarRecibido("[E" & TRAMA.Substring(0, 14) & "00" & TRAMA.Substring(16) & "]")
    End Sub

    <Fact>
    Public Sub EnviarFestivosSoloConMasDeCincoCaracteres()
        Dim festivos = frm.txtFestivos.Text
        ' Five characters leave the button disabled after opening. Restoring the default text
        ' enables it again.
        frm.txtFestivos.Text = "12345"
        Abrir()
        Assert.False(frm.btnEnviaFestivos.Enabled)
        frm.txtFestivos.Text = festivos
        frm.btnSubirTrama.PerformClick()
        frm.btnEnviaFestivos.PerformClick()
        EsperarRecibido("[E" & TRAMA & "]", "[F" & festivos & "]")
    End Sub

    <Fact>
    Public Sub CerrarPuertoCierraElPuerto()
        Abrir()
        frm.BtnCerrarPuerto.PerformClick()
        Assert.Equal(Color.Gray, frm.lblPue.BackColor)
        ' Nothing is left to write to the closed port.
        Assert.False(frm.btnLeer.Enabled OrElse frm.btnSubirTrama.Enabled OrElse frm.btnEnviaFestivos.Enabled)
    End Sub

    <Fact>
    Public Sub SendSerialDataEnviaCadaLinea()
        Abrir()
        ' Each call should arrive as its own line, in the order sent.
        frm.SendSerialData("[F111111]")
        frm.SendSerialData("[F222222]")
        EsperarRecibido("[F111111]", "[F222222]")
    End Sub
End Class
