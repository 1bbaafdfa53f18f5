<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCONNECT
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCONNECT))
        Me.comboSLAVEADDR = New System.Windows.Forms.ComboBox()
        Me.btnCONNECT = New System.Windows.Forms.Button()
        Me.comboCOMMNUM = New System.Windows.Forms.ComboBox()
        Me.btnQUIT = New System.Windows.Forms.Button()
        Me.lblSTATE = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SerialPort = New System.IO.Ports.SerialPort(Me.components)
        Me.btnCONTINUE = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Line1 = New System.Windows.Forms.Label()
        Me.Line5 = New System.Windows.Forms.Label()
        Me.Line6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.picCROSS = New System.Windows.Forms.PictureBox()
        Me.picTICK = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnPROBEINFO = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.picCROSS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTICK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'comboSLAVEADDR
        '
        Me.comboSLAVEADDR.BackColor = System.Drawing.Color.Gainsboro
        Me.comboSLAVEADDR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboSLAVEADDR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboSLAVEADDR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboSLAVEADDR.ForeColor = System.Drawing.Color.Black
        Me.comboSLAVEADDR.FormattingEnabled = True
        Me.comboSLAVEADDR.Location = New System.Drawing.Point(150, 2)
        Me.comboSLAVEADDR.Margin = New System.Windows.Forms.Padding(2)
        Me.comboSLAVEADDR.Name = "comboSLAVEADDR"
        Me.comboSLAVEADDR.Size = New System.Drawing.Size(66, 21)
        Me.comboSLAVEADDR.TabIndex = 2
        '
        'btnCONNECT
        '
        Me.btnCONNECT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCONNECT.BackColor = System.Drawing.Color.LightGray
        Me.btnCONNECT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCONNECT.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCONNECT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCONNECT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCONNECT.ForeColor = System.Drawing.Color.Black
        Me.btnCONNECT.Location = New System.Drawing.Point(340, 344)
        Me.btnCONNECT.Name = "btnCONNECT"
        Me.btnCONNECT.Size = New System.Drawing.Size(83, 26)
        Me.btnCONNECT.TabIndex = 1
        Me.btnCONNECT.Text = "Connect..."
        Me.btnCONNECT.UseCompatibleTextRendering = True
        Me.btnCONNECT.UseVisualStyleBackColor = False
        '
        'comboCOMMNUM
        '
        Me.comboCOMMNUM.BackColor = System.Drawing.Color.Gainsboro
        Me.comboCOMMNUM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboCOMMNUM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboCOMMNUM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboCOMMNUM.ForeColor = System.Drawing.Color.Black
        Me.comboCOMMNUM.FormattingEnabled = True
        Me.comboCOMMNUM.Location = New System.Drawing.Point(381, 2)
        Me.comboCOMMNUM.Margin = New System.Windows.Forms.Padding(2)
        Me.comboCOMMNUM.Name = "comboCOMMNUM"
        Me.comboCOMMNUM.Size = New System.Drawing.Size(66, 21)
        Me.comboCOMMNUM.TabIndex = 3
        '
        'btnQUIT
        '
        Me.btnQUIT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnQUIT.BackColor = System.Drawing.Color.LightGray
        Me.btnQUIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnQUIT.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnQUIT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQUIT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQUIT.ForeColor = System.Drawing.Color.Black
        Me.btnQUIT.Location = New System.Drawing.Point(12, 344)
        Me.btnQUIT.Name = "btnQUIT"
        Me.btnQUIT.Size = New System.Drawing.Size(59, 26)
        Me.btnQUIT.TabIndex = 7
        Me.btnQUIT.Text = "Quit"
        Me.btnQUIT.UseCompatibleTextRendering = True
        Me.btnQUIT.UseVisualStyleBackColor = False
        '
        'lblSTATE
        '
        Me.lblSTATE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSTATE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSTATE.ForeColor = System.Drawing.Color.Gray
        Me.lblSTATE.Location = New System.Drawing.Point(50, 284)
        Me.lblSTATE.Name = "lblSTATE"
        Me.lblSTATE.Size = New System.Drawing.Size(165, 42)
        Me.lblSTATE.TabIndex = 193
        Me.lblSTATE.Text = "not connected"
        Me.lblSTATE.UseCompatibleTextRendering = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(77, 344)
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
        'btnCONTINUE
        '
        Me.btnCONTINUE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCONTINUE.BackColor = System.Drawing.Color.LightGray
        Me.btnCONTINUE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCONTINUE.Enabled = False
        Me.btnCONTINUE.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCONTINUE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCONTINUE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCONTINUE.ForeColor = System.Drawing.Color.Green
        Me.btnCONTINUE.Location = New System.Drawing.Point(429, 344)
        Me.btnCONTINUE.Name = "btnCONTINUE"
        Me.btnCONTINUE.Size = New System.Drawing.Size(83, 26)
        Me.btnCONTINUE.TabIndex = 4
        Me.btnCONTINUE.Text = "Continue"
        Me.btnCONTINUE.UseCompatibleTextRendering = True
        Me.btnCONTINUE.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.Location = New System.Drawing.Point(12, 171)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(0, 16)
        Me.Label11.TabIndex = 215
        Me.Label11.UseCompatibleTextRendering = True
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(3, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(142, 25)
        Me.Label12.TabIndex = 216
        Me.Label12.Text = "modBUS Slave Address"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.UseCompatibleTextRendering = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 148.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 138.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.comboSLAVEADDR, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.comboCOMMNUM, 3, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 207)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(500, 46)
        Me.TableLayoutPanel1.TabIndex = 217
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(244, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(132, 25)
        Me.Label13.TabIndex = 217
        Me.Label13.Text = "Communications port"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.UseCompatibleTextRendering = True
        '
        'Line1
        '
        Me.Line1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line1.ForeColor = System.Drawing.Color.Gray
        Me.Line1.Location = New System.Drawing.Point(12, 86)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(411, 34)
        Me.Line1.TabIndex = 218
        Me.Line1.Text = "1) Select the modBUS slave address and serial communications port number and then " & _
            "click 'Connect...'"
        Me.Line1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Line5
        '
        Me.Line5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line5.AutoSize = True
        Me.Line5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line5.ForeColor = System.Drawing.Color.Gray
        Me.Line5.Location = New System.Drawing.Point(12, 126)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(363, 13)
        Me.Line5.TabIndex = 222
        Me.Line5.Text = "2) On a successful connection, the 'Continue' button will enable."
        Me.Line5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Line6
        '
        Me.Line6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line6.AutoSize = True
        Me.Line6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line6.ForeColor = System.Drawing.Color.Gray
        Me.Line6.Location = New System.Drawing.Point(12, 150)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(222, 13)
        Me.Line6.TabIndex = 223
        Me.Line6.Text = "Click the 'Continue' button to proceed."
        Me.Line6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label10.Text = "Connection console"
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
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 227
        Me.Label2.Text = "WELCOME!"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picCROSS
        '
        Me.picCROSS.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picCROSS.Image = CType(resources.GetObject("picCROSS.Image"), System.Drawing.Image)
        Me.picCROSS.Location = New System.Drawing.Point(12, 278)
        Me.picCROSS.Name = "picCROSS"
        Me.picCROSS.Size = New System.Drawing.Size(24, 33)
        Me.picCROSS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCROSS.TabIndex = 190
        Me.picCROSS.TabStop = False
        '
        'picTICK
        '
        Me.picTICK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picTICK.Image = CType(resources.GetObject("picTICK.Image"), System.Drawing.Image)
        Me.picTICK.Location = New System.Drawing.Point(12, 271)
        Me.picTICK.Name = "picTICK"
        Me.picTICK.Size = New System.Drawing.Size(32, 46)
        Me.picTICK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTICK.TabIndex = 191
        Me.picTICK.TabStop = False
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
        'btnPROBEINFO
        '
        Me.btnPROBEINFO.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPROBEINFO.BackColor = System.Drawing.Color.LightGray
        Me.btnPROBEINFO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPROBEINFO.Enabled = False
        Me.btnPROBEINFO.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnPROBEINFO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPROBEINFO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPROBEINFO.ForeColor = System.Drawing.Color.Black
        Me.btnPROBEINFO.Location = New System.Drawing.Point(142, 344)
        Me.btnPROBEINFO.Name = "btnPROBEINFO"
        Me.btnPROBEINFO.Size = New System.Drawing.Size(92, 26)
        Me.btnPROBEINFO.TabIndex = 228
        Me.btnPROBEINFO.Text = "Probe info."
        Me.btnPROBEINFO.UseCompatibleTextRendering = True
        Me.btnPROBEINFO.UseVisualStyleBackColor = False
        '
        'frmCONNECT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(524, 382)
        Me.Controls.Add(Me.btnPROBEINFO)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Line6)
        Me.Controls.Add(Me.btnCONNECT)
        Me.Controls.Add(Me.Line5)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnCONTINUE)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblSTATE)
        Me.Controls.Add(Me.picCROSS)
        Me.Controls.Add(Me.picTICK)
        Me.Controls.Add(Me.btnQUIT)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(540, 420)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(540, 420)
        Me.Name = "frmCONNECT"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "? Application Software"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.picCROSS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTICK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents comboSLAVEADDR As System.Windows.Forms.ComboBox
    Friend WithEvents btnCONNECT As System.Windows.Forms.Button
    Friend WithEvents comboCOMMNUM As System.Windows.Forms.ComboBox
    Friend WithEvents btnQUIT As System.Windows.Forms.Button
    Friend WithEvents lblSTATE As System.Windows.Forms.Label
    Friend WithEvents picCROSS As System.Windows.Forms.PictureBox
    Friend WithEvents picTICK As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SerialPort As System.IO.Ports.SerialPort
    Friend WithEvents btnCONTINUE As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Line1 As System.Windows.Forms.Label
    Friend WithEvents Line5 As System.Windows.Forms.Label
    Friend WithEvents Line6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnPROBEINFO As System.Windows.Forms.Button

End Class
