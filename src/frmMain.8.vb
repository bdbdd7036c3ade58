Imports FontAwesome.Sharp
Imports Newtonsoft.Json
Imports Syncfusion.Pdf
Imports Syncfusion.WinForms.Input.Enums
Imports simcad.Funciones
Imports Syncfusion.WinForms.Input




Partial Public Class frmMain
    Inherits Form

#Region "DELEGADOS"
    Delegate Sub Delegate_Generar_Enviar_Informe_24h()
#End Region

#Region "FUNCIONES AUXILIARES"

    ''' <summary>
    ''' Order matters here. The language strings must be loaded before any combo box or message
    ''' reads mvarCadenasRecursos, and Inicializar runs only after the licence has been accepted.
    ''' </summary>
    Private Async Function InicializarAplicacionAsync() As Task

        Try

            Simbolo_Decimal()

            frmInicial.Show()
            Mi_Sleep(2000)
            frmInicial.Close()

            Formatear_Botones_Menu()

            'ocultamos la barra de pestañas para que solo quede visible el conjunto de botones
            tabPrincipal.ItemSize = New Size(0, 1)
            ' Fixed size mode makes every tab header take ItemSize, so a height of 1 hides the
            ' headers and leaves only the menu buttons.
            tabPrincipal.SizeMode = TabSizeMode.Fixed


            ' When no data path is stored, the application's own folder is used.
            mvarRutaDatos = GetSetting_LM("SimCad", "Config", "Data", My.Application.Info.DirectoryPath)

            ' The resource array is emptied before the language file is loaded into it.
            ReDim mvarCadenasRecursos(0)
            'Carga en seco de las cadenas correspondientes al idioma.
            Carga_Fichero_De_Lenguaje(GetSetting_LM("SimCad", "Config", "Leng", "Español"))

            'comprobar si está activada la seguridad para programas que están en fase de pruebas
            Dim licenciaOK As Boolean = Await ComprobarSeguridad_Simplificada()
            ' A failed licence check ends the application before any control is filled.
            If Not licenciaOK Then
                End
            End If

            Inicializar()

            'damos formato a los botones
            DarFormato_BordeBotones(btnEditarBoya)
            DarFormato_BordeBotones(btnAnyadirBoya)
            DarFormato_BordeBotones(btnAnyadirCadena)
            DarFormato_BordeBotones(btnCalcularCadenaMinima)
            DarFormato_BordeBotones(btnCalculo_DE)
            DarFormato_BordeBotones(btnCalculo_Dinamica)
            DarFormato_BordeBotones(btnConfigXdefecto)
            DarFormato_BordeBotones(btnCrearFamiliaBoyas)
            DarFormato_BordeBotones(btnCrearFamiliaCadenas)
            DarFormato_BordeBotones(btnDefinirEquip)
            DarFormato_BordeBotones(btnEliminarBoya)
            DarFormato_BordeBotones(btnEliminarCadena)
            DarFormato_BordeBotones(btnEliminarFamiliaBoyas)
            DarFormato_BordeBotones(btnEliminarFamiliaCadena)
            DarFormato_BordeBotones(btnPerfil)
            DarFormato_BordeBotones(btnSimular)
            DarFormato_BordeBotones(btnXDefecto)


            ' cargamos las condiciones de trabajo de los vehículos: puerto, mar abierto...
            Dim lstCondiciones As New List(Of String)
            ' The order of these three strings fixes the index that is saved for the working
            ' conditions.
            lstCondiciones.Add(mvarCadenasRecursos(40))
            lstCondiciones.Add(mvarCadenasRecursos(41))
            lstCondiciones.Add(mvarCadenasRecursos(42))
            cmbCondiciones.DropDownListView.ItemHeight = 23
            cmbCondiciones.DataSource = lstCondiciones
            ' Setting -1 first makes the move to 0 always a change of index, even when 0 was
            ' already selected.
            cmbCondiciones.SelectedIndex = -1
            cmbCondiciones.SelectedIndex = 0

            '1- carga inicial de los distintos controles que soporta la interface de usuario

            ' muestra en listview los nombres de familias de boyas
            ' que hay almacenadas en el directorio de datos
            Dim lstFamiliaBoyas As New List(Of String)
            Dim ListadoFicherosBoyas() = ExtraerNombresArchivos(mvarRutaDatos, "*.cbm", True)
            ' When the search returns Nothing, only the message is shown and the combo box gets no
            ' data source.
            If ListadoFicherosBoyas Is Nothing Then
                MsgBox(mvarCadenasRecursos(25), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "SIMCAD")
            Else
                For i As Integer = 0 To ListadoFicherosBoyas.Length - 1
                    lstFamiliaBoyas.Add(ListadoFicherosBoyas(i))
                Next

                cmbFamiliaBoya.DropDownListView.ItemHeight = 23
                cmbFamiliaBoya.DataSource = lstFamiliaBoyas
                ' No boya family is preselected; the user must choose one.
                cmbFamiliaBoya.SelectedIndex = -1
            End If


            ' muestra en listview los nombres de familias de cadenas
            ' que hay almacenadas en el directorio de datos
            Dim lstFamiliaCadena As New List(Of String)
            Dim ListadoFicherosCadenas() = ExtraerNombresArchivos(mvarRutaDatos, "*.cfc", True)
            If ListadoFicherosCadenas Is Nothing Then
                MsgBox(mvarCadenasRecursos(26), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "SIMCAD")
            Else
                For i As Integer = 0 To ListadoFicherosCadenas.Length - 1
                    lstFamiliaCadena.Add(ListadoFicherosCadenas(i))
                Next

                cmbFamiliaCadenas.DropDownListView.ItemHeight = 23
                cmbFamiliaCadenas.DataSource = lstFamiliaCadena
                cmbFamiliaCadenas.SelectedIndex = -1
            End If

            'muestra en listview los nombres de familias de boya dinámica
            'que hay almacenadas en el directorio de datos
            Dim lstFamiliaBoyaDinamica As New List(Of String)
            Dim ListadoFicherosBoyaDinamica() = ExtraerNombresArchivos(mvarRutaDatos & "\data\pdd\", "*.pdd", False)
            If ListadoFicherosBoyaDinamica Is Nothing Then
                ' The message appears only for PRO, but the folder below is created for every
                ' licence so that it exists later.
                If TIPO_LICENCIA = EnuLicencias.VERSION_PRO Then
                    MsgBox(mvarCadenasRecursos(449), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "SIMCAD")
                End If

                ' accedemos al siguiente directorio, puede que aún no esté creado
                If Not IO.Directory.Exists(mvarRutaDatos & "\data\pdd\") Then
                    IO.Directory.CreateDirectory(mvarRutaDatos & "\data\pdd\")
                End If

            Else
                For i As Integer = 0 To ListadoFicherosBoyaDinamica.Length - 1
                    lstFamiliaBoyaDinamica.Add(ListadoFicherosBoyaDinamica(i))
                Next

                cmbModBaliza_DE.DropDownListView.ItemHeight = 23
                cmbModBaliza_DE.DataSource = lstFamiliaBoyaDinamica
                cmbModBaliza_DE.SelectedIndex = -1
                cmbModBaliza_DE.SelectedIndex = 0
            End If


            '2- tipos de moneda a usar
            Dim lstMoneda As New List(Of String)
            lstMoneda.Add("€")
            lstMoneda.Add("$")
            lstMoneda.Add("£")
            lstMoneda.Add("¥")
            lstMoneda.Add("?")
            cmbMoneda.DropDownListView.ItemHeight = 23
            cmbMoneda.DataSource = lstMoneda
            cmbMoneda.SelectedIndex = -1
            cmbMoneda.SelectedIndex = 0

            '3- tipo material
            Dim lstMaterial As New List(Of String)
            ' The density is part of the item text, and that text is what gets saved.
            lstMaterial.Add(mvarCadenasRecursos(131) & " 3 Kg/m3")
            lstMaterial.Add(mvarCadenasRecursos(132) & " 7.3 Kg/m3")
            lstMaterial.Add(mvarCadenasRecursos(133) & " 7.8 Kg/m3")
            cmbTipoMaterial.DropDownListView.ItemHeight = 23
            cmbTipoMaterial.DataSource = lstMaterial
            cmbTipoMaterial.SelectedIndex = 0

            '4- fiabilidad tensión
            Dim lstFiabilidadTensión As New List(Of String)
            ' These texts, such as "85 %", are saved as they are shown.
            lstFiabilidadTensión.Add("65 %")
            lstFiabilidadTensión.Add("85 %")
            lstFiabilidadTensión.Add("99 %")
            cmbConfiabilidadT.DropDownListView.ItemHeight = 23
            cmbConfiabilidadT.DataSource = lstFiabilidadTensión
            cmbConfiabilidadT.SelectedIndex = -1
            cmbConfiabilidadT.SelectedIndex = 0

            '5- fiabilidad humedad
            Dim lstFiabilidadHumedad As New List(Of String)
            lstFiabilidadHumedad.Add("0 %")
            lstFiabilidadHumedad.Add("90 %")
            lstFiabilidadHumedad.Add("99 %")
            lstFiabilidadHumedad.Add("100 %")
            cmbConfiabilidadH.DropDownListView.ItemHeight = 23
            cmbConfiabilidadH.DataSource = lstFiabilidadHumedad
            cmbConfiabilidadH.SelectedIndex = -1
            cmbConfiabilidadH.SelectedIndex = 0


            ' An empty title and no control box remove the caption buttons.
            Me.Text = String.Empty
            Me.ControlBox = False
            Me.DoubleBuffered = True
            ' Maximizing fills only the working area, so the taskbar stays visible.
            Me.MaximizedBounds = Screen.PrimaryScreen.WorkingArea

            Cargar_ToolTips()


            'marcamos las condiciones iniciales
            ActivateButton(btnBoya)
            ActivateButton(btnProyecto)

            ' deshabilitamos TODOS los paneles existentes
            ' hasta que el usuario pulse el botón correspondiente al panel con el que desea trabajar
            Habilitar_GroupBox_PorTabs(tabBoyas.Name, False)
            Habilitar_GroupBox_PorTabs(tabCadenas.Name, False)
            Habilitar_GroupBox_PorTabs(tabSimulacion.Name, False)
            Habilitar_GroupBox_PorTabs(tabDinamica.Name, False)
            Habilitar_GroupBox_PorTabs(tabDinamicaExtendida.Name, False)

            lnkVersionSw.Text = "Version  " + CTE_VERSION
            lnkVersionSw.Visible = True

            '2 de mayo de 2022. Comprobar nuevas actualizaciones
            Comprobar_Actualizaciones()

        Catch ex As Exception
            ' Any startup error skips the remaining steps, but the version label is still made
            ' visible.
            MsgBox("Load Error Main:   " & ex.Message, MsgBoxStyle.Critical, Nothing)
            lnkVersionSw.Visible = True
        End Try

    End Function

#End Region

    ''' <summary>
    ''' Comprobará los datos introducidos por el usuario y si los datos
    ''' son correctos pasará a guardarlos.
    ''' </summary>
    Private Async Sub mnuGuardarSimulacion_Click(sender As Object, e As EventArgs) Handles mnuGuardarSimulacion.Click

        ' The Try covers the whole save, so any exception only shows its message and leaves no
        ' partial file from this handler.
        Try

            ' The licence is checked again on every save. End stops the whole application at once,
            ' so nothing after it runs.
            Dim licenciaOK As Boolean = Await ComprobarSeguridad_Simplificada()
            If Not licenciaOK Then
                End
            End If

            ' Both data checks must pass; otherwise the handler ends without writing anything.
            If Estan_Todos_Los_DatosNecesarios(False) Then

                If Estan_Todos_Los_DatosNecesarios_Panel_Dinamica_Extendida(False) Then

                    Dim strProject As String = ""
                    Dim strDatos_Boya As String = ""
                    Dim strDatos_Cadena As String = ""
                    Dim strDatos_Simulacion As String = ""
                    Dim strConfiguracion As String = ""
                    Dim strDatos_Dinamica As String = ""
                    Dim strDatos_Dinamica_Extendida As String = ""


                    ' The project file is plain text in tagged sections with one value per line
                    ' and no keys, so a value's position alone identifies it. Adding, removing or
                    ' reordering a line shifts every later value, and a text containing a line
                    ' break does the same.
                    strProject = "[project]" & vbNewLine

                    strProject = strProject & txtUbicacion.Text & vbNewLine
                    strProject = strProject & txtFecha.Text & vbNewLine
                    strProject = strProject & txtID.Text & vbNewLine
                    strProject = strProject & txtLat.Text & vbNewLine
                    strProject = strProject & txtLong.Text & vbNewLine
                    strProject = strProject & txtMarea.Text & vbNewLine
                    strProject = strProject & txtCal.Text & vbNewLine

                    strProject = strProject & txt2xH_s_corr.Text & vbNewLine
                    strProject = strProject & txtT_o_avg.Text & vbNewLine
                    strProject = strProject & txtL_o_avg.Text & vbNewLine
                    strProject = strProject & txtVv.Text & vbNewLine
                    strProject = strProject & txtVw.Text & vbNewLine
                    ' The index is stored rather than the text, so the value does not depend on
                    ' the language. It is -1 when nothing is selected.
                    strProject = strProject & cmbCondiciones.SelectedIndex & vbNewLine
                    strProject = strProject & lnkUdVelocidad_Vw.Text & vbNewLine
                    strProject = strProject & lnkUdVelocidad_Vv.Text & vbNewLine

                    strProject = strProject & txtH_s_corr.Text & vbNewLine

                    strProject = strProject & "[/project]"


                    'equipamiento instalado en la boya
                    Dim strEquipInstalado As String = ""
                    ' All the equipment goes on a single line with entries separated by "###". The
                    ' two ballast values come first and are written only once, from element 0. For
                    ' example, ballast 10 and 5 plus one selected item "Luz" with quantity 2 in
                    ' section "Tope" gives "10###5###Tope<Tab>Luz<Tab>2###". If mvarEquipamiento
                    ' is Nothing, Length throws, the catch shows the message and no file is
                    ' written.
                    For i = 0 To mvarEquipamiento.Length - 1
                        If i = 0 Then
                            strEquipInstalado = strEquipInstalado & mvarEquipamiento(0).LastreSuma & "###"
                            strEquipInstalado = strEquipInstalado & mvarEquipamiento(0).LastreAdicional & "###"
                        End If

                        ' A section with no equipment array is skipped, but element 0 still
                        ' supplies the ballast values.
                        If Not IsNothing(mvarEquipamiento(i).Equipamiento) Then
                            For j = 0 To mvarEquipamiento(i).Equipamiento.Length - 1

                                ' Only the selected items are written; unselected ones leave no
                                ' trace in the file.
                                If mvarEquipamiento(i).Equipamiento(j).Selected Then

                                    strEquipInstalado = strEquipInstalado & mvarEquipamiento(i).NombreSeccion & vbTab &
                                                mvarEquipamiento(i).Equipamiento(j).TextoEquip & vbTab &
                                                mvarEquipamiento(i).Equipamiento(j).Cantidad & "###"
                                End If
                            Next
                        End If
                    Next


                    ' recopilamos los datos de la boya que estén presentes
                    ' Tipo, Material, Función, Tipo de peso, dimensiones y sujeción de cadena
                    strDatos_Boya = "[boya]" & vbNewLine

                    ' If no family is selected, an empty line is written so the positions do not
                    ' shift.
                    strDatos_Boya = strDatos_Boya & cmbFamiliaBoya.SelectedItem & vbNewLine

                    strDatos_Boya = strDatos_Boya & txtMd.Text & vbNewLine

                    strDatos_Boya = strDatos_Boya & txtD_f.Text & vbNewLine

                    strDatos_Boya = strDatos_Boya & txtHf.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & txtPt.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & txtDaa.Text & vbNewLine

                    strDatos_Boya = strDatos_Boya & txtPcmx.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & txtPcmn.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & txtCcad.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & txtDcmx.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & txtDcmn.Text & vbNewLine

                    strDatos_Boya = strDatos_Boya & txtPcmn.Text & vbNewLine

                    strDatos_Boya = strDatos_Boya & txtPam.Text & vbNewLine

                    strDatos_Boya = strDatos_Boya & txtCmr.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & txtCxr.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & txtSvc.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & txtSvp.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & txtSvr.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & txtSve.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & txtSmd.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & txtSac.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & txtSap.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & nudPc.Value & vbNewLine

                    '--------------------------------------------------
                    ' fichero con la imagen asociada a la boya
                    strDatos_Boya = strDatos_Boya & txtImgBoya.Text & vbNewLine

                    strDatos_Boya = strDatos_Boya & txtContr.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & txtEquip.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & txtM_t.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & nudNumContr.Value & vbNewLine
                    strDatos_Boya = strDatos_Boya & txtPesoContr.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & txtC_vac.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & txtG_m.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & txtI_b_G.Text & vbNewLine
                    strDatos_Boya = strDatos_Boya & txtW_vac.Text & vbNewLine

                    strDatos_Boya = strDatos_Boya & strEquipInstalado & vbNewLine

                    strDatos_Boya = strDatos_Boya & "[/boya]"

                    '-------------------------------------------------------------

                    strDatos_Cadena = "[cadena]" & vbNewLine

                    strDatos_Cadena = strDatos_Cadena & cmbFamiliaCadenas.SelectedItem & vbNewLine

                    strDatos_Cadena = strDatos_Cadena & txtD.Text & vbNewLine
                    strDatos_Cadena = strDatos_Cadena & txtLe.Text & vbNewLine
                    strDatos_Cadena = strDatos_Cadena & txtB.Text & vbNewLine
                    strDatos_Cadena = strDatos_Cadena & txtWm.Text & vbNewLine
                    strDatos_Cadena = strDatos_Cadena & txtGr.Text & vbNewLine
                    strDatos_Cadena = strDatos_Cadena & txtTr.Text & vbNewLine
                    strDatos_Cadena = strDatos_Cadena & txtTt.Text & vbNewLine

                    '--------------------------------------------------
                    ' fichero con la imagen asociada a la cadena
                    strDatos_Cadena = strDatos_Cadena & txtImgCadena.Text & vbNewLine
                    '--------------------------------------------------

                    strDatos_Cadena = strDatos_Cadena & cmbTipoMaterial.Text & vbNewLine
                    strDatos_Cadena = strDatos_Cadena & "[/cadena]"

                    '-------------------------------------------------------------

                    strDatos_Simulacion = "[simulacion]" & vbNewLine

                    strDatos_Simulacion = strDatos_Simulacion & txtLongitudCadena.Text & vbNewLine

                    ' 1- Cálculo automático de la longitud de la cadena
                    ' 0- Cálculo manual
                    If chkCalculoLongitudAutomatico.CheckState = CheckState.Checked Then
                        strDatos_Simulacion = strDatos_Simulacion & "1" & vbNewLine
                    Else
                        strDatos_Simulacion = strDatos_Simulacion & "0" & vbNewLine
                    End If

                    strDatos_Simulacion = strDatos_Simulacion & "[/simulacion]"

                    ' datos probabilísticos
                    strConfiguracion = "[configuracion]" & vbNewLine

                    strConfiguracion = strConfiguracion & txtDa.Text & vbNewLine
                    strConfiguracion = strConfiguracion & txtP_as.Text & vbNewLine
                    strConfiguracion = strConfiguracion & txtCvc.Text & vbNewLine
                    strConfiguracion = strConfiguracion & txtCvp.Text & vbNewLine
                    strConfiguracion = strConfiguracion & txtCvr.Text & vbNewLine
                    strConfiguracion = strConfiguracion & txtCve.Text & vbNewLine

                    strConfiguracion = strConfiguracion & txtCac.Text & vbNewLine
                    strConfiguracion = strConfiguracion & txtCap.Text & vbNewLine

                    strConfiguracion = strConfiguracion & nudCrc.Value & vbNewLine

                    strConfiguracion = strConfiguracion & txtCrf.Text & vbNewLine
                    strConfiguracion = strConfiguracion & txtCS_Protegido.Text & vbNewLine
                    strConfiguracion = strConfiguracion & txtCS_MarAbto.Text & vbNewLine
                    strConfiguracion = strConfiguracion & txtCS_Expuesto.Text & vbNewLine

                    strConfiguracion = strConfiguracion & txtDh.Text & vbNewLine
                    strConfiguracion = strConfiguracion & txtFF.Text & vbNewLine
                    strConfiguracion = strConfiguracion & nudVisibilidadDiseno.Text & vbNewLine

                    strConfiguracion = strConfiguracion & txtFactorServicio.Text & vbNewLine

                    strConfiguracion = strConfiguracion & txtFactorIluminanciaFondo.Text & vbNewLine

                    strConfiguracion = strConfiguracion & txtK_i_a.Text & vbNewLine

                    strConfiguracion = strConfiguracion & txtUmbralLuminancia.Text & vbNewLine
                    strConfiguracion = strConfiguracion & txtMargenResonancia.Text & vbNewLine
                    strConfiguracion = strConfiguracion & txtDesviacionTipica.Text & vbNewLine
                    strConfiguracion = strConfiguracion & "[/configuracion]"


                    strDatos_Dinamica = "[dinamica]" & vbNewLine

                    ' datos del método a emplear (operacional, 24 horas...)
                    ' método para calcular el periodo de la balanza
                    If TIPO_LICENCIA <> EnuLicencias.VERSION_LIGHT Then
                        strDatos_Dinamica = strDatos_Dinamica & rbnMetodoAestimado_D.Checked & vbNewLine

                        ' método para calcular el periodo de la cadena
                        strDatos_Dinamica = strDatos_Dinamica & rbnMetodoG_D.Checked & vbNewLine

                        ' método empírico para calcular el coeficiente de avance
                        strDatos_Dinamica = strDatos_Dinamica & rbnMetodoEmpirico_D.Checked & vbNewLine

                        ' método correlativo para calcular el coeficiente de avance
                        strDatos_Dinamica = strDatos_Dinamica & rbnMetodoCorrelativo_D.Checked & vbNewLine
                    End If

                    strDatos_Dinamica = strDatos_Dinamica & "[/dinamica]"

                    strDatos_Dinamica_Extendida = "[dinamica_extendida]" & vbNewLine

                    ' para la dinámica extendida, también deberán guardarse los datos
                    ' correspondientes a dicha opción
                    If TIPO_LICENCIA = EnuLicencias.VERSION_PRO Then
                        ' modelo de baliza
                        strDatos_Dinamica_Extendida = strDatos_Dinamica_Extendida & cmbModBaliza_DE.Text & vbNewLine

                        ' factor de potencia del sistema
                        strDatos_Dinamica_Extendida = strDatos_Dinamica_Extendida & txtFactPotencia_DE.Text & vbNewLine

                        ' tipo de dinámica 
                        ' método para calcular el periodo de la balanza
                        strDatos_Dinamica_Extendida = strDatos_Dinamica_Extendida & rbnMetodoAestimado_DE.Checked & vbNewLine

                        ' método para calcular el periodo de la cadena
                        strDatos_Dinamica_Extendida = strDatos_Dinamica_Extendida & rbnMetodoG_DE.Checked & vbNewLine

                        ' coeficiente de confianza en la tensión del cabo
                        strDatos_Dinamica_Extendida = strDatos_Dinamica_Extendida & cmbConfiabilidadT.Text & vbNewLine

                        ' coeficiente de confianza en la humedad
                        strDatos_Dinamica_Extendida = strDatos_Dinamica_Extendida & cmbConfiabilidadH.Text & vbNewLine

                        strDatos_Dinamica_Extendida = strDatos_Dinamica_Extendida & rbnMetodoEmpirico_DE.Checked & vbNewLine
                        strDatos_Dinamica_Extendida = strDatos_Dinamica_Extendida & rbnMetodoCorrelativo_DE.Checked & vbNewLine

                        'distancia requerida (metros)
                        strDatos_Dinamica_Extendida = strDatos_Dinamica_Extendida & txtDistReq_DE.Text & vbNewLine
                    End If

                    strDatos_Dinamica_Extendida = strDatos_Dinamica_Extendida & "[/dinamica_extendida]"

                    ' establecemos el filtro a mostrar en la caja de diálogos
                    sfdGuardarFichero.Filter = mvarCadenasRecursos(159)

                    ' establecemos un nombre por defecto al fichero, éste será la
                    ' ubicación del proyecto
                    sfdGuardarFichero.FileName = txtUbicacion.Text & ".msm"

                    ' comprobamos si existe la carpeta 'proyectos'
                    Dim Ruta_Proyecto As String = mvarRutaDatos
                    ' The folder is created before the dialog is pointed at it as the initial
                    ' directory.
                    If Not My.Computer.FileSystem.DirectoryExists(Ruta_Proyecto & "\proyectos") Then
                        My.Computer.FileSystem.CreateDirectory(Ruta_Proyecto & "\proyectos")
                    End If

                    Ruta_Proyecto = mvarRutaDatos & "\proyectos"
                    sfdGuardarFichero.InitialDirectory = Ruta_Proyecto

                    ' If the dialog is cancelled, nothing is written and no message is shown.
                    If sfdGuardarFichero.ShowDialog(Me) = DialogResult.OK Then

                        ' recogemos el nombre del fichero con sus datos absolutos
                        Dim strNombreFichero As String
                        strNombreFichero = sfdGuardarFichero.FileName

                        ' The check looks anywhere in the name, so "puerto.msm.bak" is kept as it
                        ' is, while "puerto" becomes "puerto.msm".
                        If Not strNombreFichero.Contains(".msm") Then
                            strNombreFichero = strNombreFichero & ".msm"
                        End If

                        Dim strInforme As String
                        ' Each closing tag is followed by two line breaks, which leaves one empty
                        ' line between sections.
                        strInforme = strProject & vbNewLine & vbNewLine &
                            strDatos_Boya & vbNewLine & vbNewLine &
                            strDatos_Cadena & vbNewLine & vbNewLine &
                            strDatos_Simulacion & vbNewLine & vbNewLine &
                            strConfiguracion & vbNewLine & vbNewLine &
                            strDatos_Dinamica & vbNewLine & vbNewLine &
                            strDatos_Dinamica_Extendida

                        ' False overwrites an existing file with the same name instead of
                        ' appending to it.
                        My.Computer.FileSystem.WriteAllText(strNombreFichero,
                                                            strInforme, False)

                        MsgBox(mvarCadenasRecursos(160) & vbNewLine & strNombreFichero, 0 Or MsgBoxStyle.Information)

                    End If

                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Inversa de mnuGuardarSimulacion_Click: devuelve a la pantalla un proyecto guardado. Cada
    ''' sección va entre su etiqueta y su cierre, con un valor por línea en el orden en que se
    ''' escribió. Los valores se ponen por los mismos caminos que al teclearlos (familia elegida en
    ''' su combo, modelo pulsado en la tabla...), para que los paneles queden habilitados igual.
    ''' </summary>
    Private Sub Procesar_Simulacion_dFichero(ByVal Datos As String)

        Try

            ' Líneas de una sección: lo que hay entre "[nombre]" y "[/nombre]". Si falta una
            ' sección salta al Catch antes de tocar ningún campo.
            Dim Seccion As Func(Of String, String()) = Function(Nombre) Split(Split(Split(Datos, "[" & Nombre & "]" & vbNewLine)(1), "[/" & Nombre & "]")(0), vbNewLine)

            Dim P() As String = Seccion("project")
            Dim B() As String = Seccion("boya")
            Dim C() As String = Seccion("cadena")
            Dim S() As String = Seccion("simulacion")
            Dim Cf() As String = Seccion("configuracion")
            Dim D() As String = Seccion("dinamica")
            Dim DE() As String = Seccion("dinamica_extendida")

            '[project]
            txtUbicacion.Text = P(0)
            txtFecha.Text = P(1)
            txtID.Text = P(2)
            txtLat.Text = P(3)
            txtLong.Text = P(4)
            txtMarea.Text = P(5)
            txtCal.Text = P(6)
            txt2xH_s_corr.Text = P(7)
            txtT_o_avg.Text = P(8)
            txtL_o_avg.Text = P(9)
            ' las unidades van antes que las velocidades, y el KeyUp rehace las conversiones
            ' desde la unidad guardada, como al teclearlas
            lnkUdVelocidad_Vw.Text = P(13)
            lnkUdVelocidad_Vv.Text = P(14)
            txtVv.Text = P(10)
            txtVw.Text = P(11)
            txtVv_KeyUp(txtVw, Nothing)
            txtVv_KeyUp(txtVv, Nothing)
            cmbCondiciones.SelectedIndex = P(12)
            txtH_s_corr.Text = P(15)
            ' al salir de los campos del proyecto se habilita el panel de la boya
            Activar_Pestanya_Boyas(txtUbicacion, Nothing)

            ' La configuración va antes de la simulación, que la usa
            '[configuracion]
            txtDa.Text = Cf(0)
            txtP_as.Text = Cf(1)
            txtCvc.Text = Cf(2)
            txtCvp.Text = Cf(3)
            txtCvr.Text = Cf(4)
            txtCve.Text = Cf(5)
            txtCac.Text = Cf(6)
            txtCap.Text = Cf(7)
            nudCrc.Value = Cf(8)
            txtCrf.Text = Cf(9)
            txtCS_Protegido.Text = Cf(10)
            txtCS_MarAbto.Text = Cf(11)
            txtCS_Expuesto.Text = Cf(12)
            txtDh.Text = Cf(13)
            txtFF.Text = Cf(14)
            nudVisibilidadDiseno.Value = Cf(15)
            txtFactorServicio.Text = Cf(16)
            txtFactorIluminanciaFondo.Text = Cf(17)
            txtK_i_a.Text = Cf(18)
            txtUmbralLuminancia.Text = Cf(19)
            txtMargenResonancia.Text = Cf(20)
            txtDesviacionTipica.Text = Cf(21)

            '[boya]
            ' el manejador del combo carga los modelos de la familia (y el equipamiento del
            ' fichero); se pulsa el modelo guardado en la tabla y después se ponen los valores
            ' guardados, que el usuario pudo cambiar
            cmbFamiliaBoya.SelectedItem = B(0)
            Dim Fila As Integer = ModeloBoya_YaExisteEn_dgvModelosBoya(B(1))
            If Fila > 0 Then
                dgvModelosBoya.CurrentCell = dgvModelosBoya.Item(0, Fila - 1)
                dgvModelosBoya_Click(dgvModelosBoya, Nothing)
            End If

            txtMd.Text = B(1)
            txtD_f.Text = B(2)
            txtHf.Text = B(3)
            txtPt.Text = B(4)
            txtDaa.Text = B(5)
            txtPcmx.Text = B(6)
            txtPcmn.Text = B(7)
            txtCcad.Text = B(8)
            txtDcmx.Text = B(9)
            txtDcmn.Text = B(10)
            ' B(11) repite txtPcmn
            txtPam.Text = B(12)
            txtCmr.Text = B(13)
            txtCxr.Text = B(14)
            txtSvc.Text = B(15)
            txtSvp.Text = B(16)
            txtSvr.Text = B(17)
            txtSve.Text = B(18)
            txtSmd.Text = B(19)
            txtSac.Text = B(20)
            txtSap.Text = B(21)
            ' límites del contrapeso desde sus campos, como al salir de ellos
            Actualizar_ContrapesosInstalados(txtPcmx, Nothing)
            nudPc.Value = B(22)
            txtImgBoya.Text = B(23)
            ' número y peso unitario antes que los totales que se calculan con ellos
            nudNumContr.Value = B(27)
            txtPesoContr.Text = B(28)
            txtContr.Text = B(24)
            txtC_vac.Text = B(29)
            txtG_m.Text = B(30)
            txtI_b_G.Text = B(31)
            txtW_vac.Text = B(32)
            Procesar_Equipamiento_dFicheroSimulacion(B(33))
            txtEquip.Text = B(25)
            txtM_t.Text = B(26)

            '[cadena]
            cmbFamiliaCadenas.SelectedItem = C(0)
            ' en la tabla Tt va antes que Tr; en el fichero, al revés
            Fila = Cadena_YaExisteEn_dgvModelosCadena(Join({C(0), C(1), C(2), C(3), C(4), C(5), C(7), C(6)}, vbTab))
            If Fila > 0 Then
                dgvModelosCadena.CurrentCell = dgvModelosCadena.Item(0, Fila - 1)
                dgvModelosCadena_Click(dgvModelosCadena, Nothing)
            End If

            txtD.Text = C(1)
            txtLe.Text = C(2)
            txtB.Text = C(3)
            txtWm.Text = C(4)
            txtGr.Text = C(5)
            txtTr.Text = C(6)
            txtTt.Text = C(7)
            txtImgCadena.Text = C(8)
            cmbTipoMaterial.SelectedItem = C(9)

            '[simulacion]
            ' se simula como al teclear la longitud o marcar el cálculo automático; eso habilita
            ' los paneles de dinámica según la licencia y deja sus datos por defecto
            txtLongitudCadena.Text = S(0)
            chkCalculoLongitudAutomatico.Checked = (S(1) = "1")
            Realizar_Simulacion()

            ' Las líneas de la dinámica y de la dinámica extendida sólo están si la licencia con
            ' la que se guardó las escribía
            '[dinamica]
            If D.Length > 4 Then
                rbnMetodoAestimado_D.Checked = D(0)
                rbnMetodoG_D.Checked = D(1)
                rbnMetodoEmpirico_D.Checked = D(2)
                rbnMetodoCorrelativo_D.Checked = D(3)
            End If

            '[dinamica_extendida]
            If DE.Length > 9 Then
                cmbModBaliza_DE.SelectedItem = DE(0)
                txtFactPotencia_DE.Text = DE(1)
                rbnMetodoAestimado_DE.Checked = DE(2)
                rbnMetodoG_DE.Checked = DE(3)
                cmbConfiabilidadT.SelectedItem = DE(4)
                cmbConfiabilidadH.SelectedItem = DE(5)
                rbnMetodoEmpirico_DE.Checked = DE(6)
                rbnMetodoCorrelativo_DE.Checked = DE(7)
                txtDistReq_DE.Text = DE(8)
            End If

        Catch ex As Exception
            ' un fichero sin las secciones o las líneas que escribe el guardado
            MsgBox(mvarCadenasRecursos(163), MsgBoxStyle.Exclamation)
        End Try

    End Sub

End Class
