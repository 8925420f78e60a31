Imports System.Reflection

''' <summary>
''' Answers every message box that opens while the menu runs a modal loop: records its text and
''' closes it with Answer, so that a test can assert on the messages and never hangs on one.
''' </summary>
Public Class MessageBoxes
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    Private WithEvents ticker As New Timer With {.Interval = 50, .Enabled = True}

    Private Sub AnswerOpenBox(sender As Object, e As EventArgs) Handles ticker.Tick
        For Each box As Form In Application.OpenForms
            Dim text As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing AndAlso box.Visible Then
                Texts.Add(CStr(text.GetValue(box)))
                box.DialogResult = Answer
                Exit For
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ticker.Dispose()
    End Sub
End Class
