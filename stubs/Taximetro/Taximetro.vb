' Stand-in for the taxímetro, the device the program configures over its serial port. It is not
' the real meter: on standard input/output (joined to a pseudo-terminal by socat) it keeps the frame
' of the last "[E...]", answers "[R]" with its current frame followed by ">", and writes each
' command it receives as one line to the file named by the environment variable TAXIMETRO_LOG.
Imports System
Imports System.IO

Module Taximetro
    Sub Main()
        Dim trama As String = ""
        Dim log As String = Environment.GetEnvironmentVariable("TAXIMETRO_LOG")
        Dim linea As String = Console.ReadLine()
        While linea IsNot Nothing
            linea = linea.Trim()
            If linea <> "" Then
                If log <> "" Then File.AppendAllText(log, linea & vbLf)
                If linea = "[R]" Then
                    Console.Write(trama & ">")
                    Console.Out.Flush()
                ElseIf linea.StartsWith("[E") AndAlso linea.EndsWith("]") Then
                    trama = linea.Substring(2, linea.Length - 3)
                End If
            End If
            linea = Console.ReadLine()
        End While
    End Sub
End Module
