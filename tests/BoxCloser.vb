Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Closes each "Entry Error" or "Value Error" box that opens while it runs and records its caption
''' and text; with CloseCalculator set, also clicks Close on the calculator window once it shows.
''' </summary>
Friend Class BoxCloser
    Implements IDisposable

    Public ReadOnly Boxes As New List(Of String)
    Public CloseCalculator As Boolean
    Private WithEvents Ticker As New Timer With {.Interval = 10, .Enabled = True}

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each frm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If frm.Text = "Entry Error" OrElse frm.Text = "Value Error" Then
                ' Mono's message box keeps its text in this field.
                Dim textField As FieldInfo = frm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Boxes.Add(frm.Text & ": " & CStr(textField.GetValue(frm)))
                frm.Close()
            ElseIf CloseCalculator AndAlso TypeOf frm Is frmCalculateBaudrate AndAlso frm.Visible Then
                CType(frm, frmCalculateBaudrate).btnClose.PerformClick()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub

End Class
