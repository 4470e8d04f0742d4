''' <summary>
''' Windows Forms window that holds a public trama value and a city list, plus a helper that turns
''' integers into zero-padded text of a fixed width.
''' </summary>
Public Class frmFechaHora

    ''' <summary>
    ''' Declared with no As clause, so it is typed Object and starts out holding an empty String.
    ''' </summary>
    Public cTrama = ""
    Dim aCiudades As ArrayList

    Private Sub txtFestivos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFestivos.TextChanged

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DTFecha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTFecha.ValueChanged

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub btnSubirTrama_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubirTrama.Click



    End Sub


    ''' <summary>
    ''' Uses the "D" format, which pads with leading zeros to at least nCantidadDeDigitos digits:
    ''' (7, 3) gives "007" and (-7, 3) gives "-007", while (12345, 3) gives "12345" because longer
    ''' values are never cut.
    ''' </summary>
    Private Function convertirTexto(ByVal iValor As Integer, ByVal nCantidadDeDigitos As Integer) As String
        Return iValor.ToString("D" & nCantidadDeDigitos.ToString)
    End Function


    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub
End Class
