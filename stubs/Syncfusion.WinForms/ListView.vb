' Stand-in for Syncfusion's SfComboBox (Syncfusion.WinForms.ListView): not the vendor's code; written
' from the program's own calls. It is a standard ComboBox; DropDownStyle takes the Syncfusion enum, and
' Style and DropDownListView hold what the designer and code set. DataSource copies the list into Items
' (no data binding, whose current position would undo SelectedIndex = -1), and Text = "" clears the
' selection.
Imports System.Collections
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Syncfusion.WinForms.ListView.Enums

    ' Values chosen to equal ComboBoxStyle's, so SfComboBox can pass them on.
    Public Enum DropDownStyle
        DropDown = 1
        DropDownList = 2
    End Enum

End Namespace

Namespace Syncfusion.WinForms.ListView

    Public Class SfComboBox
        Inherits ComboBox
        Implements ISupportInitialize

        Public Class ButtonStyleInfo
            Public Property PressedBackColor As Color
        End Class

        Public Class DropDownStyleInfo
            Public Property BorderColor As Color
            Public Property GripperForeColor As Color
        End Class

        Public Class EditorStyleInfo
            Public Property BackColor As Color
            Public Property BorderColor As Color
            Public Property FocusedBorderColor As Color
            Public Property FocusedCuesColor As Color
            Public Property Font As Font
            Public Property ForeColor As Color
            Public Property HoverBorderColor As Color
        End Class

        Public Class TokenStyleInfo
            Public Property CloseButtonBackColor As Color
            Public Property Font As Font
        End Class

        Public Class ComboStyleInfo
            Public Property BorderStyle As BorderStyle
            Public ReadOnly Property DropDownButtonStyle As New ButtonStyleInfo
            Public ReadOnly Property DropDownStyle As New DropDownStyleInfo
            Public ReadOnly Property EditorStyle As New EditorStyleInfo
            Public ReadOnly Property ReadOnlyEditorStyle As New EditorStyleInfo
            Public ReadOnly Property TokenStyle As New TokenStyleInfo
        End Class

        ''' <summary>The drop-down list: its ItemHeight is the combo's own.</summary>
        Public Class DropDownListInfo
            Private ReadOnly owner As SfComboBox

            Friend Sub New(combo As SfComboBox)
                owner = combo
            End Sub

            Public Property ItemHeight As Integer
                Get
                    Return owner.ItemHeight
                End Get
                Set(value As Integer)
                    owner.ItemHeight = value
                End Set
            End Property
        End Class

        Public Property AllowDropDownResize As Boolean
        Public ReadOnly Property Style As New ComboStyleInfo
        Public ReadOnly Property DropDownListView As DropDownListInfo

        Public Sub New()
            DropDownListView = New DropDownListInfo(Me)
        End Sub

        Private _dataSource As Object

        Public Shadows Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                BeginUpdate()
                Items.Clear()
                If TypeOf value Is IEnumerable Then
                    For Each item In DirectCast(value, IEnumerable)
                        Items.Add(item)
                    Next
                End If
                EndUpdate()
            End Set
        End Property

        ' The start sets SelectedIndex on combos whose lists it fills later: an index with no item
        ' behind it selects nothing.
        Public Overrides Property SelectedIndex As Integer
            Get
                Return MyBase.SelectedIndex
            End Get
            Set(value As Integer)
                If value < Items.Count Then MyBase.SelectedIndex = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                If String.IsNullOrEmpty(value) Then SelectedIndex = -1
                MyBase.Text = value
            End Set
        End Property

        Public Shadows Property DropDownStyle As Enums.DropDownStyle
            Get
                Return MyBase.DropDownStyle
            End Get
            Set(value As Enums.DropDownStyle)
                MyBase.DropDownStyle = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
