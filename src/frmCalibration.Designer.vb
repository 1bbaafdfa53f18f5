<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCALIBRATION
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCALIBRATION))
        Me.lblAPPLYCHANGES = New System.Windows.Forms.Label()
        Me.btnHELP = New System.Windows.Forms.Button()
        Me.btnCLOSE = New System.Windows.Forms.Button()
        Me.tmrCHECKBUSY = New System.Windows.Forms.Timer(Me.components)
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.btnAPPLY = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtCORRH1 = New System.Windows.Forms.TextBox()
        Me.txtREFRH1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtREFRH2 = New System.Windows.Forms.TextBox()
        Me.txtCORRH2 = New System.Windows.Forms.TextBox()
        Me.txtREFRH3 = New System.Windows.Forms.TextBox()
        Me.txtCORRH3 = New System.Windows.Forms.TextBox()
        Me.txtREFRH4 = New System.Windows.Forms.TextBox()
        Me.txtCORRH4 = New System.Windows.Forms.TextBox()
        Me.txtREFRH5 = New System.Windows.Forms.TextBox()
        Me.txtCORRH5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtREFTEMP1 = New System.Windows.Forms.TextBox()
        Me.txtCORRTEMP1 = New System.Windows.Forms.TextBox()
        Me.txtREFTEMP2 = New System.Windows.Forms.TextBox()
        Me.txtCORRTEMP2 = New System.Windows.Forms.TextBox()
        Me.txtREFTEMP3 = New System.Windows.Forms.TextBox()
        Me.txtCORRTEMP3 = New System.Windows.Forms.TextBox()
        Me.txtREFTEMP4 = New System.Windows.Forms.TextBox()
        Me.txtCORRTEMP4 = New System.Windows.Forms.TextBox()
        Me.txtREFTEMP5 = New System.Windows.Forms.TextBox()
        Me.txtCORRTEMP5 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblUNIT = New System.Windows.Forms.Label()
        Me.picSPINNER = New System.Windows.Forms.PictureBox()
        Me.btnREAD = New System.Windows.Forms.Button()
        Me.btnLOAD = New System.Windows.Forms.Button()
        Me.btnSAVE = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label27 = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtNODE = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.picSPINNER, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblAPPLYCHANGES
        '
        Me.lblAPPLYCHANGES.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblAPPLYCHANGES.AutoSize = True
        Me.lblAPPLYCHANGES.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAPPLYCHANGES.ForeColor = System.Drawing.Color.Gray
        Me.lblAPPLYCHANGES.Location = New System.Drawing.Point(405, 580)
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
        Me.btnHELP.Location = New System.Drawing.Point(12, 576)
        Me.btnHELP.Name = "btnHELP"
        Me.btnHELP.Size = New System.Drawing.Size(59, 26)
        Me.btnHELP.TabIndex = 377
        Me.btnHELP.Text = "Help"
        Me.btnHELP.UseCompatibleTextRendering = True
        Me.btnHELP.UseVisualStyleBackColor = False
        '
        'btnCLOSE
        '
        Me.btnCLOSE.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnCLOSE.BackColor = System.Drawing.Color.LightGray
        Me.btnCLOSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCLOSE.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCLOSE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCLOSE.ForeColor = System.Drawing.Color.Black
        Me.btnCLOSE.Location = New System.Drawing.Point(613, 576)
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.Size = New System.Drawing.Size(59, 26)
        Me.btnCLOSE.TabIndex = 376
        Me.btnCLOSE.Text = "Close"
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
        Me.Label36.Size = New System.Drawing.Size(684, 5)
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
        Me.Label41.Size = New System.Drawing.Size(684, 36)
        Me.Label41.TabIndex = 390
        Me.Label41.Text = "Probe adjustment"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAPPLY
        '
        Me.btnAPPLY.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnAPPLY.BackColor = System.Drawing.Color.LightGray
        Me.btnAPPLY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAPPLY.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnAPPLY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAPPLY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAPPLY.ForeColor = System.Drawing.Color.Black
        Me.btnAPPLY.Location = New System.Drawing.Point(548, 576)
        Me.btnAPPLY.Name = "btnAPPLY"
        Me.btnAPPLY.Size = New System.Drawing.Size(59, 26)
        Me.btnAPPLY.TabIndex = 393
        Me.btnAPPLY.Text = "Apply..."
        Me.btnAPPLY.UseCompatibleTextRendering = True
        Me.btnAPPLY.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 94.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.txtCORRH1, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREFRH1, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREFRH2, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCORRH2, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREFRH3, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCORRH3, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREFRH4, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCORRH4, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREFRH5, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCORRH5, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 1, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 2, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREFTEMP1, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCORRTEMP1, 2, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREFTEMP2, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCORRTEMP2, 2, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREFTEMP3, 1, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCORRTEMP3, 2, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREFTEMP4, 1, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCORRTEMP4, 2, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREFTEMP5, 1, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCORRTEMP5, 2, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 0, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 0, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUNIT, 3, 11)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 103)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 18
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(408, 453)
        Me.TableLayoutPanel1.TabIndex = 400
        '
        'txtCORRH1
        '
        Me.txtCORRH1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCORRH1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCORRH1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCORRH1.Location = New System.Drawing.Point(203, 81)
        Me.txtCORRH1.Multiline = True
        Me.txtCORRH1.Name = "txtCORRH1"
        Me.txtCORRH1.Size = New System.Drawing.Size(114, 20)
        Me.txtCORRH1.TabIndex = 421
        '
        'txtREFRH1
        '
        Me.txtREFRH1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREFRH1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREFRH1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREFRH1.Location = New System.Drawing.Point(83, 81)
        Me.txtREFRH1.Multiline = True
        Me.txtREFRH1.Name = "txtREFRH1"
        Me.txtREFRH1.Size = New System.Drawing.Size(114, 20)
        Me.txtREFRH1.TabIndex = 444
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(3, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 26)
        Me.Label1.TabIndex = 445
        Me.Label1.Text = "Point 1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(3, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 26)
        Me.Label2.TabIndex = 446
        Me.Label2.Text = "Point 2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(3, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 26)
        Me.Label3.TabIndex = 447
        Me.Label3.Text = "Point 3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(3, 156)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 26)
        Me.Label4.TabIndex = 448
        Me.Label4.Text = "Point 4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.UseCompatibleTextRendering = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(3, 182)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 26)
        Me.Label5.TabIndex = 449
        Me.Label5.Text = "Point 5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label8, 2)
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(83, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(141, 26)
        Me.Label8.TabIndex = 248
        Me.Label8.Text = "RH ADJUSTMENT TABLE"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(203, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 26)
        Me.Label7.TabIndex = 451
        Me.Label7.Text = "Corrected RH"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.UseCompatibleTextRendering = True
        '
        'txtREFRH2
        '
        Me.txtREFRH2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREFRH2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREFRH2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREFRH2.Location = New System.Drawing.Point(83, 107)
        Me.txtREFRH2.Multiline = True
        Me.txtREFRH2.Name = "txtREFRH2"
        Me.txtREFRH2.Size = New System.Drawing.Size(114, 20)
        Me.txtREFRH2.TabIndex = 452
        '
        'txtCORRH2
        '
        Me.txtCORRH2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCORRH2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCORRH2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCORRH2.Location = New System.Drawing.Point(203, 107)
        Me.txtCORRH2.Multiline = True
        Me.txtCORRH2.Name = "txtCORRH2"
        Me.txtCORRH2.Size = New System.Drawing.Size(114, 20)
        Me.txtCORRH2.TabIndex = 453
        '
        'txtREFRH3
        '
        Me.txtREFRH3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREFRH3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREFRH3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREFRH3.Location = New System.Drawing.Point(83, 133)
        Me.txtREFRH3.Multiline = True
        Me.txtREFRH3.Name = "txtREFRH3"
        Me.txtREFRH3.Size = New System.Drawing.Size(114, 20)
        Me.txtREFRH3.TabIndex = 454
        '
        'txtCORRH3
        '
        Me.txtCORRH3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCORRH3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCORRH3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCORRH3.Location = New System.Drawing.Point(203, 133)
        Me.txtCORRH3.Multiline = True
        Me.txtCORRH3.Name = "txtCORRH3"
        Me.txtCORRH3.Size = New System.Drawing.Size(114, 20)
        Me.txtCORRH3.TabIndex = 455
        '
        'txtREFRH4
        '
        Me.txtREFRH4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREFRH4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREFRH4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREFRH4.Location = New System.Drawing.Point(83, 159)
        Me.txtREFRH4.Multiline = True
        Me.txtREFRH4.Name = "txtREFRH4"
        Me.txtREFRH4.Size = New System.Drawing.Size(114, 20)
        Me.txtREFRH4.TabIndex = 456
        '
        'txtCORRH4
        '
        Me.txtCORRH4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCORRH4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCORRH4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCORRH4.Location = New System.Drawing.Point(203, 159)
        Me.txtCORRH4.Multiline = True
        Me.txtCORRH4.Name = "txtCORRH4"
        Me.txtCORRH4.Size = New System.Drawing.Size(114, 20)
        Me.txtCORRH4.TabIndex = 457
        '
        'txtREFRH5
        '
        Me.txtREFRH5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREFRH5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREFRH5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREFRH5.Location = New System.Drawing.Point(83, 185)
        Me.txtREFRH5.Multiline = True
        Me.txtREFRH5.Name = "txtREFRH5"
        Me.txtREFRH5.Size = New System.Drawing.Size(114, 20)
        Me.txtREFRH5.TabIndex = 458
        '
        'txtCORRH5
        '
        Me.txtCORRH5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCORRH5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCORRH5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCORRH5.Location = New System.Drawing.Point(203, 185)
        Me.txtCORRH5.Multiline = True
        Me.txtCORRH5.Name = "txtCORRH5"
        Me.txtCORRH5.Size = New System.Drawing.Size(114, 20)
        Me.txtCORRH5.TabIndex = 459
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(83, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 26)
        Me.Label6.TabIndex = 450
        Me.Label6.Text = "Reference RH"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label9, 2)
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(83, 234)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(209, 26)
        Me.Label9.TabIndex = 460
        Me.Label9.Text = "TEMPERATURE ADJUSTMENT TABLE"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(83, 286)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(98, 26)
        Me.Label11.TabIndex = 461
        Me.Label11.Text = "Reference temp."
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.UseCompatibleTextRendering = True
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(203, 286)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 26)
        Me.Label10.TabIndex = 462
        Me.Label10.Text = "Corrected temp."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.UseCompatibleTextRendering = True
        '
        'Label12
        '
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(3, 312)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 26)
        Me.Label12.TabIndex = 473
        Me.Label12.Text = "Point 1"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.UseCompatibleTextRendering = True
        '
        'txtREFTEMP1
        '
        Me.txtREFTEMP1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREFTEMP1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREFTEMP1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREFTEMP1.Location = New System.Drawing.Point(83, 315)
        Me.txtREFTEMP1.Multiline = True
        Me.txtREFTEMP1.Name = "txtREFTEMP1"
        Me.txtREFTEMP1.Size = New System.Drawing.Size(114, 20)
        Me.txtREFTEMP1.TabIndex = 463
        '
        'txtCORRTEMP1
        '
        Me.txtCORRTEMP1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCORRTEMP1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCORRTEMP1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCORRTEMP1.Location = New System.Drawing.Point(203, 315)
        Me.txtCORRTEMP1.Multiline = True
        Me.txtCORRTEMP1.Name = "txtCORRTEMP1"
        Me.txtCORRTEMP1.Size = New System.Drawing.Size(114, 20)
        Me.txtCORRTEMP1.TabIndex = 464
        '
        'txtREFTEMP2
        '
        Me.txtREFTEMP2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREFTEMP2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREFTEMP2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREFTEMP2.Location = New System.Drawing.Point(83, 341)
        Me.txtREFTEMP2.Multiline = True
        Me.txtREFTEMP2.Name = "txtREFTEMP2"
        Me.txtREFTEMP2.Size = New System.Drawing.Size(114, 20)
        Me.txtREFTEMP2.TabIndex = 465
        '
        'txtCORRTEMP2
        '
        Me.txtCORRTEMP2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCORRTEMP2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCORRTEMP2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCORRTEMP2.Location = New System.Drawing.Point(203, 341)
        Me.txtCORRTEMP2.Multiline = True
        Me.txtCORRTEMP2.Name = "txtCORRTEMP2"
        Me.txtCORRTEMP2.Size = New System.Drawing.Size(114, 20)
        Me.txtCORRTEMP2.TabIndex = 466
        '
        'txtREFTEMP3
        '
        Me.txtREFTEMP3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREFTEMP3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREFTEMP3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREFTEMP3.Location = New System.Drawing.Point(83, 367)
        Me.txtREFTEMP3.Multiline = True
        Me.txtREFTEMP3.Name = "txtREFTEMP3"
        Me.txtREFTEMP3.Size = New System.Drawing.Size(114, 20)
        Me.txtREFTEMP3.TabIndex = 467
        '
        'txtCORRTEMP3
        '
        Me.txtCORRTEMP3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCORRTEMP3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCORRTEMP3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCORRTEMP3.Location = New System.Drawing.Point(203, 367)
        Me.txtCORRTEMP3.Multiline = True
        Me.txtCORRTEMP3.Name = "txtCORRTEMP3"
        Me.txtCORRTEMP3.Size = New System.Drawing.Size(114, 20)
        Me.txtCORRTEMP3.TabIndex = 468
        '
        'txtREFTEMP4
        '
        Me.txtREFTEMP4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREFTEMP4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREFTEMP4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREFTEMP4.Location = New System.Drawing.Point(83, 393)
        Me.txtREFTEMP4.Multiline = True
        Me.txtREFTEMP4.Name = "txtREFTEMP4"
        Me.txtREFTEMP4.Size = New System.Drawing.Size(114, 20)
        Me.txtREFTEMP4.TabIndex = 469
        '
        'txtCORRTEMP4
        '
        Me.txtCORRTEMP4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCORRTEMP4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCORRTEMP4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCORRTEMP4.Location = New System.Drawing.Point(203, 393)
        Me.txtCORRTEMP4.Multiline = True
        Me.txtCORRTEMP4.Name = "txtCORRTEMP4"
        Me.txtCORRTEMP4.Size = New System.Drawing.Size(114, 20)
        Me.txtCORRTEMP4.TabIndex = 470
        '
        'txtREFTEMP5
        '
        Me.txtREFTEMP5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREFTEMP5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREFTEMP5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREFTEMP5.Location = New System.Drawing.Point(83, 419)
        Me.txtREFTEMP5.Multiline = True
        Me.txtREFTEMP5.Name = "txtREFTEMP5"
        Me.txtREFTEMP5.Size = New System.Drawing.Size(114, 20)
        Me.txtREFTEMP5.TabIndex = 471
        '
        'txtCORRTEMP5
        '
        Me.txtCORRTEMP5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCORRTEMP5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCORRTEMP5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCORRTEMP5.Location = New System.Drawing.Point(203, 419)
        Me.txtCORRTEMP5.Multiline = True
        Me.txtCORRTEMP5.Name = "txtCORRTEMP5"
        Me.txtCORRTEMP5.Size = New System.Drawing.Size(114, 20)
        Me.txtCORRTEMP5.TabIndex = 472
        '
        'Label13
        '
        Me.Label13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(3, 338)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 26)
        Me.Label13.TabIndex = 474
        Me.Label13.Text = "Point 2"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.UseCompatibleTextRendering = True
        '
        'Label14
        '
        Me.Label14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(3, 364)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 26)
        Me.Label14.TabIndex = 475
        Me.Label14.Text = "Point 3"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.UseCompatibleTextRendering = True
        '
        'Label15
        '
        Me.Label15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(3, 390)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 26)
        Me.Label15.TabIndex = 476
        Me.Label15.Text = "Point 4"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.UseCompatibleTextRendering = True
        '
        'Label16
        '
        Me.Label16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(3, 416)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 26)
        Me.Label16.TabIndex = 477
        Me.Label16.Text = "Point 5"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.UseCompatibleTextRendering = True
        '
        'lblUNIT
        '
        Me.lblUNIT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblUNIT.AutoSize = True
        Me.lblUNIT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUNIT.ForeColor = System.Drawing.Color.Green
        Me.lblUNIT.Location = New System.Drawing.Point(323, 286)
        Me.lblUNIT.Name = "lblUNIT"
        Me.lblUNIT.Size = New System.Drawing.Size(32, 26)
        Me.lblUNIT.TabIndex = 478
        Me.lblUNIT.Text = "Unit:"
        Me.lblUNIT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUNIT.UseCompatibleTextRendering = True
        '
        'picSPINNER
        '
        Me.picSPINNER.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.picSPINNER.Image = CType(resources.GetObject("picSPINNER.Image"), System.Drawing.Image)
        Me.picSPINNER.Location = New System.Drawing.Point(367, 572)
        Me.picSPINNER.Name = "picSPINNER"
        Me.picSPINNER.Size = New System.Drawing.Size(32, 32)
        Me.picSPINNER.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSPINNER.TabIndex = 380
        Me.picSPINNER.TabStop = False
        Me.picSPINNER.Visible = False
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
        Me.btnREAD.Location = New System.Drawing.Point(77, 576)
        Me.btnREAD.Name = "btnREAD"
        Me.btnREAD.Size = New System.Drawing.Size(59, 26)
        Me.btnREAD.TabIndex = 401
        Me.btnREAD.Text = "Read..."
        Me.btnREAD.UseCompatibleTextRendering = True
        Me.btnREAD.UseVisualStyleBackColor = False
        '
        'btnLOAD
        '
        Me.btnLOAD.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLOAD.BackColor = System.Drawing.Color.LightGray
        Me.btnLOAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLOAD.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnLOAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLOAD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLOAD.ForeColor = System.Drawing.Color.Black
        Me.btnLOAD.Location = New System.Drawing.Point(142, 576)
        Me.btnLOAD.Name = "btnLOAD"
        Me.btnLOAD.Size = New System.Drawing.Size(59, 26)
        Me.btnLOAD.TabIndex = 402
        Me.btnLOAD.Text = "Load..."
        Me.btnLOAD.UseCompatibleTextRendering = True
        Me.btnLOAD.UseVisualStyleBackColor = False
        '
        'btnSAVE
        '
        Me.btnSAVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSAVE.BackColor = System.Drawing.Color.LightGray
        Me.btnSAVE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSAVE.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnSAVE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSAVE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSAVE.ForeColor = System.Drawing.Color.Black
        Me.btnSAVE.Location = New System.Drawing.Point(207, 576)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(59, 26)
        Me.btnSAVE.TabIndex = 403
        Me.btnSAVE.Text = "Save..."
        Me.btnSAVE.UseCompatibleTextRendering = True
        Me.btnSAVE.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(426, 159)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(180, 18)
        Me.Label17.TabIndex = 452
        Me.Label17.Text = "Rules for RH adjustment table:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.UseCompatibleTextRendering = True
        '
        'Label18
        '
        Me.Label18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Gray
        Me.Label18.Location = New System.Drawing.Point(426, 188)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(258, 74)
        Me.Label18.TabIndex = 454
        Me.Label18.Text = "1) Values in ascending order." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Point 1 (lowest RH) to point 5 (highe" & _
            "st RH)"
        Me.Label18.UseCompatibleTextRendering = True
        '
        'Label19
        '
        Me.Label19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Gray
        Me.Label19.Location = New System.Drawing.Point(426, 224)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(192, 18)
        Me.Label19.TabIndex = 455
        Me.Label19.Text = "2) Values must not be duplicated"
        Me.Label19.UseCompatibleTextRendering = True
        '
        'Label20
        '
        Me.Label20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Gray
        Me.Label20.Location = New System.Drawing.Point(426, 251)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(258, 69)
        Me.Label20.TabIndex = 456
        Me.Label20.Text = "3) Minimum difference between points is 0.1% RH"
        Me.Label20.UseCompatibleTextRendering = True
        '
        'Label21
        '
        Me.Label21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Gray
        Me.Label21.Location = New System.Drawing.Point(426, 485)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(258, 69)
        Me.Label21.TabIndex = 460
        Me.Label21.Text = "3) Minimum difference between points is 0.1°C and 0.1°F"
        Me.Label21.UseCompatibleTextRendering = True
        '
        'Label22
        '
        Me.Label22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Gray
        Me.Label22.Location = New System.Drawing.Point(426, 458)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(192, 18)
        Me.Label22.TabIndex = 459
        Me.Label22.Text = "2) Values must not be duplicated"
        Me.Label22.UseCompatibleTextRendering = True
        '
        'Label23
        '
        Me.Label23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Gray
        Me.Label23.Location = New System.Drawing.Point(426, 422)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(258, 74)
        Me.Label23.TabIndex = 458
        Me.Label23.Text = "1) Values in ascending order." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Point 1 (lowest T.) to point 5 (highest " & _
            "T.)"
        Me.Label23.UseCompatibleTextRendering = True
        '
        'Label24
        '
        Me.Label24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(426, 393)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(235, 18)
        Me.Label24.TabIndex = 457
        Me.Label24.Text = "Rules for temperature adjustment table:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.UseCompatibleTextRendering = True
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(272, 576)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(59, 26)
        Me.Button1.TabIndex = 461
        Me.Button1.Text = "Check"
        Me.Button1.UseCompatibleTextRendering = True
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'Label25
        '
        Me.Label25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Gray
        Me.Label25.Location = New System.Drawing.Point(426, 292)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(258, 28)
        Me.Label25.TabIndex = 462
        Me.Label25.Text = "4) Values must be between 0 and 100%"
        Me.Label25.UseCompatibleTextRendering = True
        '
        'Label26
        '
        Me.Label26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Gray
        Me.Label26.Location = New System.Drawing.Point(426, 526)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(246, 47)
        Me.Label26.TabIndex = 463
        Me.Label26.Text = "4) Values must be between -250 and +250°C and -418 and +482°F"
        Me.Label26.UseCompatibleTextRendering = True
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
        'Label27
        '
        Me.Label27.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Gray
        Me.Label27.Location = New System.Drawing.Point(426, 344)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(246, 19)
        Me.Label27.TabIndex = 464
        Me.Label27.Text = "ALL values to 1 decimal place precision"
        Me.Label27.UseCompatibleTextRendering = True
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "txt"
        Me.SaveFileDialog1.Filter = "Table files|*.txt"
        Me.SaveFileDialog1.Title = "Save HS3 calibration tables"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "txt"
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "Table files|*.txt"
        Me.OpenFileDialog1.Title = "Load HS3 calibration tables"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Gray
        Me.Label28.Location = New System.Drawing.Point(426, 103)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(186, 18)
        Me.Label28.TabIndex = 465
        Me.Label28.Text = "Modified values are displayed in"
        Me.Label28.UseCompatibleTextRendering = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label29.Location = New System.Drawing.Point(607, 103)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(44, 18)
        Me.Label29.TabIndex = 466
        Me.Label29.Text = "orange"
        Me.Label29.UseCompatibleTextRendering = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(15, 62)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 18)
        Me.Label30.TabIndex = 467
        Me.Label30.Text = "modBUS address"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label30.UseCompatibleTextRendering = True
        '
        'txtNODE
        '
        Me.txtNODE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtNODE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNODE.Location = New System.Drawing.Point(121, 60)
        Me.txtNODE.MaxLength = 3
        Me.txtNODE.Multiline = True
        Me.txtNODE.Name = "txtNODE"
        Me.txtNODE.Size = New System.Drawing.Size(44, 20)
        Me.txtNODE.TabIndex = 468
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Gray
        Me.Label31.Location = New System.Drawing.Point(171, 62)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(54, 18)
        Me.Label31.TabIndex = 469
        Me.Label31.Text = "(1 to 32)"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.UseCompatibleTextRendering = True
        '
        'frmCALIBRATION
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(684, 614)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.txtNODE)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.btnLOAD)
        Me.Controls.Add(Me.btnREAD)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.btnAPPLY)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.picSPINNER)
        Me.Controls.Add(Me.lblAPPLYCHANGES)
        Me.Controls.Add(Me.btnHELP)
        Me.Controls.Add(Me.btnCLOSE)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(700, 800)
        Me.MinimumSize = New System.Drawing.Size(576, 614)
        Me.Name = "frmCALIBRATION"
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
    Friend WithEvents btnAPPLY As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtCORRH1 As System.Windows.Forms.TextBox
    Friend WithEvents txtREFRH1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtREFRH2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCORRH2 As System.Windows.Forms.TextBox
    Friend WithEvents txtREFRH3 As System.Windows.Forms.TextBox
    Friend WithEvents txtCORRH3 As System.Windows.Forms.TextBox
    Friend WithEvents txtREFRH4 As System.Windows.Forms.TextBox
    Friend WithEvents txtCORRH4 As System.Windows.Forms.TextBox
    Friend WithEvents txtREFRH5 As System.Windows.Forms.TextBox
    Friend WithEvents txtCORRH5 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtREFTEMP1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCORRTEMP1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCORRTEMP2 As System.Windows.Forms.TextBox
    Friend WithEvents txtREFTEMP2 As System.Windows.Forms.TextBox
    Friend WithEvents txtREFTEMP3 As System.Windows.Forms.TextBox
    Friend WithEvents txtCORRTEMP3 As System.Windows.Forms.TextBox
    Friend WithEvents txtREFTEMP4 As System.Windows.Forms.TextBox
    Friend WithEvents txtCORRTEMP4 As System.Windows.Forms.TextBox
    Friend WithEvents txtCORRTEMP5 As System.Windows.Forms.TextBox
    Friend WithEvents txtREFTEMP5 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents btnREAD As System.Windows.Forms.Button
    Friend WithEvents lblUNIT As System.Windows.Forms.Label
    Friend WithEvents btnLOAD As System.Windows.Forms.Button
    Friend WithEvents btnSAVE As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtNODE As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
End Class
