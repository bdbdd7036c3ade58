Public Class frmPerfilDiv

    'Perfil de divergencia de la baliza que btnPerfil carga antes de abrir el diálogo:
    'ángulo (º) e intensidad (cd) emparejados por índice
    Public mvarGraficar_PerfilDiv_Vector_AnguloDivergencia() As Decimal
    Public mvarGraficar_PerfilDiv_Vector_LnDivergencia() As Decimal

    Private Sub frmPerfilDiv_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            lblTitulo.Text = mvarCadenasRecursos(417)
            ChartPerfil.Series("Series1").Points.Clear()
            For K = 0 To mvarGraficar_PerfilDiv_Vector_AnguloDivergencia.Length - 1
                ChartPerfil.Series("Series1").Points.AddXY(mvarGraficar_PerfilDiv_Vector_AnguloDivergencia(K), mvarGraficar_PerfilDiv_Vector_LnDivergencia(K))
            Next K

        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        ' Close y no Dispose: tras Dispose Mono deja deshabilitada la ventana principal; cerrado, el
        ' diálogo vuelve a pasar por Load y dibuja el perfil que btnPerfil le pase.
        Me.Close()
    End Sub
End Class
