' Stand-in for Syncfusion's BrushInfo (Syncfusion.Drawing): not the vendor's code; written from the program's own calls.
Imports System.Drawing

Namespace Syncfusion.Drawing

    ''' <summary>A plain colour, as the designer gives it to GradientPanelExt.InnerBackgroundBrush.</summary>
    Public Class BrushInfo
        Public ReadOnly Property BackColor As Color

        Public Sub New(color As Color)
            BackColor = color
        End Sub
    End Class

End Namespace
