''' <summary>
''' Guards frmCALIBRATION: the password is the Password element of HS3data.xml.
''' </summary>
Public Class frmPASSWORD

    ''' <summary>
    ''' The button that opened this form; it is enabled again when the form closes without opening
    ''' the calibration window.
    ''' </summary>
    Private Launcher As Button

    Public Sub ShowMe(ByVal WhoLaunchedMe As Button)
        Launcher = WhoLaunchedMe
        txtPASSWORD.Text = ""
        CentreForm(Me)
        Me.Show()
        Me.BringToFront()
        txtPASSWORD.Focus()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' An empty entry is refused even when the file holds no password.
        If txtPASSWORD.Text = "" OrElse txtPASSWORD.Text <> MyXML.ReadXML("Password") Then
            txtPASSWORD.Text = ""
            MsgBox("Wrong password", MsgBoxStyle.Exclamation, "Advanced")
            Exit Sub
        End If
        Me.Hide()
        CentreForm(frmCALIBRATION)
        frmCALIBRATION.Show()
        frmCALIBRATION.BringToFront()
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        Me.Hide()
        If Launcher IsNot Nothing Then Launcher.Enabled = True
    End Sub

    Private Sub frmPASSWORD_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            btnCANCEL_Click(sender, e)
        End If
    End Sub

End Class
