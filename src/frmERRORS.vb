''' <summary>
''' The errors that frmMAIN found in the last reading; opened from its errors link.
''' </summary>
Public Class frmERRORS

    Public Sub UpdateWithErrors(ByVal AllErrors As String)
        If txtERRORS.Text <> AllErrors Then txtERRORS.Text = AllErrors
    End Sub

    Private Sub btnCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLOSE.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Hiding keeps this instance, so frmMAIN goes on updating it.
    ''' </summary>
    Private Sub frmERRORS_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

End Class
