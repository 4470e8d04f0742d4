Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TaximetroInteligente.frmIni
        End Sub
    End Class
End Namespace
