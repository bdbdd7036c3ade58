''' <summary>
''' Answers the modal dialogs that the program opens while a test runs, and keeps the texts of
''' its message boxes. Each dialog takes the next answer: a DialogResult, or a String typed into
''' the dialog's text box before it is accepted; with no answers left, a message box gets OK and
''' an input box or file dialog is accepted by its accept button, any other dialog with OK.
''' </summary>
Public Class Dialogos

    Public ReadOnly Mensajes As New List(Of String)

    Public Shared Function Responder(Accion As Action, ParamArray Respuestas() As Object) As Dialogos
        Dim Resultado As New Dialogos
        Dim Pendientes As New Queue(Of Object)(Respuestas)
        Dim Reloj As New Timer With {.Interval = 50}
        AddHandler Reloj.Tick, Sub()
                                   For Each Dialogo As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToArray()
                                       Dim Texto = Dialogo.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                       Dim Respuesta As Object = If(Pendientes.Count > 0, Pendientes.Dequeue(), Nothing)
                                       If Texto IsNot Nothing Then
                                           Resultado.Mensajes.Add(Texto.GetValue(Dialogo))
                                           Dialogo.DialogResult = If(Respuesta, DialogResult.OK)
                                       ElseIf TypeOf Respuesta Is DialogResult OrElse Dialogo.AcceptButton Is Nothing Then
                                           Dialogo.DialogResult = If(Respuesta, DialogResult.OK)
                                       Else
                                           ' Mono's file dialog takes the name in its one editable combo, not a text box
                                           If Respuesta IsNot Nothing Then Dialogo.Controls.Cast(Of Control)().First(Function(x) TypeOf x Is TextBox OrElse TypeOf x Is ComboBox AndAlso CType(x, ComboBox).DropDownStyle = ComboBoxStyle.DropDown).Text = Respuesta
                                           CType(Dialogo.AcceptButton, Button).PerformClick()
                                       End If
                                   Next
                               End Sub
        Reloj.Start()
        Try
            Accion()
        Finally
            Reloj.Dispose()
        End Try
        Return Resultado
    End Function

End Class
