''' <summary>
''' Answers the modal dialogs (message boxes, input boxes) that the program opens while a test
''' runs, and keeps the texts of its message boxes. Each dialog takes the next answer: a
''' DialogResult, or a String typed into an input box; with no answers left it is accepted.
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
                                       If Texto IsNot Nothing Then Resultado.Mensajes.Add(Texto.GetValue(Dialogo))
                                       Dim Respuesta As Object = If(Pendientes.Count > 0, Pendientes.Dequeue(), DialogResult.OK)
                                       If TypeOf Respuesta Is String Then
                                           Dialogo.Controls.OfType(Of TextBox)().First().Text = Respuesta
                                           Respuesta = DialogResult.OK
                                       End If
                                       Dialogo.DialogResult = Respuesta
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
