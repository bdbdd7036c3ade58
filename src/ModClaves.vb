Module ModClaves

    'Tipo de licencia activa: 0 básica, 1 dinámica, 2 dinámica extendida. Hasta validar una licencia solo se concede la básica.
    Public TIPO_LICENCIA As Integer = 0

    'Claves del registro para los contadores de la licencia sin conexión
    Public Const cadRegResets As String = "SimCadRes"
    Public Const cadRegFecha As String = "SimCadFec"

    Public Enum eTipo_Licencia
        Standard = 0
        Enginering = 2
    End Enum

    Public Enum EnuLicencias
        VERSION_LIGHT = 0
        VERSION_PRO = 2
    End Enum

End Module
