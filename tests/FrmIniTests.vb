' Drives frmIni through its own controls against the taxímetro stand-in on /dev/ttyUSB0
' (stubs/taximetro.sh), reading what the stand-in received from the file named by TAXIMETRO_LOG.
Imports System.IO
Imports System.Windows.Forms
Imports Xunit

Public Class FrmIniTests
    Const PUERTO = "/dev/ttyUSB0"

    <Fact>
    Public Sub MuestraListaElPuertoYHabilitaAbrir()
        Using frm As New TaximetroInteligente.frmIni()
            frm.Show()
            Application.DoEvents()
            Assert.Contains(PUERTO, frm.ListBox1.Items.Cast(Of Object).Select(Function(p) p.ToString()))
            Assert.True(frm.btnAbrir.Enabled)
        End Using
    End Sub
End Class
