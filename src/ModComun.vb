Imports Syncfusion.Windows.Forms.Tools
Imports Syncfusion.WinForms.Controls

Module ModComun

    Public Const CTE_VERSION As String = "1.0.0"

    'Azul corporativo de los textos y bordes de la aplicación
    Public ReadOnly COLOR_AZUL_TELSAREX As Color = Color.FromArgb(0, 74, 108)

    ''' <summary>
    ''' Waits the given milliseconds while the open windows keep painting.
    ''' </summary>
    Public Sub Mi_Sleep(ByVal Milisegundos As Integer)
        Dim Fin As Date = Now.AddMilliseconds(Milisegundos)
        Do While Now < Fin
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Shows the title text on the top edge of a group box; a second call only changes its text.
    ''' </summary>
    Public Sub AddTitleGbox(ByVal Gbox As GradientPanelExt, ByVal Titulo As String, Optional ByVal Ancho As Integer = 150)
        Dim lblTituloGbox As Control = Gbox.Controls("lblTitulo_" & Gbox.Name)
        If lblTituloGbox Is Nothing Then
            lblTituloGbox = New Label With {.Name = "lblTitulo_" & Gbox.Name, .Location = New Point(10, 2), .Height = 20,
                                            .Font = New Font(Gbox.Font.FontFamily, 9.75!, FontStyle.Bold), .ForeColor = COLOR_AZUL_TELSAREX, .BackColor = Color.White}
            Gbox.Controls.Add(lblTituloGbox)
            lblTituloGbox.BringToFront()
        End If
        lblTituloGbox.Width = Ancho
        lblTituloGbox.Text = Titulo
    End Sub

    ''' <summary>
    ''' Gives a dialog button its thin blue border.
    ''' </summary>
    Public Sub DarFormato_BordeBotones(ByVal Boton As SfButton)
        Boton.FlatStyle = FlatStyle.Flat
        Boton.FlatAppearance.BorderColor = COLOR_AZUL_TELSAREX
        Boton.FlatAppearance.BorderSize = 1
    End Sub

End Module
