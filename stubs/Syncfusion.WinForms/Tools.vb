' Stand-in for Syncfusion's WinForms tools (Syncfusion.Windows.Forms.Tools: TextBoxExt, GradientPanelExt,
' TabControlAdv, TabPageAdv, ProgressBarAdv, ContextMenuStripEx; Syncfusion.Windows.Forms: SfToolTip):
' not the vendor's code; written from the program's own calls. Each control is the standard WinForms
' control plus the members the program sets; what the program reads or sees is made to work.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports Syncfusion.Drawing

Namespace Syncfusion.Windows.Forms

    Public Class SfToolTip
        Inherits ToolTip

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

End Namespace

Namespace Syncfusion.Windows.Forms.Tools

    Public Enum ProgressBarStyles
        WaitingGradient
        WaveGradient
    End Enum

    Public Enum ProgressBarBackgroundStyles
        VerticalGradient
    End Enum

    Public Enum TextAlignment
        BottomCenter
    End Enum

    ''' <summary>A TextBox whose FixedSingle border is drawn in BorderColor.</summary>
    Public Class TextBoxExt
        Inherits TextBox
        Implements ISupportInitialize

        Public Enum theme
            Metro
        End Enum

        Public Class VisualStyle
            Public Property BorderColor As Color
            Public Property CornerRadius As Integer
        End Class

        Private _borderColor As Color = SystemColors.WindowFrame

        ''' <summary>
        ''' These theme, touch and corner properties are only stored and change nothing drawn;
        ''' Syncfusion's TextBoxExt applies its Metro style and theme, while here only BorderColor
        ''' reaches the paint.
        ''' </summary>
        Public Property BeforeTouchSize As Size
        Public Property Border3DStyle As Border3DStyle
        Public Property CanApplyTheme As Boolean
        Public Property CanOverrideStyle As Boolean
        Public Property CornerRadius As Integer
        Public Property Metrocolor As Color
        Public Property Style As theme
        Public Property ThemeName As String
        Public Property ThemesEnabled As Boolean
        Public ReadOnly Property ThemeStyle As New VisualStyle
        Public Property UseBorderColorOnFocus As Boolean

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                Invalidate()
            End Set
        End Property

        ' After each WM_PAINT the frame line is drawn over in BorderColor (Mono draws a TextBox's
        ' FixedSingle frame inside the client area, so this replaces it).
        Protected Overrides Sub WndProc(ByRef m As Message)
            MyBase.WndProc(m)
            If m.Msg = &HF AndAlso BorderStyle = BorderStyle.FixedSingle AndAlso ClientSize.Width > 1 Then
                Using g As Graphics = CreateGraphics(), p As New Pen(_borderColor)
                    g.DrawRectangle(p, 0, 0, ClientSize.Width - 1, ClientSize.Height - 1)
                End Using
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GradientPanelVisualStyle
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property BorderThickness As Integer
        Public Property CornerRadius As Integer
        Public Property InnerBorderColor As Color
    End Class

    ''' <summary>A Panel that fills a rounded rectangle with InnerBackgroundBrush and outlines it in InnerBorderColor.</summary>
    Public Class GradientPanelExt
        Inherits Panel
        Implements ISupportInitialize

        Private _innerBorderColor As Color = SystemColors.ControlDark
        ''' <summary>
        ''' Only the brush's BackColor is painted, as one solid fill; Syncfusion's BrushInfo can
        ''' also describe gradient and pattern brushes, which this stub cannot hold.
        ''' </summary>
        Private _innerBrush As BrushInfo
        Private _cornerRadius As Integer

        Public Property Border As Padding
        Public Property BorderColor As Color
        Public Property BorderGap As Integer
        Public ReadOnly Property ThemeStyle As New GradientPanelVisualStyle

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property InnerBorderColor As Color
            Get
                Return _innerBorderColor
            End Get
            Set(value As Color)
                _innerBorderColor = value
                Invalidate()
            End Set
        End Property

        Public Property InnerBackgroundBrush As BrushInfo
            Get
                Return _innerBrush
            End Get
            Set(value As BrushInfo)
                _innerBrush = value
                Invalidate()
            End Set
        End Property

        Public Property CornerRadius As Integer
            Get
                Return _cornerRadius
            End Get
            Set(value As Integer)
                _cornerRadius = value
                Invalidate()
            End Set
        End Property

        ' Painted as background, so that transparent children (labels) show the inner colour too.
        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            Dim r As Rectangle = ClientRectangle
            r.Width -= 1
            r.Height -= 1
            If r.Width < 1 OrElse r.Height < 1 Then Return
            Using path As New GraphicsPath()
                Dim d As Integer = Math.Min(2 * _cornerRadius, Math.Min(r.Width, r.Height))
                If d > 0 Then
                    path.AddArc(r.X, r.Y, d, d, 180, 90)
                    path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
                    path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
                    path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
                    path.CloseFigure()
                Else
                    path.AddRectangle(r)
                End If
                e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
                If _innerBrush IsNot Nothing Then
                    Using b As New SolidBrush(_innerBrush.BackColor)
                        e.Graphics.FillPath(b, path)
                    End Using
                End If
                Using p As New Pen(_innerBorderColor)
                    e.Graphics.DrawPath(p, path)
                End Using
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A TabControl that remembers the order its pages were added in, so a hidden page goes back in its place.</summary>
    Public Class TabControlAdv
        Inherits TabControl
        Implements ISupportInitialize

        Private ReadOnly allPages As New List(Of TabPage)

        Public Property BeforeTouchSize As Size
        Public Property BorderStyle As BorderStyle

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim page = TryCast(e.Control, TabPage)
            If page IsNot Nothing AndAlso Not allPages.Contains(page) Then allPages.Add(page)
        End Sub

        Friend Sub ShowPage(page As TabPage, visible As Boolean)
            If Not visible Then
                TabPages.Remove(page)
            ElseIf Not TabPages.Contains(page) Then
                Dim index As Integer = 0
                For Each p In allPages
                    If p Is page Then Exit For
                    If TabPages.Contains(p) Then index += 1
                Next
                TabPages.Insert(index, page)
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TabPageAdv
        Inherits TabPage

        Private _tabVisible As Boolean = True
        Private _owner As TabControlAdv

        Public Property Image As Image
        Public Property ImageSize As Size
        Public Property ShowCloseButton As Boolean
        Public Property ThemesEnabled As Boolean

        ''' <summary>False takes the page out of its TabControlAdv; True puts it back where it was.</summary>
        Public Property TabVisible As Boolean
            Get
                Return _tabVisible
            End Get
            Set(value As Boolean)
                _tabVisible = value
                If TypeOf Parent Is TabControlAdv Then _owner = Parent
                If _owner IsNot Nothing Then _owner.ShowPage(Me, value)
            End Set
        End Property
    End Class

    Public Class ProgressBarAdv
        Inherits ProgressBar
        Implements ISupportInitialize

        ''' <summary>
        ''' Every property below is only stored: the bar paints as a plain WinForms ProgressBar,
        ''' with no gradient or waiting style and no text, whereas Syncfusion's ProgressBarAdv draws
        ''' its styles and CustomText.
        ''' </summary>
        Public Property BackgroundStyle As ProgressBarBackgroundStyles
        Public Property BackMultipleColors As Color()
        Public Property BackSegments As Boolean
        Public Property Border3DStyle As Border3DStyle
        Public Property BorderStyle As BorderStyle
        Public Property CustomText As String
        Public Property CustomWaitingRender As Boolean
        Public Property FontColor As Color
        Public Property ForegroundImage As Image
        Public Property MultipleColors As Color()
        Public Property ProgressFallbackStyle As ProgressBarStyles
        Public Property ProgressStyle As ProgressBarStyles
        Public Property SegmentWidth As Integer
        Public Property TextAlignment As TextAlignment
        Public Property TextShadow As Boolean
        Public Property TextVisible As Boolean
        Public Property ThemeName As String
        Public Property WaitingGradientWidth As Integer

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ContextMenuStripEx
        Inherits ContextMenuStrip

        Public Enum ContextMenuStyle
            Office2016Black
        End Enum

        Public Class VisualStyle
            Public Property BackColor As Color
        End Class

        ''' <summary>
        ''' Colours, style and theme are only stored; the menu draws with the standard ToolStrip
        ''' renderer, unlike Syncfusion's ContextMenuStripEx, which paints in its chosen style.
        ''' </summary>
        Public Property MetroColor As Color
        Public Property Style As ContextMenuStyle
        Public Property ThemeName As String
        Public ReadOnly Property ThemeStyle As New VisualStyle
    End Class

End Namespace
