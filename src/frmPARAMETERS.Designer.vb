<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPARAMETERS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPARAMETERS))
        Me.btnBACK = New System.Windows.Forms.Button()
        Me.btnHELP = New System.Windows.Forms.Button()
        Me.btnAPPLY = New System.Windows.Forms.Button()
        Me.lblAPPLYCHANGES = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.comboOP2PARAM = New System.Windows.Forms.ComboBox()
        Me.comboOP1PARAM = New System.Windows.Forms.ComboBox()
        Me.lblOPRANGE = New System.Windows.Forms.Label()
        Me.lblOP1PARAMETER = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblOP1LOWLIMIT = New System.Windows.Forms.Label()
        Me.lblOP1HIGHLIMIT = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblOP2PARAMETER = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblOP2LOWLIMIT = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblOP2HIGHLIMIT = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.comboOPRANGE = New System.Windows.Forms.ComboBox()
        Me.btnDEFAULTS = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTEMPUNIT = New System.Windows.Forms.Label()
        Me.comboTEMPUNIT = New System.Windows.Forms.ComboBox()
        Me.txtOP1ZERO = New MILTextBox.GalvedorTextBox()
        Me.txtOP1SPAN = New MILTextBox.GalvedorTextBox()
        Me.txtOP2ZERO = New MILTextBox.GalvedorTextBox()
        Me.txtOP2SPAN = New MILTextBox.GalvedorTextBox()
        Me.btnADVANCED = New System.Windows.Forms.Button()
        Me.picSPINNER = New System.Windows.Forms.PictureBox()
        Me.btnQUIT = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.picSPINNER, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBACK
        '
        Me.btnBACK.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnBACK.BackColor = System.Drawing.Color.LightGray
        Me.btnBACK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBACK.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnBACK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBACK.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBACK.ForeColor = System.Drawing.Color.Black
        Me.btnBACK.Location = New System.Drawing.Point(12, 500)
        Me.btnBACK.Name = "btnBACK"
        Me.btnBACK.Size = New System.Drawing.Size(59, 26)
        Me.btnBACK.TabIndex = 277
        Me.btnBACK.Text = "< Back"
        Me.btnBACK.UseCompatibleTextRendering = True
        Me.btnBACK.UseVisualStyleBackColor = False
        '
        'btnHELP
        '
        Me.btnHELP.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnHELP.BackColor = System.Drawing.Color.LightGray
        Me.btnHELP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHELP.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnHELP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHELP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHELP.ForeColor = System.Drawing.Color.Black
        Me.btnHELP.Location = New System.Drawing.Point(447, 500)
        Me.btnHELP.Name = "btnHELP"
        Me.btnHELP.Size = New System.Drawing.Size(59, 26)
        Me.btnHELP.TabIndex = 279
        Me.btnHELP.Text = "Help"
        Me.btnHELP.UseCompatibleTextRendering = True
        Me.btnHELP.UseVisualStyleBackColor = False
        '
        'btnAPPLY
        '
        Me.btnAPPLY.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAPPLY.BackColor = System.Drawing.Color.LightGray
        Me.btnAPPLY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAPPLY.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnAPPLY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAPPLY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAPPLY.ForeColor = System.Drawing.Color.Black
        Me.btnAPPLY.Location = New System.Drawing.Point(341, 366)
        Me.btnAPPLY.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAPPLY.Name = "btnAPPLY"
        Me.btnAPPLY.Size = New System.Drawing.Size(159, 22)
        Me.btnAPPLY.TabIndex = 280
        Me.btnAPPLY.Text = "Apply"
        Me.btnAPPLY.UseCompatibleTextRendering = True
        Me.btnAPPLY.UseVisualStyleBackColor = False
        '
        'lblAPPLYCHANGES
        '
        Me.lblAPPLYCHANGES.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblAPPLYCHANGES.AutoSize = True
        Me.lblAPPLYCHANGES.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAPPLYCHANGES.ForeColor = System.Drawing.Color.Gray
        Me.lblAPPLYCHANGES.Location = New System.Drawing.Point(326, 504)
        Me.lblAPPLYCHANGES.Name = "lblAPPLYCHANGES"
        Me.lblAPPLYCHANGES.Size = New System.Drawing.Size(115, 18)
        Me.lblAPPLYCHANGES.TabIndex = 353
        Me.lblAPPLYCHANGES.Text = "Applying changes..."
        Me.lblAPPLYCHANGES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAPPLYCHANGES.UseCompatibleTextRendering = True
        Me.lblAPPLYCHANGES.Visible = False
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
        Me.Label36.Size = New System.Drawing.Size(583, 5)
        Me.Label36.TabIndex = 358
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
        Me.Label41.Size = New System.Drawing.Size(583, 36)
        Me.Label41.TabIndex = 357
        Me.Label41.Text = "Probe configuration"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'comboOP2PARAM
        '
        Me.comboOP2PARAM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboOP2PARAM.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboOP2PARAM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboOP2PARAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboOP2PARAM.ForeColor = System.Drawing.Color.Black
        Me.comboOP2PARAM.FormattingEnabled = True
        Me.comboOP2PARAM.Location = New System.Drawing.Point(342, 159)
        Me.comboOP2PARAM.Name = "comboOP2PARAM"
        Me.comboOP2PARAM.Size = New System.Drawing.Size(157, 21)
        Me.comboOP2PARAM.TabIndex = 420
        '
        'comboOP1PARAM
        '
        Me.comboOP1PARAM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboOP1PARAM.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboOP1PARAM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboOP1PARAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboOP1PARAM.ForeColor = System.Drawing.Color.Black
        Me.comboOP1PARAM.FormattingEnabled = True
        Me.comboOP1PARAM.Location = New System.Drawing.Point(342, 55)
        Me.comboOP1PARAM.Name = "comboOP1PARAM"
        Me.comboOP1PARAM.Size = New System.Drawing.Size(157, 21)
        Me.comboOP1PARAM.TabIndex = 421
        '
        'lblOPRANGE
        '
        Me.lblOPRANGE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOPRANGE.AutoSize = True
        Me.lblOPRANGE.BackColor = System.Drawing.Color.LightGray
        Me.lblOPRANGE.ForeColor = System.Drawing.Color.Gray
        Me.lblOPRANGE.Location = New System.Drawing.Point(173, 263)
        Me.lblOPRANGE.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOPRANGE.Name = "lblOPRANGE"
        Me.lblOPRANGE.Size = New System.Drawing.Size(163, 20)
        Me.lblOPRANGE.TabIndex = 328
        Me.lblOPRANGE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOP1PARAMETER
        '
        Me.lblOP1PARAMETER.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOP1PARAMETER.AutoSize = True
        Me.lblOP1PARAMETER.BackColor = System.Drawing.Color.LightGray
        Me.lblOP1PARAMETER.ForeColor = System.Drawing.Color.Gray
        Me.lblOP1PARAMETER.Location = New System.Drawing.Point(173, 55)
        Me.lblOP1PARAMETER.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOP1PARAMETER.Name = "lblOP1PARAMETER"
        Me.lblOP1PARAMETER.Size = New System.Drawing.Size(163, 20)
        Me.lblOP1PARAMETER.TabIndex = 319
        Me.lblOP1PARAMETER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(3, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 26)
        Me.Label1.TabIndex = 249
        Me.Label1.Text = "Output 1 parameter"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.UseCompatibleTextRendering = True
        '
        'lblOP1LOWLIMIT
        '
        Me.lblOP1LOWLIMIT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOP1LOWLIMIT.AutoSize = True
        Me.lblOP1LOWLIMIT.BackColor = System.Drawing.Color.LightGray
        Me.lblOP1LOWLIMIT.ForeColor = System.Drawing.Color.Gray
        Me.lblOP1LOWLIMIT.Location = New System.Drawing.Point(173, 81)
        Me.lblOP1LOWLIMIT.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOP1LOWLIMIT.Name = "lblOP1LOWLIMIT"
        Me.lblOP1LOWLIMIT.Size = New System.Drawing.Size(163, 20)
        Me.lblOP1LOWLIMIT.TabIndex = 320
        Me.lblOP1LOWLIMIT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOP1HIGHLIMIT
        '
        Me.lblOP1HIGHLIMIT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOP1HIGHLIMIT.AutoSize = True
        Me.lblOP1HIGHLIMIT.BackColor = System.Drawing.Color.LightGray
        Me.lblOP1HIGHLIMIT.ForeColor = System.Drawing.Color.Gray
        Me.lblOP1HIGHLIMIT.Location = New System.Drawing.Point(173, 107)
        Me.lblOP1HIGHLIMIT.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOP1HIGHLIMIT.Name = "lblOP1HIGHLIMIT"
        Me.lblOP1HIGHLIMIT.Size = New System.Drawing.Size(163, 20)
        Me.lblOP1HIGHLIMIT.TabIndex = 321
        Me.lblOP1HIGHLIMIT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(173, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 26)
        Me.Label8.TabIndex = 248
        Me.Label8.Text = "CURRENT SETTINGS"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.UseCompatibleTextRendering = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.67797!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.57203!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.83051!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblOP1PARAMETER, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.comboOP1PARAM, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOP1LOWLIMIT, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOP1HIGHLIMIT, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOP2PARAMETER, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.comboOP2PARAM, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOP2LOWLIMIT, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOP2HIGHLIMIT, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOPRANGE, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.comboOPRANGE, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.btnDEFAULTS, 2, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTEMPUNIT, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.comboTEMPUNIT, 2, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.btnAPPLY, 2, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.txtOP1ZERO, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtOP1SPAN, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtOP2ZERO, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.txtOP2SPAN, 2, 8)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 61)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 17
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(502, 421)
        Me.TableLayoutPanel1.TabIndex = 276
        '
        'Label15
        '
        Me.Label15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(342, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(113, 26)
        Me.Label15.TabIndex = 500
        Me.Label15.Text = "CHANGE SETTINGS"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(3, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 26)
        Me.Label4.TabIndex = 490
        Me.Label4.Text = "Output 1 low limit"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.UseCompatibleTextRendering = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(3, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 26)
        Me.Label5.TabIndex = 491
        Me.Label5.Text = "Output 1 high limit"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.UseCompatibleTextRendering = True
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(3, 156)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 26)
        Me.Label6.TabIndex = 492
        Me.Label6.Text = "Output 2 parameter"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.UseCompatibleTextRendering = True
        '
        'lblOP2PARAMETER
        '
        Me.lblOP2PARAMETER.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOP2PARAMETER.AutoSize = True
        Me.lblOP2PARAMETER.BackColor = System.Drawing.Color.LightGray
        Me.lblOP2PARAMETER.ForeColor = System.Drawing.Color.Gray
        Me.lblOP2PARAMETER.Location = New System.Drawing.Point(173, 159)
        Me.lblOP2PARAMETER.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOP2PARAMETER.Name = "lblOP2PARAMETER"
        Me.lblOP2PARAMETER.Size = New System.Drawing.Size(163, 20)
        Me.lblOP2PARAMETER.TabIndex = 496
        Me.lblOP2PARAMETER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(3, 182)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(107, 26)
        Me.Label9.TabIndex = 494
        Me.Label9.Text = "Output 2 low limit"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.UseCompatibleTextRendering = True
        '
        'lblOP2LOWLIMIT
        '
        Me.lblOP2LOWLIMIT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOP2LOWLIMIT.AutoSize = True
        Me.lblOP2LOWLIMIT.BackColor = System.Drawing.Color.LightGray
        Me.lblOP2LOWLIMIT.ForeColor = System.Drawing.Color.Gray
        Me.lblOP2LOWLIMIT.Location = New System.Drawing.Point(173, 185)
        Me.lblOP2LOWLIMIT.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOP2LOWLIMIT.Name = "lblOP2LOWLIMIT"
        Me.lblOP2LOWLIMIT.Size = New System.Drawing.Size(163, 20)
        Me.lblOP2LOWLIMIT.TabIndex = 498
        Me.lblOP2LOWLIMIT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(3, 208)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 26)
        Me.Label10.TabIndex = 495
        Me.Label10.Text = "Output 2 high limit"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.UseCompatibleTextRendering = True
        '
        'lblOP2HIGHLIMIT
        '
        Me.lblOP2HIGHLIMIT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOP2HIGHLIMIT.AutoSize = True
        Me.lblOP2HIGHLIMIT.BackColor = System.Drawing.Color.LightGray
        Me.lblOP2HIGHLIMIT.ForeColor = System.Drawing.Color.Gray
        Me.lblOP2HIGHLIMIT.Location = New System.Drawing.Point(173, 211)
        Me.lblOP2HIGHLIMIT.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOP2HIGHLIMIT.Name = "lblOP2HIGHLIMIT"
        Me.lblOP2HIGHLIMIT.Size = New System.Drawing.Size(163, 20)
        Me.lblOP2HIGHLIMIT.TabIndex = 499
        Me.lblOP2HIGHLIMIT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(3, 260)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 26)
        Me.Label3.TabIndex = 489
        Me.Label3.Text = "Output 1 && 2 range"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.UseCompatibleTextRendering = True
        '
        'comboOPRANGE
        '
        Me.comboOPRANGE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboOPRANGE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboOPRANGE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboOPRANGE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboOPRANGE.ForeColor = System.Drawing.Color.Black
        Me.comboOPRANGE.FormattingEnabled = True
        Me.comboOPRANGE.Location = New System.Drawing.Point(342, 263)
        Me.comboOPRANGE.Name = "comboOPRANGE"
        Me.comboOPRANGE.Size = New System.Drawing.Size(157, 21)
        Me.comboOPRANGE.TabIndex = 501
        '
        'btnDEFAULTS
        '
        Me.btnDEFAULTS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDEFAULTS.BackColor = System.Drawing.Color.LightGray
        Me.btnDEFAULTS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDEFAULTS.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnDEFAULTS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDEFAULTS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDEFAULTS.ForeColor = System.Drawing.Color.Black
        Me.btnDEFAULTS.Location = New System.Drawing.Point(341, 392)
        Me.btnDEFAULTS.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDEFAULTS.Name = "btnDEFAULTS"
        Me.btnDEFAULTS.Size = New System.Drawing.Size(159, 22)
        Me.btnDEFAULTS.TabIndex = 502
        Me.btnDEFAULTS.Text = "Set defaults..."
        Me.btnDEFAULTS.UseCompatibleTextRendering = True
        Me.btnDEFAULTS.UseVisualStyleBackColor = False
        Me.btnDEFAULTS.Visible = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(3, 312)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 26)
        Me.Label2.TabIndex = 503
        Me.Label2.Text = "Temperature unit"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.UseCompatibleTextRendering = True
        '
        'lblTEMPUNIT
        '
        Me.lblTEMPUNIT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTEMPUNIT.AutoSize = True
        Me.lblTEMPUNIT.BackColor = System.Drawing.Color.LightGray
        Me.lblTEMPUNIT.ForeColor = System.Drawing.Color.Gray
        Me.lblTEMPUNIT.Location = New System.Drawing.Point(173, 315)
        Me.lblTEMPUNIT.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTEMPUNIT.Name = "lblTEMPUNIT"
        Me.lblTEMPUNIT.Size = New System.Drawing.Size(163, 20)
        Me.lblTEMPUNIT.TabIndex = 504
        Me.lblTEMPUNIT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'comboTEMPUNIT
        '
        Me.comboTEMPUNIT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboTEMPUNIT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboTEMPUNIT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboTEMPUNIT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboTEMPUNIT.ForeColor = System.Drawing.Color.Black
        Me.comboTEMPUNIT.FormattingEnabled = True
        Me.comboTEMPUNIT.Items.AddRange(New Object() {"<choose value>", "°C", "°F"})
        Me.comboTEMPUNIT.Location = New System.Drawing.Point(342, 315)
        Me.comboTEMPUNIT.Name = "comboTEMPUNIT"
        Me.comboTEMPUNIT.Size = New System.Drawing.Size(157, 21)
        Me.comboTEMPUNIT.TabIndex = 505
        '
        'txtOP1ZERO
        '
        Me.txtOP1ZERO.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtOP1ZERO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOP1ZERO.ForeColor = System.Drawing.Color.DarkGray
        Me.txtOP1ZERO.Location = New System.Drawing.Point(342, 81)
        Me.txtOP1ZERO.MaxLength = 32767
        Me.txtOP1ZERO.MaxValue = 100000.0R
        Me.txtOP1ZERO.MinValue = -100000.0R
        Me.txtOP1ZERO.Name = "txtOP1ZERO"
        Me.txtOP1ZERO.Size = New System.Drawing.Size(157, 20)
        Me.txtOP1ZERO.TabIndex = 506
        '
        'txtOP1SPAN
        '
        Me.txtOP1SPAN.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtOP1SPAN.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOP1SPAN.ForeColor = System.Drawing.Color.DarkGray
        Me.txtOP1SPAN.Location = New System.Drawing.Point(342, 107)
        Me.txtOP1SPAN.MaxLength = 32767
        Me.txtOP1SPAN.MaxValue = 100000.0R
        Me.txtOP1SPAN.MinValue = -100000.0R
        Me.txtOP1SPAN.Name = "txtOP1SPAN"
        Me.txtOP1SPAN.Size = New System.Drawing.Size(157, 20)
        Me.txtOP1SPAN.TabIndex = 507
        '
        'txtOP2ZERO
        '
        Me.txtOP2ZERO.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtOP2ZERO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOP2ZERO.ForeColor = System.Drawing.Color.DarkGray
        Me.txtOP2ZERO.Location = New System.Drawing.Point(342, 185)
        Me.txtOP2ZERO.MaxLength = 32767
        Me.txtOP2ZERO.MaxValue = 100000.0R
        Me.txtOP2ZERO.MinValue = -100000.0R
        Me.txtOP2ZERO.Name = "txtOP2ZERO"
        Me.txtOP2ZERO.Size = New System.Drawing.Size(157, 20)
        Me.txtOP2ZERO.TabIndex = 508
        '
        'txtOP2SPAN
        '
        Me.txtOP2SPAN.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtOP2SPAN.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOP2SPAN.ForeColor = System.Drawing.Color.DarkGray
        Me.txtOP2SPAN.Location = New System.Drawing.Point(342, 211)
        Me.txtOP2SPAN.MaxLength = 32767
        Me.txtOP2SPAN.MaxValue = 100000.0R
        Me.txtOP2SPAN.MinValue = -100000.0R
        Me.txtOP2SPAN.Name = "txtOP2SPAN"
        Me.txtOP2SPAN.Size = New System.Drawing.Size(157, 20)
        Me.txtOP2SPAN.TabIndex = 509
        '
        'btnADVANCED
        '
        Me.btnADVANCED.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnADVANCED.BackColor = System.Drawing.Color.LightGray
        Me.btnADVANCED.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnADVANCED.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnADVANCED.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnADVANCED.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnADVANCED.ForeColor = System.Drawing.Color.Black
        Me.btnADVANCED.Location = New System.Drawing.Point(77, 500)
        Me.btnADVANCED.Name = "btnADVANCED"
        Me.btnADVANCED.Size = New System.Drawing.Size(87, 26)
        Me.btnADVANCED.TabIndex = 407
        Me.btnADVANCED.Text = "Advanced..."
        Me.btnADVANCED.UseCompatibleTextRendering = True
        Me.btnADVANCED.UseVisualStyleBackColor = False
        '
        'picSPINNER
        '
        Me.picSPINNER.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.picSPINNER.Image = CType(resources.GetObject("picSPINNER.Image"), System.Drawing.Image)
        Me.picSPINNER.Location = New System.Drawing.Point(287, 497)
        Me.picSPINNER.Name = "picSPINNER"
        Me.picSPINNER.Size = New System.Drawing.Size(32, 32)
        Me.picSPINNER.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSPINNER.TabIndex = 354
        Me.picSPINNER.TabStop = False
        Me.picSPINNER.Visible = False
        '
        'btnQUIT
        '
        Me.btnQUIT.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnQUIT.BackColor = System.Drawing.Color.LightGray
        Me.btnQUIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnQUIT.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnQUIT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQUIT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQUIT.ForeColor = System.Drawing.Color.Black
        Me.btnQUIT.Location = New System.Drawing.Point(512, 500)
        Me.btnQUIT.Name = "btnQUIT"
        Me.btnQUIT.Size = New System.Drawing.Size(59, 26)
        Me.btnQUIT.TabIndex = 408
        Me.btnQUIT.Text = "Quit"
        Me.btnQUIT.UseCompatibleTextRendering = True
        Me.btnQUIT.UseVisualStyleBackColor = False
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
        'frmPARAMETERS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(583, 538)
        Me.Controls.Add(Me.btnQUIT)
        Me.Controls.Add(Me.btnADVANCED)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.picSPINNER)
        Me.Controls.Add(Me.lblAPPLYCHANGES)
        Me.Controls.Add(Me.btnHELP)
        Me.Controls.Add(Me.btnBACK)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(700, 576)
        Me.MinimumSize = New System.Drawing.Size(542, 576)
        Me.Name = "frmPARAMETERS"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.picSPINNER, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBACK As System.Windows.Forms.Button
    Friend WithEvents btnHELP As System.Windows.Forms.Button
    Friend WithEvents btnAPPLY As System.Windows.Forms.Button
    Friend WithEvents picSPINNER As System.Windows.Forms.PictureBox
    Friend WithEvents lblAPPLYCHANGES As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents comboOP2PARAM As System.Windows.Forms.ComboBox
    Friend WithEvents comboOP1PARAM As System.Windows.Forms.ComboBox
    Friend WithEvents lblOPRANGE As System.Windows.Forms.Label
    Friend WithEvents lblOP1PARAMETER As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblOP1LOWLIMIT As System.Windows.Forms.Label
    Friend WithEvents lblOP1HIGHLIMIT As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblOP2PARAMETER As System.Windows.Forms.Label
    Friend WithEvents lblOP2LOWLIMIT As System.Windows.Forms.Label
    Friend WithEvents lblOP2HIGHLIMIT As System.Windows.Forms.Label
    Friend WithEvents comboOPRANGE As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnDEFAULTS As System.Windows.Forms.Button
    Friend WithEvents btnADVANCED As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblTEMPUNIT As System.Windows.Forms.Label
    Friend WithEvents comboTEMPUNIT As System.Windows.Forms.ComboBox
    Friend WithEvents txtOP1ZERO As MILTextBox.GalvedorTextBox
    Friend WithEvents txtOP1SPAN As MILTextBox.GalvedorTextBox
    Friend WithEvents txtOP2ZERO As MILTextBox.GalvedorTextBox
    Friend WithEvents txtOP2SPAN As MILTextBox.GalvedorTextBox
    Friend WithEvents btnQUIT As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
