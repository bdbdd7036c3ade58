' Builds a landscape PDF report of the simulation shown on frmMain, saves it to a given path and
' opens it. GenerarPDF creates the module-level document and calls GenerarReport to fill it, then
' saves and closes the document and checks that the file exists. GenerarReport adds one, two or
' five pages, depending on its two flags. It reads text, picture boxes and charts straight from
' frmMain controls and places them at fixed coordinates with Cabecera_Pagina, Cuadro_Titulo,
' Cuadro_Standar and Cuadro_Standar_Negrita. These helpers share the module field page and the
' three string-format fields, so GenerarReport must set the formats first and must reassign page
' each time it adds a page, before any drawing on it. Pie_Pagina stamps 'n / total' with the total
' from NumPagsTotal.
Imports System.IO
Imports System.Drawing.Printing

Module ModPDF

    ''' <summary>
    ''' Created anew by each GenerarPDF call and closed once it has been saved. GenerarReport and
    ''' GenerarReport_V0 add their pages to it, so it must exist before either one runs.
    ''' </summary>
    Dim document As Syncfusion.Pdf.PdfDocument
    ''' <summary>
    ''' The page being drawn. The helpers put their text elements and images on this field, not on
    ''' the page behind the graphics object they receive. It must therefore be reassigned after
    ''' every Pages.Add and before any helper runs for that page.
    ''' </summary>
    Dim page As Syncfusion.Pdf.PdfPage
    Dim pIdMMB03 As Integer = 0
    ''' <summary>
    ''' Read by GenerarReport_V0 and printed as the first text line under its first separator rule.
    ''' </summary>
    Dim pAliasMMB03 As String = ""

    ''' <summary>
    ''' These three log texts are printed in Courier 10 by GenerarReport_V0: txtLogDatos on its
    ''' first page, txtLogAlarmaColision on the second and txtLogSeguimiento on the third.
    ''' </summary>
    Dim txtLogDatos As String = ""
    Dim txtLogAlarmaColision As String = ""
    Dim txtLogSeguimiento As String = ""
    Dim PorcentajeSD As String = 0

    ''' <summary>
    ''' Dinamica and DinExt are passed straight to GenerarReport and decide whether one, two or five
    ''' pages are written. RutaIn is the output file path. Returns True only when a file exists at
    ''' RutaIn after saving; otherwise shows a failure message and returns False.
    ''' </summary>
    Public Function GenerarPDF(Dinamica As Boolean, DinExt As Boolean, RutaIn As String) As Boolean
        Try
            'Creación del documento
            document = New Syncfusion.Pdf.PdfDocument
            ' The margins apply to pages added afterwards, so they are set before GenerarReport
            ' adds its first page.
            document.PageSettings.Margins.Bottom = 10
            document.PageSettings.Margins.Top = 10
            document.PageSettings.Margins.Left = 10
            document.PageSettings.Margins.Right = 10
            '
            ' ----- Generación PDF

            frmMain.Cursor = Cursors.WaitCursor

            ' GenerarReport catches its own exceptions, shows a 'PDF:' message and returns
            ' normally. A failure while drawing therefore does not stop the save below: the
            ' document is saved with whatever was drawn before the failure.
            GenerarReport(Dinamica, DinExt)
            '
            Try
                ' Close(True) sits in Finally, so the document is closed even when Save throws.
                ' That exception then continues to the outer Catch, which returns False.
                document.Save(RutaIn)
            Finally
                document.Close(True)
            End Try
            ' Waits two seconds through ModComun.Mi_Sleep before checking that the file is on
            ' disk.
            ModComun.Mi_Sleep(2000)
            ' ----- 
            '
            frmMain.Cursor = Cursors.Default
            '
            If IO.File.Exists(RutaIn) = True Then
                '
                MsgBox(mvarCadenasRecursos(540), MsgBoxStyle.OkOnly)
                '
                Process.Start(RutaIn)
                '
                Return True
            Else

                ' Reached when Save returned without an exception but no file is found at RutaIn.
                ' The cursor has already been reset above.
                MsgBox(mvarCadenasRecursos(541), MsgBoxStyle.OkOnly)
                Return False
            End If

        Catch ex As Exception
            ' The cursor is restored here because an exception skips the normal reset after
            ' saving. The message joins resource entry 541 with the exception text.
            frmMain.Cursor = Cursors.Default
            MsgBox(mvarCadenasRecursos(541) & " " & ex.Message)
            Return False
        End Try
    End Function

    '------------------------------------------------------------------------------------------------------
    'Escribe en el pie el número de página   'n / total'
    '------------------------------------------------------------------------------------------------------
    Private Sub Pie_Pagina(ByRef page As Syncfusion.Pdf.PdfPage, ByRef ContadorPags As Integer, TotalPags As Integer)
        ' Draws the footer text in Times Roman 11, black, at x = page width − 80 and y = 545 on
        ' the page passed in. With ContadorPags 2 and TotalPags 5 the text reads '2 / 5'. Every
        ' caller passes a literal page number, so the increment at the end only changes the
        ' temporary copy VB makes for that ByRef argument.
        Try
            '----- Pie -----------
            ' 'n / total'  a la derecha
            Dim TextoPie As String = ContadorPags & " / " & TotalPags
            Dim FuentePie As Syncfusion.Pdf.Graphics.PdfFont = New Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.TimesRoman, 11)
            Dim pdfTextElement As New Syncfusion.Pdf.Graphics.PdfTextElement(TextoPie, FuentePie)

            pdfTextElement.Brush = Syncfusion.Pdf.Graphics.PdfBrushes.Black
            ' The position is absolute and is taken from the full page size, not from the content.
            ' It is the same on every page whatever the boxes above contain.
            pdfTextElement.Draw(page, New PointF(page.Size.Width - 80, 545))

            ContadorPags += 1
        Catch ex As Exception
            ' A failure shows a 'PDF:' message, and the caller goes on with the next page.
            MsgBox("PDF:  " & ex.Message)
        End Try

    End Sub


    '------------------------------------------------------------------------------------------------------
    ' Generar PDF
    '------------------------------------------------------------------------------------------------------
    Dim formatStrLeft As Syncfusion.Pdf.Graphics.PdfStringFormat
    ''' <summary>
    ''' GenerarReport builds all three formats before any drawing. formatStrLeft is read by both
    ''' Cuadro_Standar variants, and formatStr by Cuadro_Titulo and Cabecera_Pagina. The helpers
    ''' read these fields directly, so a helper called before GenerarReport sets them draws its text
    ''' with no string format.
    ''' </summary>
    Dim formatStrRight As Syncfusion.Pdf.Graphics.PdfStringFormat
    Dim formatStr As Syncfusion.Pdf.Graphics.PdfStringFormat

    ''' <summary>
    ''' Lays out the report pages. Page 1 is always drawn and page 2 when DoDin is set. Pages 3 to 5
    ''' are drawn only when DoDinExt is also set, because that block is nested inside the DoDin
    ''' block; this matches NumPagsTotal. Any exception ends the method with a 'PDF:' message and
    ''' leaves the pages already added in the document.
    ''' </summary>
    Private Sub GenerarReport(DoDin As Boolean, DoDinExt As Boolean)

        Try
            ' Set before the first Pages.Add, so every page this method adds is landscape.
            document.PageSettings.Orientation = Syncfusion.Pdf.PdfPageOrientation.Landscape
            ' ------ Pie -------------
            Dim TotalPags As Integer = NumPagsTotal(DoDin, DoDinExt)

            '----- Pie Left-----------
            formatStrLeft = New Syncfusion.Pdf.Graphics.PdfStringFormat
            formatStrLeft.Alignment = Syncfusion.Pdf.Graphics.PdfTextAlignment.Left

            '----- Pie Right-----------
            formatStrRight = New Syncfusion.Pdf.Graphics.PdfStringFormat
            formatStrRight.Alignment = Syncfusion.Pdf.Graphics.PdfTextAlignment.Right

            '----- Centrado ----------- 
            formatStr = New Syncfusion.Pdf.Graphics.PdfStringFormat
            ' Centres text both horizontally and vertically. Cabecera_Pagina uses this to put the
            ' title in the middle of its 90-unit header band, and Cuadro_Titulo to centre labels
            ' in their coloured boxes.
            formatStr.Alignment = Syncfusion.Pdf.Graphics.PdfTextAlignment.Center
            formatStr.LineAlignment = Syncfusion.Pdf.Graphics.PdfVerticalAlignment.Middle


            ' Two line breaks in a row are the separator the Cuadro helpers split on when
            ' RepartirTextos is True. Environment.NewLine is vbCrLf on Windows, so CRLF matches
            ' their vbcrlf & vbcrlf. A single Environment.NewLine instead stays inside one piece
            ' and only breaks the line within it.
            Dim CRLF As String = Environment.NewLine & Environment.NewLine

            ' Header titles. Page 1 joins entries 155 and 380 with CRLF; the later pages keep
            ' entry 155 and replace the second part with their own title entry.
            Dim Titulo_Cab_Estatico As String = mvarCadenasRecursos(155)
            Dim Titulo_Cab_Din As String = mvarCadenasRecursos(380)
            Dim Titulo_Cab_Din_ext As String = mvarCadenasRecursos(381)
            Dim Titulo_Cab_Disp As String = mvarCadenasRecursos(382)


            '***********************************   PAGINA 1: LOCALIZACION ESTATICO

            Dim Ubicacion As String = frmMain.txtUbicacion.Text.Replace("'", "´")
            ' Text typed into frmMain is copied with every apostrophe replaced by the acute accent
            ' character before it is printed. The warning text boxes read further down get the
            ' same replacement.
            Dim ID As String = frmMain.txtID.Text.Replace("'", "´")

            Dim Lat As String = frmMain.txtLat.Text.Replace("'", "´")
            Dim [Long] As String = frmMain.txtLong.Text.Replace("'", "´")
            Dim Cal As String = frmMain.txtCal.Text.Replace("'", "´")

            Dim Seccion_Localizacion As String = mvarCadenasRecursos(387)
            Dim Seccion_Coordenadas As String = mvarCadenasRecursos(388)
            Dim Seccion_Fecha As String = mvarCadenasRecursos(389)

            Dim Advertencias_Est As String = ""

            ' With no warnings the box shows entry 211. Otherwise entries 212 and 213 surround the
            ' count: 3 warnings give entry 212, a space, '3' and then entry 213, with no space
            ' before 213.
            If frmMain.mvarNumAdvertenciasSimulacion = 0 Then
                Advertencias_Est = mvarCadenasRecursos(211)
            Else
                Advertencias_Est = mvarCadenasRecursos(212) & " " & frmMain.mvarNumAdvertenciasSimulacion & mvarCadenasRecursos(213)
            End If

            Dim lblimgCaladoMinimo As String = frmMain.lblimgCaladoMinimo.Text
            Dim lblimgRadioBorneo As String = frmMain.lblimgRadioBorneo.Text
            Dim lblimgPesomuerto As String = Replace(frmMain.lblimgPesomuerto.Text, vbCrLf, "   ")
            Dim lblimgFV As String = frmMain.lblimgFV.Text
            Dim lblimgFt As String = frmMain.lblimgFt.Text
            Dim lblImgFC As String = frmMain.lblImgFC.Text

            Dim lblModeloBoyaSimuladion As String = frmMain.lblModeloBoyaSimuladion.Text
            Dim lblLH As String = frmMain.lblLH.Text
            Dim lblReservaFlotabilidad As String = frmMain.lblReservaFlotabilidad.Text
            Dim lblTc As String = frmMain.lblTc.Text
            Dim lblRsc As String = frmMain.lblRsc.Text
            Dim lblPesoTotalCadena As String = frmMain.lblPesoTotalCadena.Text
            Dim lblPrecioTotalCadena As String = frmMain.lblPrecioTotalCadena.Text
            ' Entry 104 is put in front of the chain length and ' m.' is added after it. The other
            ' values are read as frmMain displays them, so the PDF carries whatever formatting and
            ' units the form shows.
            Dim lblLongitudCadena As String = mvarCadenasRecursos(104) & frmMain.txtLongitudCadena.Text & " m."
            Dim lblDiametroCadenaSimulacion As String = frmMain.lblDiametroCadenaSimulacion.Text
            Dim Advertencias_Dinamica As String = frmMain.txtAdvertencias.Text.Replace("'", "´")

            Dim lblCondiciones As String = frmMain.cmbCondiciones.Text
            Dim txt2xH_s_corr As String = frmMain.txt2xH_s_corr.Text & " m."
            Dim txtH_s_corr As String = frmMain.txtH_s_corr.Text & " m."
            ' Each speed carries the text of its unit link label: a value of 12 and a unit label U
            ' become '12 U'.
            Dim txtVw As String = frmMain.txtVw.Text & " " & frmMain.lnkUdVelocidad_Vw.Text
            Dim txtVv As String = frmMain.txtVv.Text & " " & frmMain.lnkUdVelocidad_Vv.Text
            ' Several frmMain values are joined on one line, each preceded by its resource entry
            ' and separated by two spaces. No CRLF is used, so the bold box that prints the string
            ' treats it as a single piece.
            Dim txtCac As String = mvarCadenasRecursos(497) & frmMain.txtCac.Text & "  " & mvarCadenasRecursos(498) & frmMain.txtCap.Text & "  " & mvarCadenasRecursos(499) & frmMain.txtK_i_a.Text
            Dim txtCvc As String = mvarCadenasRecursos(497) & frmMain.txtCvc.Text & "  " & mvarCadenasRecursos(498) & frmMain.txtCvp.Text & "  " & mvarCadenasRecursos(500) & frmMain.txtCvr.Text & "  " & mvarCadenasRecursos(501) & frmMain.txtCve.Text
            ' nudCrc.Value is converted to String implicitly.
            Dim lblCrc As String = frmMain.nudCrc.Value
            Dim txtCrf As String = frmMain.txtCrf.Text
            Dim txtPas As String = frmMain.txtP_as.Text & " " & frmMain.Label140.Text
            Dim txtDad As String = frmMain.txtDa.Text & " " & frmMain.Label139.Text

            ' ----------------- 1ª   PAGINA CABECERA  ----------------
            page = document.Pages.Add()
            ' The graphics object of the page just added. It and the module field page must refer
            ' to the same page, because rectangles are drawn through graphics and text through
            ' page.
            Dim graphics As Syncfusion.Pdf.Graphics.PdfGraphics = page.Graphics
            Cabecera_Pagina(graphics, Titulo_Cab_Estatico & CRLF & Titulo_Cab_Din)

            'Foto del Modelo Matemático Simulado)
            Cuadro_Standar(graphics, "", New RectangleF(330, 110, 460, 300),)
            '
            Dim bitm As New Bitmap(frmMain.pboxSimulacion.Width, frmMain.pboxSimulacion.Height)
            ' Captures the picture box as it is rendered on screen into a bitmap of the same size.
            ' A zero width or height makes the Bitmap constructor throw, which ends the report at
            ' the outer Catch.
            frmMain.pboxSimulacion.DrawToBitmap(bitm, New Rectangle(0, 0, frmMain.pboxSimulacion.Width, frmMain.pboxSimulacion.Height))

            Dim gif As Syncfusion.Pdf.Graphics.PdfImage = New Syncfusion.Pdf.Graphics.PdfBitmap(bitm)
            ' The width is fixed at 423 and the height follows the picture box's aspect ratio. A
            ' 600 × 400 box gives 423 × 282, drawn from y 125 to 407 inside the frame that runs
            ' from 110 to 410. A proportionally taller box extends below the frame.
            page.Graphics.DrawImage(gif, New RectangleF(350, 125, 423, 423 * frmMain.pboxSimulacion.Height / frmMain.pboxSimulacion.Width))

            ' ---- Se dibujan 7 rectangulos:   { Localización, Coordenadas, Lugar de fondeo, Condiciones del simulador, Datos Calculados , Datos del buque, Datos del fondeo}

            ' ---- Localizacion
            Cuadro_Titulo(graphics, mvarCadenasRecursos(480), New RectangleF(15, 110, 165, 30))

            ' The labels are drawn as one piece (RepartirTextos False), so the text element itself
            ' lays out the blank lines from CRLF and the single breaks from Environment.NewLine.
            ' The value string built next uses the same pattern of breaks, so each value lines up
            ' with its label.
            Dim Contenido_Cuadro As String = (mvarCadenasRecursos(373) & CRLF & mvarCadenasRecursos(383) & CRLF _
                                                & Environment.NewLine & mvarCadenasRecursos(384) _
                                                & Environment.NewLine & mvarCadenasRecursos(385) _
                                                & Environment.NewLine & mvarCadenasRecursos(386))
            Cuadro_Standar(graphics, Contenido_Cuadro, New RectangleF(15, 140, 165, 100), True, False)
            Contenido_Cuadro = Ubicacion & CRLF & ID & CRLF & Environment.NewLine & Lat & Environment.NewLine & [Long] & Environment.NewLine & Cal
            ' The values start at x 95 with no left inset, because Cuadro_Standar_Negrita adds its
            ' 7-unit inset only when it splits the text. The labels start at 15 + 7 = 22.
            Cuadro_Standar_Negrita(graphics, Contenido_Cuadro, New RectangleF(95, 140, 150, 100), False, False)


            ' ---- Datos Fondeo
            Cuadro_Titulo(graphics, mvarCadenasRecursos(482), New RectangleF(15, 240, 165, 30))
            ' Five labels joined by CRLF. The box below splits them and draws each one 18 units
            ' lower than the one before.
            Contenido_Cuadro = mvarCadenasRecursos(487) _
                                                & CRLF & mvarCadenasRecursos(43) _
                                                & CRLF & mvarCadenasRecursos(48) _
                                                & CRLF & mvarCadenasRecursos(489) _
                                                & CRLF & mvarCadenasRecursos(490)


            ' Label rows: the text area starts at 270 + 7 = 277, so the five rows fall at y 277,
            ' 295, 313, 331 and 349.
            Cuadro_Standar(graphics, Contenido_Cuadro, New RectangleF(15, 270, 165, 140), True)
            ' The leading CRLF makes the first split piece empty, so the four values land on rows
            ' two to five, beside entries 43, 48, 489 and 490. Cuadro_Standar_Negrita starts at
            ' 270 + 5 + 2 = 277, the same as the label rows.
            Contenido_Cuadro = CRLF & txt2xH_s_corr _
                            & CRLF & txtH_s_corr _
                            & CRLF & txtVw _
                            & CRLF & txtVv
            Cuadro_Standar_Negrita(graphics, Contenido_Cuadro, New RectangleF(130, 270, 80, 140), False)
            '
            Contenido_Cuadro = lblCondiciones
            ' lblCondiciones is a single piece drawn at x 90 + 7 = 97 on the first row, beside
            ' entry 487. The value box leaves that row empty.
            Cuadro_Standar_Negrita(graphics, Contenido_Cuadro, New RectangleF(90, 270, 80, 140), False)


            ' ---- Datos Buque
            Cuadro_Titulo(graphics, mvarCadenasRecursos(481), New RectangleF(180, 110, 150, 30))
            ' The empty framed box is drawn first, then unframed text over it. The bold title and
            ' the three model values below share this box.
            Cuadro_Standar(graphics, "", New RectangleF(180, 140, 150, 90))
            Contenido_Cuadro = mvarCadenasRecursos(381)
            Cuadro_Standar_Negrita(graphics, Contenido_Cuadro, New RectangleF(187, 140, 140, 80), False)

            Contenido_Cuadro = lblModeloBoyaSimuladion & CRLF & lblLH & CRLF & lblReservaFlotabilidad
            ' Three form values, one per 18-unit row, starting at y 157 + 7 = 164.
            Cuadro_Standar(graphics, Contenido_Cuadro, New RectangleF(180, 157, 140, 80), False)

            '
            Cuadro_Standar(graphics, "", New RectangleF(180, 230, 150, 180))
            Contenido_Cuadro = mvarCadenasRecursos(382)
            Cuadro_Standar_Negrita(graphics, Contenido_Cuadro, New RectangleF(187, 230, 150, 30), False)
            '
            Contenido_Cuadro = lblTc &
                                                CRLF & lblRsc &
                                                CRLF & lblPesoTotalCadena &
                                                CRLF & lblPrecioTotalCadena &
                                                CRLF & lblLongitudCadena &
                                                CRLF & lblDiametroCadenaSimulacion
            ' Six values on rows starting at y 247 + 7 = 254 and spaced 18 apart, so the last one
            ' is at 344.
            Cuadro_Standar(graphics, Contenido_Cuadro, New RectangleF(180, 247, 150, 190), False)
            '
            Cuadro_Titulo(graphics, mvarCadenasRecursos(483), New RectangleF(15, 410, 315, 30))
            Cuadro_Standar(graphics, "", New RectangleF(15, 440, 165, 70))
            Cuadro_Standar(graphics, mvarCadenasRecursos(491), New RectangleF(15, 440, 100, 100), False)
            '
            Cuadro_Standar_Negrita(graphics, txtCac, New RectangleF(80, 442, 100, 100), False)
            '
            Cuadro_Standar(graphics, mvarCadenasRecursos(492), New RectangleF(15, 468, 100, 100), False)
            ' Label text starts at y 447 and 475 (box top + 7). The bold values start at 442 + 5 +
            ' 2 = 449 and 470 + 5 + 2 = 477, two units lower, with x 80 + 7 = 87.
            Cuadro_Standar_Negrita(graphics, txtCvc, New RectangleF(80, 470, 100, 100), False)

            '
            ' ---- Datos Dinamica
            Cuadro_Standar(graphics, "", New RectangleF(180, 440, 150, 70))
            Cuadro_Standar(graphics, mvarCadenasRecursos(493), New RectangleF(180, 440, 100, 100), False)


            ' The value is drawn at x 260 + 7 = 267, to the right of its label at 187 inside the
            ' same framed box.
            Cuadro_Standar_Negrita(graphics, lblCrc, New RectangleF(260, 442, 100, 100), False)

            Cuadro_Standar(graphics, mvarCadenasRecursos(494), New RectangleF(180, 460, 100, 100), False)
            Cuadro_Standar_Negrita(graphics, txtCrf, New RectangleF(260, 462, 100, 100), False)

            ' This framed box spans both columns, from x 15 to 330 and from y 510 to 560, directly
            ' under the two 70-high boxes that start at 440.
            Cuadro_Standar(graphics, "", New RectangleF(15, 510, 315, 50))
            Cuadro_Standar(graphics, mvarCadenasRecursos(495), New RectangleF(15, 510, 100, 100), False)
            Cuadro_Standar_Negrita(graphics, txtDad, New RectangleF(80, 512, 100, 100), False)

            Cuadro_Standar(graphics, mvarCadenasRecursos(496), New RectangleF(180, 510, 100, 100), False)
            Cuadro_Standar_Negrita(graphics, txtPas, New RectangleF(260, 512, 100, 100), False)
            '
            Cuadro_Titulo(graphics, mvarCadenasRecursos(484), New RectangleF(330, 410, 100, 30), New RectangleF(340, 410, 80, 30))
            Cuadro_Standar(graphics, "", New RectangleF(330, 440, 100, 120))
            ' A width of 98 gives a text area from x 337 to 430, so long warning lines wrap inside
            ' the 100-wide column.
            Cuadro_Standar(graphics, Advertencias_Est, New RectangleF(330, 440, 98, 120), False)
            '
            Cuadro_Titulo(graphics, mvarCadenasRecursos(485), New RectangleF(430, 410, 160, 30))
            Cuadro_Standar(graphics, "", New RectangleF(430, 440, 160, 120))
            Cuadro_Standar(graphics, Advertencias_Dinamica, New RectangleF(430, 440, 157, 140), False)
            '
            Cuadro_Titulo(graphics, mvarCadenasRecursos(486), New RectangleF(590, 410, 200, 30))
            Cuadro_Standar(graphics, "", New RectangleF(590, 440, 200, 120))
            ' Signature block. Entry 387 sits on the first row with a dotted line at x 670, entry
            ' 388 at y 460, and entry 389 with today's short date at y 540. FormatDateTime uses
            ' the current culture's short date format.
            Cuadro_Standar(graphics, mvarCadenasRecursos(387), New RectangleF(590, 440, 200, 120), False)
            Cuadro_Standar(graphics, "........................................", New RectangleF(670, 440, 200, 120), False)
            '
            Cuadro_Standar(graphics, mvarCadenasRecursos(388), New RectangleF(590, 460, 200, 120), False)
            '
            Cuadro_Standar(graphics, mvarCadenasRecursos(389) & "  " & FormatDateTime(Now, DateFormat.ShortDate), New RectangleF(590, 540, 200, 120), False)

            ' The page number shown is the literal passed here. TotalPags is the same for every
            ' page of this run.
            Pie_Pagina(page, 1, TotalPags)

            '***********************************   PAGINA 2: LOCALIZACION DINAMICO
            If DoDin Then

                ' Everything in this block reads the dynamic-simulation controls. Variables
                ' declared here, such as lblH_o_calc and lblT_ola, stay in scope for the extended
                ' pages nested further down.
                Dim Titulo_Cab_Din_Detallado As String = mvarCadenasRecursos(478)
                Dim lblH_o_calc As String = frmMain.lblH_o_calc.Text
                Dim lblT_ola As String = frmMain.lblT_ola.Text

                Dim Advertencias_Dinamica_Det As String = frmMain.txtAvisosDinamica.Text.Replace("'", "´")
                Dim MetodoG_D_Det As String = mvarCadenasRecursos(420)
                ' The method and condition texts default to entries 420 and 407. They switch to
                ' 421 and 408 when the matching radio button is checked.
                If frmMain.rbnMetodoG_D.Checked = True Then
                    MetodoG_D_Det = mvarCadenasRecursos(421)
                End If
                Dim Cond_M2_3_Det As String = mvarCadenasRecursos(407)
                If frmMain.rbnMetodoCorrelativo_D.Checked = True Then
                    Cond_M2_3_Det = mvarCadenasRecursos(408)
                End If

                Dim Advertencias_DinamicaDetallada As String
                ' Same warning wording as on page 1, but counted from
                ' mvarNumAdvertenciasSimulacionDinamica.
                If frmMain.mvarNumAdvertenciasSimulacionDinamica = 0 Then
                    Advertencias_DinamicaDetallada = mvarCadenasRecursos(211)
                Else
                    Advertencias_DinamicaDetallada = mvarCadenasRecursos(212) & " " & frmMain.mvarNumAdvertenciasSimulacionDinamica & mvarCadenasRecursos(213)
                End If

                ' Entry 400 is removed from the label text so only the value remains, and entry
                ' 400 itself is printed as the label beside it. If the label text does not contain
                ' entry 400, it is printed unchanged.
                Dim angEsc_din_det As String = frmMain.lblAnguloEscoraDinamica.Text.Replace(mvarCadenasRecursos(400), "")


                ' ----------------- 2ª   PAGINA CABECERA  ----------------
                page = document.Pages.Add()
                graphics = page.Graphics
                Cabecera_Pagina(graphics, Titulo_Cab_Estatico & CRLF & Titulo_Cab_Din_Detallado)

                'Foto del Modelo Matemático Simulado)
                Cuadro_Standar(graphics, "", New RectangleF(330, 110, 460, 300),)
                '
                Dim bitMatDet As New Bitmap(frmMain.pboxSimulacionDinamica.Width, frmMain.pboxSimulacionDinamica.Height)
                frmMain.pboxSimulacionDinamica.DrawToBitmap(bitMatDet, New Rectangle(0, 0, frmMain.pboxSimulacionDinamica.Width, frmMain.pboxSimulacionDinamica.Height))

                Dim gifDet As Syncfusion.Pdf.Graphics.PdfImage = New Syncfusion.Pdf.Graphics.PdfBitmap(bitMatDet)
                ' Same aspect-ratio scaling as on page 1, applied to the dynamic picture box.
                page.Graphics.DrawImage(gifDet, New RectangleF(350, 125, 423, 423 * frmMain.pboxSimulacionDinamica.Height / frmMain.pboxSimulacionDinamica.Width))


                ' ---- Se dibujan 7 rectangulos:   { Localización, Coordenadas, Lugar de fondeo, Condiciones del simulador, Datos Calculados , Datos del buque, Datos del fondeo}

                ' ---- Localizacion
                Cuadro_Titulo(graphics, mvarCadenasRecursos(480), New RectangleF(15, 110, 165, 30))

                Contenido_Cuadro = (mvarCadenasRecursos(373) & CRLF & mvarCadenasRecursos(383) & CRLF _
                                                            & Environment.NewLine & mvarCadenasRecursos(384) _
                                                            & Environment.NewLine & mvarCadenasRecursos(385) _
                                                            & Environment.NewLine & mvarCadenasRecursos(386))
                Cuadro_Standar(graphics, Contenido_Cuadro, New RectangleF(15, 140, 165, 100), True, False)
                Contenido_Cuadro = Ubicacion & CRLF & ID & CRLF & Environment.NewLine & Lat & Environment.NewLine & [Long] & Environment.NewLine & Cal
                Cuadro_Standar_Negrita(graphics, Contenido_Cuadro, New RectangleF(95, 140, 150, 100), False, False)


                ' ---- Datos Fondeo
                Cuadro_Titulo(graphics, mvarCadenasRecursos(482), New RectangleF(15, 240, 165, 30))
                ' Seven labels this time. The value string below again starts with CRLF, giving an
                ' empty first piece plus six values, one per row, down to y 277 + 6 × 18 = 385.
                Contenido_Cuadro = mvarCadenasRecursos(487) _
                                                    & CRLF & mvarCadenasRecursos(43) _
                                                    & CRLF & mvarCadenasRecursos(48) _
                                                    & CRLF & mvarCadenasRecursos(489) _
                                                    & CRLF & mvarCadenasRecursos(490) _
                                                    & CRLF & mvarCadenasRecursos(503) _
                                                    & CRLF & mvarCadenasRecursos(410)


                Cuadro_Standar(graphics, Contenido_Cuadro, New RectangleF(15, 270, 165, 140), True)
                ' Entry 410, which is also printed as the last label, is stripped from lblT_ola so
                ' it does not appear twice on that row.
                Contenido_Cuadro = CRLF & txt2xH_s_corr _
                                & CRLF & txtH_s_corr _
                                & CRLF & txtVw _
                                & CRLF & txtVv _
                                & CRLF & lblH_o_calc _
                                & CRLF & lblT_ola.Replace(mvarCadenasRecursos(410), "")
                Cuadro_Standar_Negrita(graphics, Contenido_Cuadro, New RectangleF(130, 270, 80, 140), False)
                '
                Contenido_Cuadro = lblCondiciones
                Cuadro_Standar_Negrita(graphics, Contenido_Cuadro, New RectangleF(90, 270, 80, 140), False)


                ' ---- Datos Buque
                Cuadro_Titulo(graphics, mvarCadenasRecursos(481), New RectangleF(180, 110, 150, 30))
                Cuadro_Standar(graphics, "", New RectangleF(180, 140, 150, 90))
                Contenido_Cuadro = mvarCadenasRecursos(381)
                Cuadro_Standar_Negrita(graphics, Contenido_Cuadro, New RectangleF(187, 140, 140, 80), False)

                Contenido_Cuadro = lblModeloBoyaSimuladion & CRLF & lblLH & CRLF & lblReservaFlotabilidad
                Cuadro_Standar(graphics, Contenido_Cuadro, New RectangleF(180, 157, 140, 80), False)

                '
                Cuadro_Standar(graphics, "", New RectangleF(180, 230, 150, 180))
                Contenido_Cuadro = mvarCadenasRecursos(508)
                Cuadro_Standar_Negrita(graphics, Contenido_Cuadro, New RectangleF(187, 230, 150, 30), False)
                '
                Cuadro_Standar(graphics, mvarCadenasRecursos(400), New RectangleF(180, 247, 150, 190), False)
                ' The value box is only 30 high. Its single row starts at 247 + 5 + 2 = 254, level
                ' with the label row at 247 + 7 = 254.
                Cuadro_Standar_Negrita(graphics, angEsc_din_det, New RectangleF(250, 247, 150, 30), False)
                '
                Cuadro_Titulo(graphics, mvarCadenasRecursos(483), New RectangleF(15, 410, 315, 30))
                Cuadro_Standar(graphics, "", New RectangleF(15, 440, 315, 120))
                Cuadro_Standar(graphics, mvarCadenasRecursos(504), New RectangleF(15, 440, 100, 100), False)
                '
                Cuadro_Standar_Negrita(graphics, MetodoG_D_Det, New RectangleF(120, 442, 100, 100), False)
                '
                Cuadro_Standar(graphics, mvarCadenasRecursos(505), New RectangleF(15, 470, 100, 100), False)
                ' Method and condition values at x 127, two units below their labels at y 447 and
                ' 477.
                Cuadro_Standar_Negrita(graphics, Cond_M2_3_Det, New RectangleF(120, 472, 100, 100), False)


                '
                Cuadro_Titulo(graphics, mvarCadenasRecursos(484), New RectangleF(330, 410, 100, 30), New RectangleF(340, 410, 80, 30))
                Cuadro_Standar(graphics, "", New RectangleF(330, 440, 100, 120))
                Cuadro_Standar(graphics, Advertencias_DinamicaDetallada, New RectangleF(330, 440, 98, 120), False)
                '
                Cuadro_Titulo(graphics, mvarCadenasRecursos(485), New RectangleF(430, 410, 160, 30))
                Cuadro_Standar(graphics, "", New RectangleF(430, 440, 160, 120))
                Cuadro_Standar(graphics, Advertencias_Dinamica_Det, New RectangleF(430, 440, 157, 140), False)
                '
                Cuadro_Titulo(graphics, mvarCadenasRecursos(486), New RectangleF(590, 410, 200, 30))
                Cuadro_Standar(graphics, "", New RectangleF(590, 440, 200, 120))
                Cuadro_Standar(graphics, mvarCadenasRecursos(387), New RectangleF(590, 440, 200, 120), False)
                Cuadro_Standar(graphics, "........................................", New RectangleF(670, 440, 200, 120), False)
                '
                Cuadro_Standar(graphics, mvarCadenasRecursos(388), New RectangleF(590, 460, 200, 120), False)
                '
                Cuadro_Standar(graphics, mvarCadenasRecursos(389) & "  " & FormatDateTime(Now, DateFormat.ShortDate), New RectangleF(590, 540, 200, 120), False)


                ' Page number 2 of TotalPags.
                Pie_Pagina(page, 2, TotalPags)

                '***********************************   PAGINA 3: DINAMICO EXTENDIDO
                If DoDinExt Then
                    ' Pages 3 to 5 exist only when both flags are set, since this check sits
                    ' inside the DoDin block.
                    Dim Titulo_Cab_Disp_Ext As String = mvarCadenasRecursos(479)

                    Dim Advertencias_Dinamica_DE As String = frmMain.txtAvisos_DE.Text.Replace("'", "´")
                    Dim MetodoG_D_DE As String = mvarCadenasRecursos(420)
                    ' Same default-and-override pattern as on page 2, but reading the _DE radio
                    ' buttons.
                    If frmMain.rbnMetodoG_DE.Checked = True Then
                        MetodoG_D_DE = mvarCadenasRecursos(421)
                    End If

                    Dim Cond_M2_3_DE As String = mvarCadenasRecursos(407)
                    If frmMain.rbnMetodoCorrelativo_DE.Checked Then
                        Cond_M2_3_DE = mvarCadenasRecursos(408)
                    End If

                    Dim lblgrRstr_DT As String = frmMain.cmbConfiabilidadT.Text
                    Dim lblgrRstr_DH As String = frmMain.cmbConfiabilidadH.Text
                    Dim lblgrRstr_DC As String = frmMain.cmbModBaliza_DE.Text


                    Dim Advertencias_DinamicaExt As String
                    ' Page 3's warning count comes from
                    ' mvarNumAdvertenciasSimulacionDinamicaExtendida, using the same wording as
                    ' the other pages.
                    If frmMain.mvarNumAdvertenciasSimulacionDinamicaExtendida = 0 Then
                        Advertencias_DinamicaExt = mvarCadenasRecursos(211)
                    Else
                        Advertencias_DinamicaExt = mvarCadenasRecursos(212) & " " & frmMain.mvarNumAdvertenciasSimulacionDinamicaExtendida & mvarCadenasRecursos(213)
                    End If

                    ' Entry 413 is stripped from the label text, while entry 400 is what gets
                    ' printed as the label on pages 3 to 5.
                    Dim angEsc_din_DE As String = frmMain.lblAngEscMedio_DE.Text.Replace(mvarCadenasRecursos(413), "")
                    '


                    ' ----------------- 3ª   PAGINA CABECERA  ----------------
                    page = document.Pages.Add()
                    graphics = page.Graphics
                    Cabecera_Pagina(graphics, Titulo_Cab_Estatico & CRLF & Titulo_Cab_Disp_Ext)

                    'Foto del Modelo Matemático Simulado)
                    Cuadro_Standar(graphics, "", New RectangleF(330, 110, 460, 300),)
                    '
                    Dim bitMatExt As New Bitmap(frmMain.pboxSimulacionDinamica.Width, frmMain.pboxSimulacionDinamica.Height)
                    ' Page 3 captures the same dynamic picture box as page 2, so both pages show
                    ' the image the form currently displays.
                    frmMain.pboxSimulacionDinamica.DrawToBitmap(bitMatExt, New Rectangle(0, 0, frmMain.pboxSimulacionDinamica.Width, frmMain.pboxSimulacionDinamica.Height))

                    Dim gifExt As Syncfusion.Pdf.Graphics.PdfImage = New Syncfusion.Pdf.Graphics.PdfBitmap(bitMatExt)
                    page.Graphics.DrawImage(gifExt, New RectangleF(350, 125, 423, 423 * frmMain.pboxSimulacionDinamica.Height / frmMain.pboxSimulacionDinamica.Width))


                    ' ---- Se dibujan 7 rectangulos:   { Localización, Coordenadas, Lugar de fondeo, Condiciones del simulador, Datos Calculados , Datos del buque, Datos del fondeo}

                    ' ---- Localizacion
                    Cuadro_Titulo(graphics, mvarCadenasRecursos(480), New RectangleF(15, 110, 165, 30))

                    Contenido_Cuadro = (mvarCadenasRecursos(373) & CRLF & mvarCadenasRecursos(383) & CRLF _
                                                                & Environment.NewLine & mvarCadenasRecursos(384) _
                                                                & Environment.NewLine & mvarCadenasRecursos(385) _
                                                                & Environment.NewLine & mvarCadenasRecursos(386))
                    Cuadro_Standar(graphics, Contenido_Cuadro, New RectangleF(15, 140, 165, 100), True, False)
                    Contenido_Cuadro = Ubicacion & CRLF & ID & CRLF & Environment.NewLine & Lat & Environment.NewLine & [Long] & Environment.NewLine & Cal
                    Cuadro_Standar_Negrita(graphics, Contenido_Cuadro, New RectangleF(95, 140, 150, 100), False, False)


                    ' ---- Datos Fondeo
                    Cuadro_Titulo(graphics, mvarCadenasRecursos(482), New RectangleF(15, 240, 165, 30))
                    Contenido_Cuadro = mvarCadenasRecursos(487) _
                                                        & CRLF & mvarCadenasRecursos(43) _
                                                        & CRLF & mvarCadenasRecursos(48) _
                                                        & CRLF & mvarCadenasRecursos(489) _
                                                        & CRLF & mvarCadenasRecursos(490) _
                                                        & CRLF & mvarCadenasRecursos(503) _
                                                        & CRLF & mvarCadenasRecursos(410)

                    Cuadro_Standar(graphics, Contenido_Cuadro, New RectangleF(15, 270, 165, 140), True)
                    Contenido_Cuadro = CRLF & txt2xH_s_corr _
                                    & CRLF & txtH_s_corr _
                                    & CRLF & txtVw _
                                    & CRLF & txtVv _
                                    & CRLF & lblH_o_calc _
                                    & CRLF & lblT_ola.Replace(mvarCadenasRecursos(410), "")
                    Cuadro_Standar_Negrita(graphics, Contenido_Cuadro, New RectangleF(130, 270, 80, 140), False)
                    '
                    Contenido_Cuadro = lblCondiciones
                    Cuadro_Standar_Negrita(graphics, Contenido_Cuadro, New RectangleF(90, 270, 80, 140), False)


                    ' ---- Datos Buque
                    Cuadro_Titulo(graphics, mvarCadenasRecursos(481), New RectangleF(180, 110, 150, 30))
                    Cuadro_Standar(graphics, "", New RectangleF(180, 140, 150, 90))
                    Contenido_Cuadro = mvarCadenasRecursos(381)
                    Cuadro_Standar_Negrita(graphics, Contenido_Cuadro, New RectangleF(187, 140, 140, 80), False)

                    Contenido_Cuadro = lblModeloBoyaSimuladion & CRLF & lblLH & CRLF & lblReservaFlotabilidad
                    Cuadro_Standar(graphics, Contenido_Cuadro, New RectangleF(180, 157, 140, 80), False)

                    '
                    Cuadro_Standar(graphics, "", New RectangleF(180, 230, 150, 180))
                    Contenido_Cuadro = mvarCadenasRecursos(508)
                    Cuadro_Standar_Negrita(graphics, Contenido_Cuadro, New RectangleF(187, 230, 150, 30), False)
                    '
                    Cuadro_Standar(graphics, mvarCadenasRecursos(400) & CRLF & mvarCadenasRecursos(415), New RectangleF(180, 247, 150, 190), False)
                    ' Two values, angEsc_din_DE and lblgrRstr_DC, on rows 254 and 272, beside the
                    ' labels entry 400 and entry 415 that the previous call split onto the same
                    ' rows.
                    Cuadro_Standar_Negrita(graphics, angEsc_din_DE & CRLF & lblgrRstr_DC, New RectangleF(250, 247, 150, 30), False)
                    '
                    Cuadro_Titulo(graphics, mvarCadenasRecursos(483), New RectangleF(15, 410, 315, 30))
                    Cuadro_Standar(graphics, "", New RectangleF(15, 440, 315, 120))
                    Cuadro_Standar(graphics, mvarCadenasRecursos(504), New RectangleF(15, 440, 100, 100), False)
                    '
                    Cuadro_Standar_Negrita(graphics, MetodoG_D_DE, New RectangleF(120, 442, 100, 100), False)
                    '
                    Cuadro_Standar(graphics, mvarCadenasRecursos(505), New RectangleF(15, 470, 100, 100), False)
                    Cuadro_Standar_Negrita(graphics, Cond_M2_3_DE, New RectangleF(120, 472, 100, 100), False)
                    '
                    Cuadro_Standar(graphics, mvarCadenasRecursos(428), New RectangleF(15, 500, 100, 100), False)
                    ' Row at y 500: cmbConfiabilidadT's text at x 87 on the left and
                    ' cmbConfiabilidadH's at x 267 on the right, each after its resource label.
                    Cuadro_Standar_Negrita(graphics, lblgrRstr_DT, New RectangleF(80, 500, 100, 100), False)

                    Cuadro_Standar(graphics, mvarCadenasRecursos(429), New RectangleF(180, 500, 100, 100), False)
                    Cuadro_Standar_Negrita(graphics, lblgrRstr_DH, New RectangleF(260, 500, 100, 100), False)

                    '
                    Cuadro_Titulo(graphics, mvarCadenasRecursos(484), New RectangleF(330, 410, 100, 30), New RectangleF(340, 410, 80, 30))
                    Cuadro_Standar(graphics, "", New RectangleF(330, 440, 100, 120))
                    Cuadro_Standar(graphics, Advertencias_DinamicaExt, New RectangleF(330, 440, 98, 120), False)
                    '
                    Cuadro_Titulo(graphics, mvarCadenasRecursos(485), New RectangleF(430, 410, 160, 30))
                    Cuadro_Standar(graphics, "", New RectangleF(430, 440, 160, 120))
                    Cuadro_Standar(graphics, Advertencias_Dinamica_DE, New RectangleF(430, 440, 157, 140), False)
                    '
                    Cuadro_Titulo(graphics, mvarCadenasRecursos(486), New RectangleF(590, 410, 200, 30))
                    Cuadro_Standar(graphics, "", New RectangleF(590, 440, 200, 120))
                    Cuadro_Standar(graphics, mvarCadenasRecursos(387), New RectangleF(590, 440, 200, 120), False)
                    Cuadro_Standar(graphics, "........................................", New RectangleF(670, 440, 200, 120), False)
                    '
                    Cuadro_Standar(graphics, mvarCadenasRecursos(388), New RectangleF(590, 460, 200, 120), False)
                    '
                    Cuadro_Standar(graphics, mvarCadenasRecursos(389) & "  " & FormatDateTime(Now, DateFormat.ShortDate), New RectangleF(590, 540, 200, 120), False)

                    ' Page number 3 of TotalPags.
                    Pie_Pagina(page, 3, TotalPags)

                    ' ----------------- EXT   PAGINA 4: CHARTFRF  ----------------
                    page = document.Pages.Add()
                    graphics = page.Graphics
                    ' Pages 4 and 5 reuse the extended title. Each shows one chart on the right
                    ' and a narrower data column on the left.
                    Cabecera_Pagina(graphics, Titulo_Cab_Estatico & CRLF & Titulo_Cab_Disp_Ext)

                    ' ---- chartFRF
                    Dim bitChartFRF As Bitmap = CapturaChart(frmMain.ChartFRF)
                    '
                    Cuadro_Titulo(graphics, mvarCadenasRecursos(509), New RectangleF(190, 110, 597, 30))
                    ' Chart frame, 597 × 420 from x 190. The image goes into a fixed 590 × 359
                    ' box, so the captured chart is stretched to that size whatever its own
                    ' proportions.
                    Cuadro_Standar(graphics, "", New RectangleF(190, 140, 597, 420),)
                    '
                    Dim gifChartFRF As Syncfusion.Pdf.Graphics.PdfImage = New Syncfusion.Pdf.Graphics.PdfBitmap(bitChartFRF)
                    page.Graphics.DrawImage(gifChartFRF, New RectangleF(194, 150, 590, 359))

                    ' ---- Se dibujan 2 rectangulos:   { Localización/Cordenadas, Datos del buque}

                    ' ---- Localizacion
                    Cuadro_Titulo(graphics, mvarCadenasRecursos(480), New RectangleF(15, 110, 165, 30))
                    Contenido_Cuadro = (mvarCadenasRecursos(373) & CRLF & mvarCadenasRecursos(383) & CRLF _
                                      & Environment.NewLine & mvarCadenasRecursos(384) _
                                      & Environment.NewLine & mvarCadenasRecursos(385) _
                                      & Environment.NewLine & mvarCadenasRecursos(386))
                    Cuadro_Standar(graphics, Contenido_Cuadro, New RectangleF(15, 140, 165, 100), True, False)
                    Contenido_Cuadro = Ubicacion & CRLF & ID & CRLF & Environment.NewLine & Lat & Environment.NewLine & [Long] & Environment.NewLine & Cal
                    Cuadro_Standar_Negrita(graphics, Contenido_Cuadro, New RectangleF(95, 140, 150, 100), False, False)

                    ' ---- Datos Buque
                    Cuadro_Titulo(graphics, mvarCadenasRecursos(481), New RectangleF(15, 240, 165, 30))
                    ' Data column as one framed box from y 270 to 560. The bold title sits at y
                    ' 277 and the three model values at 292, 310 and 328.
                    Cuadro_Standar(graphics, "", New RectangleF(15, 270, 165, 290))
                    Contenido_Cuadro = mvarCadenasRecursos(381)
                    Cuadro_Standar_Negrita(graphics, Contenido_Cuadro, New RectangleF(15, 270, 165, 80), False)
                    '
                    Contenido_Cuadro = lblModeloBoyaSimuladion & CRLF & lblLH & CRLF & lblReservaFlotabilidad
                    Cuadro_Standar(graphics, Contenido_Cuadro, New RectangleF(15, 285, 168, 80), False)
                    '
                    Cuadro_Standar(graphics, mvarCadenasRecursos(400), New RectangleF(15, 370, 165, 100), False)
                    Cuadro_Standar_Negrita(graphics, angEsc_din_DE, New RectangleF(75, 370, 165, 30), False)

                    ' Page number 4 of TotalPags.
                    Pie_Pagina(page, 4, TotalPags)

                    ' ----------------- EXT   PAGINA 5: ChartDIsp  ----------------
                    page = document.Pages.Add()
                    graphics = page.Graphics
                    Cabecera_Pagina(graphics, Titulo_Cab_Estatico & CRLF & Titulo_Cab_Disp_Ext)

                    ' ---- chartDisp
                    Dim bitChartDisp As Bitmap = CapturaChart(frmMain.ChartDisp)
                    '
                    Cuadro_Titulo(graphics, mvarCadenasRecursos(510), New RectangleF(190, 110, 597, 30))
                    Cuadro_Standar(graphics, "", New RectangleF(190, 140, 597, 420),)
                    '
                    Dim gifChartDisp As Syncfusion.Pdf.Graphics.PdfImage = New Syncfusion.Pdf.Graphics.PdfBitmap(bitChartDisp)
                    ' Same layout as page 4, but for ChartDisp and in a 590 × 369 box.
                    page.Graphics.DrawImage(gifChartDisp, New RectangleF(194, 150, 590, 369))

                    ' ---- Se dibujan 2 rectangulos:   { Localización/Cordenadas, Datos del buque}

                    ' ---- Localizacion
                    Cuadro_Titulo(graphics, mvarCadenasRecursos(480), New RectangleF(15, 110, 165, 30))
                    Contenido_Cuadro = (mvarCadenasRecursos(373) & CRLF & mvarCadenasRecursos(383) & CRLF _
                                      & Environment.NewLine & mvarCadenasRecursos(384) _
                                      & Environment.NewLine & mvarCadenasRecursos(385) _
                                      & Environment.NewLine & mvarCadenasRecursos(386))
                    Cuadro_Standar(graphics, Contenido_Cuadro, New RectangleF(15, 140, 165, 100), True, False)
                    Contenido_Cuadro = Ubicacion & CRLF & ID & CRLF & Environment.NewLine & Lat & Environment.NewLine & [Long] & Environment.NewLine & Cal
                    Cuadro_Standar_Negrita(graphics, Contenido_Cuadro, New RectangleF(95, 140, 150, 100), False, False)

                    ' ---- Datos Buque
                    Cuadro_Titulo(graphics, mvarCadenasRecursos(481), New RectangleF(15, 240, 165, 30))
                    Cuadro_Standar(graphics, "", New RectangleF(15, 270, 165, 290))
                    Contenido_Cuadro = mvarCadenasRecursos(381)
                    Cuadro_Standar_Negrita(graphics, Contenido_Cuadro, New RectangleF(15, 270, 165, 80), False)
                    '
                    Contenido_Cuadro = lblModeloBoyaSimuladion & CRLF & lblLH & CRLF & lblReservaFlotabilidad
                    Cuadro_Standar(graphics, Contenido_Cuadro, New RectangleF(15, 285, 168, 80), False)
                    '
                    Cuadro_Standar(graphics, mvarCadenasRecursos(400), New RectangleF(15, 370, 165, 100), False)
                    Cuadro_Standar_Negrita(graphics, angEsc_din_DE, New RectangleF(75, 370, 165, 30), False)

                    ' Page number 5 of TotalPags.
                    Pie_Pagina(page, 5, TotalPags)

                End If


            End If

        Catch ex As Exception
            ' Any exception inside the report lands here. The method returns normally, so
            ' GenerarPDF still saves the document.
            MsgBox("PDF: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Draws a title cell: a box with a 1-unit black border and RGB(91,141,226) fill, then its text
    ''' in bold Helvetica 9, white, centred both ways through formatStr. The box goes through g
    ''' while the text is drawn on the module field page, so g must belong to that page.
    ''' </summary>
    Private Sub Cuadro_Titulo(ByRef g As Syncfusion.Pdf.Graphics.PdfGraphics, TextoIn As String, RectanguloIn As RectangleF, Optional ByVal RectanguloTextoIn As RectangleF = Nothing)

        Try
            '----- Normales ----------- 
            Dim Fuente As Syncfusion.Pdf.Graphics.PdfFont = New Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.Helvetica, 9, Syncfusion.Pdf.Graphics.PdfFontStyle.Bold)
            g.DrawRectangle(New Syncfusion.Pdf.Graphics.PdfPen(New Syncfusion.Pdf.Graphics.PdfColor(0, 0, 0), 1), New Syncfusion.Pdf.Graphics.PdfSolidBrush(New Syncfusion.Pdf.Graphics.PdfColor(91, 141, 226)), RectanguloIn)

            ' An omitted RectanguloTextoIn arrives as an all-zero rectangle, and the text is then
            ' centred in the box. When a rectangle is given, only the text area moves; the box is
            ' still drawn at RectanguloIn.
            If RectanguloTextoIn = New RectangleF(0, 0, 0, 0) Then RectanguloTextoIn = RectanguloIn
            Dim _textEle As Syncfusion.Pdf.Graphics.PdfTextElement = New Syncfusion.Pdf.Graphics.PdfTextElement(TextoIn) With {
                    .Font = Fuente,
                    .Brush = New Syncfusion.Pdf.Graphics.PdfSolidBrush(New Syncfusion.Pdf.Graphics.PdfColor(255, 255, 255)),
                    .StringFormat = formatStr
                }
            _textEle.Draw(page, RectanguloTextoIn)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Draws regular black Times Roman 9 text, optionally inside a framed box filled white. The
    ''' text area is inset 7 from the left and top and is 5 narrower and 5 shorter than the box:
    ''' (15, 270, 165, 140) gives (22, 277, 160, 135). With RepartirTextos False the whole text is
    ''' one element; with True it is split on double line breaks and each piece is drawn 18 units
    ''' below the previous one.
    ''' </summary>
    Private Sub Cuadro_Standar(ByRef g As Syncfusion.Pdf.Graphics.PdfGraphics, TextoIn As String, RectanguloIn As RectangleF, Optional ByVal MarcoVisible As Boolean = True, Optional ByVal RepartirTextos As Boolean = True)

        Try
            '----- Normales ----------- 
            Dim Fuente As Syncfusion.Pdf.Graphics.PdfFont = New Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.TimesRoman, 9, Syncfusion.Pdf.Graphics.PdfFontStyle.Regular)

            If MarcoVisible Then
                ' The white fill covers anything drawn earlier under the box. That is why callers
                ' draw empty framed boxes first and their text afterwards.
                g.DrawRectangle(New Syncfusion.Pdf.Graphics.PdfPen(New Syncfusion.Pdf.Graphics.PdfColor(0, 0, 0), 1), New Syncfusion.Pdf.Graphics.PdfSolidBrush(New Syncfusion.Pdf.Graphics.PdfColor(255, 255, 255)), RectanguloIn)

            End If

            Dim RectanguloMargen As System.Drawing.RectangleF = New System.Drawing.RectangleF(RectanguloIn.Left + 7, RectanguloIn.Top + 7, RectanguloIn.Width - 5, RectanguloIn.Height - 5)
            If Not RepartirTextos Then
                Dim _textEle As Syncfusion.Pdf.Graphics.PdfTextElement = New Syncfusion.Pdf.Graphics.PdfTextElement(TextoIn) With {
                        .Font = Fuente,
                        .Brush = New Syncfusion.Pdf.Graphics.PdfSolidBrush(New Syncfusion.Pdf.Graphics.PdfColor(0, 0, 0)),
                        .StringFormat = formatStrLeft
                    }
                _textEle.Draw(page, RectanguloMargen)
            Else
                ' 'a' CRLF CRLF 'b' yields 'a' on the top row and 'b' 18 units lower. An empty
                ' TextoIn still yields one empty piece, so the loop runs once. A piece that has
                ' single line breaks gets no extra space: the next piece still starts exactly 18
                ' units lower.
                Dim Textos() As String = Split(TextoIn, vbcrlf & vbcrlf)
                ' Y is an Integer, so the Single top edge is rounded when it is assigned.
                Dim Y As Integer = RectanguloMargen.Top
                For i = 0 To Textos.Length - 1
                    Dim RectanguloMargen_New As System.Drawing.RectangleF = New System.Drawing.RectangleF(RectanguloIn.Left + 7, Y, RectanguloIn.Width - 5, RectanguloIn.Height - 5)
                    Dim _textEle As Syncfusion.Pdf.Graphics.PdfTextElement = New Syncfusion.Pdf.Graphics.PdfTextElement(Textos(i)) With {
                            .Font = Fuente,
                            .Brush = New Syncfusion.Pdf.Graphics.PdfSolidBrush(New Syncfusion.Pdf.Graphics.PdfColor(0, 0, 0)),
                            .StringFormat = formatStrLeft
                        }
                    _textEle.Draw(page, RectanguloMargen_New)

                    Y += 18
                Next
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Bold version of Cuadro_Standar with different insets. Unsplit text has no left inset and
    ''' starts 5 below the top. Split text is inset 7 from the left and its first row starts at top
    ''' + 5 + 2, the same y as Cuadro_Standar's top + 7. Label and value boxes given the same top
    ''' therefore line up row by row.
    ''' </summary>
    Private Sub Cuadro_Standar_Negrita(ByRef g As Syncfusion.Pdf.Graphics.PdfGraphics, TextoIn As String, RectanguloIn As RectangleF, Optional ByVal MarcoVisible As Boolean = True, Optional ByVal RepartirTextos As Boolean = True)

        Try
            '----- Normales ----------- 
            Dim Fuente As Syncfusion.Pdf.Graphics.PdfFont = New Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.TimesRoman, 9, Syncfusion.Pdf.Graphics.PdfFontStyle.Bold)


            If MarcoVisible Then
                g.DrawRectangle(New Syncfusion.Pdf.Graphics.PdfPen(New Syncfusion.Pdf.Graphics.PdfColor(0, 0, 0), 1), New Syncfusion.Pdf.Graphics.PdfSolidBrush(New Syncfusion.Pdf.Graphics.PdfColor(255, 255, 255)), RectanguloIn)

            End If

            Dim RectanguloMargen As System.Drawing.RectangleF = New System.Drawing.RectangleF(RectanguloIn.Left, RectanguloIn.Top + 5, RectanguloIn.Width - 5, RectanguloIn.Height - 5)
            If Not RepartirTextos Then
                Dim _textEle As Syncfusion.Pdf.Graphics.PdfTextElement = New Syncfusion.Pdf.Graphics.PdfTextElement(TextoIn) With {
                        .Font = Fuente,
                        .Brush = New Syncfusion.Pdf.Graphics.PdfSolidBrush(New Syncfusion.Pdf.Graphics.PdfColor(0, 0, 0)),
                        .StringFormat = formatStrLeft
                    }
                _textEle.Draw(page, RectanguloMargen)
            Else
                Dim Textos() As String = Split(TextoIn, vbcrlf & vbcrlf)
                Dim Y As Integer = RectanguloMargen.Top + 2
                For i = 0 To Textos.Length - 1
                    Dim RectanguloMargen_New As System.Drawing.RectangleF = New System.Drawing.RectangleF(RectanguloIn.Left + 7, Y, RectanguloIn.Width - 5, RectanguloIn.Height - 5)
                    Dim _textEle As Syncfusion.Pdf.Graphics.PdfTextElement = New Syncfusion.Pdf.Graphics.PdfTextElement(Textos(i)) With {
                            .Font = Fuente,
                            .Brush = New Syncfusion.Pdf.Graphics.PdfSolidBrush(New Syncfusion.Pdf.Graphics.PdfColor(0, 0, 0)),
                            .StringFormat = formatStrLeft
                        }
                    _textEle.Draw(page, RectanguloMargen_New)

                    Y += 18
                Next
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Draws the page header. The title goes in underlined Helvetica 15, centred in a band from y 0
    ''' to 90 across the client width, and a title containing CRLF spreads over lines that each stay
    ''' centred. Two logo images from My.Resources go at the left and right, and two horizontal
    ''' rules at y 90 and 95. The title and logos go onto the module field page and the rules
    ''' through g.
    ''' </summary>
    Private Sub Cabecera_Pagina(ByRef g As Syncfusion.Pdf.Graphics.PdfGraphics, Texto_Titulo As String)
        Try
            '----- Cabecera -----------
            Dim Fuente As Syncfusion.Pdf.Graphics.PdfFont = New Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.Helvetica, 15, Syncfusion.Pdf.Graphics.PdfFontStyle.Underline)
            Dim _textEle As Syncfusion.Pdf.Graphics.PdfTextElement = New Syncfusion.Pdf.Graphics.PdfTextElement(Texto_Titulo) With {
                .Font = Fuente,
                .Brush = New Syncfusion.Pdf.Graphics.PdfSolidBrush(New Syncfusion.Pdf.Graphics.PdfColor(0, 0, 0)),
                .StringFormat = formatStr
            }
            _textEle.Draw(page, New RectangleF(0, 0, page.Graphics.ClientSize.Width, 90))


            'Logo 1
            Dim imageMarca As Syncfusion.Pdf.Graphics.PdfImage = New Syncfusion.Pdf.Graphics.PdfBitmap(My.Resources.MARCA_simcad)
            page.Graphics.DrawImage(imageMarca, New RectangleF(15, 30, 103, 33))

            'Logo 2
            Dim imageTELSAREX As Syncfusion.Pdf.Graphics.PdfImage = New Syncfusion.Pdf.Graphics.PdfBitmap(My.Resources.TELSAREX_logo)
            ' x = client width − 103 − 15 places the 103-wide logo 15 units from the right edge,
            ' mirroring the left logo at x 15.
            page.Graphics.DrawImage(imageTELSAREX, New RectangleF(g.ClientSize.Width - 103 - 15, 25, 103, 40))

            'Linea cabecera
            g.DrawLine(New Syncfusion.Pdf.Graphics.PdfPen(New Syncfusion.Pdf.Graphics.PdfColor(0, 0, 0), 1), New Point(0, 90), New Point(g.ClientSize.Width, 90))
            'Linea cabecera
            g.DrawLine(New Syncfusion.Pdf.Graphics.PdfPen(New Syncfusion.Pdf.Graphics.PdfColor(0, 0, 0), 1), New Point(0, 95), New Point(g.ClientSize.Width, 95))


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Page count matching the pages GenerarReport adds: 1 for the base page, 2 with DoDin, and 5
    ''' with both DoDin and DodinExt. DodinExt has no effect without DoDin, so (False, True) gives
    ''' 1.
    ''' </summary>
    Private Function NumPagsTotal(DoDin As Boolean, DodinExt As Boolean) As Integer

        Try
            If DoDin Then
                If DodinExt Then
                    Return 5
                Else
                    Return 2
                End If

            Else
                Return 1
            End If

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Returns a bitmap of one of frmMain's two charts, taken after frmMain.AmpliarChart has been
    ''' called on chartIn. ModoWEB starts False and is passed to AmpliarChart. ReducirChart runs
    ''' afterwards only if ModoWEB is False at that point. Any exception returns Nothing, and
    ''' ReducirChart is not called.
    ''' </summary>
    Private Function CapturaChart(chartIn As DataVisualization.Charting.Chart) As Bitmap

        Try

            Dim ModoWEB As Boolean = False
            frmMain.AmpliarChart(chartIn, ModoWEB)

            ' The size is read after AmpliarChart, so the bitmap has the size the chart has at
            ' that moment. alchart holds Width and anchoChart holds Height.
            Dim alchart As Integer = chartIn.Width
            Dim anchoChart As Integer = chartIn.Height
            Dim bitChartFRF As New Bitmap(alchart, anchoChart)
            ' Picks the form chart to render by name. Any chartIn whose Name differs from
            ' ChartFRF's renders frmMain.ChartDisp.
            If chartIn.Name = frmMain.ChartFRF.Name Then
                frmMain.ChartFRF.DrawToBitmap(bitChartFRF, New Rectangle(0, 0, alchart, anchoChart))
            Else
                frmMain.ChartDisp.DrawToBitmap(bitChartFRF, New Rectangle(0, 0, alchart, anchoChart))
            End If

            If Not ModoWEB Then frmMain.ReducirChart(chartIn)

            Return bitChartFRF

        Catch ex As Exception
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Builds a different layout from the module log texts. Each element is placed below the
    ''' previous one using the bottom of the last PdfLayoutResult, and two further pages are added
    ''' for txtLogAlarmaColision and txtLogSeguimiento.
    ''' </summary>
    Private Sub GenerarReport_V0()

        Try
            '
            page = document.Pages.Add()
            Dim graphics As Syncfusion.Pdf.Graphics.PdfGraphics = page.Graphics

            ' ---- Logo
            Dim image As Syncfusion.Pdf.Graphics.PdfImage
            page.Graphics.DrawImage(image, New RectangleF(0, 0, 98, 42))
            '
            Dim str As String = "Avenida Ejemplo, 1 - 00000" & Environment.NewLine & "Ciudad Ejemplo, País"
            Dim textEle As Syncfusion.Pdf.Graphics.PdfTextElement = New Syncfusion.Pdf.Graphics.PdfTextElement(str)
            textEle.Font = New Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.TimesRoman, 12)
            textEle.Brush = New Syncfusion.Pdf.Graphics.PdfSolidBrush(New Syncfusion.Pdf.Graphics.PdfColor(89, 89, 93))
            ' resultText records where this text ended. Later elements take their y from
            ' resultText.Bounds.Bottom, so moving one of these draws shifts everything drawn after
            ' it.
            Dim resultText As Syncfusion.Pdf.Graphics.PdfLayoutResult = textEle.Draw(page, New RectangleF(0, 55, page.Graphics.ClientSize.Width / 2, 200))

            ' ---- Logo 2
            Dim imageLogo2 As Syncfusion.Pdf.Graphics.PdfImage
            page.Graphics.DrawImage(imageLogo2, New RectangleF(graphics.ClientSize.Width - 159, 0, 159, 40))

            'Draw paragraph text.
            Dim str1 As String = "Plaza Muestra 2" & Environment.NewLine & "00-000 Villa Ejemplo"
            'Create PdfStringFormat to wrap the paragraph by word.
            Dim richStringFormat As Syncfusion.Pdf.Graphics.PdfStringFormat = New Syncfusion.Pdf.Graphics.PdfStringFormat()
            'Texto de la segunda dirección
            textEle = New Syncfusion.Pdf.Graphics.PdfTextElement(str1)
            textEle.Font = New Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.TimesRoman, 12)
            textEle.StringFormat = richStringFormat
            textEle.StringFormat.Alignment = Syncfusion.Pdf.Graphics.PdfTextAlignment.Right
            textEle.Brush = New Syncfusion.Pdf.Graphics.PdfSolidBrush(New Syncfusion.Pdf.Graphics.PdfColor(89, 89, 93))
            resultText = textEle.Draw(page, New RectangleF(page.Graphics.ClientSize.Width - 263, 55, page.Graphics.ClientSize.Width / 2, 200))
            '
            '
            'Draws the title band to the PDF page.
            Dim font As Syncfusion.Pdf.Graphics.PdfFont = New Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.TimesRoman, 14)
            ' A title band 30 units high across the client width, starting 30 units below the
            ' previous text.
            graphics.DrawRectangle(New Syncfusion.Pdf.Graphics.PdfSolidBrush(New Syncfusion.Pdf.Graphics.PdfColor(126, 151, 173)), New RectangleF(0, resultText.Bounds.Bottom + 30, graphics.ClientSize.Width, 30))
            textEle = New Syncfusion.Pdf.Graphics.PdfTextElement("", font)
            textEle.Brush = Syncfusion.Pdf.Graphics.PdfBrushes.White
            'Draws the string .
            resultText = textEle.Draw(page, New PointF(10, resultText.Bounds.Bottom + 38))
            'Measure the width of the subtitle with the font.
            Dim Titulo_Sub As String = ""
            Dim SizeReceipt = font.MeasureString(Titulo_Sub)
            '
            'Draws the subtitle.
            graphics.DrawString(Titulo_Sub, font, textEle.Brush, New PointF(graphics.ClientSize.Width - SizeReceipt.Width - 10, resultText.Bounds.Y))

            '
            'Draws the data.
            textEle = New Syncfusion.Pdf.Graphics.PdfTextElement(": ", New Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.TimesRoman, 10))
            textEle.Brush = New Syncfusion.Pdf.Graphics.PdfSolidBrush(New Syncfusion.Pdf.Graphics.PdfColor(126, 155, 203))
            resultText = textEle.Draw(page, New PointF(10, resultText.Bounds.Bottom + 25))


            'Draws a line at the bottom of the address.
            graphics.DrawLine(New Syncfusion.Pdf.Graphics.PdfPen(New Syncfusion.Pdf.Graphics.PdfColor(126, 151, 173), 0.7F), New PointF(0, resultText.Bounds.Bottom + 3), New PointF(graphics.ClientSize.Width, resultText.Bounds.Bottom + 3))


            Dim Alias1 As String = pAliasMMB03
            ' pAliasMMB03 is printed in Times Roman 10, 6 units below the rule drawn above.
            textEle = New Syncfusion.Pdf.Graphics.PdfTextElement(Alias1, New Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.TimesRoman, 10))
            textEle.Brush = Syncfusion.Pdf.Graphics.PdfBrushes.Black
            'Draws the string .
            resultText = textEle.Draw(page, New PointF(20, resultText.Bounds.Bottom + 6))

            Dim Alias2 As String = ""
            textEle = New Syncfusion.Pdf.Graphics.PdfTextElement(Alias2, New Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.TimesRoman, 10))
            textEle.Brush = Syncfusion.Pdf.Graphics.PdfBrushes.Black
            'Draws the string .
            resultText = textEle.Draw(page, New PointF(20, resultText.Bounds.Bottom + 1))

            Dim Nombre As String
            Nombre = ": " & Nombre
            textEle = New Syncfusion.Pdf.Graphics.PdfTextElement(Nombre, New Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.TimesRoman, 11))
            textEle.Brush = Syncfusion.Pdf.Graphics.PdfBrushes.Black
            'Draws the string .
            resultText = textEle.Draw(page, New PointF(20, resultText.Bounds.Bottom + 5))


            Dim Porcentaje As String = ": " & PorcentajeSD
            textEle = New Syncfusion.Pdf.Graphics.PdfTextElement(Porcentaje, New Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.TimesRoman, 11))
            textEle.Brush = Syncfusion.Pdf.Graphics.PdfBrushes.Black
            'Draws the string .
            resultText = textEle.Draw(page, New PointF(20, resultText.Bounds.Bottom + 5))


            'Draws a line at the bottom of the address.
            graphics.DrawLine(New Syncfusion.Pdf.Graphics.PdfPen(New Syncfusion.Pdf.Graphics.PdfColor(126, 151, 173), 0.7F), New PointF(0, resultText.Bounds.Bottom + 3), New PointF(graphics.ClientSize.Width, resultText.Bounds.Bottom + 3))


            '
            '
            Dim grid As Syncfusion.Pdf.Grid.PdfGrid = New Syncfusion.Pdf.Grid.PdfGrid()
            '
            ' Localizaciones 
            '
            grid.DataSource = Recopilar_Localizaciones()
            '
            'Apply the header row style to Grid.
            Dim headerStringFormat As Syncfusion.Pdf.Graphics.PdfStringFormat = New Syncfusion.Pdf.Graphics.PdfStringFormat(Syncfusion.Pdf.Graphics.PdfTextAlignment.Center, Syncfusion.Pdf.Graphics.PdfVerticalAlignment.Middle)
            Dim headerFont As Syncfusion.Pdf.Graphics.PdfFont = New Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.TimesRoman, 14, Syncfusion.Pdf.Graphics.PdfFontStyle.Regular)
            Dim headerBrush As Syncfusion.Pdf.Graphics.PdfBrush = New Syncfusion.Pdf.Graphics.PdfSolidBrush(New Syncfusion.Pdf.Graphics.PdfColor(126, 151, 173))
            '
            'Apply the row style and Cell style to Grid.
            Dim cellFont As Syncfusion.Pdf.Graphics.PdfFont = New Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.TimesRoman, 12)
            Dim cellBrush As Syncfusion.Pdf.Graphics.PdfBrush = New Syncfusion.Pdf.Graphics.PdfSolidBrush(New Syncfusion.Pdf.Graphics.PdfColor(131, 130, 136))
            '
            'Adjust the Grid column width.
            grid.Columns(0).Width = 200
            ' Column widths are 200, 100 and 100. Setting Columns(0) to Columns(2) requires a data
            ' source with at least three columns.
            grid.Columns(1).Width = 100
            grid.Columns(2).Width = 100


            For Each row As Syncfusion.Pdf.Grid.PdfGridRow In grid.Headers
                ' Header rows get the RGB(126,151,173) background, Times Roman 14 and white text,
                ' with every header cell centred both ways; body rows below get Times Roman 12 in
                ' grey.
                row.Style.BackgroundBrush = headerBrush
                row.Style.Font = headerFont
                row.Style.TextBrush = Syncfusion.Pdf.Graphics.PdfBrushes.White
                For Each cell As Syncfusion.Pdf.Grid.PdfGridCell In row.Cells
                    'PdfStringFormat
                    cell.StringFormat = headerStringFormat
                Next
            Next
            '
            For Each row As Syncfusion.Pdf.Grid.PdfGridRow In grid.Rows
                row.Style.Font = cellFont
                row.Style.TextBrush = cellBrush
            Next


            'Draw the PdfGrid.
            Dim gridResult As Syncfusion.Pdf.Grid.PdfGridLayoutResult = grid.Draw(resultText.Page, New PointF(10, resultText.Bounds.Bottom + 20))

            'Draws the string .
            textEle = New Syncfusion.Pdf.Graphics.PdfTextElement(" ", New Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.TimesRoman, 10))
            textEle.Brush = New Syncfusion.Pdf.Graphics.PdfSolidBrush(New Syncfusion.Pdf.Graphics.PdfColor(126, 155, 203))
            resultText = textEle.Draw(page, New PointF(10, gridResult.Bounds.Bottom + 25))
            '
            'Draws a line at the bottom of the address.
            graphics.DrawLine(New Syncfusion.Pdf.Graphics.PdfPen(New Syncfusion.Pdf.Graphics.PdfColor(126, 151, 173), 0.7F), New PointF(0, resultText.Bounds.Bottom + 3), New PointF(graphics.ClientSize.Width, resultText.Bounds.Bottom + 3))


            ' ---- resumen log
            txtLogDatos = txtLogDatos.Replace("---------  SENSOR AWS  ---------", vbCrLf & vbCrLf & "---------  SENSOR AWS  ---------")
            ''
            'Draws the string .
            textEle = New Syncfusion.Pdf.Graphics.PdfTextElement(txtLogDatos, New Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.Courier, 10))
            textEle.Brush = Syncfusion.Pdf.Graphics.PdfBrushes.Black
            '
            'Draws the string .
            resultText = textEle.Draw(page, New PointF(20, resultText.Bounds.Bottom + 8))
            ''
            'Segunda página para el Detalle de Alarmas / Colisiones
            'Draws the string .
            If document.Pages.Count > 1 Then page = document.Pages(document.Pages.Count - 1)

            ' Pages.Add returns the new page, and reading the last page right after gives that
            ' same page. The alarm log then starts below a rule near y 40.
            page = document.Pages.Add()
            page = document.Pages(document.Pages.Count - 1)
            ''

            graphics = page.Graphics

            'Draws the string .
            textEle = New Syncfusion.Pdf.Graphics.PdfTextElement(" ", New Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.TimesRoman, 10))
            textEle.Brush = New Syncfusion.Pdf.Graphics.PdfSolidBrush(New Syncfusion.Pdf.Graphics.PdfColor(126, 155, 203))
            resultText = textEle.Draw(page, New PointF(10, 40))
            '
            'Draws a line at the bottom of the address.
            graphics.DrawLine(New Syncfusion.Pdf.Graphics.PdfPen(New Syncfusion.Pdf.Graphics.PdfColor(126, 151, 173), 0.7F), New PointF(0, resultText.Bounds.Bottom + 3), New PointF(graphics.ClientSize.Width, resultText.Bounds.Bottom + 3))

            'Draws the string .
            textEle = New Syncfusion.Pdf.Graphics.PdfTextElement(vbCrLf & txtLogAlarmaColision, New Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.Courier, 10))
            textEle.Brush = Syncfusion.Pdf.Graphics.PdfBrushes.Black
            '
            'Draws the string .
            resultText = textEle.Draw(page, New PointF(20, resultText.Bounds.Bottom + 8))
            ''
            'Tercera página para el Detalle de Seguimiento
            page = document.Pages.Add()
            ' Third page, for txtLogSeguimiento, laid out the same way as the alarm page: a rule
            ' near y 40, then the log in Courier 10 after a leading line break.
            page = document.Pages(document.Pages.Count - 1)
            ''
            graphics = page.Graphics

            'Draws the string .
            textEle = New Syncfusion.Pdf.Graphics.PdfTextElement(" ", New Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.TimesRoman, 10))
            textEle.Brush = New Syncfusion.Pdf.Graphics.PdfSolidBrush(New Syncfusion.Pdf.Graphics.PdfColor(126, 155, 203))
            resultText = textEle.Draw(page, New PointF(10, 40))
            '
            'Draws a line at the bottom of the address.
            graphics.DrawLine(New Syncfusion.Pdf.Graphics.PdfPen(New Syncfusion.Pdf.Graphics.PdfColor(126, 151, 173), 0.7F), New PointF(0, resultText.Bounds.Bottom + 3), New PointF(graphics.ClientSize.Width, resultText.Bounds.Bottom + 3))


            'Draws the string .
            textEle = New Syncfusion.Pdf.Graphics.PdfTextElement(vbCrLf & txtLogSeguimiento, New Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.Courier, 10))
            textEle.Brush = Syncfusion.Pdf.Graphics.PdfBrushes.Black
            '
            'Draws the string .
            resultText = textEle.Draw(page, New PointF(20, resultText.Bounds.Bottom + 8))
            ''

        Catch ex As Exception
            MsgBox("PDF: " & ex.Message)
        End Try

    End Sub
    Private Function Recopilar_Localizaciones() As System.Data.DataTable
        Return Nothing

    End Function


End Module
