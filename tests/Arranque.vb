Imports System.Reflection

''' <summary>
''' Starts the program behind its licence check, as a test must: the default frmMain of the
''' current thread (the one the modules use) is created without being shown, the language file is
''' loaded and Inicializar runs on a data folder of the test's own; then the lists that the start
''' fills after the check are filled the same way. The licence check itself never runs here.
''' </summary>
Public Module Arranque

    ''' <summary>The program's settings file (SaveSetting_LM/GetSetting_LM of "SimCad", "Config").</summary>
    Public ReadOnly Ajustes As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Brimetix", "SimCadConfig.io")

    ''' <summary>
    ''' A new default frmMain for each test: My.Forms keeps one per thread, and what a test leaves
    ''' in it must not reach the next.
    ''' </summary>
    Public Function Principal() As frmMain
        Global.simcad.My.MyProject.Forms.frmMain = Nothing
        Dim f As frmMain = Global.simcad.My.MyProject.Forms.frmMain
        TIPO_LICENCIA = 0

        Dim Carpeta As String = Path.Combine(Path.GetTempPath(), "simcad-pruebas-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(Carpeta, "data", "eqp"))
        File.WriteAllText(Path.Combine(Carpeta, "data", "eqp", "equipamiento.eqp"),
                          "[Luces]" & vbCrLf & "Linterna" & vbTab & "12.5" & vbCrLf & "Radar" & vbTab & "3" & vbCrLf & "Lastre" & vbTab & "0" & vbCrLf)
        f.mvarRutaDatos = Carpeta
        ' Donde el programa nunca ha corrido, su primera escritura crea el fichero de ajustes y le pide
        ' a Windows permisos que Mono no da: el mensaje esperaría un Aceptar. Se crea vacío antes.
        Directory.CreateDirectory(Path.GetDirectoryName(Ajustes))
        If Not File.Exists(Ajustes) Then File.WriteAllText(Ajustes, "")
        Llamar(f, "Simbolo_Decimal")
        ReDim mvarCadenasRecursos(0)
        Carga_Fichero_De_Lenguaje(GetSetting_LM("SimCad", "Config", "Leng", "Español"))
        Llamar(f, "Inicializar")

        ' Lo que el arranque rellena tras la comprobación de licencia
        f.cmbCondiciones.DataSource = New List(Of String) From {mvarCadenasRecursos(40), mvarCadenasRecursos(41), mvarCadenasRecursos(42)}
        f.cmbCondiciones.SelectedIndex = 0
        f.cmbMoneda.DataSource = New List(Of String) From {"€", "$"}
        f.cmbTipoMaterial.DataSource = New List(Of String) From {mvarCadenasRecursos(131) & " 3 Kg/m3", mvarCadenasRecursos(132) & " 7.3 Kg/m3", mvarCadenasRecursos(133) & " 7.8 Kg/m3"}
        f.cmbConfiabilidadT.DataSource = New List(Of String) From {"65 %", "85 %", "99 %"}
        f.cmbConfiabilidadH.DataSource = New List(Of String) From {"0 %", "90 %", "99 %", "100 %"}
        Return f
    End Function

    ''' <summary>
    ''' Calls a member of the program that it keeps private.
    ''' </summary>
    Public Function Llamar(Objeto As Object, Metodo As String, ParamArray Argumentos() As Object) As Object
        Return Objeto.GetType().GetMethod(Metodo, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(Objeto, Argumentos)
    End Function

End Module
