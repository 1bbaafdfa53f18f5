''' <summary>
''' Shows the product name, version and a fixed software number in a topmost dialog. The close
''' button is removed twice, by the class style and by hiding the control box, so OK is the way out;
''' it only hides the form, leaving the instance reusable.
''' </summary>
Public Class frmABOUT

    Const CP_NOCLOSE_BUTTON = &H200

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            ' The OR keeps the base style bits and adds the no-close flag.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmABOUT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TopMost = True
        Me.Text = "HS3 Probe Application Software"
        ControlBox = False
        lblSOFTWARENAME.Text = Application.ProductName
        lblSOFTWARENUMBER.Text = "36333"
        lblSOFTWAREVERSION.Text = Application.ProductVersion
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Hide()
    End Sub

    Private Sub frmABOUT_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown


    End Sub

    Private Sub lblLINK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Process.Start("http://www.probemaker.example/uk/support/sware-downloads.htm")
    End Sub
End Class
