' Shared helpers for the main form: they check and normalise the fields of each input panel, load
' translated interface strings, read and write tab-separated family files, list data files on disk
' and parse equipment and divergence-profile text into module arrays. A language file fills
' mvarCadenasRecursos, which CambiarIdiomaInterface and every validation message then index, so it
' must be loaded before any validator shows a message. The equipment configuration file builds
' mvarEquipamiento first, and a simulation file then marks selected items in it or adds items the
' user defined. CorrecionDecimal runs before nearly every numeric check or parse, so text uses the
' separator of the current culture.
Imports System.IO
Imports System.Management
Imports FontAwesome.Sharp
Imports Newtonsoft.Json
Imports Syncfusion.Windows.Forms.Tools
Imports Syncfusion.WinForms.ListView
Imports Syncfusion.WinForms.ListView.Enums


Module ModFunciones

    Public Const VERSION_ACTUAL As Integer = 100

    'Cadenas de Recursos en diferentes idiomas que en función de la configuracion elegida en el menu Idiomas se traen a la variable activa "mvarCadenasRecursos"
    'Cada fichero se compone de numeroCadena + ctrl+I + CadenaTraduccion
    'El Indice "0" de la variable no se usa por lo que hay que partir en el caso del INFORME del indice "1" como la ultima posicion como la actual+1 para que no de problemas
    Public mvarCadenasRecursos() As String
    ''' <summary>
    ''' Set by Carga_Fichero_De_Lenguaje to the file name of the language just loaded, without
    ''' folder or extension.
    ''' </summary>
    Public mvarIdiomaActual As String

    ''' <summary>
    ''' One selectable equipment item inside a section. Because this is a Structure, a method called
    ''' on an array element such as mvarEquipamiento(i).Equipamiento(j) changes that element in
    ''' place, but a method called on a copied local variable changes only the copy.
    ''' </summary>
    Public Structure SubEquipamiento

        Public TextoEquip As String
        Public Cantidad As Decimal
        Public Selected As Boolean
        Public EsOriginal As Boolean   'Indica si se define en el Fichero de configuracion de equipamientos por defecto o lo ha añadido el Usuario

        ''' <summary>
        ''' Resets the item to an empty, unselected default entry. EsOriginal is set to True here,
        ''' so an item counts as user-added only when a loader sets the flag to False.
        ''' </summary>
        Public Sub Inicializar()

            Me.TextoEquip = ""
            Me.Cantidad = 0
            Me.Selected = False
            Me.EsOriginal = True

        End Sub

        ''' <summary>
        ''' Clears only the selection flag. Text, quantity and origin stay as they are, so the
        ''' catalogue survives when a new simulation reapplies its selections.
        ''' </summary>
        Public Sub UnCheckAll()

            Me.Selected = False

        End Sub
    End Structure

    ''' <summary>
    ''' One named section of equipment with its list of items. LastreAdicional and LastreSuma are
    ''' filled only on element 0 of mvarEquipamiento by the two Procesar_Equipamiento routines, so
    ''' they act as totals for the whole catalogue, not per section.
    ''' </summary>
    Public Structure EquipamientoGeneral
        Public LastreAdicional As Decimal
        Public LastreSuma As Decimal
        Public NombreSeccion As String
        ''' <summary>
        ''' Can be Nothing for a section that has no items yet. UnCheckAll and Find test for this,
        ''' but Copy and BorrarEquipamiento assume the array exists.
        ''' </summary>
        Public Equipamiento() As SubEquipamiento

        ''' <summary>
        ''' Loops over the items and calls UnCheckAll on each array element directly. This clears
        ''' the stored items, not copies. A section with no item array is left as it is.
        ''' </summary>
        Public Sub UnCheckAll()

            If Not IsNothing(Equipamiento) Then
                For Ind = 0 To Equipamiento.Length - 1
                    Equipamiento(Ind).UnCheckAll()
                Next
            End If

        End Sub
        ''' <summary>
        ''' Returns the zero-based index of the first item whose text and quantity both match, or -1
        ''' if none matches, if the item array is Nothing, or if an exception occurs. Both texts go
        ''' through CorrecionDecimal, so "Foco   (1.5 kg)" and "Foco   (1,5 kg)" compare equal. The
        ''' text compared is the full display text, including the "(… kg)" suffix that the equipment
        ''' loader adds.
        ''' </summary>
        Public Function Find(TextoEquipIn As String, CantidadIn As Decimal) As Integer

            Try

                If Not IsNothing(Equipamiento) Then
                    For Ind = 0 To Equipamiento.Length - 1
                        ' Quantity must match exactly as a Decimal. A saved 2.5 does not match a
                        ' catalogue value stored as 2.50001.
                        If CorrecionDecimal(Equipamiento(Ind).TextoEquip) = CorrecionDecimal(TextoEquipIn) And Equipamiento(Ind).Cantidad = CantidadIn Then
                            Return Ind
                        End If
                    Next
                End If

                Return -1

            Catch ex As Exception
                Return -1
            End Try

        End Function
        ''' <summary>
        ''' Replaces the caller's array, passed ByRef, with a new array of the same length and
        ''' copies the four fields of each item. Changes the caller later makes to its array do not
        ''' touch this section. The method has no error handling, so a section whose item array is
        ''' Nothing throws to the caller.
        ''' </summary>
        Public Sub Copy(ByRef EquipamientoIn() As SubEquipamiento)

            ' ReDim without Preserve discards whatever the caller's array held before.
            ReDim EquipamientoIn(Me.Equipamiento.Length - 1)

            For Ind = 0 To Me.Equipamiento.Length - 1
                EquipamientoIn(Ind).TextoEquip = Me.Equipamiento(Ind).TextoEquip
                EquipamientoIn(Ind).Cantidad = Me.Equipamiento(Ind).Cantidad
                EquipamientoIn(Ind).Selected = Me.Equipamiento(Ind).Selected
                EquipamientoIn(Ind).EsOriginal = Me.Equipamiento(Ind).EsOriginal
            Next Ind

        End Sub
        ''' <summary>
        ''' Removes the item at IndEquip by moving every later item down one slot and then shrinking
        ''' the array by one. Example: items A,B,C with IndEquip 0 become B,C. If the array holds a
        ''' single item, the ReDim to -1 leaves an empty array. When nothing fails, the function
        ''' ends without a Return and yields 0. It returns -1 only when an exception is caught.
        ''' </summary>
        Public Function BorrarEquipamiento(IndEquip As Integer) As Integer

            Try

                ' Removing the last item needs no shifting; the ReDim Preserve alone drops it.
                If IndEquip = Me.Equipamiento.Length - 1 Then

                    ReDim Preserve Me.Equipamiento(Me.Equipamiento.Length - 2)

                Else

                    ' Movemos para atras los elementos posteriores
                    For i = IndEquip + 1 To Me.Equipamiento.Length - 1
                        Me.Equipamiento(i - 1).TextoEquip = Me.Equipamiento(i).TextoEquip
                        Me.Equipamiento(i - 1).Cantidad = Me.Equipamiento(i).Cantidad
                        Me.Equipamiento(i - 1).Selected = Me.Equipamiento(i).Selected
                        Me.Equipamiento(i - 1).EsOriginal = Me.Equipamiento(i).EsOriginal
                    Next i
                    ReDim Preserve Me.Equipamiento(Me.Equipamiento.Length - 2) ' lo reducimos a su nuevo tamaño

                End If

            Catch ex As Exception
                Return -1
            End Try

        End Function

        ''' <summary>
        ''' Although it is declared on the structure, this works on the module array
        ''' mvarEquipamiento, not on the instance it is called from. It removes section IndSeccion
        ''' by copying each later section one slot down and then shrinking the array. Example:
        ''' sections S0,S1,S2 with IndSeccion 1 become S0,S2. Like BorrarEquipamiento, it yields 0
        ''' when no exception occurs and -1 otherwise.
        ''' </summary>
        Public Function BorrarSeccion(IndSeccion As Integer) As Integer

            Try

                If IndSeccion = mvarEquipamiento.Length - 1 Then

                    ReDim Preserve mvarEquipamiento(mvarEquipamiento.Length - 2)

                Else

                    ' Movemos para atras los elementos posteriores
                    For i = IndSeccion + 1 To mvarEquipamiento.Length - 1
                        ' Assigning a whole structure copies its fields. The Equipamiento array
                        ' reference is shared with the source slot until the ReDim below drops the
                        ' old last slot.
                        mvarEquipamiento(i - 1) = mvarEquipamiento(i)
                    Next i
                    ReDim Preserve mvarEquipamiento(mvarEquipamiento.Length - 2) ' lo reducimos a su nuevo tamaño

                End If

            Catch ex As Exception
                Return -1
            End Try

        End Function

    End Structure
    ''' <summary>
    ''' The equipment catalogue shared by the whole program.
    ''' Procesar_Equipamiento_dFicheroEquipamiento rebuilds it from the configuration file,
    ''' Procesar_Equipamiento_dFicheroSimulacion marks selections or appends entries to it, and
    ''' BorrarSeccion shrinks it. Element 0 also carries the ballast totals.
    ''' </summary>
    Public mvarEquipamiento() As EquipamientoGeneral    'Lista General de Equipamiento general

    'Funcion que comprueba si un texto contiene un numero valido
    Public Function ComprobarTextoNumero(ByVal Texto As String) As Boolean

        ' IsNumeric already rejects Nothing and empty text, so the Length test never changes the
        ' result. Because IsNumeric follows the current culture, callers first run
        ' CorrecionDecimal so a value typed with the other decimal mark is judged with the right
        ' separator.
        ComprobarTextoNumero = True
        If IsNumeric(Texto) = False Then
            ComprobarTextoNumero = False
        ElseIf Texto.Length = 0 Then
            ComprobarTextoNumero = False
        End If

    End Function

    'Funcion para comprobar si aparte de estar todos los campos en pantalla, tienen el formato adecuado
    Public Function Estan_Todos_Los_DatosNecesarios(Optional SinMensajes As Boolean = False) As Boolean

        ' Checks the panels in a fixed order: project, buoy, chain, configuration. It stops at the
        ' first panel that fails, so only that panel is shown and only one message appears. The
        ' configuration panel comes last and fills defaults instead of failing. Any exception
        ' makes the whole check False.
        Try
            'Comprobamos que tengamos todos los datos necesarios
            If Not Estan_Todos_Los_DatosNecesarios_Panel_Proyecto(SinMensajes) Then Return False
            If Not Estan_Todos_Los_DatosNecesarios_Panel_Boya(SinMensajes) Then Return False
            If Not Estan_Todos_Los_DatosNecesarios_Panel_Cadena(SinMensajes) Then Return False
            If Not Estan_Todos_Los_DatosNecesarios_Panel_Configuracion(SinMensajes) Then Return False

            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Checks the project panel field by field; the first failure decides the result. On a failure
    ''' it opens the panel through btnProyecto_Click, puts focus on the field and, unless
    ''' SinMensajes is set, shows the translated message. SinMensajes silences only the message; the
    ''' panel switch and the focus change still happen. Numeric fields are rewritten with the
    ''' current culture's separator even when every check passes, so a successful call also
    ''' normalises the screen.
    ''' </summary>
    Public Function Estan_Todos_Los_DatosNecesarios_Panel_Proyecto(Optional SinMensajes As Boolean = False)

        Try
            With frmMain

                ' Location and date are only tested for presence; their content is not parsed.
                If .txtUbicacion.Text.Length = 0 Then
                    .btnProyecto_Click(.btnProyecto, Nothing)
                    .txtUbicacion.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(261))
                    End If
                    Return False
                End If

                If .txtFecha.Text.Length = 0 Then
                    .btnProyecto_Click(.btnProyecto, Nothing)
                    .txtFecha.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(262))
                    End If
                    Return False
                End If

                ' Each numeric box is first rewritten through CorrecionDecimal and then tested.
                ' Example with a comma culture: "0.75" becomes "0,75" in the box and is accepted.
                .txtMarea.Text = CorrecionDecimal(.txtMarea.Text)
                If ComprobarTextoNumero(.txtMarea.Text) = False Then
                    .btnProyecto_Click(.btnProyecto, Nothing)
                    .txtMarea.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(263))
                    End If
                    Return False
                End If

                .txtCal.Text = CorrecionDecimal(.txtCal.Text)
                If ComprobarTextoNumero(.txtCal.Text) = False Then
                    .btnProyecto_Click(.btnProyecto, Nothing)
                    .txtCal.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(264))
                    End If
                    Return False
                End If

                .txt2xH_s_corr.Text = CorrecionDecimal(.txt2xH_s_corr.Text)
                If ComprobarTextoNumero(.txt2xH_s_corr.Text) = False Then
                    .btnProyecto_Click(.btnProyecto, Nothing)
                    .txt2xH_s_corr.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(265))
                    End If
                    Return False
                End If

                .txtH_s_corr.Text = CorrecionDecimal(.txtH_s_corr.Text)
                If ComprobarTextoNumero(.txtH_s_corr.Text) = False Then
                    .btnProyecto_Click(.btnProyecto, Nothing)
                    .txtH_s_corr.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(516))
                    End If
                    Return False
                End If


                .txtT_o_avg.Text = CorrecionDecimal(.txtT_o_avg.Text)
                If ComprobarTextoNumero(.txtT_o_avg.Text) = False Then
                    .btnProyecto_Click(.btnProyecto, Nothing)
                    .txtT_o_avg.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(266))
                    End If
                    Return False
                End If

                .txtL_o_avg.Text = CorrecionDecimal(.txtL_o_avg.Text)
                If ComprobarTextoNumero(.txtL_o_avg.Text) = False Then
                    .btnProyecto_Click(.btnProyecto, Nothing)
                    .txtL_o_avg.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(267))
                    End If
                    Return False
                End If

                .txtVw.Text = CorrecionDecimal(.txtVw.Text)
                If ComprobarTextoNumero(.txtVw.Text) = False Then
                    .btnProyecto_Click(.btnProyecto, Nothing)
                    .txtVw.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(268))
                    End If
                    Return False
                End If

                .txtVv.Text = CorrecionDecimal(.txtVv.Text)
                If ComprobarTextoNumero(frmMain.txtVv.Text) = False Then
                    .btnProyecto_Click(.btnProyecto, Nothing)
                    .txtVv.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(269))
                    End If
                    Return False
                End If

                ' If nothing is selected, SelectedItem is Nothing, and in Visual Basic Nothing
                ' compares equal to an empty string, so a missing selection also fails here.
                If .cmbCondiciones.SelectedItem = "" Then
                    .btnProyecto_Click(.btnProyecto, Nothing)
                    .cmbCondiciones.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(279), MsgBoxStyle.Information, "SIMCAD")
                    End If
                    Return False
                End If

                Return True

            End With
        Catch ex As Exception

            Return False
        End Try
    End Function


    'Funcion para comprobar los datos necesarios para efectuar una simulacion para la Boya
    Public Function Estan_Todos_Los_DatosNecesarios_Panel_Boya(Optional SinMensajes As Boolean = False, Optional EstoyGrabandoFamilia As Boolean = False) As Boolean
        ' Same pattern as the project check, but failures open the buoy panel through
        ' btnBoya_Click. When EstoyGrabandoFamilia is True, the counterweight and equipment boxes
        ' and the counterweight-limit check are skipped. This lets a buoy family be saved before
        ' those values exist. Any exception returns False.
        Try
            With frmMain
                ' The remaining buoy boxes, from txtPam to txtSac, repeat this normalise-then-test
                ' step. Each has its own message index.
                .txtCcad.Text = CorrecionDecimal(.txtCcad.Text)
                If ComprobarTextoNumero(.txtCcad.Text) = False Then
                    .btnBoya_Click(.btnBoya, Nothing)
                    .txtCcad.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(271))
                    End If
                    Return False
                End If

                .txtPam.Text = CorrecionDecimal(.txtPam.Text)
                If ComprobarTextoNumero(.txtPam.Text) = False Then
                    .btnBoya_Click(.btnBoya, Nothing)
                    .txtPam.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(272))
                    End If

                    Return False
                End If

                .txtSvc.Text = CorrecionDecimal(.txtSvc.Text)
                If ComprobarTextoNumero(.txtSvc.Text) = False Then
                    .btnBoya_Click(.btnBoya, Nothing)
                    .txtSvc.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(273))
                    End If

                    Return False
                End If

                .txtSvp.Text = CorrecionDecimal(.txtSvp.Text)
                If ComprobarTextoNumero(.txtSvp.Text) = False Then
                    .btnBoya_Click(.btnBoya, Nothing)
                    .txtSvp.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(274))
                    End If

                    Return False
                End If

                .txtSvr.Text = CorrecionDecimal(.txtSvr.Text)
                If ComprobarTextoNumero(.txtSvr.Text) = False Then
                    .btnBoya_Click(.btnBoya, Nothing)
                    .txtSvr.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(275))
                    End If

                    Return False
                End If

                .txtSve.Text = CorrecionDecimal(.txtSve.Text)
                If ComprobarTextoNumero(.txtSve.Text) = False Then
                    .btnBoya_Click(.btnBoya, Nothing)
                    .txtSve.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(276))
                    End If

                    Return False


                End If

                .txtSmd.Text = CorrecionDecimal(.txtSmd.Text)
                If ComprobarTextoNumero(.txtSmd.Text) = False Then
                    .btnBoya_Click(.btnBoya, Nothing)
                    .txtSmd.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(277))
                    End If

                    Return False
                End If

                .txtSap.Text = CorrecionDecimal(.txtSap.Text)
                If ComprobarTextoNumero(.txtSap.Text) = False Then
                    .btnBoya_Click(.btnBoya, Nothing)
                    .txtSap.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(278))
                    End If

                    Return False
                End If

                .txtSac.Text = CorrecionDecimal(.txtSac.Text)
                If ComprobarTextoNumero(.txtSac.Text) = False Then
                    .btnBoya_Click(.btnBoya, Nothing)
                    .txtSac.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(279))
                    End If

                    Return False
                End If

                ' Si voy a grabar la Base de Datos no es necesario verificar estos campos
                If EstoyGrabandoFamilia = False Then

                    ' Counterweight and equipment values are tested only when a simulation, not a
                    ' family save, is being validated.
                    .txtContr.Text = CorrecionDecimal(.txtContr.Text)
                    If ComprobarTextoNumero(.txtContr.Text) = False Then
                        .btnBoya_Click(.btnBoya, Nothing)
                        .txtContr.Focus()
                        If Not SinMensajes Then
                            MsgBox(mvarCadenasRecursos(402))
                        End If
                        Return False
                    End If

                    .txtEquip.Text = CorrecionDecimal(.txtEquip.Text)
                    If ComprobarTextoNumero(.txtEquip.Text) = False Then
                        .btnBoya_Click(.btnBoya, Nothing)
                        .txtEquip.Focus()
                        If Not SinMensajes Then
                            MsgBox(mvarCadenasRecursos(403))
                        End If

                        Return False
                    End If

                End If

                ' Mass, draught-related and total boxes use messages in the 400 and 500 ranges of
                ' the language file. A language file that lacks those indices makes the MsgBox
                ' call throw, and the function then returns False through the Catch.
                .txtM_t.Text = CorrecionDecimal(.txtM_t.Text)
                If ComprobarTextoNumero(.txtM_t.Text) = False Then
                    .btnBoya_Click(.btnBoya, Nothing)
                    .txtM_t.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(404))
                    End If

                    Return False
                End If

                .txtD_f.Text = CorrecionDecimal(.txtD_f.Text)
                If ComprobarTextoNumero(.txtD_f.Text) = False Then
                    .btnBoya_Click(.btnBoya, Nothing)
                    .txtD_f.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(519))
                    End If

                    Return False
                End If

                .txtPt.Text = CorrecionDecimal(.txtPt.Text)
                If ComprobarTextoNumero(.txtPt.Text) = False Then
                    .btnBoya_Click(.btnBoya, Nothing)
                    .txtPt.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(527))
                    End If

                    Return False
                End If

                .txtM_t.Text = CorrecionDecimal(.txtM_t.Text)
                If ComprobarTextoNumero(.txtM_t.Text) = False Then
                    .btnBoya_Click(.btnBoya, Nothing)
                    .txtM_t.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(528))
                    End If

                    Return False
                End If

                ' Verificamos que el Peso del Contrapeso y Equipamientos que puedan definirse por el Usuario no supere los Limites Teoricos
                If EstoyGrabandoFamilia = False Then    ' Cuando se esté grabando la Familia de Boyas no se procede a la verificación del contrapeso, por no estar calculado el Peso Contrapeso Min y Max
                    ' The limits themselves are computed by
                    ' frmMain.Verificar_Limites_ContrapesoBoya. The message shown on failure is
                    ' whatever text that form left in lblErrorContrapeso, not a fixed resource
                    ' string.
                    If Not frmMain.Verificar_Limites_ContrapesoBoya() Then
                        .btnBoya_Click(.btnBoya, Nothing)
                        .txtContr.Focus()
                        If Not SinMensajes Then
                            MsgBox(frmMain.lblErrorContrapeso.Text)
                        End If
                        Return False
                    End If
                End If

                Return True
            End With
        Catch ex As Exception
            Return False
        End Try
    End Function

    'Funcion para comprobar los datos necesarios para efectuar una simulacion para la Cadena
    Public Function Estan_Todos_Los_DatosNecesarios_Panel_Cadena(Optional SinMensajes As Boolean = False) As Boolean

        ' Validates the chain panel and opens it through btnFondeo_Click on the first bad field.
        ' Only txtPrecioKiloCadena is optional: a non-numeric price is replaced with 0 instead of
        ' failing, so a missing price never blocks a simulation.
        Try

            With frmMain

                .txtWm.Text = CorrecionDecimal(.txtWm.Text)
                If ComprobarTextoNumero(.txtWm.Text) = False Then
                    .btnFondeo_Click(.btnFondeo, Nothing)
                    .txtWm.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(280))
                    End If

                    Return False
                End If

                .txtTr.Text = CorrecionDecimal(.txtTr.Text)
                If ComprobarTextoNumero(frmMain.txtTr.Text) = False Then
                    .btnFondeo_Click(.btnFondeo, Nothing)
                    .txtTr.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(281))
                    End If

                    Return False
                End If

                .txtTt.Text = CorrecionDecimal(.txtTt.Text)
                If ComprobarTextoNumero(.txtTt.Text) = False Then
                    .btnFondeo_Click(.btnFondeo, Nothing)
                    .txtTt.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(285))
                    End If
                    Return False
                End If

                .txtD.Text = CorrecionDecimal(.txtD.Text)
                If ComprobarTextoNumero(.txtD.Text) = False Then
                    .btnFondeo_Click(.btnFondeo, Nothing)
                    .txtD.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(286))
                    End If

                    Return False
                End If

                .txtLe.Text = CorrecionDecimal(.txtLe.Text)
                If ComprobarTextoNumero(.txtLe.Text) = False Then
                    .btnFondeo_Click(.btnFondeo, Nothing)
                    .txtLe.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(287))
                    End If

                    Return False
                End If

                .txtB.Text = CorrecionDecimal(.txtB.Text)
                If ComprobarTextoNumero(.txtB.Text) = False Then
                    .btnFondeo_Click(.btnFondeo, Nothing)
                    .txtB.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(288))
                    End If

                    Return False
                End If

                ' Assigning the Integer 0 to Text stores the string "0".
                .txtPrecioKiloCadena.Text = CorrecionDecimal(.txtPrecioKiloCadena.Text)
                If ComprobarTextoNumero(.txtPrecioKiloCadena.Text) = False Then
                    .txtPrecioKiloCadena.Text = 0
                End If

            End With

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    'Funcion para comprobar los datos necesarios para efectuar una simulacion para el Panel de Configuracion.
    Public Function Estan_Todos_Los_DatosNecesarios_Panel_Configuracion(Optional SinMensajes As Boolean = False) As Boolean

        ' Never reports a failure for bad values. Each configuration box is normalised, and any
        ' non-numeric entry is replaced with a fixed default written with the culture's separator.
        ' Example: an empty txtCap becomes "1,2" in a comma culture and "1.2" otherwise. The
        ' function returns True once every box holds a number. If an exception occurs, it falls
        ' through the empty Catch and returns False, the Boolean default.
        Try

            With frmMain

                .txtDa.Text = CorrecionDecimal(.txtDa.Text)
                If ComprobarTextoNumero(.txtDa.Text) = False Then
                    .txtDa.Text = "0"
                End If

                .txtP_as.Text = CorrecionDecimal(.txtP_as.Text)
                If ComprobarTextoNumero(.txtP_as.Text) = False Then
                    .txtP_as.Text = "1030"
                End If

                .txtCac.Text = CorrecionDecimal(.txtCac.Text)
                If ComprobarTextoNumero(.txtCac.Text) = False Then
                    .txtCac.Text = "1"
                End If

                .txtCap.Text = CorrecionDecimal(.txtCap.Text)
                If ComprobarTextoNumero(.txtCap.Text) = False Then
                    .txtCap.Text = CorrecionDecimal("1,2")
                End If

                .txtCvc.Text = CorrecionDecimal(.txtCvc.Text)
                If ComprobarTextoNumero(.txtCvc.Text) = False Then
                    .txtCvc.Text = CorrecionDecimal("0,8")
                End If

                .txtCvp.Text = CorrecionDecimal(.txtCvp.Text)
                If ComprobarTextoNumero(.txtCvp.Text) = False Then
                    .txtCvp.Text = "1"
                End If

                .txtCvr.Text = CorrecionDecimal(.txtCvr.Text)
                If ComprobarTextoNumero(.txtCvr.Text) = False Then
                    .txtCvr.Text = CorrecionDecimal("0,4")
                End If

                .txtCve.Text = CorrecionDecimal(.txtCve.Text)
                If ComprobarTextoNumero(.txtCve.Text) = False Then
                    .txtCve.Text = CorrecionDecimal("0,6")
                End If

                .txtK_i_a.Text = CorrecionDecimal(.txtK_i_a.Text)
                If ComprobarTextoNumero(.txtK_i_a.Text) = False Then
                    .txtK_i_a.Text = CorrecionDecimal("1")
                End If

                .txtFactorServicio.Text = CorrecionDecimal(.txtFactorServicio.Text)
                If ComprobarTextoNumero(.txtFactorServicio.Text) = False Then
                    .txtFactorServicio.Text = CorrecionDecimal("1")
                End If

                .txtUmbralLuminancia.Text = CorrecionDecimal(.txtUmbralLuminancia.Text)
                If ComprobarTextoNumero(.txtUmbralLuminancia.Text) = False Then
                    .txtUmbralLuminancia.Text = CorrecionDecimal("0,0000002")
                End If

                .txtFactorIluminanciaFondo.Text = CorrecionDecimal(.txtFactorIluminanciaFondo.Text)
                If ComprobarTextoNumero(.txtFactorIluminanciaFondo.Text) = False Then
                    .txtFactorIluminanciaFondo.Text = CorrecionDecimal("1")
                End If

                ' The numeric up-down value goes through the same text correction and is converted
                ' back on assignment. The fallback of 10 applies only if that round trip yields
                ' non-numeric text.
                .nudVisibilidadDiseno.Value = CorrecionDecimal(.nudVisibilidadDiseno.Value)
                If ComprobarTextoNumero(.nudVisibilidadDiseno.Value) = False Then
                    .nudVisibilidadDiseno.Value = CorrecionDecimal("10")
                End If

                .txtMargenResonancia.Text = CorrecionDecimal(.txtMargenResonancia.Text)
                If ComprobarTextoNumero(.txtMargenResonancia.Text) = False Then
                    .txtMargenResonancia.Text = CorrecionDecimal("0,5")
                End If

                .txtDesviacionTipica.Text = CorrecionDecimal(.txtDesviacionTipica.Text)
                If ComprobarTextoNumero(.txtDesviacionTipica.Text) = False Then
                    .txtDesviacionTipica.Text = CorrecionDecimal("1,5")
                End If

                ' SinMensajes is accepted for symmetry with the other checks, but no message is
                ' ever shown from this panel.
                Return True

            End With

        Catch ex As Exception
        End Try

    End Function
    'Funcion que comprueba si toda la información necesaria para la simulacion está disponible en el formulario principal
    Public Function Estan_Todos_Los_DatosNecesarios_Panel_Dinamica(Optional SinMensajes As Boolean = False) As Boolean

        ' Validates the dynamics panel only for licence types other than 0. It first runs the
        ' complete base check, so a problem on an earlier panel is reported before any dynamics
        ' field. Failures open the dynamics panel, except for the four buoy-inertia boxes, which
        ' open the buoy panel. An exception falls through the empty Catch and returns False.
        Try

            'Si es la Versión Basica, no necesitamos los datos del Panel de Dinamica EXTENDIDA
            If TIPO_LICENCIA = 0 Then Return True

            With frmMain
                ' Comprobamos que tengamos todos los datos necesarios en el Panel de Boya, Cadena y de Configuracion. Será necesario estar todos ellos para poder ejectuar una simulación
                If Not Estan_Todos_Los_DatosNecesarios(SinMensajes) Then Return False

                ' Chain length, standard deviation and resonance margin are only tested for being
                ' non-empty here. Their numeric form is checked elsewhere; for the last two, the
                ' configuration check has already filled defaults.
                If .txtLongitudCadena.Text = "" Then
                    .btnDinamica_Click(.btnDinamica, Nothing)
                    .txtLongitudCadena.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(512))
                    End If

                    Return False
                End If

                .txtWm.Text = CorrecionDecimal(.txtWm.Text)
                If ComprobarTextoNumero(.txtWm.Text) = False Then
                    .btnDinamica_Click(.btnDinamica, Nothing)
                    .txtWm.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(280))
                    End If

                    Return False
                End If

                If .txtDesviacionTipica.Text = "" Then
                    .btnDinamica_Click(.btnDinamica, Nothing)
                    .txtDesviacionTipica.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(514))
                    End If

                    Return False
                End If

                If .txtMargenResonancia.Text = "" Then
                    .btnDinamica_Click(.btnDinamica, Nothing)
                    .txtMargenResonancia.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(515))
                    End If

                    Return False
                End If


                ' All four inertia-related boxes are normalised before any of them is tested, so
                ' all four get corrected text even when the first one fails. They share message
                ' 518.
                .txtC_vac.Text = CorrecionDecimal(.txtC_vac.Text)
                .txtG_m.Text = CorrecionDecimal(.txtG_m.Text)
                .txtI_b_G.Text = CorrecionDecimal(.txtI_b_G.Text)
                .txtW_vac.Text = CorrecionDecimal(.txtW_vac.Text)

                If ComprobarTextoNumero(.txtC_vac.Text) = False Then
                    .btnBoya_Click(.btnBoya, Nothing)
                    .txtC_vac.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(518))
                    End If
                    Return False
                End If

                If ComprobarTextoNumero(.txtG_m.Text) = False Then
                    .btnBoya_Click(.btnBoya, Nothing)
                    .txtG_m.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(518))
                    End If

                    Return False
                End If

                If ComprobarTextoNumero(.txtI_b_G.Text) = False Then
                    .btnBoya_Click(.btnBoya, Nothing)
                    .txtI_b_G.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(518))
                    End If

                    Return False
                End If

                If ComprobarTextoNumero(.txtW_vac.Text) = False Then
                    .btnBoya_Click(.btnBoya, Nothing)
                    .txtW_vac.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(518))
                    End If

                    Return False
                End If


                Return True
            End With
        Catch ex As Exception

        End Try

    End Function

    'Funcion que comprueba si toda la información necesaria para la simulacion está disponible en el formulario principal
    Public Function Estan_Todos_Los_DatosNecesarios_Panel_Dinamica_Extendida(Optional SinMensajes As Boolean = False) As Boolean

        ' Runs only when TIPO_LICENCIA is 2 and chains to the dynamics check, which in turn runs
        ' the base check. Validation therefore goes from project through to the extended panel,
        ' and the earliest failing panel wins. Failures open the extended panel through
        ' btnDinamicaExt_Click.
        Try

            'Solo Necesitamos comprobar los datos de este Panel en la Versión Extendida
            If TIPO_LICENCIA <> 2 Then Return True

            ' Comprobamos que tengamos todos los datos necesarios en el Panel de Boya, Cadena y de Configuracion. Será necesario estar todos ellos para poder ejectuar una simulación
            If Not Estan_Todos_Los_DatosNecesarios_Panel_Dinamica(SinMensajes) Then Return False

            With frmMain

                .txtFactPotencia_DE.Text = CorrecionDecimal(.txtFactPotencia_DE.Text)
                If ComprobarTextoNumero(.txtFactPotencia_DE.Text) = False Then
                    .btnDinamicaExt_Click(.btnDinamicaExt, Nothing)
                    .txtFactPotencia_DE.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(467))
                    End If

                    Return False
                End If

                .txtDistReq_DE.Text = CorrecionDecimal(.txtDistReq_DE.Text)
                If ComprobarTextoNumero(.txtDistReq_DE.Text) = False Then
                    .btnDinamicaExt_Click(.btnDinamicaExt, Nothing)
                    .txtDistReq_DE.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(468))
                    End If

                    Return False
                End If

                If .cmbConfiabilidadT.Text = "" Then
                    .btnDinamicaExt_Click(.btnDinamicaExt, Nothing)
                    .cmbConfiabilidadT.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(469))
                    End If

                    Return False
                End If

                If .cmbConfiabilidadH.Text = "" Then
                    .btnDinamicaExt_Click(.btnDinamicaExt, Nothing)
                    .cmbConfiabilidadH.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(470))
                    End If

                    Return False
                End If


                ' The beacon model is required only when its combo has a data source with items.
                ' It is the one check that does not switch panels before taking focus. DataSource
                ' is read late-bound, so a combo without a data source throws here, and the
                ' function then returns False.
                If .cmbModBaliza_DE.Text = "" AndAlso .cmbModBaliza_DE.DataSource.Count > 0 Then
                    .cmbModBaliza_DE.Focus()
                    If Not SinMensajes Then
                        MsgBox(mvarCadenasRecursos(464))
                    End If

                    Return False
                End If

                Return True

            End With
        Catch ex As Exception

        End Try

    End Function

    'Funcion que extrae los nombres de los ficheros que se usan para las Familias de Cadenas y Boyas así como del Equipamiento
    Public Function ExtraerNombresArchivos(ByVal Directorio As String, ByVal Extension As String, Optional ByVal TodosSubdirectorios As Boolean = False) As String()

        ' Returns the names, without folder or extension, of the files in Directorio that match
        ' the pattern in Extension, optionally searching subfolders. The array grows by one with
        ' ReDim Preserve for each file. If no file matches, or the folder cannot be read, the
        ' result is Nothing rather than an empty array, so callers must test for Nothing.
        Try

            ' Starting from Nothing makes an empty search return Nothing instead of a zero-length
            ' array.
            Dim Archivos() As String = Nothing
            Dim Ind As Integer = 0

            If TodosSubdirectorios Then
                ' With subfolders included, files with the same name in different folders each
                ' appear once per occurrence, so the result can hold duplicates.
                For Each Fich As String In My.Computer.FileSystem.GetFiles(Directorio, FileIO.SearchOption.SearchAllSubDirectories, Extension)
                    ReDim Preserve Archivos(Ind)
                    Fich = IO.Path.GetFileNameWithoutExtension(Fich) ' obtenemos el nombre del fichero
                    ' GetFileNameWithoutExtension already strips the folder. When no backslash
                    ' remains, LastIndexOf returns -1 and Substring(0) keeps the whole name.
                    Fich = Fich.Substring(Fich.LastIndexOf("\") + 1).ToString
                    Archivos(Ind) = Fich
                    Ind = Ind + 1
                Next
            Else
                For Each Fich As String In My.Computer.FileSystem.GetFiles(Directorio, FileIO.SearchOption.SearchTopLevelOnly, Extension)
                    ReDim Preserve Archivos(Ind)
                    Fich = IO.Path.GetFileNameWithoutExtension(Fich) ' obtenemos el nombre del fichero
                    Fich = Fich.Substring(Fich.LastIndexOf("\") + 1).ToString
                    Archivos(Ind) = Fich
                    Ind = Ind + 1
                Next
            End If
            ' An exception skips this Return and reaches the empty Catch, so the function also
            ' yields Nothing on error.
            Return Archivos
        Catch ex As Exception
        End Try

    End Function
    Public Function ExtraerNombresArchivos_V2(ByVal Directorio As String, ByVal Extension As String, Optional ByVal TodosSubdirectorios As Boolean = False) As String()

        Try
            ' Same result shape as ExtraerNombresArchivos: bare names, and Nothing when the folder
            ' is blank, missing or yields no files. The recursive walk is done by hand with a
            ' stack, so one folder that cannot be read or listed is skipped instead of ending the
            ' whole search, and the names found elsewhere are still returned.
            Dim listaArchivos As New List(Of String)

            ' Protección contra rutas inválidas o no existentes
            If String.IsNullOrWhiteSpace(Directorio) OrElse Not Directory.Exists(Directorio) Then
                Return Nothing
            End If

            If Not TodosSubdirectorios Then
                ' Solo en el directorio principal
                Try
                    Dim archs() As String = Directory.GetFiles(Directorio, Extension, SearchOption.TopDirectoryOnly)

                    For Each ruta In archs
                        listaArchivos.Add(Path.GetFileNameWithoutExtension(ruta))
                    Next
                Catch ex As Exception
                    ' Silencioso. Devuelve lo que haya
                End Try
            Else
                ' Recorrido recursivo pero controlado para evitar archivos ocultos o directorios problemáticos
                Dim pila As New Stack(Of String)()
                ' Depth-first walk: the subfolder pushed last is visited next, so the order of
                ' names follows that stack order, not a breadth-first listing.
                pila.Push(Directorio)

                While pila.Count > 0
                    Dim dirActual As String = pila.Pop()

                    ' Archivos del directorio actual
                    Try
                        Dim archs() As String = Directory.GetFiles(dirActual, Extension, SearchOption.TopDirectoryOnly)

                        For Each ruta In archs
                            listaArchivos.Add(Path.GetFileNameWithoutExtension(ruta))
                        Next
                    Catch ex As Exception
                        ' Ignorar errores de acceso silenciosamente
                    End Try

                    ' Recorrer subdirectorios, evitando los ocultos o problemáticos
                    Try
                        ' Only immediate subfolders are listed per step; deeper levels are reached
                        ' when each pushed folder is popped later.
                        Dim subDirs() As String = Directory.GetDirectories(dirActual, "*", SearchOption.TopDirectoryOnly)

                        For Each subDir In subDirs
                            Try
                                Dim attr As FileAttributes = File.GetAttributes(subDir)
                                ' Hidden or system folders are never pushed, so nothing beneath
                                ' them is searched. A folder whose attributes cannot be read is
                                ' skipped silently.
                                If (attr And FileAttributes.Hidden) = FileAttributes.Hidden OrElse
                               (attr And FileAttributes.System) = FileAttributes.System Then
                                    Continue For
                                End If

                                pila.Push(subDir)
                            Catch
                                ' Ignorar subdirectorio si causa problemas
                            End Try
                        Next
                    Catch
                        ' Si no se pueden listar subdirectorios, continuar
                    End Try
                End While
            End If

            ' Regresar el resultado
            If listaArchivos.Count = 0 Then
                ' An empty list gives Nothing, matching the first version, so callers handle "no
                ' files" in one way.
                Return Nothing
            Else
                Return listaArchivos.ToArray()
            End If

        Catch ex As Exception
            Return Nothing
        End Try

    End Function

    'Funcion que verifica que existen los ficheros de datos principales
    Private Function EstanLosFicherosBasicos() As Boolean

        ' Returns False, after showing message 282, if image1.bmp is missing from the application
        ' folder or the Data subfolder does not exist. The loop over Ficheros stops at the first
        ' missing file. An exception falls through the empty Catch and yields the value assigned
        ' so far.
        Try

            ' Add further required files to this array; the loop checks each one against the
            ' application folder.
            Dim Ficheros() As String = {"image1.bmp"}

            EstanLosFicherosBasicos = True
            Dim Ind As Integer
            Dim errCarga As Boolean = False
            Ind = 0
            While Ind < Ficheros.Length And Not errCarga
                If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\" & Ficheros(Ind)) = False Then
                    errCarga = True
                End If
                Ind = Ind + 1
            End While

            ' The Data folder test runs even after a missing file is found; OrElse only skips it
            ' when errCarga is already True.
            errCarga = errCarga OrElse Not My.Computer.FileSystem.DirectoryExists(My.Application.Info.DirectoryPath & "\Data\")
            If errCarga = True Then
                MsgBox(mvarCadenasRecursos(282))
                EstanLosFicherosBasicos = False
            End If
        Catch ex As Exception

        End Try
    End Function

    'Funcion que permite exportar a un fichero los datos de una Familia de Boyas
    Public Function Guardar_FamiliaBoyas_EnFichero(ruta_archivo As String) As Boolean

        ' Writes every row of dgvModelosBoya to ruta_archivo as text and overwrites any existing
        ' file. It returns False without writing when the grid is empty or on any error. It shows
        ' message 283 with the path on success. The wait cursor is restored on every exit path.
        Try

            Dim mvarDatos As String = ""


            ' The cursor is set before any work so that each early Return below must restore it;
            ' each one does.
            frmMain.Cursor = Cursors.WaitCursor

            'Comprobamos el contenido de las filas a escribir
            Dim Numfilas As Integer = frmMain.dgvModelosBoya.Rows.Count
            If Numfilas = 0 Then
                frmMain.Cursor = Cursors.Default
                Return False
            End If

            For Ind = 0 To Numfilas - 1
                For Ind2 = 0 To frmMain.dgvModelosBoya.Columns.Count - 1
                    ' Each cell value is followed by a tab, including the last, and each row ends
                    ' with CRLF. Example: cells "B1" and "2.5" give "B1<TAB>2.5<TAB>" plus a line
                    ' break. A Nothing cell adds only the tab.
                    mvarDatos = mvarDatos & frmMain.dgvModelosBoya.Rows(Ind).Cells(Ind2).Value & vbTab
                Next Ind2
                mvarDatos = mvarDatos & vbCrLf
            Next Ind


            ' WriteAllText with append False replaces the file. Values are written as the grid
            ' holds them, with no separator correction.
            My.Computer.FileSystem.WriteAllText(ruta_archivo, mvarDatos, False)

            frmMain.Cursor = Cursors.Default

            MsgBox(mvarCadenasRecursos(283) & vbCrLf & ruta_archivo, MsgBoxStyle.Information)

            Return True

        Catch ex As Exception
            frmMain.Cursor = Cursors.Default
            Return False
        End Try


    End Function

    'Funcion que permite exportar a un fichero los datos de una Familia de Cadenas
    Public Function Guardar_FamiliaCadenas_EnFichero(ruta_archivo As String) As Boolean

        ' Same export as the buoy version but for dgvModelosCadena, with the same
        ' tab-after-every-cell layout, overwrite behaviour, empty-grid result and cursor handling.
        Try

            Dim mvarDatos As String = ""

            frmMain.Cursor = Cursors.WaitCursor

            'Comprobamos el contenido de las filas a escribir
            Dim Numfilas As Integer = frmMain.dgvModelosCadena.Rows.Count
            If Numfilas = 0 Then
                frmMain.Cursor = Cursors.Default
                Return False
            End If

            For Ind = 0 To Numfilas - 1
                For Ind2 = 0 To frmMain.dgvModelosCadena.Columns.Count - 1
                    mvarDatos = mvarDatos & frmMain.dgvModelosCadena.Rows(Ind).Cells(Ind2).Value & vbTab
                Next Ind2
                mvarDatos = mvarDatos & vbCrLf
            Next Ind


            My.Computer.FileSystem.WriteAllText(ruta_archivo, mvarDatos, False)

            frmMain.Cursor = Cursors.Default

            MsgBox(mvarCadenasRecursos(283) & vbCrLf & ruta_archivo, MsgBoxStyle.Information)
            Return True

        Catch ex As Exception
            frmMain.Cursor = Cursors.Default
            Return False
        End Try


    End Function

    'Funcion que permite abrir un fichero de simulacion y transferirlo a los objetos de pantalla
    Public Function Abrir_Leer_Fichero(ruta_fichero As String, Optional formatear_decimal As Boolean = True) As String

        ' Reads the whole file as UTF-8 and returns its text, or an empty string on any error.
        ' Callers therefore cannot tell an empty file from a missing or unreadable one;
        ' Carga_Fichero_De_Lenguaje treats both as failure. The form is refreshed so the wait
        ' cursor shows before a slow read.
        Try

            frmMain.Cursor = Cursors.WaitCursor
            frmMain.Refresh()

            Dim mvarFicheros As String = ""


            ' The path is used as given; a missing file throws and reaches the Catch.
            mvarFicheros = My.Computer.FileSystem.ReadAllText(ruta_fichero, System.Text.Encoding.UTF8)
            ' The correction replaces every period or comma in the whole text, including ones
            ' inside names or sentences. That is why the language loader passes False here.
            If formatear_decimal Then mvarFicheros = CorrecionDecimal(mvarFicheros)
            frmMain.Cursor = Cursors.Default

            Return mvarFicheros

        Catch ex As Exception
            frmMain.Cursor = Cursors.Default
            Return ""
        End Try


    End Function


    'Funcion que corrige las cadenas para comparar numeros al incorporar la Multiculturalidad de otros Idiomas
    Public Function CorrecionDecimal(ByVal Input As String) As String

        ' Swaps the decimal mark to match the current culture by replacing every occurrence of the
        ' other mark. Example: in a comma culture "3.25" becomes "3,25"; in a period culture
        ' "3,25" becomes "3.25". Thousands separators are not treated differently, so "1,234.5" in
        ' a period culture becomes "1.234.5". Nothing input throws, and the Catch returns the
        ' input unchanged.
        Try
            ' Only the comma is tested; every other culture separator leads to conversion toward a
            ' period.
            If System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator = "," Then
                CorrecionDecimal = Input.Replace(".", ",")
            Else
                CorrecionDecimal = Input.Replace(",", ".")
            End If

        Catch ex As Exception
            CorrecionDecimal = Input
        End Try


    End Function


    'Funcion para saber si un modelo de boya ha sido aniadida o no a lista
    Public Function Boya_YaExisteEn_dgvModelosBoya(NewFila As String) As Integer

        ' Returns the 1-based row number of the first grid row whose cells equal NewFila, or 0 if
        ' none matches, if the grid is empty, or on error. The row text joins every column except
        ' the last, each followed by a tab. NewFila must therefore hold the same values joined by
        ' tabs without a trailing tab. Example: with three columns, row values A,B,C become
        ' "A<TAB>B<TAB>", which matches NewFila "A<TAB>B".
        Try

            Dim Fila As String = ""

            Dim Numfilas As Integer = frmMain.dgvModelosBoya.Rows.Count
            If Numfilas = 0 Then
                Return 0
            End If

            For Ind = 0 To Numfilas - 1
                Fila = ""
                ' Columns.Count - 2 leaves out the final column, so two rows that differ only in
                ' that column count as the same model.
                For Ind2 = 0 To frmMain.dgvModelosBoya.Columns.Count - 2
                    Fila = Fila & frmMain.dgvModelosBoya.Rows(Ind).Cells(Ind2).Value & vbTab
                Next Ind2
                ' Appending a tab to NewFila matches the trailing tab that the loop adds after the
                ' last compared cell.
                If Fila = NewFila & vbTab Then
                    Boya_YaExisteEn_dgvModelosBoya = Ind + 1
                    Exit Function
                End If
            Next Ind
            Return 0

        Catch ex As Exception
            Return 0
        End Try

    End Function

    'Funcion para saber si un modelo de cadena ha sido aniadida o no a lista
    Public Function Cadena_YaExisteEn_dgvModelosCadena(NewFila As String) As Integer

        ' Same 1-based search as the buoy version, but every column of dgvModelosCadena is
        ' included, so NewFila must cover all columns joined by tabs. Returns 0 when absent, when
        ' the grid is empty, or on error.
        Try
            Dim Fila As String = ""
            Dim Numfilas As Integer = frmMain.dgvModelosCadena.Rows.Count
            If Numfilas = 0 Then
                Return 0
            End If

            For ind = 0 To Numfilas - 1
                Fila = ""
                ' Unlike the buoy search, this bound is Columns.Count - 1, so the last column is
                ' compared too.
                For ind2 = 0 To frmMain.dgvModelosCadena.Columns.Count - 1
                    Fila = Fila & frmMain.dgvModelosCadena.Rows(ind).Cells(ind2).Value & vbTab
                Next ind2
                If Fila = NewFila & vbTab Then
                    Return ind + 1
                End If
            Next ind
            Return 0

        Catch ex As Exception
            Return 0
        End Try

    End Function

    'Funcion para verificar si el Modelo de Boya existe en la Lista
    Public Function ModeloBoya_YaExisteEn_dgvModelosBoya(Modelo As String) As Integer

        ' Matches only the second column, index 1, against Modelo. It returns the 1-based row of
        ' the first match, so 0 means not found. For example, a match in the first row returns 1.
        Try
            Dim Numfilas As Integer = frmMain.dgvModelosBoya.Rows.Count
            If Numfilas = 0 Then
                Return 0
            End If

            For Ind = 0 To Numfilas - 1
                ' CStr turns an empty cell into an empty string, so an empty Modelo matches the
                ' first row with a blank model cell.
                If CStr(frmMain.dgvModelosBoya.Rows(Ind).Cells(1).Value) = Modelo Then
                    Return Ind + 1
                End If
            Next Ind

            Return 0

        Catch ex As Exception
            Return 0
        End Try

    End Function

    'Funcion para traspasar un fichero de lenguaje a la Memoria para traduccion del Programa
    Public Function Carga_Fichero_De_Lenguaje(nomFile As String) As Boolean

        ' Loads lang\<nomFile>.lng from the application folder without separator correction. It
        ' stores each numbered string in mvarCadenasRecursos, then relabels the interface, saves
        ' the language choice for the next start and moves the menu bar. It returns False when the
        ' file is empty or unreadable, or when any line throws during parsing.
        Try

            Dim indAct As Integer = 0
            Dim FicheroTodo As String = ""

            ' Leemos las cadenas
            FicheroTodo = Abrir_Leer_Fichero(My.Application.Info.DirectoryPath & "\lang\" & nomFile & ".lng", False)
            ' Abrir_Leer_Fichero returns an empty string on any failure, so this single test
            ' covers both a missing file and an empty one.
            If FicheroTodo.Length = 0 Then
                Return False
            End If

            ' The folder and extension are stripped again, so this normally stores nomFile itself.
            mvarIdiomaActual = IO.Path.GetFileNameWithoutExtension(My.Application.Info.DirectoryPath & "\lang\" & nomFile & ".lng")

            ' Paramos si no existen valores
            Dim Partes() As String = Split(FicheroTodo, vbCrLf)
            If Partes.Length = 0 Then
                Carga_Fichero_De_Lenguaje = False
                Exit Function
            End If

            ' Bypass para cuando se ha incorporado un nuevo valor y no existe en usuarios que no lo actualizan
            Dim datos() As String
            ' Each line is split on the tab. Lines without a tab, such as blank lines, are
            ' skipped. The first field is compared numerically with indAct, so a non-numeric
            ' identifier throws and the load returns False after a partial fill.
            For i As Integer = 0 To Partes.Length - 1 ' Para cada Codigo de Identificador
                datos = Split(Partes(i), vbTab)
                If datos.Length > 1 Then

                    ' Identifiers are expected in ascending order. A larger number grows the array
                    ' to exactly that index with ReDim Preserve, and any skipped numbers stay
                    ' Nothing. Example: lines numbered 1, 2 and 5 give an array of length 6 in
                    ' which slots 3 and 4 are Nothing.
                    If datos(0) > indAct Then
                        indAct = datos(0)
                        ReDim Preserve mvarCadenasRecursos(indAct)
                        mvarCadenasRecursos(indAct) = datos(1)
                    Else
                        mvarCadenasRecursos(indAct) = datos(1)
                    End If
                End If
            Next i

            ' Cambiamos las cadenas de pantalla
            CambiarIdiomaInterface()

            ' Actualizamos la clave del Registro para el proximo Inicio
            SaveSetting_LM("SimCad", "Config", "Leng", nomFile)

            ' Only these two exact names get the -4 offset for the menu bar's Left; every other
            ' language file gets 30.
            If nomFile = "Español" Or nomFile = "Spanish" Then
                frmMain.Barra_Menu.Left = -4
            Else
                frmMain.Barra_Menu.Left = 30
            End If

            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

    'Rutina que permite cambiar todos los literales de la aplicación al valor de idioma actualmente seleccionado
    Public Sub CambiarIdiomaInterface()

        ' With On Error Resume Next, any statement that fails is skipped and the next one runs. A
        ' short language file or a missing control therefore leaves that caption unchanged instead
        ' of stopping the relabelling.
        On Error Resume Next

        With frmMain

            .mnuArchivo.Text = mvarCadenasRecursos(1)
            .mnuNuevo.Text = mvarCadenasRecursos(2)
            .mnuAbrirSimulacion.Text = mvarCadenasRecursos(3)
            .mnuGuardarSimulacion.Text = mvarCadenasRecursos(4)
            .mnuImprimir.Text = mvarCadenasRecursos(5)
            .mnuInforme.Text = mvarCadenasRecursos(6)
            .mnuSalir.Text = mvarCadenasRecursos(7)
            .mnuHerramientas.Text = mvarCadenasRecursos(10)
            .mnuIdiomas.Text = mvarCadenasRecursos(12)
            .mnuActualizar.Text = mvarCadenasRecursos(569).Replace("?", "").Replace("¿", "")
            .mnuConfiguracion.Text = mvarCadenasRecursos(24)
            .mnuRutaBibliotecas.Text = mvarCadenasRecursos(13)
            .mnuAyuda.Text = mvarCadenasRecursos(15)
            .mnuAcercade.Text = mvarCadenasRecursos(16)
            .mnuRegistrarProducto.Text = mvarCadenasRecursos(14)
            .mnuEliminarRegistro.Text = mvarCadenasRecursos(521)
            .mnuContenido.Text = mvarCadenasRecursos(27)
            .mnuIndice.Text = mvarCadenasRecursos(28)
            .mnuBuscar.Text = mvarCadenasRecursos(29)
            .tabProyecto.Text = mvarCadenasRecursos(20)
            .tabBoyas.Text = mvarCadenasRecursos(21)
            .tabCadenas.Text = mvarCadenasRecursos(22)
            .tabSimulacion.Text = mvarCadenasRecursos(23)
            .tabConfiguracion.Text = mvarCadenasRecursos(24)
            .tabDinamica.Text = mvarCadenasRecursos(405)
            .tabDinamicaExtendida.Text = mvarCadenasRecursos(406)


            .gboxProyecto.Text = mvarCadenasRecursos(30)
            .gboxDatosOleaje.Text = mvarCadenasRecursos(31)
            .lblUbicacion.Text = mvarCadenasRecursos(32)
            .lblFecha.Text = mvarCadenasRecursos(33)
            .lblID.Text = mvarCadenasRecursos(34)
            .lblLatitud.Text = mvarCadenasRecursos(35)
            .lblLongitud.Text = mvarCadenasRecursos(36)
            .lblMarea.Text = mvarCadenasRecursos(37)
            .lblCaladoMedio.Text = mvarCadenasRecursos(38)
            .lblCondiciones.Text = mvarCadenasRecursos(39)

            ' The condition list is rebuilt from strings 40 to 42 while the chosen position is
            ' kept. The three entries must stay in the same order in every language file, or the
            ' saved index points to a different condition.
            Dim lastIndex As Integer = .cmbCondiciones.SelectedIndex
            Dim itemsList As List(Of String) = New List(Of String)

            itemsList.Add(mvarCadenasRecursos(40))
            itemsList.Add(mvarCadenasRecursos(41))
            itemsList.Add(mvarCadenasRecursos(42))
            .cmbCondiciones.DropDownListView.ItemHeight = 23
            .cmbCondiciones.DataSource = itemsList
            ' Setting -1 first and then the saved index reselects the same position after the new
            ' data source is attached. A previous value of -1 leaves nothing selected.
            .cmbCondiciones.SelectedIndex = -1
            .cmbCondiciones.SelectedIndex = lastIndex

            .lblHs.Text = mvarCadenasRecursos(43)
            .lblPw.Text = mvarCadenasRecursos(44)
            .lblLw.Text = mvarCadenasRecursos(45)
            .lblVw.Text = mvarCadenasRecursos(46)
            .lblVv.Text = mvarCadenasRecursos(47)
            .lblHs_Significante.Text = mvarCadenasRecursos(48)
            .lblFamiliaBoyas.Text = mvarCadenasRecursos(50)
            .btnCrearFamiliaBoyas.Text = mvarCadenasRecursos(51)
            .lblMd.Text = mvarCadenasRecursos(52)
            .btnEliminarFamiliaCadena.Text = mvarCadenasRecursos(53)


            .lblCaladoRecomendado.Text = mvarCadenasRecursos(54)
            .lblContrapesos.Text = mvarCadenasRecursos(55)
            .lblDiametroCadena.Text = mvarCadenasRecursos(56)
            .lblPc.Text = mvarCadenasRecursos(57)
            .lblCapacidadCadena.Text = mvarCadenasRecursos(58)
            .lblVolumenFlotador.Text = mvarCadenasRecursos(59)
            .lblDiametro.Text = mvarCadenasRecursos(60)
            .lblAlturaFocal.Text = mvarCadenasRecursos(61)
            .lblProfAmarre.Text = mvarCadenasRecursos(62)
            .lblSupCilindricaViento.Text = mvarCadenasRecursos(64)
            .lblSupPlanaViento.Text = mvarCadenasRecursos(65)
            .lblSupReticuladaViento.Text = mvarCadenasRecursos(66)
            .lblSupEsfericaViento.Text = mvarCadenasRecursos(67)
            .lblSupMarcasDiurnasViento.Text = mvarCadenasRecursos(68)
            .chkSmd.Text = mvarCadenasRecursos(69)
            .lblSupCilindricaAgua.Text = mvarCadenasRecursos(71)
            .lblSupPlanaAgua.Text = mvarCadenasRecursos(72)


            .lblPesoTotalBoya.Text = mvarCadenasRecursos(73)
            .btnEliminarBoya.Text = mvarCadenasRecursos(74)
            .btnAnyadirBoya.Text = mvarCadenasRecursos(75)
            .dgvModelosBoya.Columns(0).HeaderText = mvarCadenasRecursos(76)
            .dgvModelosBoya.Columns(1).HeaderText = mvarCadenasRecursos(77)

            .lblContr.Text = mvarCadenasRecursos(396)
            .lblEquip.Text = mvarCadenasRecursos(397)
            .lblM_t.Text = mvarCadenasRecursos(398)
            .btnDefinirEquip.Text = mvarCadenasRecursos(451)

            .lblCentroCarenaEnVacío.Text = mvarCadenasRecursos(530)
            .lblCentroGravedadBoya.Text = mvarCadenasRecursos(531)
            .lblInerciaBoyaRespectoCdg.Text = mvarCadenasRecursos(532)
            .lblDistancia_LineaFlotaciónVacio_OrigenCoord.Text = mvarCadenasRecursos(533)
            .lblErrorContrapeso.Text = mvarCadenasRecursos(543)
            .btnEditarBoya.Text = mvarCadenasRecursos(544)

            .lblFamiliaCadenas.Text = mvarCadenasRecursos(80)
            .btnCrearFamiliaCadenas.Text = mvarCadenasRecursos(81)

            .lblPesoKg.Text = mvarCadenasRecursos(82)
            .btnEliminarFamiliaCadena.Text = mvarCadenasRecursos(83)
            .lblDiametroEslabon.Text = mvarCadenasRecursos(84)
            .lblLongitudEslabon.Text = mvarCadenasRecursos(85)
            .lblAnchoeslabon.Text = mvarCadenasRecursos(86)
            .lblCargaRotura.Text = mvarCadenasRecursos(87)
            .lblCargaTrabajo.Text = mvarCadenasRecursos(88)
            .lblCalidadCadena.Text = mvarCadenasRecursos(89)
            .lblPrecioKg.Text = mvarCadenasRecursos(90)
            .btnEliminarCadena.Text = mvarCadenasRecursos(91)
            .btnAnyadirCadena.Text = mvarCadenasRecursos(92)
            .dgvModelosCadena.Columns(0).HeaderText = mvarCadenasRecursos(93)

            .lblModeloBoyaSimuladion.Text = mvarCadenasRecursos(96)
            .lblLH.Text = mvarCadenasRecursos(97)
            .lblReservaFlotabilidad.Text = mvarCadenasRecursos(98)
            .lblTc.Text = mvarCadenasRecursos(99)
            .lblRsc.Text = mvarCadenasRecursos(101)
            .lblPesoTotalCadena.Text = mvarCadenasRecursos(102)
            .lblPrecioTotalCadena.Text = mvarCadenasRecursos(103)
            .lblLongCadena.Text = mvarCadenasRecursos(104)
            .lblDiametroCadenaSimulacion.Text = mvarCadenasRecursos(105)
            .chkCalculoLongitudAutomatico.Text = mvarCadenasRecursos(106)
            .btnCalcularCadenaMinima.Text = mvarCadenasRecursos(107)
            .btnSimular.Text = mvarCadenasRecursos(108)

            .lblDensidadAire.Text = mvarCadenasRecursos(111)
            .lblDensidadAgua.Text = mvarCadenasRecursos(112)
            .lblCoefSupcilindricaAgua.Text = mvarCadenasRecursos(114)
            .lblCoefSupPlanaAgua.Text = mvarCadenasRecursos(115)
            .lblCoefSupCilindricaAire.Text = mvarCadenasRecursos(117)
            .lblCoefSupPlanaAire.Text = mvarCadenasRecursos(118)
            .lblCoefSupReticuladaAire.Text = mvarCadenasRecursos(119)
            .lblCoefSupEsfericaAire.Text = mvarCadenasRecursos(120)
            .lblCoefRoturaCadena.Text = mvarCadenasRecursos(122)
            .lblCoefReservaFlotabilidad.Text = mvarCadenasRecursos(123)
            .btnConfigXdefecto.Text = mvarCadenasRecursos(124)
            .lblVisibilidadDiseno.Text = mvarCadenasRecursos(126)
            .lblFactorServicio.Text = mvarCadenasRecursos(127)
            .lblFactorIluminanciaFondo.Text = mvarCadenasRecursos(128)
            .lblInerciaAgua.Text = mvarCadenasRecursos(129)
            .lblUmbralLuminancia.Text = mvarCadenasRecursos(130)
            .lblMargenResonancia.Text = mvarCadenasRecursos(476)
            .lblDesviacionTipica.Text = mvarCadenasRecursos(513)

            .Label42.Text = mvarCadenasRecursos(565)
            .Label43.Text = mvarCadenasRecursos(556)
            .Label44.Text = mvarCadenasRecursos(557)
            .Label45.Text = mvarCadenasRecursos(558)
            .Label47.Text = mvarCadenasRecursos(559)
            .Label46.Text = mvarCadenasRecursos(560)

            .btnEliminarFamiliaBoyas.Text = mvarCadenasRecursos(53)


            .lblModeloBoya_Dinamica.Text = mvarCadenasRecursos(96)
            .lblLH_Dinamica.Text = mvarCadenasRecursos(97)
            .lblReservaFlotabilidad_Dinamica.Text = mvarCadenasRecursos(98)
            .lblAnguloEscoraDinamica.Text = mvarCadenasRecursos(400)
            .btnCalculo_Dinamica.Text = mvarCadenasRecursos(401)

            .rbnMetodoEmpirico_D.Text = mvarCadenasRecursos(407)
            .rbnMetodoCorrelativo_D.Text = mvarCadenasRecursos(408)
            .rbnMetodoAestimado_D.Text = mvarCadenasRecursos(420)
            .rbnMetodoG_D.Text = mvarCadenasRecursos(421)

            .lblModeloBoya_DE.Text = mvarCadenasRecursos(96)
            .lblLH_DE.Text = mvarCadenasRecursos(97)
            .lblReservaFlotabilidad_DE.Text = mvarCadenasRecursos(98)
            .lblAngEscMedio_DE.Text = mvarCadenasRecursos(413)
            .lblModBaliza_DE.Text = mvarCadenasRecursos(415)
            .lblPerfilDiv_DE.Text = mvarCadenasRecursos(416)
            .btnPerfil.Text = mvarCadenasRecursos(417)
            .lblPotencia_DE.Text = mvarCadenasRecursos(418)
            .rbnMetodoAestimado_DE.Text = mvarCadenasRecursos(420)
            .rbnMetodoG_DE.Text = mvarCadenasRecursos(421)
            .btnCalculo_DE.Text = mvarCadenasRecursos(422)
            .gboxEstadisticaDinamica.Text = mvarCadenasRecursos(427)
            .lblConfT_DE.Text = mvarCadenasRecursos(428)
            .lblConfH_DE.Text = mvarCadenasRecursos(429)
            .lblTmin.Text = mvarCadenasRecursos(430)
            .lblTmed.Text = mvarCadenasRecursos(431)
            .lblTmax.Text = mvarCadenasRecursos(432)
            .lblHmed.Text = mvarCadenasRecursos(433)
            .lblHmax.Text = mvarCadenasRecursos(434)
            .rbnMetodoEmpirico_DE.Text = mvarCadenasRecursos(407)
            .rbnMetodoCorrelativo_DE.Text = mvarCadenasRecursos(408)
            .lblDistReq_DE.Text = mvarCadenasRecursos(436)
            .lblIntensidadRequerida_DE.Text = mvarCadenasRecursos(437)
            .lblAngEscLimite_DE.Text = mvarCadenasRecursos(438)

            .lblDisp_DE.Text = mvarCadenasRecursos(439)

            ModComun.AddTitleGbox(.gbox_DispDist_DE, mvarCadenasRecursos(435))
            ModComun.AddTitleGbox(.gboxBaliza_DE, mvarCadenasRecursos(414))
            ModComun.AddTitleGbox(.gboxBoya, mvarCadenasRecursos(95))
            ModComun.AddTitleGbox(.gboxBoya_DE, mvarCadenasRecursos(95))
            ModComun.AddTitleGbox(.gboxBoya_Dinamica, mvarCadenasRecursos(95))
            ModComun.AddTitleGbox(.gboxCadena, mvarCadenasRecursos(99))
            ModComun.AddTitleGbox(.gboxCentroRotacion_D, mvarCadenasRecursos(419))
            ModComun.AddTitleGbox(.gboxCentroRotacion_DE, mvarCadenasRecursos(419))
            ModComun.AddTitleGbox(.gboxDatosOleaje, mvarCadenasRecursos(31))
            ModComun.AddTitleGbox(.gboxEstadistica_Dinamica, mvarCadenasRecursos(409))
            ModComun.AddTitleGbox(.gboxEstadisticaDinamica, mvarCadenasRecursos(409))
            ModComun.AddTitleGbox(.gboxGraf01_DE, mvarCadenasRecursos(423))
            ModComun.AddTitleGbox(.gboxGraf02_DE, mvarCadenasRecursos(426))
            ModComun.AddTitleGbox(.gboxProyecto, mvarCadenasRecursos(30))
            ModComun.AddTitleGbox(.gboxResultados_DE, mvarCadenasRecursos(399))
            ModComun.AddTitleGbox(.gboxResultadosDinamica, mvarCadenasRecursos(399))
            ModComun.AddTitleGbox(.gboxSuperficieCorriente, mvarCadenasRecursos(70), 170)
            ModComun.AddTitleGbox(.gboxSuperficieviento, mvarCadenasRecursos(63), 170)

            ' gbox6 is kept inset inside gboxSuperficieviento, 14 pixels narrower and 8 pixels to
            ' the right, because the call above may change that box's size.
            .gbox6.Width = .gboxSuperficieviento.Width - 14
            .gbox6.Left = .gboxSuperficieviento.Left + 8

            ModComun.AddTitleGbox(.gboxDefPesoMuerto, mvarCadenasRecursos(552), 200)
            ModComun.AddTitleGbox(.gboxOleajeDinamicaAvanzada, mvarCadenasRecursos(553), 450)
            ModComun.AddTitleGbox(.gboxParametrosGenerales, mvarCadenasRecursos(110), 200)
            ModComun.AddTitleGbox(.gboxCoeficientesAgua, mvarCadenasRecursos(113), 200)
            ModComun.AddTitleGbox(.gboxCoeficientesAire, mvarCadenasRecursos(116), 200)
            ModComun.AddTitleGbox(.gboxCoeficientesOpticos, mvarCadenasRecursos(125), 200)
            ModComun.AddTitleGbox(.gboxCoeficientesCalculo, mvarCadenasRecursos(121), 200)
            ModComun.AddTitleGbox(.gboxConstantes, mvarCadenasRecursos(526), 200)
            ModComun.AddTitleGbox(.gboxCoeficientesSeg1, mvarCadenasRecursos(554), 200)


            ' Completamos las unidades de Velocidad con las correspondientes al Idioma activo
            Completar_Unidades_Velocidad()

            ' The help file depends on whether string 0 of the loaded file contains "English";
            ' every other language opens the Spanish help file.
            If Not InStr(mvarCadenasRecursos(0), "English") = 0 Then
                .HelpControl.HelpNamespace = My.Application.Info.DirectoryPath & "\help\SimcadHelp_ENG.chm"
            Else
                .HelpControl.HelpNamespace = My.Application.Info.DirectoryPath & "\help\SimcadHelp_ES.chm"
            End If

            ' The navigation buttons use the upper-case forms of the same strings as the tab
            ' captions, so both change together.
            .btnProyecto.Text = UCase(mvarCadenasRecursos(20))
            .btnBoya.Text = UCase(mvarCadenasRecursos(21))
            .btnFondeo.Text = UCase(mvarCadenasRecursos(22))
            .btnSimulacion.Text = UCase(mvarCadenasRecursos(23))
            .btnDinamica.Text = UCase(mvarCadenasRecursos(405))
            .btnDinamicaExt.Text = UCase(mvarCadenasRecursos(406))
            .btnConfiguracion.Text = UCase(mvarCadenasRecursos(24))

        End With

    End Sub

    'Rutina que mapea el acceso al array que contiene las cadenas de recursos para el idioma activo
    Public Function LoadResString(ByVal numRecurso As Integer) As String

        'MISMO COMPORTAMIENTO QUE EN VB6
        Try

            LoadResString = mvarCadenasRecursos(numRecurso)

        Catch ex As Exception
            LoadResString = "-"
        End Try

    End Function

    'Funcion que devuelve el maximo valor de un vector
    Public Function MaximoValor(VectorIn() As Decimal) As Decimal

        ' Linear scan that keeps the larger value. Example: {3, 7, 2} gives 7. An empty array or
        ' Nothing throws on VectorIn(0); the error is shown in a message box and the function
        ' returns 0, the Decimal default.
        Try

            ' Starting from the first element means the loop begins at index 1, and a one-element
            ' array returns that element.
            MaximoValor = VectorIn(0)

            For Ind As Integer = 1 To VectorIn.Length - 1
                If MaximoValor < VectorIn(Ind) Then MaximoValor = VectorIn(Ind)
            Next Ind

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Function

    'Funcion que devuelve el minimo valor de un vector
    Public Function MinimoValor(VectorIn() As Decimal) As Decimal

        ' Mirror of MaximoValor keeping the smaller value. Example: {3, 7, 2} gives 2. An empty
        ' array or Nothing shows the error and returns 0.
        Try

            MinimoValor = VectorIn(0)

            For Ind As Integer = 1 To VectorIn.Length - 1
                If MinimoValor > VectorIn(Ind) Then MinimoValor = VectorIn(Ind)
            Next Ind

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Function

    'Procesar el fichero del Equipamiento
    Public Sub Procesar_Equipamiento_dFicheroEquipamiento(ByVal Texto_in As String)


        ' Rebuilds mvarEquipamiento from the equipment configuration text. A line containing "["
        ' but neither "/" nor "Lastre" opens a section. A line without "[" or "Lastre" that splits
        ' into exactly two tab fields adds an item. A line starting with "Lastre" with two tab
        ' fields sets the extra ballast. NumLin is declared outside the Try so that the error
        ' message can report the line, counted from zero, where parsing stopped.
        Dim NumLin As Integer = 0

        Try

            Dim LiC() As String

            Dim NombreSeccion As String = ""
            Dim IndSec As Integer = -1
            Dim IndSubEq As Integer = -1
            Dim LastreAdicional As String = "0"

            ' The catalogue is cleared before parsing, so an empty input text leaves
            ' mvarEquipamiento as Nothing rather than keeping the old data.
            mvarEquipamiento = Nothing

            If Texto_in = "" Then Exit Sub

            ' The whole text is normalised once, so quantities parse with the current culture's
            ' separator through CSng.
            Texto_in = ModFunciones.CorrecionDecimal(Texto_in)

            ' Leemos línea por línea
            Dim L() As String = Split(Texto_in, vbCrLf)
            For NumLin = 0 To L.Length - 1

                If Not L(NumLin) = "" Then    'Ignoramos las líneas vacías

                    ' Example: "[Luces]" opens section "Luces" at the next index, and item
                    ' numbering restarts at 0 for that section.
                    If InStr(L(NumLin), "[") > 0 And InStr(L(NumLin), "/") = 0 And InStr(L(NumLin), "Lastre") = 0 Then ' Leemos una cabecera
                        NombreSeccion = Trim(L(NumLin)).Replace("[", "").Replace("]", "")
                        IndSec = IndSec + 1
                        IndSubEq = -1   ' Iniciamos la carga de Equipamiento
                        ' Vamos reescribiendo para extender
                        ReDim Preserve mvarEquipamiento(IndSec)
                        mvarEquipamiento(IndSec).NombreSeccion = NombreSeccion
                    ElseIf InStr(L(NumLin), "[") = 0 And InStr(L(NumLin), "Lastre") = 0 Then
                        ' Lines with no tab, or with more than one, are ignored silently. An item
                        ' line that appears before any section header uses index -1, throws, and
                        ' ends the parse with the line number shown.
                        LiC = Split(L(NumLin), vbTab)
                        If LiC.Length = 2 Then
                            'Valido el registro
                            IndSubEq = IndSubEq + 1
                            ReDim Preserve mvarEquipamiento(IndSec).Equipamiento(IndSubEq)
                            ' The display text embeds the quantity rounded to two decimals.
                            ' Example in a period culture: "Foco<TAB>12.5" becomes "Foco   (12.5
                            ' kg)" with Cantidad 12.5. Find later compares against this full text,
                            ' so saved simulations must store it in exactly this form.
                            mvarEquipamiento(IndSec).Equipamiento(IndSubEq).TextoEquip = LiC(0) & "   (" & Math.Round(CSng(LiC(1)), 2) & " kg)"
                            mvarEquipamiento(IndSec).Equipamiento(IndSubEq).Cantidad = CSng(LiC(1))
                            mvarEquipamiento(IndSec).Equipamiento(IndSubEq).Selected = False
                            mvarEquipamiento(IndSec).Equipamiento(IndSubEq).EsOriginal = True
                        End If
                    ElseIf InStr(L(NumLin), "Lastre") = 1 Then
                        ' Only the last valid "Lastre" line counts. The value stays as text until
                        ' it is stored on section 0 below.
                        LiC = Split(L(NumLin), vbTab)

                        If LiC.Length = 2 Then
                            LastreAdicional = LiC(1) ' Guardamos el valor
                        End If

                    End If
                End If
            Next NumLin

            ' The extra ballast is written only once, and only when at least one section exists; a
            ' file with no sections discards it.
            If Not IsNothing(mvarEquipamiento) Then
                If (mvarEquipamiento.Length > 0) Then
                    mvarEquipamiento(0).LastreAdicional = LastreAdicional
                End If
            End If

        Catch ex As Exception
            ' The title adds "(f" and the zero-based line number to message 452 so the failing
            ' line of the file can be found.
            MsgBox(ex.Message, MsgBoxStyle.Critical, mvarCadenasRecursos(452) & "(f" & NumLin & ")")
        End Try

    End Sub

    'Procesar el fichero del Equipamiento Utilizado durante el Proyecto
    Public Sub Procesar_Equipamiento_dFicheroSimulacion(ByVal TextoIn As String)

        ' En el fichero de simulacion cada sección de equipamiento lleva únicamente los realmente utilizados en segmentos separados por "###"
        Try

            ' Applies a simulation's saved equipment to the catalogue already loaded. The text
            ' splits on "###": segment 0 is the total ballast, segment 1 the extra ballast, and
            ' each later segment is "section<TAB>item<TAB>quantity". Matching items are marked
            ' selected. Unknown items or sections are appended with EsOriginal False so they can
            ' be told apart from catalogue entries.
            TextoIn = CorrecionDecimal(TextoIn)

            ' Every existing selection is cleared first, so only the items listed in this
            ' simulation end up selected.
            If Not IsNothing(mvarEquipamiento) Then
                If mvarEquipamiento.Length > 0 Then
                    For Ind = 0 To mvarEquipamiento.Length - 1
                        mvarEquipamiento(Ind).UnCheckAll() ' Desmarcamos todos los Equipamientos utilizados
                    Next Ind
                End If
            End If

            Dim TextoSec() As String = Split(TextoIn, "###")

            ' The total ballast text goes straight into txtEquip before any parsing, so it stays
            ' there even if a later step fails.
            frmMain.txtEquip.Text = TextoSec(0)

            Dim TextoEq() As String = Nothing
            Dim IndSeccion As Boolean = False   ' Para saber si la seccion existe en la coleccion

            ' Segments 0 and 1 are ballast values, so item segments start at index 2. Segments
            ' without exactly three tab fields are skipped.
            For Ind As Integer = 2 To TextoSec.Length - 1

                IndSeccion = False
                TextoEq = Split(TextoSec(Ind), vbTab)

                ' La linea contiene 3 unidades: NombreSeccion / Equipamiento / Cantidad
                'comprobamos si la seccion ya existe
                If TextoEq.Length = 3 Then

                    If Not IsNothing(mvarEquipamiento) Then
                        If mvarEquipamiento.Length > 0 Then
                            For IndSec = 0 To mvarEquipamiento.Length - 1
                                If mvarEquipamiento(IndSec).NombreSeccion = TextoEq(0) Then
                                    ' La procesamos
                                    IndSeccion = True
                                    ' Every section with a matching name is processed, because the
                                    ' loop does not stop at the first match. Find needs both the
                                    ' text and the quantity to match; a change in either one
                                    ' appends a new entry instead of selecting the old one.
                                    Dim indice As Integer = mvarEquipamiento(IndSec).Find(TextoEq(1), CDec(TextoEq(2)))
                                    If indice > -1 Then
                                        mvarEquipamiento(IndSec).Equipamiento(indice).Selected = True
                                    Else ' Si no lo encuentra lo añadimos específicamente añadido
                                        ' Offset is the current item count, so the ReDim adds
                                        ' exactly one slot at the end, or creates the first slot
                                        ' when the section has no items.
                                        Dim Offset As Integer = 0
                                        If Not IsNothing(mvarEquipamiento(IndSec).Equipamiento) Then Offset = mvarEquipamiento(IndSec).Equipamiento.Length
                                        ReDim Preserve mvarEquipamiento(IndSec).Equipamiento(Offset)
                                        mvarEquipamiento(IndSec).Equipamiento(Offset).TextoEquip = TextoEq(1)
                                        mvarEquipamiento(IndSec).Equipamiento(Offset).Cantidad = CSng(TextoEq(2))
                                        mvarEquipamiento(IndSec).Equipamiento(Offset).Selected = True
                                        mvarEquipamiento(IndSec).Equipamiento(Offset).EsOriginal = False
                                    End If
                                End If
                            Next IndSec
                        End If
                    End If

                    ' A section that is still unknown is appended with this first item. A later
                    ' segment naming the same section then finds it in the loop above and is
                    ' handled by the match branch.
                    If Not IndSeccion Then ' Si no existía la sección, la introducimos

                        Dim IndSec As Integer = 0
                        If Not IsNothing(mvarEquipamiento) Then IndSec = mvarEquipamiento.Length
                        ReDim Preserve mvarEquipamiento(IndSec) ' Ampliamos
                        mvarEquipamiento(IndSec).NombreSeccion = TextoEq(0)
                        ReDim Preserve mvarEquipamiento(IndSec).Equipamiento(0) '  ampliamos una posición para establecer los equipamientos que vamos cargando
                        mvarEquipamiento(IndSec).Equipamiento(0).TextoEquip = TextoEq(1)
                        mvarEquipamiento(IndSec).Equipamiento(0).Cantidad = CSng(TextoEq(2))
                        mvarEquipamiento(IndSec).Equipamiento(0).Selected = True
                        mvarEquipamiento(IndSec).Equipamiento(0).EsOriginal = False

                    End If
                End If

            Next Ind

            ' LastreSuma is converted from the text of segment 0. Input with fewer than two
            ' segments throws when reading segment 1; the message box appears after txtEquip and
            ' the selections have already been set.
            If Not IsNothing(mvarEquipamiento) Then
                If (mvarEquipamiento.Length > 0) Then
                    mvarEquipamiento(0).LastreSuma = TextoSec(0)
                    mvarEquipamiento(0).LastreAdicional = TextoSec(1)
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub


    'Subrutina que permite recoger el perfil de Divergencia de una baliza
    Public Sub Extraer_Perfil_Divergencia(txtFileIn As String, ByRef angulolimitedivergencia() As Decimal, ByRef luminosidaddivergencia() As Decimal)


        ' Reads the angle and intensity pairs that follow the "[Perfil Divergencia]" header into
        ' two parallel arrays of equal length. Both arrays are reset to Nothing first, so a
        ' missing header or the absence of numeric pairs leaves them Nothing. Reading stops at the
        ' first pair whose angle is negative.
        Try

            Dim ind1 As Integer

            angulolimitedivergencia = Nothing
            luminosidaddivergencia = Nothing

            'Extraemos el perfil de divergencia desde el fichero de la baliza
            ind1 = InStr(txtFileIn, "[Perfil Divergencia]")
            If ind1 = 0 Then Exit Sub

            ' The header is 20 characters long, and InStr and Mid are both 1-based, so ind1 + 20
            ' starts right after the header and the rest of that line becomes an empty first
            ' entry.
            txtFileIn = Mid(txtFileIn, ind1 + 20, txtFileIn.Length) ' Con esto nos cargamos la primera linea

            'Aseguramos el correcto formato decimal
            txtFileIn = CorrecionDecimal(txtFileIn)


            'Leemos linea a Linea
            Dim L() As String = Split(txtFileIn, vbCrLf)

            'Si viene vacío, salimos
            If L.Length = 0 Then
                Exit Sub
            End If

            'Formatemamos los valores leídos
            Dim C() As String = Nothing

            Dim indBucle As Integer = 0

            ' Every later line with exactly two numeric tab fields is read, including lines in any
            ' section that follows, until a negative angle ends the list. Example: "0<TAB>100",
            ' "5<TAB>80", "-1<TAB>0" give angles {0, 5} and intensities {100, 80}.
            For i = 0 To L.Length - 1

                C = Split(L(i), vbTab)
                If C.Length = 2 Then
                    If IsNumeric(C(0)) And IsNumeric(C(1)) Then

                        ' The angle text is compared numerically with 0 through implicit
                        ' conversion, which works here because IsNumeric has already accepted it.
                        If C(0) < 0 Then Exit For

                        ReDim Preserve angulolimitedivergencia(indBucle)
                        ReDim Preserve luminosidaddivergencia(indBucle)

                        angulolimitedivergencia(indBucle) = CDec(C(0))
                        luminosidaddivergencia(indBucle) = CDec(C(1))
                        indBucle = indBucle + 1

                    End If
                End If

            Next i


        Catch ex As Exception
            ' Conversion errors are shown under message title 463. Any pairs read before the error
            ' stay in the output arrays.
            MsgBox(ex.Message, MsgBoxStyle.Critical, mvarCadenasRecursos(463))
        End Try

    End Sub

End Module
