<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSIMULATOR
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSIMULATOR))
		Me.lblAPPLYCHANGES = New System.Windows.Forms.Label()
		Me.btnHELP = New System.Windows.Forms.Button()
		Me.btnCLOSE = New System.Windows.Forms.Button()
		Me.tmrCHECKBUSY = New System.Windows.Forms.Timer(Me.components)
		Me.Label36 = New System.Windows.Forms.Label()
		Me.Label41 = New System.Windows.Forms.Label()
		Me.btnAPPLYRH = New System.Windows.Forms.Button()
		Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
		Me.lblRH_ = New System.Windows.Forms.Label()
		Me.lblTEMP_ = New System.Windows.Forms.Label()
		Me.btnAPPLYTEMP = New System.Windows.Forms.Button()
		Me.txtFIXEDRH = New MILTextBox.GalvedorTextBox()
		Me.txtFIXEDTEMP = New MILTextBox.GalvedorTextBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label17 = New System.Windows.Forms.Label()
		Me.lblRH = New System.Windows.Forms.Label()
		Me.lblTEMP = New System.Windows.Forms.Label()
		Me.picSPINNER = New System.Windows.Forms.PictureBox()
		Me.btnBACK = New System.Windows.Forms.Button()
		Me.btnREAD = New System.Windows.Forms.Button()
		Me.TableLayoutPanel1.SuspendLayout()
		CType(Me.picSPINNER, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'lblAPPLYCHANGES
		'
		Me.lblAPPLYCHANGES.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.lblAPPLYCHANGES.AutoSize = True
		Me.lblAPPLYCHANGES.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAPPLYCHANGES.ForeColor = System.Drawing.Color.Gray
		Me.lblAPPLYCHANGES.Location = New System.Drawing.Point(200, 221)
		Me.lblAPPLYCHANGES.Name = "lblAPPLYCHANGES"
		Me.lblAPPLYCHANGES.Size = New System.Drawing.Size(115, 18)
		Me.lblAPPLYCHANGES.TabIndex = 379
		Me.lblAPPLYCHANGES.Text = "Applying changes..."
		Me.lblAPPLYCHANGES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblAPPLYCHANGES.UseCompatibleTextRendering = True
		Me.lblAPPLYCHANGES.Visible = False
		'
		'btnHELP
		'
		Me.btnHELP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.btnHELP.BackColor = System.Drawing.Color.LightGray
		Me.btnHELP.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnHELP.FlatAppearance.BorderColor = System.Drawing.Color.Silver
		Me.btnHELP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnHELP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnHELP.ForeColor = System.Drawing.Color.Black
		Me.btnHELP.Location = New System.Drawing.Point(327, 217)
		Me.btnHELP.Name = "btnHELP"
		Me.btnHELP.Size = New System.Drawing.Size(59, 26)
		Me.btnHELP.TabIndex = 377
		Me.btnHELP.Text = "Help"
		Me.btnHELP.UseCompatibleTextRendering = True
		Me.btnHELP.UseVisualStyleBackColor = False
		'
		'btnCLOSE
		'
		Me.btnCLOSE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.btnCLOSE.BackColor = System.Drawing.Color.LightGray
		Me.btnCLOSE.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnCLOSE.FlatAppearance.BorderColor = System.Drawing.Color.Silver
		Me.btnCLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnCLOSE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnCLOSE.ForeColor = System.Drawing.Color.Black
		Me.btnCLOSE.Location = New System.Drawing.Point(392, 217)
		Me.btnCLOSE.Name = "btnCLOSE"
		Me.btnCLOSE.Size = New System.Drawing.Size(59, 26)
		Me.btnCLOSE.TabIndex = 376
		Me.btnCLOSE.Text = "Quit"
		Me.btnCLOSE.UseCompatibleTextRendering = True
		Me.btnCLOSE.UseVisualStyleBackColor = False
		'
		'tmrCHECKBUSY
		'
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
		Me.Label36.Size = New System.Drawing.Size(463, 5)
		Me.Label36.TabIndex = 391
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
		Me.Label41.Size = New System.Drawing.Size(463, 36)
		Me.Label41.TabIndex = 390
		Me.Label41.Text = "Simulator"
		Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'btnAPPLYRH
		'
		Me.btnAPPLYRH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.btnAPPLYRH.BackColor = System.Drawing.Color.LightGray
		Me.btnAPPLYRH.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnAPPLYRH.FlatAppearance.BorderColor = System.Drawing.Color.Silver
		Me.btnAPPLYRH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnAPPLYRH.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnAPPLYRH.ForeColor = System.Drawing.Color.Black
		Me.btnAPPLYRH.Location = New System.Drawing.Point(322, 54)
		Me.btnAPPLYRH.Margin = New System.Windows.Forms.Padding(2)
		Me.btnAPPLYRH.Name = "btnAPPLYRH"
		Me.btnAPPLYRH.Size = New System.Drawing.Size(87, 22)
		Me.btnAPPLYRH.TabIndex = 393
		Me.btnAPPLYRH.Text = "Apply"
		Me.btnAPPLYRH.UseCompatibleTextRendering = True
		Me.btnAPPLYRH.UseVisualStyleBackColor = False
		'
		'TableLayoutPanel1
		'
		Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
		Me.TableLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.TableLayoutPanel1.ColumnCount = 4
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 102.0!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 119.0!))
		Me.TableLayoutPanel1.Controls.Add(Me.lblRH_, 0, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.lblTEMP_, 0, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.btnAPPLYRH, 3, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.btnAPPLYTEMP, 3, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.txtFIXEDRH, 2, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.txtFIXEDTEMP, 2, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.Label1, 2, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.Label17, 1, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.lblRH, 1, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.lblTEMP, 1, 3)
		Me.TableLayoutPanel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 65)
		Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
		Me.TableLayoutPanel1.RowCount = 6
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
		Me.TableLayoutPanel1.Size = New System.Drawing.Size(439, 130)
		Me.TableLayoutPanel1.TabIndex = 400
		'
		'lblRH_
		'
		Me.lblRH_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.lblRH_.AutoSize = True
		Me.lblRH_.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRH_.ForeColor = System.Drawing.Color.Black
		Me.lblRH_.Location = New System.Drawing.Point(3, 52)
		Me.lblRH_.Name = "lblRH_"
		Me.lblRH_.Size = New System.Drawing.Size(21, 26)
		Me.lblRH_.TabIndex = 479
		Me.lblRH_.Text = "RH"
		Me.lblRH_.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblRH_.UseCompatibleTextRendering = True
		'
		'lblTEMP_
		'
		Me.lblTEMP_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.lblTEMP_.AutoSize = True
		Me.lblTEMP_.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTEMP_.ForeColor = System.Drawing.Color.Black
		Me.lblTEMP_.Location = New System.Drawing.Point(3, 78)
		Me.lblTEMP_.Name = "lblTEMP_"
		Me.lblTEMP_.Size = New System.Drawing.Size(39, 26)
		Me.lblTEMP_.TabIndex = 480
		Me.lblTEMP_.Text = "Temp."
		Me.lblTEMP_.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblTEMP_.UseCompatibleTextRendering = True
		'
		'btnAPPLYTEMP
		'
		Me.btnAPPLYTEMP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.btnAPPLYTEMP.BackColor = System.Drawing.Color.LightGray
		Me.btnAPPLYTEMP.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnAPPLYTEMP.FlatAppearance.BorderColor = System.Drawing.Color.Silver
		Me.btnAPPLYTEMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnAPPLYTEMP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnAPPLYTEMP.ForeColor = System.Drawing.Color.Black
		Me.btnAPPLYTEMP.Location = New System.Drawing.Point(322, 80)
		Me.btnAPPLYTEMP.Margin = New System.Windows.Forms.Padding(2)
		Me.btnAPPLYTEMP.Name = "btnAPPLYTEMP"
		Me.btnAPPLYTEMP.Size = New System.Drawing.Size(87, 22)
		Me.btnAPPLYTEMP.TabIndex = 483
		Me.btnAPPLYTEMP.Text = "Apply"
		Me.btnAPPLYTEMP.UseCompatibleTextRendering = True
		Me.btnAPPLYTEMP.UseVisualStyleBackColor = False
		'
		'txtFIXEDRH
		'
		Me.txtFIXEDRH.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtFIXEDRH.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFIXEDRH.ForeColor = System.Drawing.Color.DarkGray
		Me.txtFIXEDRH.Location = New System.Drawing.Point(203, 55)
		Me.txtFIXEDRH.MaxLength = 6
		Me.txtFIXEDRH.MaxValue = 100.0R
		Me.txtFIXEDRH.MinValue = 0.0R
		Me.txtFIXEDRH.Name = "txtFIXEDRH"
		Me.txtFIXEDRH.Size = New System.Drawing.Size(114, 20)
		Me.txtFIXEDRH.TabIndex = 484
		'
		'txtFIXEDTEMP
		'
		Me.txtFIXEDTEMP.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtFIXEDTEMP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFIXEDTEMP.ForeColor = System.Drawing.Color.DarkGray
		Me.txtFIXEDTEMP.Location = New System.Drawing.Point(203, 81)
		Me.txtFIXEDTEMP.MaxLength = 6
		Me.txtFIXEDTEMP.MaxValue = 50.0R
		Me.txtFIXEDTEMP.MinValue = -50.0R
		Me.txtFIXEDTEMP.Name = "txtFIXEDTEMP"
		Me.txtFIXEDTEMP.Size = New System.Drawing.Size(114, 20)
		Me.txtFIXEDTEMP.TabIndex = 485
		'
		'Label1
		'
		Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.Label1.AutoSize = True
		Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
		Me.Label1.Location = New System.Drawing.Point(203, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(79, 26)
		Me.Label1.TabIndex = 486
		Me.Label1.Text = "NEW VALUES"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label1.UseCompatibleTextRendering = True
		'
		'Label17
		'
		Me.Label17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.Label17.AutoSize = True
		Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
		Me.Label17.Location = New System.Drawing.Point(101, 0)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(91, 26)
		Me.Label17.TabIndex = 478
		Me.Label17.Text = "PROBE VALUES"
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label17.UseCompatibleTextRendering = True
		'
		'lblRH
		'
		Me.lblRH.AutoSize = True
		Me.lblRH.Dock = System.Windows.Forms.DockStyle.Left
		Me.lblRH.ForeColor = System.Drawing.Color.DarkGray
		Me.lblRH.Location = New System.Drawing.Point(101, 52)
		Me.lblRH.Name = "lblRH"
		Me.lblRH.Size = New System.Drawing.Size(13, 26)
		Me.lblRH.TabIndex = 487
		Me.lblRH.Text = "?"
		Me.lblRH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblTEMP
		'
		Me.lblTEMP.AutoSize = True
		Me.lblTEMP.Dock = System.Windows.Forms.DockStyle.Left
		Me.lblTEMP.ForeColor = System.Drawing.Color.DarkGray
		Me.lblTEMP.Location = New System.Drawing.Point(101, 78)
		Me.lblTEMP.Name = "lblTEMP"
		Me.lblTEMP.Size = New System.Drawing.Size(13, 26)
		Me.lblTEMP.TabIndex = 488
		Me.lblTEMP.Text = "?"
		Me.lblTEMP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'picSPINNER
		'
		Me.picSPINNER.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.picSPINNER.Image = CType(resources.GetObject("picSPINNER.Image"), System.Drawing.Image)
		Me.picSPINNER.Location = New System.Drawing.Point(162, 214)
		Me.picSPINNER.Name = "picSPINNER"
		Me.picSPINNER.Size = New System.Drawing.Size(32, 32)
		Me.picSPINNER.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.picSPINNER.TabIndex = 380
		Me.picSPINNER.TabStop = False
		Me.picSPINNER.Visible = False
		'
		'btnBACK
		'
		Me.btnBACK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.btnBACK.BackColor = System.Drawing.Color.LightGray
		Me.btnBACK.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnBACK.FlatAppearance.BorderColor = System.Drawing.Color.Silver
		Me.btnBACK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnBACK.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnBACK.ForeColor = System.Drawing.Color.Black
		Me.btnBACK.Location = New System.Drawing.Point(12, 217)
		Me.btnBACK.Name = "btnBACK"
		Me.btnBACK.Size = New System.Drawing.Size(59, 26)
		Me.btnBACK.TabIndex = 401
		Me.btnBACK.Text = "< Back"
		Me.btnBACK.UseCompatibleTextRendering = True
		Me.btnBACK.UseVisualStyleBackColor = False
		'
		'btnREAD
		'
		Me.btnREAD.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.btnREAD.BackColor = System.Drawing.Color.LightGray
		Me.btnREAD.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnREAD.FlatAppearance.BorderColor = System.Drawing.Color.Silver
		Me.btnREAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnREAD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnREAD.ForeColor = System.Drawing.Color.Black
		Me.btnREAD.Location = New System.Drawing.Point(77, 217)
		Me.btnREAD.Name = "btnREAD"
		Me.btnREAD.Size = New System.Drawing.Size(59, 26)
		Me.btnREAD.TabIndex = 402
		Me.btnREAD.Text = "Read"
		Me.btnREAD.UseCompatibleTextRendering = True
		Me.btnREAD.UseVisualStyleBackColor = False
		'
		'frmSIMULATOR
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(463, 255)
		Me.Controls.Add(Me.btnREAD)
		Me.Controls.Add(Me.btnBACK)
		Me.Controls.Add(Me.TableLayoutPanel1)
		Me.Controls.Add(Me.Label36)
		Me.Controls.Add(Me.Label41)
		Me.Controls.Add(Me.picSPINNER)
		Me.Controls.Add(Me.lblAPPLYCHANGES)
		Me.Controls.Add(Me.btnHELP)
		Me.Controls.Add(Me.btnCLOSE)
		Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MaximumSize = New System.Drawing.Size(479, 373)
		Me.MinimumSize = New System.Drawing.Size(250, 250)
		Me.Name = "frmSIMULATOR"
		Me.ShowIcon = False
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.TableLayoutPanel1.ResumeLayout(False)
		Me.TableLayoutPanel1.PerformLayout()
		CType(Me.picSPINNER, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents picSPINNER As System.Windows.Forms.PictureBox
	Friend WithEvents lblAPPLYCHANGES As System.Windows.Forms.Label
	Friend WithEvents btnHELP As System.Windows.Forms.Button
	Friend WithEvents btnCLOSE As System.Windows.Forms.Button
	Friend WithEvents tmrCHECKBUSY As System.Windows.Forms.Timer
	Friend WithEvents Label36 As System.Windows.Forms.Label
	Friend WithEvents Label41 As System.Windows.Forms.Label
	Friend WithEvents btnAPPLYRH As System.Windows.Forms.Button
	Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Friend WithEvents lblRH_ As System.Windows.Forms.Label
	Friend WithEvents lblTEMP_ As System.Windows.Forms.Label
	Friend WithEvents btnAPPLYTEMP As System.Windows.Forms.Button
	Friend WithEvents txtFIXEDRH As MILTextBox.GalvedorTextBox
	Friend WithEvents txtFIXEDTEMP As MILTextBox.GalvedorTextBox
	Friend WithEvents btnBACK As System.Windows.Forms.Button
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents lblRH As System.Windows.Forms.Label
	Friend WithEvents lblTEMP As System.Windows.Forms.Label
	Friend WithEvents btnREAD As System.Windows.Forms.Button
End Class
