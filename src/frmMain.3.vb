' Edits buoy models and chain families on the main form. A buoy model is built from the panel's
' text boxes as one tab-separated row of dgvModelosBoya, with its image file copied into the
' current family folder. The whole family is then rewritten to its .cbm file. A chain family is
' found by searching mvarRutaDatos and every subfolder for a matching .cfc file. The folder of
' that match is kept in mvarRutaActualFamiliaCadenas, which the grid loader and the create action
' share. Messages come from mvarCadenasRecursos by index.
Imports Syncfusion.WinForms.ListView
Imports System.IO
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ComboBox
Imports System.Net.Http
Imports Newtonsoft.Json


Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Adds a buoy model or replaces an existing one. Checks run in order: a family must be
    ''' selected, then Estan_Todos_Los_DatosNecesarios_Panel_Boya must accept the panel. Only then
    ''' is the row built, so an incomplete panel never reaches the grid or the .cbm file.
    ''' </summary>
    Private Sub btnAnyadirBoya_Click(sender As Object, e As EventArgs) Handles btnAnyadirBoya.Click

        Try


            Dim mvarLineaBoya As String = ""
            ' By default the new row goes after the last row, which appends it. The index changes
            ' only when the model already exists.
            Dim mvarRowIndex As Integer = dgvModelosBoya.Rows.Count
            Dim mvarSustituirEnGrid As Boolean = False
            'comprobar si el modelo es Existente
            If (cmbFamiliaBoya.SelectedItem = "") Then
                MsgBox(mvarCadenasRecursos(542))
                Exit Sub
            End If
            'Comprobar que introducimos objeto completo
            If (Not Estan_Todos_Los_DatosNecesarios_Panel_Boya(True, True)) Then
                Exit Sub
            End If
            'creamos la linea del objeto a insertar
            mvarLineaBoya = cmbFamiliaBoya.SelectedItem & vbTab & txtMd.Text & vbTab & txtD_f.Text & vbTab & txtHf.Text & vbTab & txtPt.Text _
                        & vbTab & txtDaa.Text & vbTab & txtPcmx.Text & vbTab & txtPcmn.Text & vbTab & txtPesoContr.Text & vbTab & nudNumContr.Value & vbTab & txtCcad.Text _
                        & vbTab & txtDcmx.Text & vbTab & txtDcmn.Text & vbTab & txtPam.Text & vbTab & txtCmr.Text & vbTab & txtCxr.Text & vbTab _
                        & txtSvc.Text & vbTab & txtSvp.Text & vbTab & txtSvr.Text & vbTab & txtSve.Text & vbTab & txtSmd.Text & vbTab & txtSac.Text & vbTab & txtSap.Text


            'comprobamos si tenemos que sustituir en la tabla o lo añadimos
            Dim mvarResultadoModelosBoya As Integer = 0

            ' A positive result is treated as a 1-based row number. For example, 3 means row index
            ' 2 is replaced once the user confirms. A result of 0 means the model is new.
            mvarResultadoModelosBoya = ModeloBoya_YaExisteEn_dgvModelosBoya(txtMd.Text)

            If mvarResultadoModelosBoya > 0 Then
                ' Answering No cancels the whole operation, so no image is copied and nothing is
                ' saved.
                If (MsgBox(mvarCadenasRecursos(177) & CStr(mvarResultadoModelosBoya) & vbNewLine & mvarCadenasRecursos(178), MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
                    mvarSustituirEnGrid = True
                    mvarRowIndex = mvarResultadoModelosBoya - 1

                Else
                    Exit Sub
                End If
            End If

            'abrimos el ofdAbrirFichero para que nos seleccioen el fichero 
            Dim mvarFichero As String = String.Empty
            Dim mvarImagenBoya As String = ""

            ' The dialog opens in the shared buoy data folder and proposes the model name plus
            ' .jpg as the file name.
            ofdAbrirFichero.InitialDirectory = mvarRutaDatos & "\data\cfb\"
            ofdAbrirFichero.Filter = mvarCadenasRecursos(179)
            ofdAbrirFichero.FileName = txtMd.Text & ".jpg"
            mvarFichero = ""
            If (ofdAbrirFichero.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then
                mvarFichero = ofdAbrirFichero.FileName
                ' Only the file name after the last separator is kept, so the grid stores a name
                ' relative to the family folder.
                mvarImagenBoya = mvarFichero.Substring(mvarFichero.LastIndexOf(IO.Path.DirectorySeparatorChar) + 1)
            Else
                ' On cancel mvarFichero stays empty, so the FileExists check below fails and
                ' nothing is copied. The grid then records defaultB.jpg.
                mvarImagenBoya = "defaultB.jpg"
            End If
            ' y lo copiamos a la carpeta de la familia actual
            If My.Computer.FileSystem.FileExists(mvarFichero) Then

                ' The overwrite flag is True, so a picked image whose name matches one already in
                ' the family folder replaces it.
                My.Computer.FileSystem.CopyFile(mvarFichero, mvarRutaActualFamiliaBoyas & mvarImagenBoya, True)

            End If

            'borramos el modelo seleccionado para incluir el nuevo
            If mvarSustituirEnGrid Then

                ' The old row is removed only after the image is handled. The new row is inserted
                ' at the same index below, so a replaced model keeps its position.
                dgvModelosBoya.Rows.RemoveAt(mvarRowIndex)

            End If

            ' The image name comes after those 23 fields, followed by four more values, so any new
            ' column must keep this order in the grid.
            mvarLineaBoya &= vbTab & mvarImagenBoya
            mvarLineaBoya &= vbTab & txtC_vac.Text & vbTab & txtG_m.Text & vbTab & txtI_b_G.Text & vbTab & txtW_vac.Text



            ' Split gives one string per column in build order, and Rows.Insert fills the cells
            ' from left to right.
            Dim mvarArray = Split(mvarLineaBoya,
            vbTab)

            If mvarRowIndex < 0 Then mvarRowIndex = 0

            dgvModelosBoya.Rows.Insert(mvarRowIndex, mvarArray)

            ' Selecting the new row and calling the click handler loads it back into the panel,
            ' just as a user click would.
            dgvModelosBoya.CurrentCell = dgvModelosBoya.Item(0, mvarRowIndex)
            dgvModelosBoya_Click(dgvModelosBoya, Nothing)
            ' The file path is the current family folder, the family name and .cbm, and the whole
            ' grid is rewritten.
            Guardar_FamiliaBoyas_EnFichero(mvarRutaActualFamiliaBoyas & cmbFamiliaBoya.SelectedItem & ".cbm")
            Habilitar_Controles_TabBoya(False)
        Catch ex As Exception
            ' Controls are disabled on failure as well as on success, so the panel always leaves
            ' edit mode.
            Habilitar_Controles_TabBoya(False)
            MsgBox(Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Deletes the current buoy row after an OK/Cancel prompt, clears the panel while keeping the
    ''' grid, and rewrites the family's .cbm file.
    ''' </summary>
    Private Sub btnEliminarBoya_Click(sender As Object, e As EventArgs) Handles btnEliminarBoya.Click

        Try

            Dim mvarModelo As String = ""
            Dim mvarIndex As Integer = -1

            ' With no rows there is no current cell to read.
            If dgvModelosBoya.Rows.Count = 0 Then Exit Sub

            mvarIndex = dgvModelosBoya.CurrentCell.RowIndex
            ' Column 1 holds the model name, because the add handler puts the family first and
            ' txtMd second.
            mvarModelo = dgvModelosBoya.Item(1, mvarIndex).Value

            If (MsgBox(mvarCadenasRecursos(180) & mvarModelo & "?", MsgBoxStyle.OkCancel, mvarCadenasRecursos(181)) = MsgBoxResult.Cancel) Then Exit Sub


            dgvModelosBoya.Rows.RemoveAt(mvarIndex)
            InicializarPanelBoyas(True)
            Guardar_FamiliaBoyas_EnFichero(mvarRutaActualFamiliaBoyas & cmbFamiliaBoya.SelectedItem & ".cbm")

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Shows the picture whose file name is typed in txtImgBoya, using the text as a search pattern
    ''' under mvarRutaDatos and every subfolder. Commas become dots first. If several files match,
    ''' each is loaded in turn and the last one found stays on screen.
    ''' </summary>
    Private Sub txtImgBoya_TextChanged(sender As Object, e As EventArgs) Handles txtImgBoya.TextChanged

        Try
            Dim mvarContador As Integer = 0
            If (txtImgBoya.Text = "") Then Exit Sub
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            mvarRutaDatos, FileIO.SearchOption.SearchAllSubDirectories, txtImgBoya.Text.Replace(",", "."))
                Dim mvarImagenAnterior As System.Drawing.Image = pboxBoya.BackgroundImage
                pboxBoya.BackgroundImage = System.Drawing.Image.FromFile(foundFile)
                ' The old bitmap is disposed only after the new one is assigned, so the picture
                ' box never holds a disposed image. Disposing also releases the lock
                ' Image.FromFile keeps on the file.
                If mvarImagenAnterior IsNot Nothing Then mvarImagenAnterior.Dispose()
                mvarContador += 1
            Next
            If mvarContador = 0 Then
                ' Setting the text fires this handler again, which searches for the default image.
                txtImgBoya.Text = "defaultB.jpg"
            End If
        Catch ex As Exception
            ' On any error, such as an unreadable image or a bad pattern, the default image from
            ' data\cfb is loaded directly.
            pboxBoya.BackgroundImage = System.Drawing.Image.FromFile(IO.Path.Combine(mvarRutaDatos, "data", "cfb", "defaultB.jpg"))
            txtImgBoya.Text = "defaultB.jpg"
        End Try

    End Sub
    ''' <summary>
    ''' Re-ranges nudPc after the max or min counterweight text is edited. A value pinned at the old
    ''' max or min follows the new bound. For example, range 2..6 with value 6 and a new max of 8
    ''' gives value 8. Any other value only gets the new range. Non-numeric text makes CInt throw,
    ''' and the error is ignored.
    ''' </summary>
    Private Sub Actualizar_ContrapesosInstalados(sender As Object, e As EventArgs) Handles txtPcmx.Leave, txtPcmn.Leave
        Try
            'comprobamos como tenemos el Valor de pc en el foco
            If nudPc.Value = nudPc.Maximum Then
                nudPc.Maximum = CInt(txtPcmx.Text)
                nudPc.Minimum = CInt(txtPcmn.Text)
                nudPc.Value = CInt(txtPcmx.Text)
            ElseIf nudPc.Value = nudPc.Minimum Then
                nudPc.Maximum = CInt(txtPcmx.Text)
                nudPc.Minimum = CInt(txtPcmn.Text)
                nudPc.Value = CInt(txtPcmn.Text)
            Else

                nudPc.Maximum = CInt(txtPcmx.Text)
                nudPc.Minimum = CInt(txtPcmn.Text)
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Mirrors the model name, with the same prefix string, into labels on three other tabs.
    ''' </summary>
    Private Sub txtMd_TextChanged(sender As Object, e As EventArgs) Handles txtMd.TextChanged

        Try

            lblModeloBoyaSimuladion.Text = mvarCadenasRecursos(182) & txtMd.Text
            lblModeloBoya_Dinamica.Text = mvarCadenasRecursos(182) & txtMd.Text
            lblModeloBoya_DE.Text = mvarCadenasRecursos(182) & txtMd.Text
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Loads the selected chain family. The panel and grid are cleared first, which also disposes
    ''' the previous image, and then the .cfc file is located, read into the grid and its image
    ''' shown.
    ''' </summary>
    Private Sub cmbFamiliaCadenas_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFamiliaCadenas.SelectedIndexChanged

        Try

            Dim mvarFamiliaCadena As String = ""
            Dim mvarRuta As String = ""
            Dim mvarContador As Integer = 0

            Me.Cursor = Cursors.WaitCursor
            InicializarPanelCadenas(False)
            mvarFamiliaCadena = cmbFamiliaCadenas.SelectedItem
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            mvarRutaDatos, FileIO.SearchOption.SearchAllSubDirectories, mvarFamiliaCadena & ".cfc")
                ' The folder keeps its trailing separator so file names can be appended directly.
                ' With several matches, the last one found wins and is the path reported.
                mvarRuta = foundFile.Substring(0, foundFile.LastIndexOf(IO.Path.DirectorySeparatorChar) + 1)
                mvarRutaActualFamiliaCadenas = mvarRuta
                mvarContador += 1
            Next
            If mvarContador = 0 Then
                Me.Cursor = Cursors.Default
                ' When the selection is cleared, SelectedItem is Nothing and no message is shown.
                If mvarFamiliaCadena IsNot Nothing Then MsgBox(mvarCadenasRecursos(183), MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If mvarContador > 1 Then
                MsgBox(mvarCadenasRecursos(184) & vbNewLine & mvarCadenasRecursos(185) & mvarRuta, MsgBoxStyle.Exclamation)
            End If
            ' A family under a path containing \obj\ (case-insensitive) is read-only, so its add
            ' and delete buttons are disabled. InStr returns 0 when the text is not found, so
            ' comparing with Nothing tests against 0.
            If (InStr(mvarRuta, "\obj\", CompareMethod.Text) <> Nothing) Then
                btnEliminarCadena.Enabled = False
                btnAnyadirCadena.Enabled = False
                btnEliminarFamiliaCadena.Enabled = False
            Else
                btnEliminarCadena.Enabled = True
                btnAnyadirCadena.Enabled = True
                btnEliminarFamiliaCadena.Enabled = True
            End If
            Dim mvarDatos() As String = Split(Abrir_Leer_Fichero(mvarRuta & mvarFamiliaCadena & ".cfc", True), vbNewLine)
            If mvarDatos.Length = 0 Then
                Me.Cursor = Cursors.Default
                MsgBox(mvarCadenasRecursos(186), MsgBoxStyle.Information)
                Exit Sub
            End If

            For mvarContador = 0 To mvarDatos.Length - 1
                Dim mvarSplit() As String = Split(mvarDatos(mvarContador), vbTab)
                ' The first line with fewer than two fields ends loading. A trailing empty line
                ' stops the loop, and anything after a blank line is ignored.
                If mvarSplit.Length < 2 Then
                    Exit For
                End If
                ' Each row is padded or cut to the grid's column count. For example, 5 fields in
                ' an 8-column grid leave the last 3 cells empty.
                ReDim Preserve mvarSplit(dgvModelosCadena.ColumnCount - 1)
                dgvModelosCadena.Rows.Add(mvarSplit)
            Next
            ' The family image is expected in the same folder, named after the family. Otherwise
            ' the default from data\cfc is shown.
            If File.Exists(mvarRuta & mvarFamiliaCadena & ".jpg") Then
                pboxCadena.BackgroundImage = System.Drawing.Image.FromFile(mvarRuta & mvarFamiliaCadena & ".jpg")
                txtImgCadena.Text = mvarFamiliaCadena & ".jpg"
            Else
                pboxCadena.BackgroundImage = System.Drawing.Image.FromFile(IO.Path.Combine(mvarRutaDatos, "data", "cfc", "default.jpg"))
                txtImgCadena.Text = "default.jpg"
            End If
            Me.Cursor = Cursors.Default


        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(Err.Description)

        End Try

    End Sub
    ''' <summary>
    ''' Copies columns 1 to 7 of the current row into the edit boxes; column 0 is not copied. The
    ''' colours are reset first, and the simulation panel and its group boxes are enabled. Errors
    ''' are ignored.
    ''' </summary>
    Private Sub dgvModelosCadena_Click(sender As Object, e As EventArgs) Handles dgvModelosCadena.Click

        Try

            'si no hay modelos salimos

            If dgvModelosCadena.RowCount = 0 Then Exit Sub
            Dim mvarIndex As Integer = dgvModelosCadena.CurrentRow.Index
            EventoRestaurarColorTextBoxsCADENAS()

            txtD.Text = dgvModelosCadena.Item(1, mvarIndex).Value
            txtLe.Text = dgvModelosCadena.Item(2, mvarIndex).Value
            txtB.Text = dgvModelosCadena.Item(3, mvarIndex).Value
            txtWm.Text = dgvModelosCadena.Item(4, mvarIndex).Value
            txtGr.Text = dgvModelosCadena.Item(5, mvarIndex).Value
            txtTt.Text = dgvModelosCadena.Item(6, mvarIndex).Value
            txtTr.Text = dgvModelosCadena.Item(7, mvarIndex).Value

            pnlSimulacion.Enabled = True
            Habilitar_GroupBox_PorTabs(tabSimulacion.Name, True)

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Entering any chain text box paints it red. It stays red until a grid row click restores
    ''' black through EventoRestaurarColorTextBoxsCADENAS. The colour is set late-bound through
    ''' sender.
    ''' </summary>
    Private Sub EventoCambiarColorTextBoxsCADENAS(sender As Object, e As EventArgs) Handles _
        txtD.Enter,
        txtLe.Enter,
        txtB.Enter,
        txtWm.Enter,
        txtGr.Enter,
        txtTr.Enter,
        txtTt.Enter

        sender.forecolor = Color.Red

    End Sub
    Private Sub EventoRestaurarColorTextBoxsCADENAS()

        txtD.ForeColor = Color.Black
        txtLe.ForeColor = Color.Black
        txtB.ForeColor = Color.Black
        txtWm.ForeColor = Color.Black
        txtGr.ForeColor = Color.Black
        txtTr.ForeColor = Color.Black
        txtTt.ForeColor = Color.Black

    End Sub
    ''' <summary>
    ''' Clears the chain edit boxes and the picture. The old bitmap is disposed after it is
    ''' detached, releasing its file. The grid is cleared unless MantenerGrid is True.
    ''' </summary>
    Public Sub InicializarPanelCadenas(Optional MantenerGrid As Boolean = False)

        txtD.Text = ""
        txtLe.Text = ""
        txtB.Text = ""
        txtWm.Text = ""
        txtGr.Text = ""
        txtTr.Text = ""
        txtTt.Text = ""
        txtImgCadena.Text = ""
        Dim mvarImagenAnterior As System.Drawing.Image = pboxCadena.BackgroundImage
        pboxCadena.BackgroundImage = Nothing
        If mvarImagenAnterior IsNot Nothing Then mvarImagenAnterior.Dispose()
        If MantenerGrid = False Then
            dgvModelosCadena.Rows.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Creates a chain family. The name is refused if a .cfc file with that name exists anywhere
    ''' under mvarRutaDatos. Otherwise it creates data\cfc\name\ with an empty .cfc file, makes it
    ''' the current folder, copies an image there and adds the name to the combo.
    ''' </summary>
    Private Sub btnCrearFamiliaCadenas_Click(sender As Object, e As EventArgs) Handles btnCrearFamiliaCadenas.Click

        Try
            Dim mvarFamiliaNueva As String = ""
            Dim mvarContador As Integer = 0
            mvarFamiliaNueva = InputBox(mvarCadenasRecursos(187), mvarCadenasRecursos(188), "")
            If mvarFamiliaNueva = "" Then
                Exit Sub
            End If
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            mvarRutaDatos, FileIO.SearchOption.SearchAllSubDirectories, mvarFamiliaNueva & ".cfc")
                mvarContador += 1
            Next
            If mvarContador > 0 Then
                MsgBox(mvarCadenasRecursos(189), MsgBoxStyle.Information, mvarCadenasRecursos(190))
                Exit Sub
            End If
            InicializarPanelCadenas(False)
            Directory.CreateDirectory(mvarRutaDatos & "\data\cfc\" & mvarFamiliaNueva)
            mvarRutaActualFamiliaCadenas = mvarRutaDatos & "\data\cfc\" & mvarFamiliaNueva & "\"
            ' File.Create returns an open stream, and closing it releases the file so later writes
            ' can open it.
            System.IO.File.Create(mvarRutaActualFamiliaCadenas & mvarFamiliaNueva & ".cfc").Close()

            Dim mvarImagenCadena As String = ""
            'Copiamos el default.jpg
            ofdAbrirFichero.InitialDirectory = mvarRutaDatos & "\data\cfc\"
            ofdAbrirFichero.Filter = mvarCadenasRecursos(191)
            ofdAbrirFichero.FileName = mvarFamiliaNueva & ".jpg"
            Dim mvarFichero As String = ""

            If (ofdAbrirFichero.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then
                mvarFichero = ofdAbrirFichero.FileName
                mvarImagenCadena = mvarFichero.Substring(mvarFichero.LastIndexOf(IO.Path.DirectorySeparatorChar) + 1)

            Else
                ' On cancel, the shared default image is copied into the new folder as
                ' default.jpg.
                mvarImagenCadena = "default.jpg"
                mvarFichero = mvarRutaDatos & "\data\cfc\default.jpg"
            End If

            ' y lo copiamos a la carpeta de la familia actual
            If Not My.Computer.FileSystem.FileExists(mvarRutaActualFamiliaCadenas & mvarImagenCadena) Then

                My.Computer.FileSystem.CopyFile(mvarFichero, mvarRutaActualFamiliaCadenas & mvarImagenCadena, True)

            End If
            Add_Campo_Combo(cmbFamiliaCadenas, mvarFamiliaNueva)
        Catch ex As Exception
            ' Any failure shows one message, and a folder or file created before the failure is
            ' left in place.
            MsgBox(mvarCadenasRecursos(192))
        End Try

    End Sub
    ''' <summary>
    ''' Deletes a chain family. Each folder holding a matching .cfc file is confirmed separately,
    ''' and its .cfc file and family-named .jpg are deleted. The folder itself is kept.
    ''' </summary>
    Private Sub btnEliminarFamiliaCadena_Click(sender As Object, e As EventArgs) Handles btnEliminarFamiliaCadena.Click

        Try
            Dim mvarRuta As String = ""
            Dim mvarFamiliaCadena As String = cmbFamiliaCadenas.SelectedItem
            If mvarFamiliaCadena = "" Then
                Exit Sub
            End If
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            mvarRutaDatos, FileIO.SearchOption.SearchAllSubDirectories, mvarFamiliaCadena & ".cfc")
                mvarRuta = foundFile.Substring(0, foundFile.LastIndexOf(IO.Path.DirectorySeparatorChar))
                If MsgBox(mvarCadenasRecursos(193) & vbNewLine & mvarRuta & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' After the first confirmed match removes the combo entry, SelectedItem
                    ' changes. Later matches in other folders then delete files without removing
                    ' another entry.
                    If cmbFamiliaCadenas.SelectedItem = mvarFamiliaCadena Then RemoveAt_Campo_Combo(cmbFamiliaCadenas, cmbFamiliaCadenas.SelectedIndex)
                    InicializarPanelCadenas(False)
                    ' Setting SelectedIndex fires cmbFamiliaCadenas_SelectedIndexChanged, so the
                    ' first remaining family is loaded before the files are deleted.
                    If cmbFamiliaCadenas.Items.Count > 0 Then cmbFamiliaCadenas.SelectedIndex = 0
                    ' mvarRuta has no trailing separator here, so one is added.
                    My.Computer.FileSystem.DeleteFile(mvarRuta & "\" & mvarFamiliaCadena & ".cfc")
                    If My.Computer.FileSystem.FileExists(mvarRuta & "\" & mvarFamiliaCadena & ".jpg") Then My.Computer.FileSystem.DeleteFile(mvarRuta & "\" & mvarFamiliaCadena & ".jpg")
                End If
            Next
        Catch ex As Exception
            MsgBox(mvarCadenasRecursos(194), MsgBoxStyle.Critical)
        End Try
    End Sub


End Class
