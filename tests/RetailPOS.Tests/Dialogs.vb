Imports System.Reflection

' Closes (and records) the modal message boxes and dialogs that a screen opens while a test drives it.
Public Module Dialogs
    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    ' Called with each other modal form as it shows; the handler fills it in and closes it.
    Public ReadOnly Handlers As New Dictionary(Of Type, Action(Of Form))
    Private WithEvents Ticker As Timer

    Public Sub Reset()
        Messages.Clear()
        Handlers.Clear()
        Answer = DialogResult.OK
        If Ticker Is Nothing Then
            Ticker = New Timer With {.Interval = 50}
            Ticker.Start()
        End If
    End Sub

    Public Sub Handle(Of T As Form)(ByVal action As Action(Of T))
        Handlers(GetType(T)) = Sub(f) action(DirectCast(f, T))
    End Sub

    Public Function LastMessage() As String
        Return If(Messages.Count = 0, "", Messages(Messages.Count - 1))
    End Function

    Private Sub Ticker_Tick(sender As Object, e As EventArgs) Handles Ticker.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible OrElse Not f.Modal Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Dim field = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Messages.Add(CStr(field.GetValue(f)))
                f.DialogResult = Answer
            ElseIf Handlers.ContainsKey(f.GetType()) Then
                Dim h = Handlers(f.GetType())
                Handlers.Remove(f.GetType())
                h(f)
            End If
        Next
    End Sub
End Module
