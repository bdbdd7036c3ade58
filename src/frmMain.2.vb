' Runs the help menu and the buoy-family panel of the main form. Each help item picks the English
' or the Spanish file by whether resource string 0 contains "English". Choosing a family looks for
' "<family>.cbm" anywhere under mvarRutaDatos, remembers that folder in mvarRutaActualFamiliaBoyas
' and loads its tab-separated rows into dgvModelosBoya. Clicking a row copies its cells into the
' buoy fields and the counterweight spin box. Creating or deleting a family changes the folder on
' disk and then rebuilds the combo's List(Of String) data source through the two combo helpers.
' InicializarPanelBoyas clears the panel and reloads the equipment file, and it runs before any
' family is loaded, created or removed.
Imports System.IO
Imports System.Management
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports Syncfusion.WinForms.Controls
Imports Syncfusion.WinForms.ListView
Imports Newtonsoft.Json
Imports System.Net.Http
Imports Microsoft.VisualBasic.FileIO

Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Picks the PDF manual by language. When the file is absent it shows message 590 with the full
    ''' path and stops. Otherwise it hands the file to the shell so the associated viewer opens it.
    ''' </summary>
    Private Sub mnuManual_Click(sender As Object, e As EventArgs) Handles mnuManual.Click
        Try
            Dim rutaManual As String
            If mvarCadenasRecursos(0).Contains("English") Then
                rutaManual = Path.Combine(My.Application.Info.DirectoryPath, "help", "MANUAL SIMCAD_ENG-2026_V1.pdf")
            Else
                rutaManual = Path.Combine(My.Application.Info.DirectoryPath, "help", "MANUAL SIMCAD_ESP-2026_V1.pdf")
            End If

            If Not File.Exists(rutaManual) Then
                MsgBox(mvarCadenasRecursos(590) & vbCrLf & rutaManual, MsgBoxStyle.Exclamation, "Manual")
                Exit Sub
            End If

            ' The inner Try limits the fallback to a failed shell start. The containing folder is
            ' opened and message 591 shown instead, while any error in that fallback reaches the
            ' outer Catch.
            Try
                ' Intento de apertura con el asociado (Adobe Reader u otro visor)
                Dim psi As New ProcessStartInfo(rutaManual) With {.UseShellExecute = True}
                System.Diagnostics.Process.Start(psi)
            Catch ex As Exception
                ' Abrimos la carpeta que contiene el manual para que el usuario lo encuentre.
                System.Diagnostics.Process.Start(New ProcessStartInfo(Path.GetDirectoryName(rutaManual)) With {.UseShellExecute = True})
                MsgBox(mvarCadenasRecursos(591), MsgBoxStyle.Information, "Manual")
            End Try

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the index of the compiled help file for the current language. Any exception is
    ''' ignored, so the user gets no message from this handler.
    ''' </summary>
    Private Sub mnuIndice_Click(sender As Object, e As EventArgs) Handles mnuIndice.Click
        Try
            If mvarCadenasRecursos(0).Contains("English") Then
                Help.ShowHelpIndex(Me, My.Application.Info.DirectoryPath & "\help\SimcadHelp_ENG.chm")
            Else
                Help.ShowHelpIndex(Me, My.Application.Info.DirectoryPath & "\help\SimcadHelp_ES.chm")
            End If

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Opens the language's help file at its default page, ignoring any exception in the same way
    ''' as the index item.
    ''' </summary>
    Private Sub mnuContenido_Click(sender As Object, e As EventArgs) Handles mnuContenido.Click
        Try

            If mvarCadenasRecursos(0).Contains("English") Then
                Help.ShowHelp(Me, My.Application.Info.DirectoryPath & "\help\SimcadHelp_ENG.chm")
            Else
                Help.ShowHelp(Me, My.Application.Info.DirectoryPath & "\help\SimcadHelp_ES.chm")
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' HelpNavigator.Find with an empty parameter opens the help file on its search view.
    ''' </summary>
    Private Sub mnuBuscar_Click(sender As Object, e As EventArgs) Handles mnuBuscar.Click
        Try

            If mvarCadenasRecursos(0).Contains("English") Then
                Help.ShowHelp(Me, My.Application.Info.DirectoryPath & "\help\SimcadHelp_ENG.chm", HelpNavigator.Find, "")
            Else
                Help.ShowHelp(Me, My.Application.Info.DirectoryPath & "\help\SimcadHelp_ES.chm", HelpNavigator.Find, "")

            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuAcercade_Click(sender As Object, e As EventArgs) Handles mnuAcercade.Click
        frmAcercaDe.ShowDialog()
    End Sub

    Private Sub TabPrincipal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabPrincipal.SelectedIndexChanged
        ' Restores the title to resource 8 only while the simulation panel is enabled and the
        ' window caption has no "F5" in it.
        If pnlSimulacion.Enabled And Not Me.Text.Contains("F5") Then
            lblTitulo.Text = mvarCadenasRecursos(8)
        End If
    End Sub

    Private Sub cmbFamiliaBoya_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFamiliaBoya.SelectedIndexChanged
        Try
            Dim mvarCadenas_aLineas() As String
            Dim mvarElem() As String
            Dim mvarNumModelos As Integer
            Dim mvarNomFamilia As String
            Dim mvarRuta As String
            Dim I As Integer

            Cursor = Cursors.WaitCursor
            mvarRuta = ""
            mvarNumModelos = 0
            mvarNomFamilia = ""

            '#### INicio de inicializar datos
            InicializarPanelBoyas()

            '#### Fin de Inicializar datos

            mvarNomFamilia = cmbFamiliaBoya.SelectedItem

            ' The search is recursive and matches the exact file name. Each hit overwrites
            ' mvarRuta and mvarRutaActualFamiliaBoyas, so with several hits the last one
            ' enumerated is used and the count drives the warning below.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(mvarRutaDatos, FileIO.SearchOption.SearchAllSubDirectories, mvarNomFamilia & ".cbm")

                ' Keeps the folder with its trailing separator, e.g. "...\data\cfb\X\X.cbm" gives
                ' "...\data\cfb\X\", so the file name can be appended directly when the file is
                ' read.
                mvarRuta = foundFile.Substring(0, foundFile.LastIndexOf(IO.Path.DirectorySeparatorChar) + 1).ToString
                mvarRutaActualFamiliaBoyas = mvarRuta
                mvarNumModelos += 1
            Next

            ' No file found: the grid stays empty because InicializarPanelBoyas already cleared
            ' it. Message 167 is shown only when a family is actually selected.
            If mvarNumModelos = 0 Then
                Cursor = Cursors.Default

                If mvarNomFamilia IsNot Nothing Then
                    MsgBox(mvarCadenasRecursos(167), MsgBoxStyle.Exclamation)
                End If
                Exit Sub

            ElseIf mvarNumModelos > 1 Then
                ' Several families share the name: the user is warned and shown the path that will
                ' be loaded.
                MsgBox(mvarCadenasRecursos(168) & vbCrLf & mvarCadenasRecursos(169) & mvarRuta, MsgBoxStyle.Exclamation)
            End If

            ' InStr returns the 1-based position, and any non-zero value counts as True. The
            ' case-insensitive test makes families under an "\obj\" folder read-only.
            ' btnAnyadirBoya ends up disabled in both branches.
            If InStr(mvarRuta, "\obj\", CompareMethod.Text) Then
                btnEliminarBoya.Enabled = False
                btnEliminarFamiliaBoyas.Enabled = False
                btnAnyadirBoya.Enabled = False
                btnEditarBoya.Enabled = False
            Else

                btnEliminarBoya.Enabled = True
                btnEliminarFamiliaBoyas.Enabled = True
                btnAnyadirBoya.Enabled = False
                btnEditarBoya.Enabled = True

            End If

            'Abrir fichero cbm y configurar array para insertarlo en tabla de SF
            mvarCadenas_aLineas = Split(Abrir_Leer_Fichero(mvarRuta & mvarNomFamilia & ".cbm", True), vbCrLf)

            If mvarCadenas_aLineas.Length = 0 Then
                Cursor = Cursors.Default
                Exit Sub
            End If

            'Permisos de licencia
            Dim LicenciaSeleccionada As Boolean = True
            ' The four columns colCvac, colG, colIbG and colWvac are shown only when TIPO_LICENCIA
            ' is 2 or more.
            If TIPO_LICENCIA < 2 Then LicenciaSeleccionada = False
            dgvModelosBoya.Columns("colCvac").Visible = LicenciaSeleccionada
            dgvModelosBoya.Columns("colG").Visible = LicenciaSeleccionada
            dgvModelosBoya.Columns("colIbG").Visible = LicenciaSeleccionada
            dgvModelosBoya.Columns("colWvac").Visible = LicenciaSeleccionada

            'Recorrer array e introducir en la tabla de modelos
            For I = 0 To mvarCadenas_aLineas.Length - 1

                mvarElem = Split(mvarCadenas_aLineas(I), vbTab)

                ' A line with fewer than two tab fields ends the loading, so a blank line, such as
                ' one left by a trailing vbCrLf, stops it. Rows after such a line are not loaded.
                If mvarElem.Length < 2 Then
                    Exit For
                Else
                    ' Each loaded row must have at least 22 fields. A shorter one raises an error
                    ' that the Catch reports, and the rows added before it stay in the grid.
                    mvarElem(21) = mvarElem(21).Replace(",", ".")
                    ' The save ends each row with a tab: the empty field after it has no column.
                    ReDim Preserve mvarElem(dgvModelosBoya.ColumnCount - 1)
                    dgvModelosBoya.Rows.Add((mvarElem))
                End If

            Next

            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
            ' Err.Description carries the message of the exception caught here.
            MsgBox(Err.Description)
        End Try

    End Sub

    Private Sub dgvModelosBoya_Click(sender As Object, e As EventArgs) Handles dgvModelosBoya.Click
        ' With Resume Next, a failing assignment is skipped and the next line runs. An empty or
        ' non-numeric cell assigned to a spin box therefore leaves that control with its previous
        ' value.
        On Error Resume Next

        If dgvModelosBoya.RowCount = 0 Then Exit Sub

        EventoRestaurarColorTextBoxsBOYAS()

        Dim Indice As Integer = dgvModelosBoya.CurrentCell.RowIndex

        txtMd.Text = dgvModelosBoya.Item("colMd", Indice).Value
        txtD_f.Text = dgvModelosBoya.Item("colDf", Indice).Value
        txtHf.Text = dgvModelosBoya.Item("colHf", Indice).Value
        txtPt.Text = dgvModelosBoya.Item("colPt", Indice).Value
        txtDaa.Text = dgvModelosBoya.Item("colDa", Indice).Value

        ' NUMERO Y PESO DE LOS CONTRAPESOS -------------------------------------------
        txtPcmx.Text = dgvModelosBoya.Item("colPcmx", Indice).Value

        txtPcmn.Text = dgvModelosBoya.Item("colPcmn", Indice).Value

        ' Maximum is set before Minimum. Starting from 0/0 with Pcmx 10 and Pcmn 2, Maximum
        ' becomes 10 and then Minimum becomes 2, so a Value of 10 lies in range. The spin box then
        ' starts at the heaviest counterweight.
        nudPc.Maximum = dgvModelosBoya.Item("colPcmx", Indice).Value

        nudPc.Minimum = dgvModelosBoya.Item("colPcmn", Indice).Value

        nudPc.Value = dgvModelosBoya.Item("colPcmx", Indice).Value

        txtCcad.Text = dgvModelosBoya.Item("colCcad", Indice).Value
        txtDcmx.Text = dgvModelosBoya.Item("colDcmx", Indice).Value
        txtDcmn.Text = dgvModelosBoya.Item("colDcmn", Indice).Value

        txtPam.Text = dgvModelosBoya.Item("colPam", Indice).Value
        txtCmr.Text = dgvModelosBoya.Item("colCmr", Indice).Value
        txtCxr.Text = dgvModelosBoya.Item("colCxr", Indice).Value
        txtSvc.Text = dgvModelosBoya.Item("colSvc", Indice).Value
        txtSvp.Text = dgvModelosBoya.Item("colSvp", Indice).Value
        txtSvr.Text = dgvModelosBoya.Item("colSvr", Indice).Value
        txtSve.Text = dgvModelosBoya.Item("colSve", Indice).Value
        txtSmd.Text = dgvModelosBoya.Item("colSmd", Indice).Value
        txtSac.Text = dgvModelosBoya.Item("colSac", Indice).Value
        txtSap.Text = dgvModelosBoya.Item("colSap", Indice).Value
        ' Blanking the text first means the text changes even when the new row has the same image
        ' path as the current one.
        txtImgBoya.Text = ""
        txtImgBoya.Text = dgvModelosBoya.Item("colRuta", Indice).Value
        txtC_vac.Text = dgvModelosBoya.Item("colCvac", Indice).Value
        txtG_m.Text = dgvModelosBoya.Item("colG", Indice).Value
        txtI_b_G.Text = dgvModelosBoya.Item("colIbG", Indice).Value
        txtW_vac.Text = dgvModelosBoya.Item("colWvac", Indice).Value

        txtPesoContr.Text = dgvModelosBoya.Item("colPesoContr", Indice).Value
        nudNumContr.Value = dgvModelosBoya.Item("colUdContr", Indice).Value
        ' A model is now chosen, so the chains panel and the group boxes of tabCadenas become
        ' usable.
        pnlCadenas.Enabled = True

        Habilitar_GroupBox_PorTabs(tabCadenas.Name, True)

    End Sub

    ''' <summary>
    ''' Sender is late-bound, so one handler serves TextBoxes and the NumericUpDown alike. An
    ''' editable field turns red and stays red until EventoRestaurarColorTextBoxsBOYAS runs on the
    ''' next grid click. Its text is normalised by CorrecionDecimal, and entering one of the three
    ''' counterweight fields also checks the counterweight limits.
    ''' </summary>
    Private Sub EventoCambiarColorTextBoxsBOYAS(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEquip.Enter, txtContr.Enter, txtPam.Enter,
                            txtHf.Enter, txtD_f.Enter, txtDaa.Enter, txtCcad.Enter, txtDcmx.Enter, txtDcmn.Enter, txtCxr.Enter, txtCmr.Enter,
                             txtPcmx.Enter, txtPcmn.Enter, txtPt.Enter, txtM_t.Enter, txtG_m.Enter, txtW_vac.Enter, txtC_vac.Enter, txtI_b_G.Enter, txtSac.Enter, txtSap.Enter, txtSmd.Enter, txtSve.Enter,
                             txtSvc.Enter, txtSvr.Enter, txtSvp.Enter, txtPesoContr.Enter, nudNumContr.Enter
        Try
            If Not (sender.readonly) Then
                sender.forecolor = Color.Red
            End If

            sender.text = CorrecionDecimal(sender.text)

            'Comprobar que los campos esten correctos antes de moder al siguente
            If sender.name = txtContr.Name Or
               sender.name = txtPcmn.Name Or
               sender.name = txtPcmx.Name Then

                Verificar_Limites_ContrapesoBoya()

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub EventoRestaurarColorTextBoxsBOYAS()
        ' Turns back to black every control that the Enter handler above can turn red, and only
        ' those.
        txtPt.ForeColor = Color.Black
        txtD_f.ForeColor = Color.Black
        txtHf.ForeColor = Color.Black
        txtDaa.ForeColor = Color.Black
        txtPcmx.ForeColor = Color.Black
        txtPcmn.ForeColor = Color.Black
        txtCcad.ForeColor = Color.Black
        txtDcmn.ForeColor = Color.Black
        txtDcmx.ForeColor = Color.Black
        txtEquip.ForeColor = Color.Black
        txtContr.ForeColor = Color.Black
        txtM_t.ForeColor = Color.Black
        txtG_m.ForeColor = Color.Black
        txtW_vac.ForeColor = Color.Black
        txtC_vac.ForeColor = Color.Black
        txtI_b_G.ForeColor = Color.Black
        txtPesoContr.ForeColor = Color.Black
        nudNumContr.ForeColor = Color.Black
        txtPam.ForeColor = Color.Black
        txtCmr.ForeColor = Color.Black
        txtCxr.ForeColor = Color.Black
        txtSvc.ForeColor = Color.Black
        txtSvp.ForeColor = Color.Black
        txtSvr.ForeColor = Color.Black
        txtSve.ForeColor = Color.Black
        txtSmd.ForeColor = Color.Black
        txtSac.ForeColor = Color.Black
        txtSap.ForeColor = Color.Black

    End Sub

    '================= BOYAS =================================================================================================================

    Sub InicializarPanelBoyas(Optional MantenerGrid As Boolean = False)

        'Boya
        txtMd.Text = ""
        ' Empties the buoy fields so that nothing from the previous family or model survives.
        ' txtMd and txtImgBoya are cleared here but are never coloured red by the Enter handler.
        txtD_f.Text = ""
        txtHf.Text = ""
        txtPt.Text = ""
        txtDaa.Text = ""
        txtPcmx.Text = ""
        txtPcmn.Text = ""
        txtCcad.Text = ""
        txtDcmx.Text = ""
        txtDcmn.Text = ""
        txtPcmn.Text = ""

        txtPam.Text = ""
        txtCmr.Text = ""
        txtCxr.Text = ""

        txtSvc.Text = ""
        txtSvp.Text = ""
        txtSvr.Text = ""
        txtSve.Text = ""
        txtSmd.Text = ""
        txtSac.Text = ""
        txtSap.Text = ""
        txtImgBoya.Text = ""

        'Contrapesos
        nudPc.Maximum = 0
        nudPc.Minimum = 0
        nudPc.Value = 0
        txtM_t.Text = ""
        txtContr.Text = ""
        ' These two fields start at "0" rather than empty.
        txtEquip.Text = 0
        txtPesoContr.Text = 0
        nudNumContr.Value = 0

        txtC_vac.Text = ""
        txtI_b_G.Text = ""
        txtG_m.Text = ""
        txtW_vac.Text = ""

        ' By default the grid rows are cleared as well. Pass True to keep them.
        If Not MantenerGrid Then dgvModelosBoya.Rows.Clear()

        ' Detaches the image before disposing it, so the picture box is never left holding a
        ' disposed image.
        Dim mvarImagenAnterior As System.Drawing.Image = pboxBoya.BackgroundImage
        pboxBoya.BackgroundImage = Nothing
        If mvarImagenAnterior IsNot Nothing Then mvarImagenAnterior.Dispose()

        'EquipamientoBoya
        Procesar_Equipamiento_dFicheroEquipamiento(Abrir_Leer_Fichero(mvarRutaDatos & "\data\eqp\" & "equipamiento.eqp", True))

    End Sub

    Private Sub btnCrearFamiliaBoyas_Click(sender As Object, e As EventArgs) Handles btnCrearFamiliaBoyas.Click

        ' Cancelling the input box returns "", which ends the method like an empty name does.
        Try

            Dim input As String = ""
            Dim mvarNumModelos As Integer = 0

            input = InputBox(mvarCadenasRecursos(170), mvarCadenasRecursos(171), "")

            If input = "" Then
                Exit Sub
            End If

            ' A name already used anywhere in the data tree, not only under data\cfb, is refused
            ' with message 172.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(mvarRutaDatos, FileIO.SearchOption.SearchAllSubDirectories, input & ".cbm")
                mvarNumModelos += 1
            Next

            If mvarNumModelos > 0 Then
                MsgBox(mvarCadenasRecursos(172), MsgBoxStyle.Information, mvarCadenasRecursos(173))
                Exit Sub
            End If

            InicializarPanelBoyas()

            Directory.CreateDirectory(mvarRutaDatos & "\data\cfb\" & input) 'crear directorio
            ' File.Create returns an open stream, and Close releases it so the new empty .cbm can
            ' be read and written later. A name that gives an invalid path ends in message 174.
            File.Create(mvarRutaDatos & "\data\cfb\" & input & "\" & input & ".cbm").Close()

            Add_Campo_Combo(cmbFamiliaBoya, input)

        Catch ex As Exception
            MsgBox(mvarCadenasRecursos(174))
        End Try
    End Sub

    ''' <summary>
    ''' Appends a name to the combo and selects it. A combo with no list yet gets a new one.
    ''' </summary>
    Private Sub Add_Campo_Combo(ByRef cmbIn As SfComboBox, TextoAdd As String)
        Try
            Dim mvarLista As List(Of String)

            ' DataSource is a List(Of String); a combo with none yet (no family at the start)
            ' begins a new list.
            mvarLista = If(TryCast(cmbIn.DataSource, List(Of String)), New List(Of String))
            mvarLista.Add(TextoAdd)
            ' Setting the data source to Nothing before assigning the same list again makes the
            ' combo rebind and show the changed contents.
            cmbIn.DataSource = Nothing
            cmbIn.DataSource = mvarLista
            cmbIn.Refresh()
            cmbIn.SelectedIndex = mvarLista.Count() - 1

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Removes the entry at Index and selects the first entry. Errors are ignored, for example
    ''' removing the last entry, where index 0 no longer exists, or a combo whose data source is not
    ''' a List(Of String).
    ''' </summary>
    Private Sub RemoveAt_Campo_Combo(ByRef cmbIn As SfComboBox, Index As Integer)
        Try
            Dim mvarLista As List(Of String)

            mvarLista = TryCast(cmbIn.DataSource, List(Of String))
            mvarLista.RemoveAt(Index)
            cmbIn.DataSource = Nothing
            cmbIn.DataSource = mvarLista
            cmbIn.Refresh()
            cmbIn.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub


    Private Sub btnEliminarFamiliaBoyas_Click(sender As Object, e As EventArgs) Handles btnEliminarFamiliaBoyas.Click
        Try

            Dim mvarArchivo As String = ""
            Dim mvarNomFamilia As String = cmbFamiliaBoya.SelectedItem

            ' In VB string comparison Nothing equals "", so having no selection also exits here.
            If mvarNomFamilia = "" Then
                Exit Sub
            End If

            ' GetFiles returns the whole list before the loop starts, so deleting folders inside
            ' the loop does not disturb it. Each match is confirmed separately, and mvarArchivo is
            ' its folder without a trailing separator.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(mvarRutaDatos, FileIO.SearchOption.SearchAllSubDirectories, mvarNomFamilia & ".cbm")
                mvarArchivo = foundFile.Substring(0, foundFile.LastIndexOf(IO.Path.DirectorySeparatorChar))

                If MsgBox(mvarCadenasRecursos(175) & vbCrLf & mvarArchivo & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                    My.Computer.FileSystem.DeleteDirectory(mvarArchivo, DeleteDirectoryOption.DeleteAllContents)
                    InicializarPanelBoyas()
                    ' The combo entry is removed only while it is still selected. Once removed,
                    ' the selection moves to the first entry, so later matches delete their
                    ' folders without removing another name.
                    If cmbFamiliaBoya.SelectedItem = mvarNomFamilia Then RemoveAt_Campo_Combo(cmbFamiliaBoya, cmbFamiliaBoya.SelectedIndex)
                End If
            Next

        Catch ex As Exception
            MsgBox(mvarCadenasRecursos(176), MsgBoxStyle.Critical)
        End Try
    End Sub

End Class
