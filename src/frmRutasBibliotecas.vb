Imports System.IO
Imports Syncfusion.WinForms.ListView

Public Class frmRutasBibliotecas

    Private Sub frmRutasBibliotecas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Literales
        lblTitulo.Text = mvarCadenasRecursos(13)

        txtRuta.Text = frmMain.mvarRutaDatos

        DarFormato_BordeBotones(btnExaminar)
        DarFormato_BordeBotones(btnAceptar)

    End Sub

    Private Sub btnExaminar_Click(sender As Object, e As EventArgs) Handles btnExaminar.Click

        fbdRuta.SelectedPath = txtRuta.Text
        If fbdRuta.ShowDialog(Me) = DialogResult.OK Then txtRuta.Text = fbdRuta.SelectedPath

    End Sub

    ''' <summary>
    ''' The folder goes into the "Data" setting that the start reads, and the program uses it at once:
    ''' the family and beacon-model lists are filled from it as the start fills them, and clearing
    ''' the buoy panel reloads the equipment file from it.
    ''' </summary>
    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Try

            If Not Directory.Exists(txtRuta.Text) Then
                MsgBox(mvarCadenasRecursos(282), MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            SaveSetting_LM("SimCad", "Config", "Data", txtRuta.Text)
            frmMain.mvarRutaDatos = txtRuta.Text

            Cargar_Lista(frmMain.cmbFamiliaBoya, ExtraerNombresArchivos(txtRuta.Text, "*.cbm", True))
            Cargar_Lista(frmMain.cmbFamiliaCadenas, ExtraerNombresArchivos(txtRuta.Text, "*.cfc", True))
            Cargar_Lista(frmMain.cmbModBaliza_DE, ExtraerNombresArchivos(txtRuta.Text & "\data\pdd\", "*.pdd", False))
            frmMain.InicializarPanelBoyas()
            frmMain.InicializarPanelCadenas()

            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ' Una carpeta sin ficheros deja la lista vacía, pero siempre una List(Of String) como espera Add_Campo_Combo
    Private Sub Cargar_Lista(Combo As SfComboBox, Ficheros() As String)
        Combo.DataSource = New List(Of String)(If(Ficheros, New String() {}))
        Combo.SelectedIndex = -1
    End Sub

    ' Close y no Dispose: tras Dispose Mono deja deshabilitada la ventana principal.
    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
