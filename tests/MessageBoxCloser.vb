Imports System.Reflection

' Closes each message box that the form under test opens, as a user would with OK, and keeps its text.
' Mono shows MsgBox as a MessageBoxForm, which holds its text in the field msgbox_text.
Friend Class MessageBoxCloser
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Private WithEvents Poll As New Timer() With {.Interval = 20}

    Public Sub New()
        Poll.Start()
    End Sub

    Private Sub Poll_Tick(sender As Object, e As EventArgs) Handles Poll.Tick
        For Each Box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Box.GetType().Name = "MessageBoxForm" AndAlso Box.DialogResult = DialogResult.None Then
                Texts.Add(CStr(Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Box)))
                Box.DialogResult = DialogResult.OK
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Poll.Dispose()
    End Sub
End Class
