<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmERRORS
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtERRORS = New System.Windows.Forms.TextBox()
        Me.btnCLOSE = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtERRORS
        '
        Me.txtERRORS.BackColor = System.Drawing.Color.White
        Me.txtERRORS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtERRORS.ForeColor = System.Drawing.Color.DarkOrange
        Me.txtERRORS.Location = New System.Drawing.Point(12, 12)
        Me.txtERRORS.Multiline = True
        Me.txtERRORS.Name = "txtERRORS"
        Me.txtERRORS.ReadOnly = True
        Me.txtERRORS.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtERRORS.Size = New System.Drawing.Size(360, 160)
        Me.txtERRORS.TabIndex = 0
        '
        'btnCLOSE
        '
        Me.btnCLOSE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCLOSE.Location = New System.Drawing.Point(297, 182)
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.Size = New System.Drawing.Size(75, 25)
        Me.btnCLOSE.TabIndex = 1
        Me.btnCLOSE.Text = "Close"
        Me.btnCLOSE.UseVisualStyleBackColor = True
        '
        'frmERRORS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 219)
        Me.Controls.Add(Me.btnCLOSE)
        Me.Controls.Add(Me.txtERRORS)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmERRORS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HS3 Probe Application Software - Errors"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtERRORS As System.Windows.Forms.TextBox
    Friend WithEvents btnCLOSE As System.Windows.Forms.Button
End Class
