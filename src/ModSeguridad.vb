Imports System.Security.AccessControl
Imports System.Security.Principal
Imports System.IO
Imports System.Text
Imports System.Net
Imports System.Management
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Threading
Imports System.Reflection
Imports System.Security.Cryptography
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Net.Http


''' <summary>
''' Checks and records the program's license state, using two schemes side by side. The older path
''' (LicenciaActual_Valida, DevolverDiasDemo) unscrambles a serial with DesencriptarKey, ties it to
''' the registered user data and processor ID through MD5-derived sums, and derives a days value in
''' ComprobarKey_Final_o_Demo. It also logs every serial in a reversed text file. The newer path
''' (ComprobarSeguridad_Simplificada) reads a token-style key from the per-user registry and
''' validates it online when a connection exists; offline, it limits use by a ciphered start counter
''' and a ciphered last-online date, then reads feature flags from the token payload. Both paths
''' persist values through SaveSetting_LM/GetSetting_LM, plain "Key: value" files under the common
''' application data folder, and through CifrarFecha/CifrarTexto, which must stay in step with
''' DESCifrarFecha/DESCifrarTexto and CalcularCheckSum.
''' </summary>
Module ModSeguridad

    ''' <summary>
    ''' Imported from the Windows sensor API; HayInternet reads a result above zero as a live
    ''' network.
    ''' </summary>
    Private Declare Function IsNetworkAlive Lib "SENSAPI.DLL" (ByRef lpdwFlags As Long) As Long

    ''' <summary>
    ''' Serial that skips decryption and the days check in LicenciaActual_Valida and makes
    ''' DevolverDiasDemo return 0.
    ''' </summary>
    Private KEY_UNIVERSAL_REGISTRO As String = "UNIVERSAL_REGISTRATION_KEY_PLACEHOLDER"

    ''' <summary>
    ''' Downloads a page expected to hold only an integer and returns True when that integer is 100
    ''' or less, e.g. "100" gives True and "101" gives False; an empty body, a non-numeric body or
    ''' any network failure gives False.
    ''' </summary>
    Public Function ProteccionXVersionHTTP() As Boolean
        Try

            Dim request As HttpWebRequest = HttpWebRequest.Create("http://www.versions.example/uploads/version.html")
            Dim reader As New IO.StreamReader(request.GetResponse.GetResponseStream)
            Dim html As String = reader.ReadToEnd
            If html <> "" Then
                If 100 < CInt(html) Then
                    Return False
                Else
                    Return True
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Any failure loading or calling the sensor API, such as the DLL being absent, is caught and
    ''' reported as no connection.
    ''' </summary>
    Public Function HayInternet() As Boolean
        Try
            Dim desc As Long
            If (IsNetworkAlive(desc) > 0) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Returns True unconditionally, so callers get no check from it.
    ''' </summary>
    Public Function ComprobarSeguridad() As Boolean
        Return True
    End Function


    ''' <summary>
    ''' Validates a classic serial and writes the days value into DiasDemo. Failures are signalled
    ''' with Err.Raise and turned into a message in the Catch block, keyed on Err.Number. Returns
    ''' True only when the serial is new to the history file and DiasDemo is zero or more.
    ''' </summary>
    Public Function LicenciaActual_Valida(ByVal Serial As String, ByRef DiasDemo As Integer) As Boolean



        Try
            Dim CodigoOut As String = ""
            Dim FechaOut As String = ""
            Dim app_uso As String = ""
            DiasDemo = 0

            ' Short serials raise 96, which the Catch block turns into a silent False without
            ' stamping the failure date.
            If Serial.Length < 10 Then Err.Raise(96)

            ' The universal serial bypasses decryption and the hardware binding; its DiasDemo
            ' stays 0, which counts as valid further down.
            If Serial <> KEY_UNIVERSAL_REGISTRO Then

                '--- Desencriptamos el serial que nos llega
                Dim ResultadoError As Byte = DesencriptarKey(Serial, CodigoOut, FechaOut)

                'error 97 : Codigo Erroneo o Manipulado. Desencriptado incorrecto
                If ResultadoError = 1 Then Err.Raise(97)

                'error 98 : Codigo incorrecto o manipulado. Salida correcta pero checkd erroneo
                If ResultadoError = 2 Then Err.Raise(98)

                'error 99 : Codigo no válido. 
                If ResultadoError = 3 Then Err.Raise(99)

                'error 94 : Codigo no válido. Manipulacion del string en entrada
                If ResultadoError = 4 Then Err.Raise(94)


                '--- leemos del registo local, key, idunico PC y fecha instalación
                app_uso = GetSetting_LM("SimCad", "Reg", "key", "")
                Dim SerialOut As String = app_uso

                If SerialOut = "" Then
                    'Si no tenemos ningun serial instalado asignamos una instalacion nueva 
                    'para ello modificamos la fechavencimiento de la validez a ayer, 
                    SerialOut = DateAdd(DateInterval.Day, -1, Now)
                Else
                    'Disponemos de un serial instalado.
                    Dim DES_Key As String = ""
                    SerialOut = ""
                    Call DesencriptarKey(app_uso, DES_Key, SerialOut)
                End If

                '---- finalmente comprobamos la vigencia
                DiasDemo = ComprobarKey_Final_o_Demo(CodigoOut)

            Else
                DiasDemo = 0
            End If

            ' A serial already in the history file with a non-zero days value, or any error
            ' reading that file, counts as a reused key and raises 103; LicenciaActual_EnFichero
            ' also records serials it has not seen before.
            If LicenciaActual_EnFichero(Serial) = False Then
                '---- Siempre actualizamos el fichero de sercial para no perder el valor del dia de fecha de instalación
                If app_uso <> Serial Then
                    ' Registers the serial and stamps the current date in three places, each
                    ' ciphered with CifrarFecha; for the universal serial app_uso is never read,
                    ' so it stays empty and this runs on every call.
                    SaveSetting_LM("SimCad", "Reg", "key", Serial)
                    SaveSetting_LM("SimCad", "Reg", "FIns", CifrarFecha(Now))
                    SaveSetting_LM("WebResoS", "Config", "dinst", CifrarFecha(Now))
                    SaveSetting_LM("WebResoS", "Config", "duej", CifrarFecha(Now))
                End If
            Else
                Err.Raise(103)
            End If

            ' A negative DiasDemo, including the -1 that ComprobarKey_Final_o_Demo returns on its
            ' own failure, raises 102.
            If DiasDemo < 0 Then
                'error 102 : Validez del 0, instaladas demos sucesivas. 
                Err.Raise(102)
            ElseIf DiasDemo >= 0 Then
                Return True
            End If


        Catch ex As Exception

            ' Err.Raise inside the Try lands here with Err.Number set; any other exception number
            ' matches no branch and skips the message.
            If Err.Number = 94 Then
                '   error 94 no hay licencia valida
                MsgBox(mvarCadenasRecursos(348), MsgBoxStyle.Critical)
            ElseIf Err.Number = 95 Then
                '    error 95 : No se ha podido encontrar el registro de seguridad YEST
                MsgBox(mvarCadenasRecursos(342), MsgBoxStyle.Critical)
            ElseIf Err.Number = 96 Then
                Return False
            ElseIf Err.Number = 97 Then
                '    error 97 : Codigo Erroneo o Manipulado. Desencriptado incorrecto
                MsgBox(mvarCadenasRecursos(349), MsgBoxStyle.Critical)
            ElseIf Err.Number = 98 Then
                '    error 98 : codigo incorrecto o manipulado. Salida correcta pero checkd erroneo
                MsgBox(mvarCadenasRecursos(344), MsgBoxStyle.Critical)
            ElseIf Err.Number = 99 Then
                '    error 99 : codigo no válido. 
                MsgBox(mvarCadenasRecursos(345), MsgBoxStyle.Critical)
            ElseIf Err.Number = 100 Then
                '    error 100 : codigo no válido. Manipulacion del string de entrada
                MsgBox(mvarCadenasRecursos(350), MsgBoxStyle.Critical)
            ElseIf Err.Number = 102 Then
                '    error 102 :instalacion de una demo. 
                MsgBox(mvarCadenasRecursos(347), MsgBoxStyle.Critical)
            ElseIf Err.Number = 103 Then
                '    error 103 :instalacion de una key en una resolucion. 
                MsgBox(mvarCadenasRecursos(357), MsgBoxStyle.Critical)
            End If

            ' Every failure except 96 stamps the current date as "duej" before returning False.
            SaveSetting_LM("WebResoS", "Config", "duej", CifrarFecha(Now))
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Reverses the serial scrambling. Returns 0 when the embedded blocks match this PC's
    ''' registration data, 1 on a bad checksum, 2 on a hardware mismatch, 3 on any exception and 4
    ''' on empty input. codigoOut and FechaOut are filled before the hardware comparison, so they
    ''' hold values even when 2 is returned.
    ''' </summary>
    Public Function DesencriptarKey(ByVal CodigoIn As String, ByRef codigoOut As String, Optional ByRef FechaOut As String = "") As Byte
        '---------------------------------------------------------------------------------------
        ' Procedure : DesencriptarKey
        ' Date      : 19/03/2012
        ' Purpose   : Función que devuelve el código de control desencriptado a partir del
        '           : serial tomado de entrada
        '---------------------------------------------------------------------------------------
        '

        Try



            ' Empty input returns 4, which the caller maps to error 94.
            If CodigoIn = "" Then Return 4

            Dim tamaño_dato As Long = 4

            ' Moves the first three characters to the end, e.g. "ABCDEFGH" becomes "DEFGHABC",
            ' then replaces the last two characters with "==" so the text decodes as padded
            ' Base64; a decode failure gives "", which then fails the checksum step.
            CodigoIn = Mid(CodigoIn, 4, CodigoIn.Length - 3) + Mid(CodigoIn, 1, 3)
            CodigoIn = Mid(CodigoIn, 1, CodigoIn.Length - 2) + "=="
            CodigoIn = DecodeText(CodigoIn)

            ' VerificarCheckSum compares the two characters that end one position before the end
            ' of the decoded text with the checksum of everything before the last three
            ' characters.
            If VerificarCheckSum(CodigoIn) = False Then
                Return 1     'codigo de control erroneo
            End If

            ' Drops the three trailing control characters before unmasking.
            CodigoIn = Mid(CodigoIn, 1, CodigoIn.Length - 3)     'se prepara el dato para desencriptYear
            ' The mask is Frase1's text cut to the data length and left-padded with "x" when
            ' shorter; each character is XORed with the mask character at the same position.
            Dim ClaveEncriptacion As String = Mid(Frase1, 1, CodigoIn.Length).PadLeft(CodigoIn.Length, "x")
            Dim DatoEnTrabajo As String = CodigoIn
            CodigoIn = ""

            'primero se destoca
            For i As Integer = 1 To DatoEnTrabajo.Length
                CodigoIn = CodigoIn & Chr(Asc(Mid(DatoEnTrabajo, i, 1)) Xor Asc(Mid(ClaveEncriptacion, i, 1)))
            Next


            ' Undoes a five-character grouping: each full group keeps three characters and turns
            ' its last two hex digits into one character, e.g. "abc41" becomes "abcA". A shorter
            ' tail is copied unchanged, so 23 characters give four groups of 4 plus a 3-character
            ' tail, 19 in all.
            Dim modular As Integer = CodigoIn.Length Mod 5
            DatoEnTrabajo = CodigoIn
            CodigoIn = ""
            'luego se desconstruye el binario
            For i As Integer = 1 To DatoEnTrabajo.Length - modular Step 5
                CodigoIn = CodigoIn & Mid(DatoEnTrabajo, i, 3) & Chr(Convert.ToInt32(Mid(DatoEnTrabajo, i + 3, 2), 16))
            Next

            If modular > 0 Then
                CodigoIn = CodigoIn & Mid(DatoEnTrabajo, DatoEnTrabajo.Length - modular + 1, modular)
            End If


            'invertimos todo el string
            CodigoIn = StrReverse(CodigoIn)

            'y restauramos los datos
            DatoEnTrabajo = CodigoIn
            CodigoIn = ""
            ' Reverses every four-character block in place, e.g. "DCBAHGFE" becomes "ABCDEFGH"; a
            ' final block shorter than four is reversed too.
            For i As Integer = 1 To DatoEnTrabajo.Length Step 4
                CodigoIn = CodigoIn & StrReverse(Mid(DatoEnTrabajo, i, 4))
            Next


            ' Fields sit at fixed offsets: four 4-character blocks (the first and third stored
            ' reversed), a 6-character code at positions 17 to 22 stored reversed, and a date at
            ' 23 to 30.
            Dim InteresC1 As String = StrReverse(Mid(CodigoIn, 1, tamaño_dato))
            Dim InteresC2 As String = Mid(CodigoIn, 5, tamaño_dato)
            Dim InteresC3 As String = StrReverse(Mid(CodigoIn, 9, tamaño_dato))
            Dim InteresC4 As String = Mid(CodigoIn, 13, tamaño_dato)
            ' codigoOut is the number ComprobarKey_Final_o_Demo subtracts from; the date that
            ' follows is returned as two, two and four characters joined by hyphens, e.g.
            ' "01022024" gives "01-02-2024".
            codigoOut = StrReverse(Mid(CodigoIn, 17, tamaño_dato + 2))

            'según la especificación estas acciones que se realizan ahora sólo tienen sentido
            'en la creación y desencriptamiento del Serial Universal

            FechaOut = Mid(CodigoIn, 23, 2) & "-" & Mid(CodigoIn, 25, 2) & "-" & Mid(CodigoIn, 27, 4)

            'DEBIDO A NEGLIGENCIAS DE UNIR UNA FUNCIÓN CON OTRA, CONLLEVARA QUE SE TUVIERA QUE DEJAR ESTE CÓDIGO ARCAICO Y REDUNDANTE
            Dim hardware_info1 As String = ""
            Dim hardware_info2 As String = ""
            Dim hardware_info3 As String = ""

            ' Builds the local side of the comparison from the first four characters of the
            ' processor ID and of the registered name, company and email, each right-padded with
            ' spaces to four.
            Dim idprocesador As String = Mid(ExtraerIDProcesador(), 1, tamaño_dato).PadRight(4, " ")
            Call ObtenerDatosRegistroUsuario(hardware_info1, hardware_info2, hardware_info3)
            hardware_info1 = Mid(hardware_info1, 1, tamaño_dato).PadRight(4, " ")
            hardware_info2 = Mid(hardware_info2, 1, tamaño_dato).PadRight(4, " ")
            hardware_info3 = Mid(hardware_info3, 1, tamaño_dato).PadRight(4, " ")

            ' The serial's four blocks and the four local fields are each hashed with MD5 over the
            ' system default encoding, so matching blocks give equal sums.
            Dim preBitStream_A As String = InteresC1 & InteresC2 & InteresC3 & InteresC4
            Dim preBitStream_B As String = hardware_info1 & hardware_info2 & hardware_info3 & idprocesador


            Dim md5 As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()
            Dim suma_par_a As Long = 0
            Dim suma_par_b As Long = 0
            Dim hash1 As Byte() = md5.ComputeHash(System.Text.Encoding.Default.GetBytes(preBitStream_A))
            Dim hash2 As Byte() = md5.ComputeHash(System.Text.Encoding.Default.GetBytes(preBitStream_B))

            ' For each of the eight byte pairs, Asc of a two-digit hex string is the code of its
            ' first digit only, so bytes 0x3F and 0xA0 add 51 * 97 = 4947; the sums, not the
            ' hashes, are compared.
            For i As Integer = 0 To hash1.Length - 1 Step 2
                suma_par_a = suma_par_a + Asc(hash1(i).ToString("x2")) * Asc(hash1(i + 1).ToString("x2"))
                suma_par_b = suma_par_b + Asc(hash2(i).ToString("x2")) * Asc(hash2(i + 1).ToString("x2"))
            Next

            ' Equal sums return 0; different sums return 2, which the caller raises as 98.
            If suma_par_a <> suma_par_b Then
                Return 2
            Else
                Return 0
            End If
        
        Catch ex As Exception
            ' Exceptions, such as a group whose last two characters are not hex digits, surface as
            ' 3.
            Return 3
        End Try

    End Function

    ''' <summary>
    ''' Keeps a history of every serial seen on this machine in one text file stored reversed.
    ''' Returns True when the serial is already listed with a non-zero days value, and False after
    ''' recording a new serial.
    ''' </summary>
    Private Function LicenciaActual_EnFichero(ByVal Serial As String) As Boolean
        Try

            Dim FicheroTexto As String = ""
            ' Creates the shared folder when absent so the first write does not fail on a missing
            ' directory.
            Dim PathSeguridadGeneral As String = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\Brimetix"
            If Not My.Computer.FileSystem.DirectoryExists(PathSeguridadGeneral) Then
                My.Computer.FileSystem.CreateDirectory(PathSeguridadGeneral)
            End If
            Dim FichSeguridadGeneral As String = PathSeguridadGeneral & "\" & "brimetix1.io"


            If File.Exists(FichSeguridadGeneral) Then
                'Si el fichero existe lo leemos
                FicheroTexto = My.Computer.FileSystem.ReadAllText(FichSeguridadGeneral, System.Text.Encoding.UTF7)
                FicheroTexto = StrReverse(FicheroTexto)

                ' A listed serial is reported as used only when ComprobarKey_Final_o_Demo gives a
                ' non-zero value, including its -1 for a non-numeric key; a listed key giving
                ' exactly 0 returns False.
                If InStr(FicheroTexto, Serial) > 0 Then
                    If ComprobarKey_Final_o_Demo(Serial) <> 0 Then
                        Return True
                    End If
                Else
                    ' The new serial is appended after a CRLF and the whole text is re-reversed,
                    ' so the file stays in reversed form.
                    FicheroTexto = FicheroTexto & vbCrLf & Serial
                    FicheroTexto = StrReverse(FicheroTexto)
                    My.Computer.FileSystem.WriteAllText(FichSeguridadGeneral, FicheroTexto, False)
                End If

            Else
                'Si el fichero no existe lo creamos todo nuevo
                Serial = StrReverse(Serial)
                ' First serial on this machine: the file is created holding just that serial,
                ' reversed.
                My.Computer.FileSystem.WriteAllText(FichSeguridadGeneral, Serial, False)
            End If

            Return False

        Catch ex As Exception
            ' Any I/O error is reported as True, which the caller treats as a reused key (error
            ' 103).
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Reduces a product derived from ExtraerIDUnicoPC to at most six digits and returns the key as
    ''' an integer minus that number; LicenciaActual_Valida stores the result in DiasDemo, where
    ''' zero or more passes and a negative value fails.
    ''' </summary>
    Private Function ComprobarKey_Final_o_Demo(ByVal Key_in As String) As Integer
        '---------------------------------------------------------------------------------------
        ' Procedure : ComprobarKey_Final_o_Demo
        ' Date      : 29/03/2012
        '---------------------------------------------------------------------------------------
        '
        Try


            Dim NumeroBucle As Integer
            Dim ValorKeySegunPC As Double = 1

            Dim CadenaValorKeySegunPC As String = ExtraerIDUnicoPC()
            ' Multiplies, for each position n, log(n*c(n)) - log((n+1)*c(n+1)) +
            ' log((n+2)*c(n+2)), where c(k) is the code of the character at zero-based index k
            ' (Substring then Asc reads only its first character); indexes reach length minus 4,
            ' so the last three characters never affect the product.
            For NumeroBucle = 1 To CadenaValorKeySegunPC.Length - 6
                ValorKeySegunPC = ValorKeySegunPC * (Math.Log(NumeroBucle * Asc(CadenaValorKeySegunPC.Substring(NumeroBucle))) _
                 - Math.Log((NumeroBucle + 1) * Asc(CadenaValorKeySegunPC.Substring(NumeroBucle + 1))) _
                 + Math.Log((NumeroBucle + 2) * Asc(CadenaValorKeySegunPC.Substring(NumeroBucle + 2))))
            Next
            ' Strips the exponent marker, sign, decimal and group separators and every zero digit
            ' from the product's text, then keeps the first six digits, e.g. 12.0345 gives
            ' "12345"; a product of 0 leaves an empty string, so CLng throws and -1 is returned.
            Dim ValorDevuelto As String = CLng(Mid(CStr(ValorKeySegunPC).Replace("E+", "").Replace("-", "").Replace(".", "").Replace(",", "").Replace(CStr(0), ""), 1, 6))
            ' A non-numeric key, or one beyond Integer range, throws and returns -1.
            Return CInt(Key_in) - CInt(ValorDevuelto)


        Catch ex As Exception
            Return -1
        End Try


    End Function


    ''' <summary>
    ''' Ciphers a date as ten characters dd-MM-yyyy. The steps are: XOR with Frase2's mask, Base64,
    ''' remove the padding, reverse the text, append a two-character checksum of the reversed text,
    ''' and put the "=" padding back at the end. DESCifrarFecha undoes these steps in reverse order.
    ''' Returns "" when Fecha_in is not a date.
    ''' </summary>
    Public Function CifrarFecha(ByVal Fecha_in As String) As String


        Try

            Randomize()

            Dim FechaCifrada As String
            Fecha_in = Format(CDate(Fecha_in), "dd-MM-yyyy")

            Dim ClaveEncriptacion As String = Mid(Frase2, 1, Fecha_in.Length).PadLeft(Fecha_in.Length, "x")
            Dim DatoEnTrabajo As String = Fecha_in
            FechaCifrada = ""

            For i As Integer = 1 To DatoEnTrabajo.Length
                FechaCifrada = FechaCifrada & Chr(Asc(Mid(DatoEnTrabajo, i, 1)) Xor Asc(Mid(ClaveEncriptacion, i, 1)))
            Next


            ' EncodeText encodes one extra zero byte, so the ten date characters become 11 bytes,
            ' that is 16 Base64 characters with one "="; the decoders strip that Chr(0).
            FechaCifrada = EncodeText(FechaCifrada)

            Dim NumeroIgualesFinales As Integer = FechaCifrada.Count(Function(c As Char) c = "=")

            FechaCifrada = StrReverse(FechaCifrada.Replace("=", ""))

            FechaCifrada = FechaCifrada & CalcularCheckSum(FechaCifrada) & New String("="c, NumeroIgualesFinales)

            Return FechaCifrada
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Same scheme as CifrarFecha for arbitrary text, without date formatting; a number passed in,
    ''' such as 1, is converted to its text first.
    ''' </summary>
    Public Function CifrarTexto(ByVal TextoIn As String) As String

        Try

            Randomize()

            Dim TextoCifrado As String

            Dim ClaveEncriptacion As String = TextoIn
            ClaveEncriptacion = Mid(Frase2, 1, TextoIn.Length).PadLeft(TextoIn.Length, "x")
            Dim DatoEnTrabajo As String = TextoIn
            TextoCifrado = ""

            For i As Integer = 1 To DatoEnTrabajo.Length
                TextoCifrado = TextoCifrado & Chr(Asc(Mid(DatoEnTrabajo, i, 1)) Xor Asc(Mid(ClaveEncriptacion, i, 1)))
            Next


            TextoCifrado = EncodeText(TextoCifrado)

            Dim NumeroIgualesFinales As Integer = TextoCifrado.Count(Function(c As Char) c = "=")

            TextoCifrado = StrReverse(TextoCifrado.Replace("=", ""))

            TextoCifrado = TextoCifrado & CalcularCheckSum(TextoCifrado) & New String("="c, NumeroIgualesFinales)

            Return TextoCifrado
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Expects CifrarFecha output. It counts and removes the "=", checks the last two characters
    ''' against the checksum of the rest, then reverses, restores the padding, decodes, drops zero
    ''' bytes, unmasks and returns the first ten characters. Returns "" on a checksum mismatch or
    ''' any failure.
    ''' </summary>
    Public Function DESCifrarFecha(ByVal Fecha_in As String) As String

        Try



            Dim n As Integer = Fecha_in.Count(Function(c As Char) c = "=")

            Fecha_in = Fecha_in.Replace("=", "")
            ' For a string shorter than two characters the Mid call throws and the Catch returns
            ' "".
            If CalcularCheckSum(Mid(Fecha_in, 1, Len(Fecha_in) - 2)) = Mid(Fecha_in, Len(Fecha_in) - 1, 2) Then
                'se desecha el codigo del final
                Fecha_in = Mid(Fecha_in, 1, Len(Fecha_in) - 2)

                Fecha_in = StrReverse(Fecha_in) & New String("="c, n)

                Fecha_in = DecodeText(Fecha_in)


                ' Removes the zero byte that EncodeText added, so the mask length matches the
                ' original characters.
                Fecha_in = Fecha_in.Replace(Chr(0), "")

                Dim ClaveEncriptacion As String = Mid(Frase2, 1, Fecha_in.Length).PadLeft(Fecha_in.Length, "x")
                Dim DatoEnTrabajo As String = Fecha_in
                Fecha_in = ""

                For i As Integer = 1 To DatoEnTrabajo.Length
                    Fecha_in = Fecha_in & Chr(Asc(Mid(DatoEnTrabajo, i, 1)) Xor Asc(Mid(ClaveEncriptacion, i, 1)))
                Next

                Return Mid(Fecha_in, 1, 10)
            End If

            Return ""
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Counterpart of CifrarTexto, identical to DESCifrarFecha except that the whole unmasked text
    ''' is returned; a "" result is not numeric, which ComprobarSeguridad_Simplificada treats as a
    ''' tampered counter.
    ''' </summary>
    Public Function DESCifrarTexto(ByVal TextoIn As String) As String

        Try


            Dim n As Integer = TextoIn.Count(Function(c As Char) c = "=")

            TextoIn = TextoIn.Replace("=", "")
            If CalcularCheckSum(Mid(TextoIn, 1, Len(TextoIn) - 2)) = Mid(TextoIn, Len(TextoIn) - 1, 2) Then
                'se desecha el codigo del final
                TextoIn = Mid(TextoIn, 1, Len(TextoIn) - 2)

                TextoIn = StrReverse(TextoIn) & New String("="c, n)

                TextoIn = DecodeText(TextoIn)


                TextoIn = TextoIn.Replace(Chr(0), "")


                Dim ClaveEncriptacion As String = Mid(Frase2, 1, TextoIn.Length).PadLeft(TextoIn.Length, "x")
                Dim DatoEnTrabajo As String = TextoIn
                TextoIn = ""

                For i As Integer = 1 To DatoEnTrabajo.Length
                    TextoIn = TextoIn & Chr(Asc(Mid(DatoEnTrabajo, i, 1)) Xor Asc(Mid(ClaveEncriptacion, i, 1)))
                Next


                Return TextoIn
            End If
            Return ""
        Catch ex As Exception
            Return ""
        End Try
    End Function


    ''' <summary>
    ''' Queries WMI's Win32_Processor class and returns the ProcessorID of the last processor
    ''' listed; "" comes back when the query fails or lists nothing, because disposing the unset
    ''' loop variable then throws into the Catch.
    ''' </summary>
    Public Function ExtraerIDProcesador() As String


        Dim cpuIDa2Arreglada As String = ""


        Try
            Dim searcher1 As New Management.ManagementObjectSearcher("Select * From Win32_Processor")
            Dim coleccion As Management.ManagementObjectCollection = searcher1.Get()
            Dim objeto1 As Management.ManagementObject
            For Each objeto1 In coleccion


                cpuIDa2Arreglada = objeto1("ProcessorID")


            Next
            searcher1.Dispose()
            searcher1 = Nothing
            objeto1.Dispose()
            objeto1 = Nothing

            Return cpuIDa2Arreglada

        Catch ex As Exception
            Return cpuIDa2Arreglada
        End Try


    End Function

    ''' <summary>
    ''' Reads the registered name, company and email from the LM settings file's "Reg" section;
    ''' missing keys come back as "", and the hardware checks depend on these values staying
    ''' unchanged after registration.
    ''' </summary>
    Public Function ObtenerDatosRegistroUsuario(ByRef Nombre As String, ByRef Empresa As String, ByRef Email As String) As Boolean
        Try

            Nombre = GetSetting_LM("SimCad", "Reg", "Nom", "")
            Empresa = GetSetting_LM("SimCad", "Reg", "Emp", "")
            Email = GetSetting_LM("SimCad", "Reg", "Email", "")

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Builds a per-machine identifier from the registered user data and processor ID. It combines
    ''' a five-digit hash code, a 20-character scrambled field block, a mask XOR, a checksum and
    ''' Base64; ComprobarKey_Final_o_Demo reduces the result to a number.
    ''' </summary>
    Public Function ExtraerIDUnicoPC() As String


        Try

            Dim hardware_info1 As String = ""
            Dim hardware_info2 As String = ""
            Dim hardware_info3 As String = ""

            Call ObtenerDatosRegistroUsuario(hardware_info1, hardware_info2, hardware_info3)
            Dim idprocesador As String = ExtraerIDProcesador()

            Dim preBitStream_1 As String = hardware_info1 & hardware_info2 & hardware_info3
            Dim bitStream_1 As String = ""
            Dim bitStream_2 As String = ""

            Dim md5 As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()
            Dim suma_par As Long = 0
            Dim HasheString As String = ""
            Dim Hash As Byte() = md5.ComputeHash(System.Text.Encoding.Default.GetBytes(preBitStream_1))
            For i As Integer = 0 To Hash.Length - 1 Step 2
                suma_par = suma_par + Asc(Hash(i).ToString("x2")) * Asc(Hash(i + 1).ToString("x2"))
            Next
            ' Takes the first five digits of the pair sum (computed as in DesencriptarKey) and
            ' pads shorter sums with the first digit of the processor ID's first character code,
            ' e.g. sum 1234 and an ID starting "B" (66) give "12346"; an empty processor ID makes
            ' Asc throw and the function return "".
            HasheString = Mid(CStr(suma_par), 1, 5).PadRight(5, Mid(CStr(Asc(Mid(idprocesador, 1, 1))), 1, 1))


            ' Each of the four fields is cut or space-padded to five characters, so this block is
            ' always 20 characters.
            bitStream_1 = Mid(hardware_info1, 1, 5).PadRight(5, " ") _
            & StrReverse(Mid(hardware_info2, 1, 5).PadRight(5, " ")) _
            & StrReverse(Mid(hardware_info3, 1, 5).PadRight(5, " ")) _
            & Mid(idprocesador, 1, 5).PadRight(5, " ")

            bitStream_2 = bitStream_1

            bitStream_1 = ""
            ' Reverses each three-character block and then the whole string; with 20 characters
            ' the last block has two.
            For i As Integer = 1 To bitStream_2.Length Step 3
                bitStream_1 = bitStream_1 & StrReverse(Mid(bitStream_2, i, 3))
            Next
            bitStream_1 = StrReverse(bitStream_1)

            ' With 20 characters the remainder is 2: six full groups become two characters plus
            ' two hex digits of the third, 24 characters, and the last two are copied, giving 26;
            ' the five-digit hash brings the total to 31.
            Dim NoMultiploDe3 As Integer = bitStream_1.Length Mod 3

            bitStream_2 = bitStream_1
            bitStream_1 = ""
            For i As Integer = 1 To bitStream_2.Length - NoMultiploDe3 Step 3
                bitStream_1 = bitStream_1 & Mid(bitStream_2, i, 2) & Hex(Asc(Mid(bitStream_2, i + 2, 1))).PadLeft(2, "0")
            Next

            If NoMultiploDe3 > 0 Then
                bitStream_1 = bitStream_1 & Mid(bitStream_2, bitStream_2.Length - NoMultiploDe3 + 1, NoMultiploDe3)
            End If

            bitStream_2 = bitStream_1 & HasheString

            ' Mask from Frase(), cut to 31 characters and left-padded with "x" as in the other
            ' ciphers.
            Dim ClaveEncriptacion As String = Mid(Frase(), 1, bitStream_2.Length).PadLeft(bitStream_2.Length, "x")
            Dim DatoEnTrabajo As String = bitStream_2
            bitStream_1 = ""

            For i As Integer = 1 To DatoEnTrabajo.Length
                bitStream_1 = bitStream_1 & Chr(Asc(Mid(DatoEnTrabajo, i, 1)) Xor Asc(Mid(ClaveEncriptacion, i, 1)))
            Next

            ' Appending the two-character checksum gives 33 characters; EncodeText adds its zero
            ' byte, so 34 bytes encode to 48 Base64 characters ending in "==".
            bitStream_1 = bitStream_1 & CalcularCheckSum(bitStream_1)


            bitStream_1 = EncodeText(bitStream_1)


            Randomize()
            ' The "==" padding is replaced by characters taken from a random number's digits, so
            ' the returned text varies between calls only in its final characters, and
            ' ComprobarKey_Final_o_Demo never reads the last three.
            bitStream_1 = bitStream_1.Replace("==", Mid(StrReverse(CStr(Rnd()).Replace(",", "").Replace(".", "")), 1, 2))

            Return bitStream_1
        Catch ex As Exception
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Treats the two characters that end one position before the end as the stored checksum and
    ''' checks them against the checksum of the text before the last three characters; an exception,
    ''' such as on text shorter than three characters, returns False.
    ''' </summary>
    Private Function VerificarCheckSum(ByVal CadenaIn As String) As Boolean
        'verifica el código de control al final de la cadena

        'establece el código de control
        Try
            Dim Codigo As String = ""
            Codigo = Mid(CadenaIn, Len(CadenaIn) - 2, 2)

            'se desencripta la cadena anterior al codigo de control
            CadenaIn = Mid(CadenaIn, 1, Len(CadenaIn) - 3)

            If CalcularCheckSum(CadenaIn) = Codigo Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception

        End Try

    End Function

    ''' <summary>
    ''' XORs the character codes of every character except the last and returns the result as hex,
    ''' left-padded to two digits, e.g. "AB" uses only "A" and gives "41"; an empty string gives
    ''' "00".
    ''' </summary>
    Private Function CalcularCheckSum(ByVal CadenaIn As String) As String
        'calcula el código de control al final de la cadena

        Try

            Dim Codigo As Integer = 0

            For i As Integer = 1 To Len(CadenaIn) - 1
                Codigo = Codigo Xor Asc(Mid(CadenaIn, i, 1))
            Next

            CalcularCheckSum = Hex(Codigo)

            If CalcularCheckSum.Length = 1 Then CalcularCheckSum = "0" & CalcularCheckSum

        Catch ex As Exception
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' The three Frase functions supply the XOR mask text; callers cut it to the data length and
    ''' left-pad it with "x", so changing any returned text changes the reading of every value
    ''' already stored with that mask.
    ''' </summary>
    Private Function Frase()
        Try
            Dim claveNumerica As String = "69"
            Return Hex(Asc(Mid(claveNumerica, 3, 1))).PadLeft(2, "0")
        Catch ex As Exception
            Return "Operación 69: No se ha podido completar la conversión"
        End Try
    End Function

    Private Function Frase1() As String
        Try
            Dim fra As String = "Cadena 12345678910123456789"
            Return CDbl(fra)
        Catch ex As Exception
            Return "Operación 70: Conversión erronea a string ;"
        End Try
    End Function

    Private Function Frase2() As String
        Try
            Dim frase As String = "11111111111111111111111111111111111111111111111111111111111111111111111111111111111111111"
            Return CLng(frase)
        Catch ex As Exception
            Return "Operación 71: La migración de la cadena no es válida"
        End Try
    End Function


    ''' <summary>
    ''' Decodes Base64 into one character per byte value; invalid Base64 returns "".
    ''' </summary>
    Private Function DecodeText(ByVal srcText As String) As String
        Try


            Dim Result As String = ""
            Dim decBuffer() As Byte = Convert.FromBase64String(srcText)
            For i As Integer = 0 To decBuffer.Length - 1
                Result = Result & Chr(CInt(decBuffer(i)))
            Next
            Return Result
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Writes one byte per character into a buffer declared with upper bound srcText.Length, which
    ''' holds one more element than there are characters, so the encoded bytes end with a zero; a
    ''' character code above 255 makes CByte throw and returns "".
    ''' </summary>
    Private Function EncodeText(ByVal srcText As String) As String
        Try
            Dim encbuff As Byte() = New Byte(srcText.Length) {}
            For i As Integer = 1 To srcText.Length
                encbuff(i - 1) = CByte(Asc(Mid(srcText, i, 1)))
            Next
            Return Convert.ToBase64String(encbuff)
        Catch ex As Exception
            Return ""
        End Try
    End Function


    ''' <summary>
    ''' Returns the days value without touching the history file or settings: 0 for the universal
    ''' serial, ComprobarKey_Final_o_Demo's value when DesencriptarKey returns 0, otherwise -2.
    ''' </summary>
    Public Function DevolverDiasDemo(ByVal Serial As String) As Integer
        Dim DiasDemo As Integer = -2
        Try

            Dim CodigoOut As String = ""
            Dim FechaOut As String = ""

            If Serial = KEY_UNIVERSAL_REGISTRO Then Return 0

            Dim ResultadoError As Byte = DesencriptarKey(Serial, CodigoOut, FechaOut)

            If ResultadoError = 0 Then
                DiasDemo = ComprobarKey_Final_o_Demo(CodigoOut)
            End If

            Return DiasDemo

        Catch ex As Exception
            Return DiasDemo
        End Try

    End Function


    ''' <summary>
    ''' Stores Key in a text file named AppName &amp; Section &amp; ".io" in the shared folder, one
    ''' "Key: value" line per CRLF, e.g. ("A", "B", "k", "v") writes the line "k: v" to "AB.io";
    ''' failures show a message box and are not rethrown.
    ''' </summary>
    Public Sub SaveSetting_LM(ByVal AppName As String, ByVal Section As String, ByVal Key As String, ByVal Setting As String)
        Try
            Dim FicheroTexto As String = ""
            Dim PathSeguridadGeneral As String = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\Brimetix"

            If Not My.Computer.FileSystem.DirectoryExists(PathSeguridadGeneral) Then
                My.Computer.FileSystem.CreateDirectory(PathSeguridadGeneral)
            End If

            Dim FichSeguridadGeneral As String = PathSeguridadGeneral & "\" & AppName & Section & ".io"
            If File.Exists(FichSeguridadGeneral) Then
                'Si el fichero existe lo leemos

                FicheroTexto = My.Computer.FileSystem.ReadAllText(FichSeguridadGeneral, System.Text.Encoding.UTF7)

                ' When the key exists, the file is rebuilt line by line: matching lines are
                ' replaced, empty lines dropped and other lines kept in order.
                If InStr(FicheroTexto, Key & ":") > 0 Then
                    Dim FinalTexto As String = ""
                    Dim BloqueTexto(0) As String
                    BloqueTexto = Split(FicheroTexto, vbCrLf)

                    For i As Integer = 0 To BloqueTexto.Length - 1

                        If InStr(BloqueTexto(i), Key & ":") > 0 Then
                            'Buscamos la clave en cada bloque hasta que la encontremos y asignamos valor.
                            FinalTexto = FinalTexto & Key & ": " & Setting & vbCrLf
                        Else
                            If Not BloqueTexto(i) = "" Then
                                FinalTexto = FinalTexto & BloqueTexto(i) & vbCrLf
                            End If
                        End If

                    Next

                    '' Write a text file.
                    My.Computer.FileSystem.WriteAllText(FichSeguridadGeneral, FinalTexto, False)
                Else
                    'Si la clave no existe, creamos una nueva clave con su valor
                    Dim LineaNuevaClaveValor As String = Key & ": " & Setting & vbCrLf
                    ' Appends rather than rewrites, so existing keys are kept.
                    My.Computer.FileSystem.WriteAllText(FichSeguridadGeneral, LineaNuevaClaveValor, True)
                End If

            Else
                'Si el fichero no existe lo creamos todo nuevo

                Dim LineaNuevaClaveValor As String = Key & ": " & Setting & vbCrLf
                '' Write a text file.
                My.Computer.FileSystem.WriteAllText(FichSeguridadGeneral, LineaNuevaClaveValor, True)
                ' A newly created file gets full control for the well-known everyone group through
                ' AddFileSecurity_AllUsers.
                AddFileSecurity_AllUsers(FichSeguridadGeneral, FileSystemRights.FullControl, AccessControlType.Allow)

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error: SaveSetting_LocalMachine(")
        End Try

    End Sub

    ''' <summary>
    ''' Reads Key from the same file layout, returning the first matching line with "Key: " removed;
    ''' the default comes back when the file or key is absent, and also after a message box on
    ''' error.
    ''' </summary>
    Public Function GetSetting_LM(ByVal AppName As String, ByVal Section As String, ByVal Key As String, Optional ByVal Setting As String = "") As String
        Try
            Dim FicheroTexto As String = ""
            Dim PathSeguridadGeneral As String = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\Brimetix"

            If Not My.Computer.FileSystem.DirectoryExists(PathSeguridadGeneral) Then
                My.Computer.FileSystem.CreateDirectory(PathSeguridadGeneral)
            End If

            Dim FichSeguridadGeneral As String = PathSeguridadGeneral & "\" & AppName & Section & ".io"
            If File.Exists(FichSeguridadGeneral) Then
                'Si el fichero existe lo leemos

                FicheroTexto = My.Computer.FileSystem.ReadAllText(FichSeguridadGeneral, System.Text.Encoding.UTF7)

                ' The whole-file InStr test avoids splitting the file when the key cannot be
                ' present.
                If InStr(FicheroTexto, Key & ":") > 0 Then
                    Dim BloqueTexto(0) As String
                    BloqueTexto = Split(FicheroTexto, vbCrLf)

                    For i As Integer = 0 To BloqueTexto.Length - 1
                        If InStr(BloqueTexto(i), Key & ":") > 0 Then
                            'Buscamos la clave en cada bloque hasta que la encontremos y devolvemos el valor.
                            Return BloqueTexto(i).Replace(Key & ": ", "")
                        End If
                    Next

                Else
                    Return Setting
                End If

            Else
                Return Setting
            End If

            Return Setting

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error: GetSetting_LocalMachine")
            Return Setting
        End Try
    End Function


    ''' <summary>
    ''' Adds an Allow rule for the world SID, translated to its local account name, to the file's
    ''' access control list; failures only show a message box.
    ''' </summary>
    Private Sub AddFileSecurity_AllUsers(ByVal fileName As String, ByVal rights As FileSystemRights, ByVal controlType As AccessControlType)
        Try

            Dim identifier As New SecurityIdentifier(WellKnownSidType.WorldSid, Nothing)

            Dim account As String = TryCast(identifier.Translate(GetType(NTAccount)), NTAccount).ToString()

            Dim fSecurity As FileSecurity = File.GetAccessControl(fileName)

            Dim accessRule As New FileSystemAccessRule(account, rights, controlType)

            fSecurity.AddAccessRule(accessRule)


            File.SetAccessControl(fileName, fSecurity)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error: AddFileSecurity")
        End Try
    End Sub

    ''' <summary>
    ''' Checks the newer license format by decoding the payload of a dot-separated token and reading
    ''' booleans under "features". The highest enabled feature sets TIPO_LICENCIA to 2, 1 or 0; when
    ''' none is true the function falls through and returns False with no message.
    ''' </summary>
    Public Function LicenciaActual_Valida_Simplificada(ByVal Serial As String) As Boolean
        Try
            ' As in LicenciaActual_Valida, a short key returns False silently through error 96.
            If Serial.Length < 10 Then Err.Raise(96)

            ' An undecodable token makes JwtPayloadToJson show its own message and return "",
            ' which JObject.Parse rejects, landing in the Catch with no matching error number.
            Dim jsonLicense As JObject = JObject.Parse(JwtPayloadToJson(Serial))

            ' Leer features desde el objeto "features"

            Dim featureSimcadBasic As Boolean = False
            Dim featureSimcadDynamic As Boolean = False
            Dim featureSimcadDynamicExtended As Boolean = False


            ' Each feature is read in its own Try, so a missing "features" object or key, or a
            ' non-boolean value, just leaves that flag False.
            Try
                featureSimcadBasic = jsonLicense("features")("simcad_basic").Value(Of Boolean)
            Catch ex As Exception
                featureSimcadBasic = False
            End Try

            Try
                featureSimcadDynamic = jsonLicense("features")("simcad_dynamic").Value(Of Boolean)
            Catch ex As Exception
                featureSimcadDynamic = False
            End Try

            Try
                featureSimcadDynamicExtended = jsonLicense("features")("simcad_dynamic_extended").Value(Of Boolean)
            Catch ex As Exception
                featureSimcadDynamicExtended = False
            End Try


            ' Flags are checked from highest to lowest, so a token with several flags gets the
            ' highest level.
            If featureSimcadDynamicExtended Then
                TIPO_LICENCIA = 2
                Return True
            ElseIf featureSimcadDynamic Then
                TIPO_LICENCIA = 1
                Return True
            ElseIf featureSimcadBasic Then
                TIPO_LICENCIA = 0
                Return True
            End If
          
        Catch ex As Exception

            If Err.Number = 94 Then
                '   error 94 no hay licencia valida
                MsgBox(mvarCadenasRecursos(348), MsgBoxStyle.Critical)
            ElseIf Err.Number = 95 Then
                '    error 95 : No se ha podido encontrar el registro de seguridad YEST
                MsgBox(mvarCadenasRecursos(342), MsgBoxStyle.Critical)
            ElseIf Err.Number = 96 Then
                Return False
            ElseIf Err.Number = 97 Then
                '    error 97 : Codigo Erroneo o Manipulado. Desencriptado incorrecto
                MsgBox(mvarCadenasRecursos(349), MsgBoxStyle.Critical)
            ElseIf Err.Number = 98 Then
                '    error 98 : codigo incorrecto o manipulado. Salida correcta pero checkd erroneo
                MsgBox(mvarCadenasRecursos(344), MsgBoxStyle.Critical)
            ElseIf Err.Number = 99 Then
                '    error 99 : codigo no válido. 
                MsgBox(mvarCadenasRecursos(345), MsgBoxStyle.Critical)
            ElseIf Err.Number = 100 Then
                '    error 100 : codigo no válido. Manipulacion del string de entrada
                MsgBox(mvarCadenasRecursos(350), MsgBoxStyle.Critical)
            ElseIf Err.Number = 102 Then
                '    error 102 :instalacion de una demo. 
                MsgBox(mvarCadenasRecursos(347), MsgBoxStyle.Critical)
            ElseIf Err.Number = 103 Then
                '    error 103 :instalacion de una key en una resolucion. 
                MsgBox(mvarCadenasRecursos(357), MsgBoxStyle.Critical)
            End If

            ' As in the older check, failures other than 96 stamp "duej" before returning False.
            SaveSetting_LM("WebResoS", "Config", "duej", CifrarFecha(Now))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends a HEAD request to the configured URL and converts the response's Date header to UTC;
    ''' network and parse errors are not caught here and reach the caller.
    ''' </summary>
    Public Function ObtenerFechaInternet() As DateTime
        Dim request As HttpWebRequest = CType(WebRequest.Create(My.Settings.UrlFechaInternet), HttpWebRequest)

        request.Method = "HEAD"

        Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
            Return DateTime.Parse(response.Headers("Date")).ToUniversalTime()
        End Using
    End Function

    ''' <summary>
    ''' Returns the decoded second dot-separated segment as UTF-8 text; any failure shows a message
    ''' and returns "".
    ''' </summary>
    Public Function JwtPayloadToJson(ByVal jwt As String) As String
        Try
            Dim parts As String() = jwt.Split("."c)
            If parts.Length < 2 Then
                Throw New ArgumentException("JWT no válido.")
            End If

            ' El payload suele estar en la segunda posición (índice 1)
            Dim payloadB64 As String = parts(1)

            ' Completar padding para base64 (múltiplos de 4)
            payloadB64 = payloadB64.Replace("-"c, "+"c).Replace("_"c, "/"c)
            ' Base64url omits padding: a length remainder of 2 needs "==" and 3 needs "=", e.g. a
            ' 10-character payload becomes 12; a remainder of 1 is not valid Base64, so
            ' FromBase64String throws into the Catch.
            Select Case payloadB64.Length Mod 4
                Case 2 : payloadB64 &= "=="
                Case 3 : payloadB64 &= "="
            End Select

            ' Convertir Base64 a bytes y luego a string
            Dim bytes As Byte() = Convert.FromBase64String(payloadB64)
            Dim jsonString As String = Encoding.UTF8.GetString(bytes)

            Return jsonString
        Catch ex As Exception
            MsgBox("JWT error: " & ex.Message, MsgBoxStyle.Critical)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Startup check for the newer license scheme, using the per-user registry through VB's
    ''' GetSetting/SaveSetting rather than the LM files. Online, it resets the offline counter and
    ''' records the server's date; offline, it counts starts and ages the last recorded date. It
    ''' ends the process with End when the key is rejected online or an offline limit is reached.
    ''' </summary>
    Public Async Function ComprobarSeguridad_Simplificada() As Task(Of Boolean)

        Try

            Dim key_in As String = GetSetting("SimCad", "Reg", "key", "")

            If key_in = "" Then

                ' Without a stored key, registration is offered only when online; offline returns
                ' False after a message.
                If modUpdateApps.HayConexionInternet() Then
                    frmRegistro_simple.ShowDialog()
                    Return True
                Else
                    MsgBox(mvarCadenasRecursos(580), MsgBoxStyle.Exclamation)
                    Return False
                End If

            Else

                'Sólo las licencias que se comprueben con internet deben reiniciar los intentos
                If modUpdateApps.HayConexionInternet() Then
                    ' An online start resets the offline start counter to 1 and records the
                    ' server's UTC date as dd-MM-yyyy, both ciphered, before the remote
                    ' validation.
                    SaveSetting(cadRegResets, "Settings", "Res", CifrarTexto(1))
                    Dim fechaHoraUTC As Date = ObtenerFechaInternet()
                    Dim fechaHoraCadena As String = fechaHoraUTC.ToString("dd-MM-yyyy")
                    SaveSetting(cadRegFecha, "Settings", "Res", CifrarFecha(fechaHoraCadena))

                    ' A rejected key is cleared from the registry and the process ends at once
                    ' through End, so no caller code runs afterwards.
                    Dim result As ValidateLicenseResponse = Await HeimdallValidator.ValidateLicenseAsync(key_in)
                    If Not result.Valid Then
                        SaveSetting("SimCad", "Reg", "Key", "")
                        SaveSetting("SimCad", "Reg", "ID", "")
                        MsgBox(mvarCadenasRecursos(581), MsgBoxStyle.Exclamation)
                        End
                    End If
                Else
                    ' Each offline start increments the deciphered counter, and a counter that
                    ' fails to decipher or is not numeric is replaced by 40, already over the
                    ' limit. After an online start sets 1, offline starts 1 to 28 store 2 to 29
                    ' and continue; the 29th stores 30 and ends the program.
                    Dim Rstring As String = GetSetting(cadRegResets, "Settings", "Res", "")
                    'compruebo que no se resetea
                    Rstring = DESCifrarTexto(Rstring)
                    If IsNumeric(Rstring) Then
                        Rstring = CDbl(Rstring) + 1
                        SaveSetting(cadRegResets, "Settings", "Res", CifrarTexto(Rstring))
                    Else
                        Rstring = 40
                        SaveSetting(cadRegResets, "Settings", "Res", CifrarTexto(40))
                    End If

                    If CDbl(Rstring) >= 30 Then
                        MsgBox(mvarCadenasRecursos(582) & vbCrLf & vbCrLf & mvarCadenasRecursos(583), MsgBoxStyle.Exclamation)
                        End
                    End If

                    ' The last online date is deciphered and split on "-" into day, month and
                    ' year; anything other than three parts, an invalid date, 30 or more days
                    ' since that date, or a date in the future ends the program.
                    Dim f As String() = Split(DESCifrarFecha(GetSetting(cadRegFecha, "Settings", "Res", "")), "-")
                    Dim fecha As Date = Nothing
                    If f.Length = 3 Then
                        Try

                            fecha = New Date(CInt(f(2)), CInt(f(1)), CInt(f(0)))
                            Dim diasTranscurridos As Double = (Now - fecha).TotalDays
                            If diasTranscurridos >= 30 Or Now < fecha Then
                                MsgBox(mvarCadenasRecursos(582) & vbCrLf & vbCrLf & mvarCadenasRecursos(583), MsgBoxStyle.Exclamation)
                                End
                            End If
                        Catch ex As Exception
                            MsgBox(mvarCadenasRecursos(582) & vbCrLf & vbCrLf & mvarCadenasRecursos(583), MsgBoxStyle.Exclamation)
                            End
                        End Try
                    Else
                        MsgBox(mvarCadenasRecursos(582) & vbCrLf & vbCrLf & mvarCadenasRecursos(583), MsgBoxStyle.Exclamation)
                        End
                    End If


                End If

                ' Both outcomes return True; an invalid or unreadable local key only adds the
                ' registration dialog first.
                If Not LicenciaActual_Valida_Simplificada(key_in) Then
                    frmRegistro_simple.ShowDialog()
                    Return True
                Else
                    Return True
                End If

            End If

        Catch ex As Exception

            ' Other exceptions, such as a failed date request, get no message here but still stamp
            ' "duej" and return False.
            If Err.Number = 95 Then
                MsgBox(mvarCadenasRecursos(342), MsgBoxStyle.Critical)
            ElseIf Err.Number = 96 Then
                Return False
            ElseIf Err.Number = 97 Then
                MsgBox(mvarCadenasRecursos(343), MsgBoxStyle.Critical)
            ElseIf Err.Number = 98 Then
                MsgBox(mvarCadenasRecursos(344), MsgBoxStyle.Critical)
            ElseIf Err.Number = 99 Then
                MsgBox(mvarCadenasRecursos(345), MsgBoxStyle.Critical)
            ElseIf Err.Number = 100 Then
                MsgBox(mvarCadenasRecursos(346), MsgBoxStyle.Critical)
            ElseIf Err.Number = 102 Then
                MsgBox(mvarCadenasRecursos(347), MsgBoxStyle.Critical)
            ElseIf Err.Number = 103 Then
                MsgBox(mvarCadenasRecursos(354), MsgBoxStyle.Critical)
            ElseIf Err.Number = 104 Then
                MsgBox(mvarCadenasRecursos(356), MsgBoxStyle.Critical)
            ElseIf Err.Number = 105 Then
                MsgBox(mvarCadenasRecursos(355), MsgBoxStyle.Critical)
            End If

            SaveSetting_LM("WebResoS", "Config", "duej", CifrarFecha(Now))
            Return False
        End Try

    End Function


End Module
