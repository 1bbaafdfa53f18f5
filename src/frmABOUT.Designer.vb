<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmABOUT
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.lblSOFTWAREVERSION = New System.Windows.Forms.Label()
        Me.lblSOFTWARENUMBER = New System.Windows.Forms.Label()
        Me.lblSOFTWARENAME = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPROBEINFO = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.DarkGray
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(0, 36)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(400, 5)
        Me.Label36.TabIndex = 393
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(0, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(400, 36)
        Me.Label41.TabIndex = 392
        Me.Label41.Text = "About"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnOK.BackColor = System.Drawing.Color.White
        Me.btnOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOK.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.Black
        Me.btnOK.Location = New System.Drawing.Point(329, 374)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(59, 26)
        Me.btnOK.TabIndex = 410
        Me.btnOK.Text = "OK"
        Me.btnOK.UseCompatibleTextRendering = True
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'lblSOFTWAREVERSION
        '
        Me.lblSOFTWAREVERSION.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblSOFTWAREVERSION.AutoSize = True
        Me.lblSOFTWAREVERSION.ForeColor = System.Drawing.Color.DimGray
        Me.lblSOFTWAREVERSION.Location = New System.Drawing.Point(191, 83)
        Me.lblSOFTWAREVERSION.Name = "lblSOFTWAREVERSION"
        Me.lblSOFTWAREVERSION.Size = New System.Drawing.Size(13, 13)
        Me.lblSOFTWAREVERSION.TabIndex = 417
        Me.lblSOFTWAREVERSION.Text = "?"
        '
        'lblSOFTWARENUMBER
        '
        Me.lblSOFTWARENUMBER.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblSOFTWARENUMBER.AutoSize = True
        Me.lblSOFTWARENUMBER.ForeColor = System.Drawing.Color.DimGray
        Me.lblSOFTWARENUMBER.Location = New System.Drawing.Point(191, 67)
        Me.lblSOFTWARENUMBER.Name = "lblSOFTWARENUMBER"
        Me.lblSOFTWARENUMBER.Size = New System.Drawing.Size(13, 13)
        Me.lblSOFTWARENUMBER.TabIndex = 416
        Me.lblSOFTWARENUMBER.Text = "?"
        '
        'lblSOFTWARENAME
        '
        Me.lblSOFTWARENAME.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblSOFTWARENAME.AutoSize = True
        Me.lblSOFTWARENAME.ForeColor = System.Drawing.Color.DimGray
        Me.lblSOFTWARENAME.Location = New System.Drawing.Point(191, 51)
        Me.lblSOFTWARENAME.Name = "lblSOFTWARENAME"
        Me.lblSOFTWARENAME.Size = New System.Drawing.Size(13, 13)
        Me.lblSOFTWARENAME.TabIndex = 415
        Me.lblSOFTWARENAME.Text = "?"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 13)
        Me.Label3.TabIndex = 414
        Me.Label3.Text = "Software version"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 13)
        Me.Label2.TabIndex = 413
        Me.Label2.Text = "Software number"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 13)
        Me.Label1.TabIndex = 412
        Me.Label1.Text = "Software name"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(177, 13)
        Me.Label4.TabIndex = 418
        Me.Label4.Text = "Probe and sensor information:"
        '
        'txtPROBEINFO
        '
        Me.txtPROBEINFO.BackColor = System.Drawing.SystemColors.Control
        Me.txtPROBEINFO.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPROBEINFO.Enabled = False
        Me.txtPROBEINFO.ForeColor = System.Drawing.Color.DimGray
        Me.txtPROBEINFO.Location = New System.Drawing.Point(15, 142)
        Me.txtPROBEINFO.Multiline = True
        Me.txtPROBEINFO.Name = "txtPROBEINFO"
        Me.txtPROBEINFO.ReadOnly = True
        Me.txtPROBEINFO.Size = New System.Drawing.Size(373, 143)
        Me.txtPROBEINFO.TabIndex = 419
        Me.txtPROBEINFO.Text = "?"
        '
        'frmABOUT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(400, 412)
        Me.Controls.Add(Me.txtPROBEINFO)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblSOFTWAREVERSION)
        Me.Controls.Add(Me.lblSOFTWARENUMBER)
        Me.Controls.Add(Me.lblSOFTWARENAME)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label41)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(416, 450)
        Me.MinimizeBox = False
        Me.Name = "frmABOUT"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblSOFTWAREVERSION As System.Windows.Forms.Label
    Friend WithEvents lblSOFTWARENUMBER As System.Windows.Forms.Label
    Friend WithEvents lblSOFTWARENAME As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPROBEINFO As System.Windows.Forms.TextBox
End Class
