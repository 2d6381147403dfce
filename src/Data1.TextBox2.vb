' Declares an empty text-change handler on the partial Data1 form.
Option Explicit On
Partial Public Class Data1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns immediately; the body is empty.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
