<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOPTIONS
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOPTIONS))
        Me.btnQUIT = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SerialPort = New System.IO.Ports.SerialPort(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnCONNECT = New System.Windows.Forms.Button()
        Me.btnSIMULATOR = New System.Windows.Forms.Button()
        Me.btnPROBECONFIGURE = New System.Windows.Forms.Button()
        Me.btnACQUISITION = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'btnQUIT
        '
        Me.btnQUIT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnQUIT.BackColor = System.Drawing.Color.LightGray
        Me.btnQUIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnQUIT.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnQUIT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQUIT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQUIT.ForeColor = System.Drawing.Color.Black
        Me.btnQUIT.Location = New System.Drawing.Point(453, 392)
        Me.btnQUIT.Name = "btnQUIT"
        Me.btnQUIT.Size = New System.Drawing.Size(59, 26)
        Me.btnQUIT.TabIndex = 7
        Me.btnQUIT.Text = "Quit"
        Me.btnQUIT.UseCompatibleTextRendering = True
        Me.btnQUIT.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(388, 392)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(59, 26)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Help"
        Me.Button1.UseCompatibleTextRendering = True
        Me.Button1.UseVisualStyleBackColor = False
        '
        'SerialPort
        '
        Me.SerialPort.DtrEnable = True
        Me.SerialPort.RtsEnable = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DarkGray
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 36)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(524, 5)
        Me.Label1.TabIndex = 226
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(524, 36)
        Me.Label10.TabIndex = 225
        Me.Label10.Text = "Options"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(12, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(184, 13)
        Me.Label2.TabIndex = 227
        Me.Label2.Text = "What would you like to do now?"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(105, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(297, 68)
        Me.Label3.TabIndex = 229
        Me.Label3.Text = "Real time display, logging and charting of HS3 parameters." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Only available when" & _
            " a sensor is fitted)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(105, 199)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(351, 68)
        Me.Label4.TabIndex = 231
        Me.Label4.Text = "Configure HS3 units and outputs, including °C or °F, assigning outputs to a param" & _
            "eter and output voltage range."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(105, 99)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(179, 13)
        Me.Label5.TabIndex = 232
        Me.Label5.Text = "Measurement data acquisition"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(105, 186)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(118, 13)
        Me.Label6.TabIndex = 233
        Me.Label6.Text = "Probe configuration"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(105, 273)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 13)
        Me.Label7.TabIndex = 236
        Me.Label7.Text = "Simulator"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.Location = New System.Drawing.Point(105, 286)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(297, 68)
        Me.Label8.TabIndex = 235
        Me.Label8.Text = "Configure the setpoints of sensor simulators." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Only available for fixed outp" & _
            "ut sensors)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCONNECT
        '
        Me.btnCONNECT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCONNECT.BackColor = System.Drawing.Color.LightGray
        Me.btnCONNECT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCONNECT.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCONNECT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCONNECT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCONNECT.ForeColor = System.Drawing.Color.Black
        Me.btnCONNECT.Location = New System.Drawing.Point(12, 392)
        Me.btnCONNECT.Name = "btnCONNECT"
        Me.btnCONNECT.Size = New System.Drawing.Size(149, 26)
        Me.btnCONNECT.TabIndex = 237
        Me.btnCONNECT.Text = "< Back to connection"
        Me.btnCONNECT.UseCompatibleTextRendering = True
        Me.btnCONNECT.UseVisualStyleBackColor = False
        '
        'btnSIMULATOR
        '
        Me.btnSIMULATOR.BackColor = System.Drawing.Color.LightGray
        Me.btnSIMULATOR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSIMULATOR.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnSIMULATOR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSIMULATOR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSIMULATOR.ForeColor = System.Drawing.Color.Black
        Me.btnSIMULATOR.Image = CType(resources.GetObject("btnSIMULATOR.Image"), System.Drawing.Image)
        Me.btnSIMULATOR.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnSIMULATOR.Location = New System.Drawing.Point(12, 273)
        Me.btnSIMULATOR.Name = "btnSIMULATOR"
        Me.btnSIMULATOR.Size = New System.Drawing.Size(87, 81)
        Me.btnSIMULATOR.TabIndex = 234
        Me.btnSIMULATOR.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnSIMULATOR.UseCompatibleTextRendering = True
        Me.btnSIMULATOR.UseVisualStyleBackColor = False
        '
        'btnPROBECONFIGURE
        '
        Me.btnPROBECONFIGURE.BackColor = System.Drawing.Color.LightGray
        Me.btnPROBECONFIGURE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPROBECONFIGURE.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnPROBECONFIGURE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPROBECONFIGURE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPROBECONFIGURE.ForeColor = System.Drawing.Color.Black
        Me.btnPROBECONFIGURE.Image = CType(resources.GetObject("btnPROBECONFIGURE.Image"), System.Drawing.Image)
        Me.btnPROBECONFIGURE.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnPROBECONFIGURE.Location = New System.Drawing.Point(12, 186)
        Me.btnPROBECONFIGURE.Name = "btnPROBECONFIGURE"
        Me.btnPROBECONFIGURE.Size = New System.Drawing.Size(87, 81)
        Me.btnPROBECONFIGURE.TabIndex = 230
        Me.btnPROBECONFIGURE.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnPROBECONFIGURE.UseCompatibleTextRendering = True
        Me.btnPROBECONFIGURE.UseVisualStyleBackColor = False
        '
        'btnACQUISITION
        '
        Me.btnACQUISITION.BackColor = System.Drawing.Color.LightGray
        Me.btnACQUISITION.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnACQUISITION.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnACQUISITION.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnACQUISITION.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnACQUISITION.ForeColor = System.Drawing.Color.Black
        Me.btnACQUISITION.Image = CType(resources.GetObject("btnACQUISITION.Image"), System.Drawing.Image)
        Me.btnACQUISITION.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACQUISITION.Location = New System.Drawing.Point(12, 99)
        Me.btnACQUISITION.Name = "btnACQUISITION"
        Me.btnACQUISITION.Size = New System.Drawing.Size(87, 81)
        Me.btnACQUISITION.TabIndex = 228
        Me.btnACQUISITION.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnACQUISITION.UseCompatibleTextRendering = True
        Me.btnACQUISITION.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 1000
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.BackColor = System.Drawing.Color.White
        Me.ToolTip1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.ToolTip1.InitialDelay = 20
        Me.ToolTip1.ReshowDelay = 200
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'frmOPTIONS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(524, 430)
        Me.Controls.Add(Me.btnCONNECT)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnSIMULATOR)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnPROBECONFIGURE)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnACQUISITION)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnQUIT)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(540, 800)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(540, 420)
        Me.Name = "frmOPTIONS"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "? Application Software"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnQUIT As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SerialPort As System.IO.Ports.SerialPort
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnACQUISITION As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnPROBECONFIGURE As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnSIMULATOR As System.Windows.Forms.Button
    Friend WithEvents btnCONNECT As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
