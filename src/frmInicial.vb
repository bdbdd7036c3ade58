' Start window with a version label: the title label drags the window, the close button disposes
' it, and the link opens a bundled licence PDF from the application's folder.
Imports System.Runtime.InteropServices

Public Class frmInicial
    <DllImport("user32.DLL", EntryPoint:="ReleaseCapture")>
    Private Shared Sub ReleaseCapture()
    End Sub

    <DllImport("user32.DLL", EntryPoint:="SendMessage")>
    Private Shared Sub SendMessage(
                     ByVal hWnd As IntPtr, ByVal wMsg As Integer,
                     ByVal wParam As Integer, ByVal lParam As Integer)
    End Sub

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Adds WS_EX_COMPOSITED, so the form and its child controls paint together with double
            ' buffering, which reduces flicker.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property


    Private Sub lblTitulo_MouseDown(sender As Object, e As MouseEventArgs)
        ' Releases the label's mouse capture so Windows can run its own move loop, sending
        ' WM_SYSCOMMAND with the caption-drag command.
        ReleaseCapture()
        SendMessage(Handle, &H112&, &HF012&, 0)
    End Sub

    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs)
        ' Lets Close still run if Dispose throws.
        On Error Resume Next
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub frmInicial_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Version.Text = "Version " & CTE_VERSION
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub LnkCondicionesUso_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Try
            ' A missing file raises an exception that is shown in the message box.
            Dim p As String = Application.StartupPath & "\HELP\EULA v1-dAIS-ENG.pdf"
            Dim proceso As New Process
            proceso.StartInfo.FileName = p
            proceso.Start()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
