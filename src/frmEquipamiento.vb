Public Class frmEquipamiento

    'Copia del equipamiento al abrir, para dejarlo como estaba si se cancela
    Private mvarCopiaEquipamiento() As EquipamientoGeneral

    Private Sub frmEquipamiento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            'Literales
            lblTitulo.Text = mvarCadenasRecursos(397).Replace(":", "").Trim
            lblPeso.Text = mvarCadenasRecursos(73)
            btnAnyadirEquip.Text = mvarCadenasRecursos(75)
            btnEliminarEquip.Text = mvarCadenasRecursos(74)

            DarFormato_BordeBotones(btnEliminarSeccion)
            DarFormato_BordeBotones(btnEliminarEquip)
            DarFormato_BordeBotones(btnAnyadirEquip)
            DarFormato_BordeBotones(btnAceptar)

            ' Clone copia las secciones pero comparte sus listas, por eso Copy duplica cada una.
            If Not IsNothing(mvarEquipamiento) Then
                mvarCopiaEquipamiento = mvarEquipamiento.Clone
                For Ind = 0 To mvarEquipamiento.Length - 1
                    If Not IsNothing(mvarEquipamiento(Ind).Equipamiento) Then mvarEquipamiento(Ind).Copy(mvarCopiaEquipamiento(Ind).Equipamiento)
                Next
                ' El lastre se guarda sólo en la sección 0
                If mvarEquipamiento.Length > 0 Then txtLastre.Text = mvarEquipamiento(0).LastreAdicional
            End If

            Cargar_Secciones()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Cargar_Secciones()

        lstSecciones.Items.Clear()
        clbEquipamiento.Items.Clear()
        If IsNothing(mvarEquipamiento) Then Exit Sub

        For Each Seccion In mvarEquipamiento
            lstSecciones.Items.Add(Seccion.NombreSeccion)
        Next
        If lstSecciones.Items.Count > 0 Then lstSecciones.SelectedIndex = 0

    End Sub

    Private Sub Cargar_Equipamiento() Handles lstSecciones.SelectedIndexChanged

        clbEquipamiento.Items.Clear()
        If lstSecciones.SelectedIndex < 0 Then Exit Sub
        If IsNothing(mvarEquipamiento(lstSecciones.SelectedIndex).Equipamiento) Then Exit Sub

        For Each Equip In mvarEquipamiento(lstSecciones.SelectedIndex).Equipamiento
            clbEquipamiento.SetItemChecked(clbEquipamiento.Items.Add(Equip.TextoEquip), Equip.Selected)
        Next

    End Sub

    Private Sub clbEquipamiento_ItemCheck(sender As Object, e As ItemCheckEventArgs) Handles clbEquipamiento.ItemCheck
        mvarEquipamiento(lstSecciones.SelectedIndex).Equipamiento(e.Index).Selected = (e.NewValue = CheckState.Checked)
    End Sub

    ' El equipamiento que añade el usuario va marcado a la sección elegida, con el texto del fichero: "nombre   (peso kg)"
    Private Sub btnAnyadirEquip_Click(sender As Object, e As EventArgs) Handles btnAnyadirEquip.Click

        Dim IndSec As Integer = lstSecciones.SelectedIndex
        If IndSec < 0 Or txtNombreEquip.Text = "" Then Exit Sub
        If Not ComprobarTextoNumero(CorrecionDecimal(txtPesoEquip.Text)) Then
            MsgBox(mvarCadenasRecursos(403), MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim Peso As Decimal = CDec(CorrecionDecimal(txtPesoEquip.Text))
        Dim Offset As Integer = 0
        If Not IsNothing(mvarEquipamiento(IndSec).Equipamiento) Then Offset = mvarEquipamiento(IndSec).Equipamiento.Length
        ReDim Preserve mvarEquipamiento(IndSec).Equipamiento(Offset)
        mvarEquipamiento(IndSec).Equipamiento(Offset).TextoEquip = txtNombreEquip.Text & "   (" & Math.Round(Peso, 2) & " kg)"
        mvarEquipamiento(IndSec).Equipamiento(Offset).Cantidad = Peso
        mvarEquipamiento(IndSec).Equipamiento(Offset).Selected = True
        mvarEquipamiento(IndSec).Equipamiento(Offset).EsOriginal = False

        txtNombreEquip.Text = ""
        txtPesoEquip.Text = ""
        Cargar_Equipamiento()

    End Sub

    Private Sub btnEliminarEquip_Click(sender As Object, e As EventArgs) Handles btnEliminarEquip.Click

        If lstSecciones.SelectedIndex < 0 Or clbEquipamiento.SelectedIndex < 0 Then Exit Sub
        mvarEquipamiento(lstSecciones.SelectedIndex).BorrarEquipamiento(clbEquipamiento.SelectedIndex)
        Cargar_Equipamiento()

    End Sub

    Private Sub btnEliminarSeccion_Click(sender As Object, e As EventArgs) Handles btnEliminarSeccion.Click

        If lstSecciones.SelectedIndex < 0 Then Exit Sub
        mvarEquipamiento(lstSecciones.SelectedIndex).BorrarSeccion(lstSecciones.SelectedIndex)
        Cargar_Secciones()

    End Sub

    ''' <summary>
    ''' The equipment weight is the additional ballast plus every ticked item of every section. Both
    ''' go on section 0 (LastreAdicional and LastreSuma, as the save writes them) and the sum into
    ''' txtEquip, which updates the buoy's total weight.
    ''' </summary>
    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click

        If Not ComprobarTextoNumero(CorrecionDecimal(txtLastre.Text)) Then
            MsgBox(mvarCadenasRecursos(403), MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim Lastre As Decimal = CDec(CorrecionDecimal(txtLastre.Text))
        Dim Suma As Decimal = Lastre

        If Not IsNothing(mvarEquipamiento) Then
            For Each Seccion In mvarEquipamiento
                If Not IsNothing(Seccion.Equipamiento) Then
                    For Each Equip In Seccion.Equipamiento
                        If Equip.Selected Then Suma = Suma + Equip.Cantidad
                    Next
                End If
            Next
            If mvarEquipamiento.Length > 0 Then
                mvarEquipamiento(0).LastreAdicional = Lastre
                mvarEquipamiento(0).LastreSuma = Suma
            End If
        End If

        frmMain.txtEquip.Text = Suma

        Me.Close()

    End Sub

    ' Cancelar: vuelve el equipamiento que había al abrir. Close y no Dispose: tras Dispose Mono deja
    ' deshabilitada la ventana principal; cerrado, el diálogo vuelve a pasar por Load al mostrarse.
    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        mvarEquipamiento = mvarCopiaEquipamiento
        Me.Close()
    End Sub

End Class
