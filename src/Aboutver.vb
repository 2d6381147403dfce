''' <summary>
''' Backs an about window: two link labels each ask the shell to open a fixed web address, one
''' button shows a numbered list of reference works in an information message box, and another
''' button closes the form. The handlers share no state and can fire in any order.
''' </summary>
Public Class Aboutver
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' Process.Start hands the bare address to the shell to open. Any exception, such as no
            ' handler for it, is caught and ignored, so the click silently does nothing.
            System.Diagnostics.Process.Start("www.sample-vendor.example")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            ' Same pattern as the first link, with its own address.
            System.Diagnostics.Process.Start("www.sample-vendor-net.example")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AcknowledgemementaboutButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcknowledgemementaboutButton.Click
        On Error Resume Next
        Dim strMsg As String
        ' Each reference ends with two vbCrLf so the entries show as separate blocks in the
        ' message box.
        strMsg = "1. D. Q. Kern, Process Heat Transfer," & vbCrLf
        strMsg = strMsg & "McGraw-Hill, International Edition, 1950" & vbCrLf & vbCrLf
        strMsg = strMsg & "2. G.F. Hewitt, Hemisphere handbook of heat exchanger design," & vbCrLf
        strMsg = strMsg & "New York : Hemisphere Pub. Corp., c1990" & vbCrLf & vbCrLf
        strMsg = strMsg & "3. R. K. Sinnott, Coulson and Richardson's Chemical" & vbCrLf
        strMsg = strMsg & "Engineering Design, Vol. 6, Third edition," & vbCrLf
        strMsg = strMsg & "Butterworth-Heinemann" & vbCrLf & vbCrLf
        strMsg = strMsg & "4. Standards of Tubular Exchanger Manufacturers Association," & vbCrLf
        strMsg = strMsg & "6th Edition, TEMA Incorporated, Tarry town, NewYork, 1978" & vbCrLf & vbCrLf
        strMsg = strMsg & "5. Wolverine Engineering Data Book II," & vbCrLf
        strMsg = strMsg & "electronic distribution by Wolverine Tube, 2001" & vbCrLf & vbCrLf
        strMsg = strMsg & "6. Robert W. Serth, Thomas G. Lestina, Process Heat Transfer" & vbCrLf
        strMsg = strMsg & "Principles, Applications and Rules of thumb, Second edition 2014, Elsevier Inc. " & vbCrLf & vbCrLf

        MsgBox(strMsg, MsgBoxStyle.Information, "Acknowledgments")

    End Sub

    Private Sub CloseaboutButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseaboutButton.Click
        ' Closes only this form.
        Me.Close()
    End Sub

End Class
