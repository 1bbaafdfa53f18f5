<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMAIN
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMAIN))
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tmrLEDS = New System.Windows.Forms.Timer(Me.components)
        Me.panelCHART = New System.Windows.Forms.Panel()
        Me.Chart = New AxiStripChartXControl.AxiStripChartX()
        Me.popupMenuCHART = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnOPTIONS = New System.Windows.Forms.Button()
        Me.btnZOOM = New System.Windows.Forms.Button()
        Me.btnSIZEY = New System.Windows.Forms.Button()
        Me.btnSIZEX = New System.Windows.Forms.Button()
        Me.btnSCROLLY = New System.Windows.Forms.Button()
        Me.btnSCROLLX = New System.Windows.Forms.Button()
        Me.btnPLOT = New System.Windows.Forms.Button()
        Me.tmrSECOND = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblUPDATERATE = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtLOGGING_INFO = New System.Windows.Forms.TextBox()
        Me.tmrRX_LED = New System.Windows.Forms.Timer(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblERRLINK = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tmrmodBUSSERIAL = New System.Windows.Forms.Timer(Me.components)
        Me.TableValues = New System.Windows.Forms.TableLayoutPanel()
        Me.lblWVPICE = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblENTHALPY_ = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTEMPLABEL = New System.Windows.Forms.Label()
        Me.lblDPLABEL = New System.Windows.Forms.Label()
        Me.lblFPLABEL = New System.Windows.Forms.Label()
        Me.lblWATERACT_ = New System.Windows.Forms.Label()
        Me.lblABSHUM_ = New System.Windows.Forms.Label()
        Me.lblWETBULB_ = New System.Windows.Forms.Label()
        Me.lblRH = New System.Windows.Forms.Label()
        Me.lblTEMP = New System.Windows.Forms.Label()
        Me.lblDP = New System.Windows.Forms.Label()
        Me.lblFP = New System.Windows.Forms.Label()
        Me.lblWATERACT = New System.Windows.Forms.Label()
        Me.lblABSHUM = New System.Windows.Forms.Label()
        Me.lblWETBULB = New System.Windows.Forms.Label()
        Me.lblENTH = New System.Windows.Forms.Label()
        Me.lblOP1 = New System.Windows.Forms.Label()
        Me.lblOP2 = New System.Windows.Forms.Label()
        Me.lblWVP = New System.Windows.Forms.Label()
        Me.lblOP1Volts = New System.Windows.Forms.Label()
        Me.lblOP2Volts = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblOP1VPcnt = New System.Windows.Forms.Label()
        Me.lblOP2VPcnt = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblERRORS = New System.Windows.Forms.Label()
        Me.btnABOUT = New System.Windows.Forms.Button()
        Me.btnLOGGING = New System.Windows.Forms.Button()
        Me.btnQUIT = New System.Windows.Forms.Button()
        Me.btnHELP = New System.Windows.Forms.Button()
        Me.LED_COMMS = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnOPTIONSWINDOW = New System.Windows.Forms.Button()
        Me.panelCHART.SuspendLayout()
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.popupMenuCHART.SuspendLayout()
        Me.TableValues.SuspendLayout()
        CType(Me.LED_COMMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(652, 151)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(99, 18)
        Me.Label12.TabIndex = 213
        Me.Label12.Text = "Communications"
        Me.Label12.UseCompatibleTextRendering = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(652, 201)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 18)
        Me.Label14.TabIndex = 217
        Me.Label14.Text = "Status"
        Me.Label14.UseCompatibleTextRendering = True
        '
        'tmrLEDS
        '
        Me.tmrLEDS.Enabled = True
        Me.tmrLEDS.Interval = 500
        '
        'panelCHART
        '
        Me.panelCHART.Controls.Add(Me.Chart)
        Me.panelCHART.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panelCHART.Location = New System.Drawing.Point(0, 472)
        Me.panelCHART.Name = "panelCHART"
        Me.panelCHART.Size = New System.Drawing.Size(909, 285)
        Me.panelCHART.TabIndex = 228
        '
        'Chart
        '
        Me.Chart.ContextMenuStrip = Me.popupMenuCHART
        Me.Chart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart.Enabled = True
        Me.Chart.Location = New System.Drawing.Point(0, 0)
        Me.Chart.Name = "Chart"
        Me.Chart.OcxState = CType(resources.GetObject("Chart.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Chart.Size = New System.Drawing.Size(909, 285)
        Me.Chart.TabIndex = 228
        '
        'popupMenuCHART
        '
        Me.popupMenuCHART.BackColor = System.Drawing.Color.White
        Me.popupMenuCHART.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.popupMenuCHART.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popupMenuCHART.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem})
        Me.popupMenuCHART.Name = "popupMenuCHART"
        Me.popupMenuCHART.ShowImageMargin = False
        Me.popupMenuCHART.Size = New System.Drawing.Size(93, 26)
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.OptionsToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OptionsToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.OptionsToolStripMenuItem.Text = "Options"
        Me.OptionsToolStripMenuItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OptionsToolStripMenuItem.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'btnOPTIONS
        '
        Me.btnOPTIONS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnOPTIONS.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnOPTIONS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOPTIONS.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnOPTIONS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnOPTIONS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOPTIONS.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOPTIONS.ForeColor = System.Drawing.Color.DarkGray
        Me.btnOPTIONS.Location = New System.Drawing.Point(354, 427)
        Me.btnOPTIONS.Name = "btnOPTIONS"
        Me.btnOPTIONS.Size = New System.Drawing.Size(58, 30)
        Me.btnOPTIONS.TabIndex = 246
        Me.btnOPTIONS.Text = "OPTIONS"
        Me.btnOPTIONS.UseCompatibleTextRendering = True
        Me.btnOPTIONS.UseVisualStyleBackColor = False
        '
        'btnZOOM
        '
        Me.btnZOOM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnZOOM.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnZOOM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnZOOM.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnZOOM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnZOOM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnZOOM.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnZOOM.ForeColor = System.Drawing.Color.DarkGray
        Me.btnZOOM.Location = New System.Drawing.Point(297, 427)
        Me.btnZOOM.Name = "btnZOOM"
        Me.btnZOOM.Size = New System.Drawing.Size(58, 30)
        Me.btnZOOM.TabIndex = 245
        Me.btnZOOM.Text = "ZOOM BOX"
        Me.btnZOOM.UseCompatibleTextRendering = True
        Me.btnZOOM.UseVisualStyleBackColor = False
        '
        'btnSIZEY
        '
        Me.btnSIZEY.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSIZEY.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnSIZEY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSIZEY.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnSIZEY.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnSIZEY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSIZEY.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSIZEY.ForeColor = System.Drawing.Color.DarkGray
        Me.btnSIZEY.Location = New System.Drawing.Point(240, 427)
        Me.btnSIZEY.Name = "btnSIZEY"
        Me.btnSIZEY.Size = New System.Drawing.Size(58, 30)
        Me.btnSIZEY.TabIndex = 244
        Me.btnSIZEY.Text = "SIZE-Y"
        Me.btnSIZEY.UseCompatibleTextRendering = True
        Me.btnSIZEY.UseVisualStyleBackColor = False
        '
        'btnSIZEX
        '
        Me.btnSIZEX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSIZEX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnSIZEX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSIZEX.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnSIZEX.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnSIZEX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSIZEX.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSIZEX.ForeColor = System.Drawing.Color.DarkGray
        Me.btnSIZEX.Location = New System.Drawing.Point(183, 427)
        Me.btnSIZEX.Name = "btnSIZEX"
        Me.btnSIZEX.Size = New System.Drawing.Size(58, 30)
        Me.btnSIZEX.TabIndex = 243
        Me.btnSIZEX.Text = "SIZE-X"
        Me.btnSIZEX.UseCompatibleTextRendering = True
        Me.btnSIZEX.UseVisualStyleBackColor = False
        '
        'btnSCROLLY
        '
        Me.btnSCROLLY.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSCROLLY.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnSCROLLY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSCROLLY.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnSCROLLY.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnSCROLLY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSCROLLY.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSCROLLY.ForeColor = System.Drawing.Color.DarkGray
        Me.btnSCROLLY.Location = New System.Drawing.Point(126, 427)
        Me.btnSCROLLY.Name = "btnSCROLLY"
        Me.btnSCROLLY.Size = New System.Drawing.Size(58, 30)
        Me.btnSCROLLY.TabIndex = 242
        Me.btnSCROLLY.Text = "SCROLL-Y"
        Me.btnSCROLLY.UseCompatibleTextRendering = True
        Me.btnSCROLLY.UseVisualStyleBackColor = False
        '
        'btnSCROLLX
        '
        Me.btnSCROLLX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSCROLLX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnSCROLLX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSCROLLX.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnSCROLLX.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnSCROLLX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSCROLLX.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSCROLLX.ForeColor = System.Drawing.Color.DarkGray
        Me.btnSCROLLX.Location = New System.Drawing.Point(69, 427)
        Me.btnSCROLLX.Name = "btnSCROLLX"
        Me.btnSCROLLX.Size = New System.Drawing.Size(58, 30)
        Me.btnSCROLLX.TabIndex = 241
        Me.btnSCROLLX.Text = "SCROLL-X"
        Me.btnSCROLLX.UseCompatibleTextRendering = True
        Me.btnSCROLLX.UseVisualStyleBackColor = False
        '
        'btnPLOT
        '
        Me.btnPLOT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnPLOT.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnPLOT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPLOT.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnPLOT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnPLOT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPLOT.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPLOT.ForeColor = System.Drawing.Color.White
        Me.btnPLOT.Location = New System.Drawing.Point(12, 427)
        Me.btnPLOT.Name = "btnPLOT"
        Me.btnPLOT.Size = New System.Drawing.Size(58, 30)
        Me.btnPLOT.TabIndex = 240
        Me.btnPLOT.Text = "PLOT"
        Me.btnPLOT.UseCompatibleTextRendering = True
        Me.btnPLOT.UseVisualStyleBackColor = False
        '
        'tmrSECOND
        '
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.DarkGray
        Me.Label2.Location = New System.Drawing.Point(430, 437)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 10)
        Me.Label2.TabIndex = 247
        Me.Label2.Text = "UPDATE RATE:"
        '
        'lblUPDATERATE
        '
        Me.lblUPDATERATE.AutoSize = True
        Me.lblUPDATERATE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.lblUPDATERATE.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.lblUPDATERATE.ForeColor = System.Drawing.Color.LightGray
        Me.lblUPDATERATE.Location = New System.Drawing.Point(499, 437)
        Me.lblUPDATERATE.Name = "lblUPDATERATE"
        Me.lblUPDATERATE.Size = New System.Drawing.Size(50, 10)
        Me.lblUPDATERATE.TabIndex = 248
        Me.lblUPDATERATE.Text = "2 SECONDS"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.DarkGray
        Me.Label15.Location = New System.Drawing.Point(555, 437)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(125, 10)
        Me.Label15.TabIndex = 249
        Me.Label15.Text = "(CLICK OPTIONS TO CHANGE)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(652, 251)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 18)
        Me.Label7.TabIndex = 251
        Me.Label7.Text = "Logging"
        Me.Label7.UseCompatibleTextRendering = True
        '
        'txtLOGGING_INFO
        '
        Me.txtLOGGING_INFO.BackColor = System.Drawing.Color.White
        Me.txtLOGGING_INFO.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLOGGING_INFO.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtLOGGING_INFO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLOGGING_INFO.ForeColor = System.Drawing.Color.Firebrick
        Me.txtLOGGING_INFO.Location = New System.Drawing.Point(771, 251)
        Me.txtLOGGING_INFO.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.txtLOGGING_INFO.Multiline = True
        Me.txtLOGGING_INFO.Name = "txtLOGGING_INFO"
        Me.txtLOGGING_INFO.ReadOnly = True
        Me.txtLOGGING_INFO.Size = New System.Drawing.Size(127, 42)
        Me.txtLOGGING_INFO.TabIndex = 252
        Me.txtLOGGING_INFO.Text = "NOT LOGGING"
        '
        'tmrRX_LED
        '
        Me.tmrRX_LED.Interval = 200
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.DarkGray
        Me.Button1.Location = New System.Drawing.Point(699, 427)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 30)
        Me.Button1.TabIndex = 257
        Me.Button1.Text = "DEFAULTS"
        Me.Button1.UseCompatibleTextRendering = True
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'lblERRLINK
        '
        Me.lblERRLINK.AutoSize = True
        Me.lblERRLINK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblERRLINK.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblERRLINK.ForeColor = System.Drawing.Color.Blue
        Me.lblERRLINK.Location = New System.Drawing.Point(710, 201)
        Me.lblERRLINK.Name = "lblERRLINK"
        Me.lblERRLINK.Size = New System.Drawing.Size(41, 18)
        Me.lblERRLINK.TabIndex = 263
        Me.lblERRLINK.Text = "(view)"
        Me.lblERRLINK.UseCompatibleTextRendering = True
        Me.lblERRLINK.Visible = False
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
        'tmrmodBUSSERIAL
        '
        '
        'TableValues
        '
        Me.TableValues.BackColor = System.Drawing.Color.White
        Me.TableValues.ColumnCount = 5
        Me.TableValues.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 220.0!))
        Me.TableValues.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 142.0!))
        Me.TableValues.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 88.0!))
        Me.TableValues.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 83.0!))
        Me.TableValues.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 88.0!))
        Me.TableValues.Controls.Add(Me.lblWVPICE, 1, 10)
        Me.TableValues.Controls.Add(Me.Label18, 0, 9)
        Me.TableValues.Controls.Add(Me.lblENTHALPY_, 0, 8)
        Me.TableValues.Controls.Add(Me.Label6, 0, 0)
        Me.TableValues.Controls.Add(Me.Label8, 1, 0)
        Me.TableValues.Controls.Add(Me.Label9, 2, 0)
        Me.TableValues.Controls.Add(Me.Label10, 3, 0)
        Me.TableValues.Controls.Add(Me.Label1, 0, 1)
        Me.TableValues.Controls.Add(Me.lblTEMPLABEL, 0, 2)
        Me.TableValues.Controls.Add(Me.lblDPLABEL, 0, 3)
        Me.TableValues.Controls.Add(Me.lblFPLABEL, 0, 4)
        Me.TableValues.Controls.Add(Me.lblWATERACT_, 0, 5)
        Me.TableValues.Controls.Add(Me.lblABSHUM_, 0, 6)
        Me.TableValues.Controls.Add(Me.lblWETBULB_, 0, 7)
        Me.TableValues.Controls.Add(Me.lblRH, 1, 1)
        Me.TableValues.Controls.Add(Me.lblTEMP, 1, 2)
        Me.TableValues.Controls.Add(Me.lblDP, 1, 3)
        Me.TableValues.Controls.Add(Me.lblFP, 1, 4)
        Me.TableValues.Controls.Add(Me.lblWATERACT, 1, 5)
        Me.TableValues.Controls.Add(Me.lblABSHUM, 1, 6)
        Me.TableValues.Controls.Add(Me.lblWETBULB, 1, 7)
        Me.TableValues.Controls.Add(Me.lblENTH, 1, 8)
        Me.TableValues.Controls.Add(Me.lblOP1, 2, 1)
        Me.TableValues.Controls.Add(Me.lblOP2, 2, 2)
        Me.TableValues.Controls.Add(Me.lblWVP, 1, 9)
        Me.TableValues.Controls.Add(Me.lblOP1Volts, 3, 1)
        Me.TableValues.Controls.Add(Me.lblOP2Volts, 3, 2)
        Me.TableValues.Controls.Add(Me.Label29, 4, 0)
        Me.TableValues.Controls.Add(Me.lblOP1VPcnt, 4, 1)
        Me.TableValues.Controls.Add(Me.lblOP2VPcnt, 4, 2)
        Me.TableValues.Controls.Add(Me.Label3, 0, 10)
        Me.TableValues.Location = New System.Drawing.Point(12, 120)
        Me.TableValues.Name = "TableValues"
        Me.TableValues.RowCount = 11
        Me.TableValues.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableValues.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableValues.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableValues.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableValues.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableValues.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableValues.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableValues.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableValues.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableValues.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableValues.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableValues.Size = New System.Drawing.Size(621, 274)
        Me.TableValues.TabIndex = 292
        '
        'lblWVPICE
        '
        Me.lblWVPICE.BackColor = System.Drawing.Color.Transparent
        Me.lblWVPICE.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWVPICE.ForeColor = System.Drawing.Color.Gray
        Me.lblWVPICE.Location = New System.Drawing.Point(222, 252)
        Me.lblWVPICE.Margin = New System.Windows.Forms.Padding(2)
        Me.lblWVPICE.Name = "lblWVPICE"
        Me.lblWVPICE.Size = New System.Drawing.Size(125, 21)
        Me.lblWVPICE.TabIndex = 311
        Me.lblWVPICE.Text = "--.--"
        Me.lblWVPICE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWVPICE.UseCompatibleTextRendering = True
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Gray
        Me.Label18.Location = New System.Drawing.Point(2, 227)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(216, 21)
        Me.Label18.TabIndex = 293
        Me.Label18.Text = "Water vapour pressure (water, Pa)"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.UseCompatibleTextRendering = True
        '
        'lblENTHALPY_
        '
        Me.lblENTHALPY_.BackColor = System.Drawing.Color.Transparent
        Me.lblENTHALPY_.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblENTHALPY_.ForeColor = System.Drawing.Color.Gray
        Me.lblENTHALPY_.Location = New System.Drawing.Point(2, 202)
        Me.lblENTHALPY_.Margin = New System.Windows.Forms.Padding(2)
        Me.lblENTHALPY_.Name = "lblENTHALPY_"
        Me.lblENTHALPY_.Size = New System.Drawing.Size(153, 21)
        Me.lblENTHALPY_.TabIndex = 292
        Me.lblENTHALPY_.Text = "Enthalpy (?)"
        Me.lblENTHALPY_.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblENTHALPY_.UseCompatibleTextRendering = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(2, 2)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(216, 21)
        Me.Label6.TabIndex = 281
        Me.Label6.Text = "PARAMETER"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(222, 2)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(138, 21)
        Me.Label8.TabIndex = 282
        Me.Label8.Text = "VALUE"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(364, 2)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(84, 21)
        Me.Label9.TabIndex = 283
        Me.Label9.Text = "OUTPUTS"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(452, 2)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 21)
        Me.Label10.TabIndex = 284
        Me.Label10.Text = "O/P V"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(2, 27)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 21)
        Me.Label1.TabIndex = 285
        Me.Label1.Text = "RH (%)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.UseCompatibleTextRendering = True
        '
        'lblTEMPLABEL
        '
        Me.lblTEMPLABEL.BackColor = System.Drawing.Color.Transparent
        Me.lblTEMPLABEL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTEMPLABEL.ForeColor = System.Drawing.Color.Gray
        Me.lblTEMPLABEL.Location = New System.Drawing.Point(2, 52)
        Me.lblTEMPLABEL.Margin = New System.Windows.Forms.Padding(2)
        Me.lblTEMPLABEL.Name = "lblTEMPLABEL"
        Me.lblTEMPLABEL.Size = New System.Drawing.Size(115, 21)
        Me.lblTEMPLABEL.TabIndex = 286
        Me.lblTEMPLABEL.Text = "Temperature (°?)"
        Me.lblTEMPLABEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTEMPLABEL.UseCompatibleTextRendering = True
        '
        'lblDPLABEL
        '
        Me.lblDPLABEL.BackColor = System.Drawing.Color.Transparent
        Me.lblDPLABEL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDPLABEL.ForeColor = System.Drawing.Color.Gray
        Me.lblDPLABEL.Location = New System.Drawing.Point(2, 77)
        Me.lblDPLABEL.Margin = New System.Windows.Forms.Padding(2)
        Me.lblDPLABEL.Name = "lblDPLABEL"
        Me.lblDPLABEL.Size = New System.Drawing.Size(111, 21)
        Me.lblDPLABEL.TabIndex = 287
        Me.lblDPLABEL.Text = "Dew point (°?)"
        Me.lblDPLABEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDPLABEL.UseCompatibleTextRendering = True
        '
        'lblFPLABEL
        '
        Me.lblFPLABEL.BackColor = System.Drawing.Color.Transparent
        Me.lblFPLABEL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFPLABEL.ForeColor = System.Drawing.Color.Gray
        Me.lblFPLABEL.Location = New System.Drawing.Point(2, 102)
        Me.lblFPLABEL.Margin = New System.Windows.Forms.Padding(2)
        Me.lblFPLABEL.Name = "lblFPLABEL"
        Me.lblFPLABEL.Size = New System.Drawing.Size(115, 21)
        Me.lblFPLABEL.TabIndex = 288
        Me.lblFPLABEL.Text = "Frost point (°?)"
        Me.lblFPLABEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFPLABEL.UseCompatibleTextRendering = True
        '
        'lblWATERACT_
        '
        Me.lblWATERACT_.BackColor = System.Drawing.Color.Transparent
        Me.lblWATERACT_.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWATERACT_.ForeColor = System.Drawing.Color.Gray
        Me.lblWATERACT_.Location = New System.Drawing.Point(2, 127)
        Me.lblWATERACT_.Margin = New System.Windows.Forms.Padding(2)
        Me.lblWATERACT_.Name = "lblWATERACT_"
        Me.lblWATERACT_.Size = New System.Drawing.Size(115, 21)
        Me.lblWATERACT_.TabIndex = 289
        Me.lblWATERACT_.Text = "Water activity"
        Me.lblWATERACT_.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWATERACT_.UseCompatibleTextRendering = True
        '
        'lblABSHUM_
        '
        Me.lblABSHUM_.BackColor = System.Drawing.Color.Transparent
        Me.lblABSHUM_.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblABSHUM_.ForeColor = System.Drawing.Color.Gray
        Me.lblABSHUM_.Location = New System.Drawing.Point(2, 152)
        Me.lblABSHUM_.Margin = New System.Windows.Forms.Padding(2)
        Me.lblABSHUM_.Name = "lblABSHUM_"
        Me.lblABSHUM_.Size = New System.Drawing.Size(193, 21)
        Me.lblABSHUM_.TabIndex = 290
        Me.lblABSHUM_.Text = "Absolute humidity (g/m³)"
        Me.lblABSHUM_.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblABSHUM_.UseCompatibleTextRendering = True
        '
        'lblWETBULB_
        '
        Me.lblWETBULB_.BackColor = System.Drawing.Color.Transparent
        Me.lblWETBULB_.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWETBULB_.ForeColor = System.Drawing.Color.Gray
        Me.lblWETBULB_.Location = New System.Drawing.Point(2, 177)
        Me.lblWETBULB_.Margin = New System.Windows.Forms.Padding(2)
        Me.lblWETBULB_.Name = "lblWETBULB_"
        Me.lblWETBULB_.Size = New System.Drawing.Size(167, 21)
        Me.lblWETBULB_.TabIndex = 291
        Me.lblWETBULB_.Text = "Wet bulb (°?)"
        Me.lblWETBULB_.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWETBULB_.UseCompatibleTextRendering = True
        '
        'lblRH
        '
        Me.lblRH.BackColor = System.Drawing.Color.Transparent
        Me.lblRH.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRH.ForeColor = System.Drawing.Color.Gray
        Me.lblRH.Location = New System.Drawing.Point(222, 27)
        Me.lblRH.Margin = New System.Windows.Forms.Padding(2)
        Me.lblRH.Name = "lblRH"
        Me.lblRH.Size = New System.Drawing.Size(125, 21)
        Me.lblRH.TabIndex = 294
        Me.lblRH.Text = "--.--"
        Me.lblRH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRH.UseCompatibleTextRendering = True
        '
        'lblTEMP
        '
        Me.lblTEMP.BackColor = System.Drawing.Color.Transparent
        Me.lblTEMP.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTEMP.ForeColor = System.Drawing.Color.Gray
        Me.lblTEMP.Location = New System.Drawing.Point(222, 52)
        Me.lblTEMP.Margin = New System.Windows.Forms.Padding(2)
        Me.lblTEMP.Name = "lblTEMP"
        Me.lblTEMP.Size = New System.Drawing.Size(125, 21)
        Me.lblTEMP.TabIndex = 295
        Me.lblTEMP.Text = "--.--"
        Me.lblTEMP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTEMP.UseCompatibleTextRendering = True
        '
        'lblDP
        '
        Me.lblDP.BackColor = System.Drawing.Color.Transparent
        Me.lblDP.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDP.ForeColor = System.Drawing.Color.Gray
        Me.lblDP.Location = New System.Drawing.Point(222, 77)
        Me.lblDP.Margin = New System.Windows.Forms.Padding(2)
        Me.lblDP.Name = "lblDP"
        Me.lblDP.Size = New System.Drawing.Size(125, 21)
        Me.lblDP.TabIndex = 296
        Me.lblDP.Text = "--.--"
        Me.lblDP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDP.UseCompatibleTextRendering = True
        '
        'lblFP
        '
        Me.lblFP.BackColor = System.Drawing.Color.Transparent
        Me.lblFP.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFP.ForeColor = System.Drawing.Color.Gray
        Me.lblFP.Location = New System.Drawing.Point(222, 102)
        Me.lblFP.Margin = New System.Windows.Forms.Padding(2)
        Me.lblFP.Name = "lblFP"
        Me.lblFP.Size = New System.Drawing.Size(125, 21)
        Me.lblFP.TabIndex = 297
        Me.lblFP.Text = "--.--"
        Me.lblFP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFP.UseCompatibleTextRendering = True
        '
        'lblWATERACT
        '
        Me.lblWATERACT.BackColor = System.Drawing.Color.Transparent
        Me.lblWATERACT.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWATERACT.ForeColor = System.Drawing.Color.Gray
        Me.lblWATERACT.Location = New System.Drawing.Point(222, 127)
        Me.lblWATERACT.Margin = New System.Windows.Forms.Padding(2)
        Me.lblWATERACT.Name = "lblWATERACT"
        Me.lblWATERACT.Size = New System.Drawing.Size(125, 21)
        Me.lblWATERACT.TabIndex = 298
        Me.lblWATERACT.Text = "--.--"
        Me.lblWATERACT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWATERACT.UseCompatibleTextRendering = True
        '
        'lblABSHUM
        '
        Me.lblABSHUM.BackColor = System.Drawing.Color.Transparent
        Me.lblABSHUM.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblABSHUM.ForeColor = System.Drawing.Color.Gray
        Me.lblABSHUM.Location = New System.Drawing.Point(222, 152)
        Me.lblABSHUM.Margin = New System.Windows.Forms.Padding(2)
        Me.lblABSHUM.Name = "lblABSHUM"
        Me.lblABSHUM.Size = New System.Drawing.Size(125, 21)
        Me.lblABSHUM.TabIndex = 299
        Me.lblABSHUM.Text = "--.--"
        Me.lblABSHUM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblABSHUM.UseCompatibleTextRendering = True
        '
        'lblWETBULB
        '
        Me.lblWETBULB.BackColor = System.Drawing.Color.Transparent
        Me.lblWETBULB.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWETBULB.ForeColor = System.Drawing.Color.Gray
        Me.lblWETBULB.Location = New System.Drawing.Point(222, 177)
        Me.lblWETBULB.Margin = New System.Windows.Forms.Padding(2)
        Me.lblWETBULB.Name = "lblWETBULB"
        Me.lblWETBULB.Size = New System.Drawing.Size(125, 21)
        Me.lblWETBULB.TabIndex = 300
        Me.lblWETBULB.Text = "--.--"
        Me.lblWETBULB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWETBULB.UseCompatibleTextRendering = True
        '
        'lblENTH
        '
        Me.lblENTH.BackColor = System.Drawing.Color.Transparent
        Me.lblENTH.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblENTH.ForeColor = System.Drawing.Color.Gray
        Me.lblENTH.Location = New System.Drawing.Point(222, 202)
        Me.lblENTH.Margin = New System.Windows.Forms.Padding(2)
        Me.lblENTH.Name = "lblENTH"
        Me.lblENTH.Size = New System.Drawing.Size(125, 21)
        Me.lblENTH.TabIndex = 301
        Me.lblENTH.Text = "--.--"
        Me.lblENTH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblENTH.UseCompatibleTextRendering = True
        '
        'lblOP1
        '
        Me.lblOP1.BackColor = System.Drawing.Color.Transparent
        Me.lblOP1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP1.ForeColor = System.Drawing.Color.Gray
        Me.lblOP1.Location = New System.Drawing.Point(364, 27)
        Me.lblOP1.Margin = New System.Windows.Forms.Padding(2)
        Me.lblOP1.Name = "lblOP1"
        Me.lblOP1.Size = New System.Drawing.Size(78, 21)
        Me.lblOP1.TabIndex = 303
        Me.lblOP1.Text = "< Output 1"
        Me.lblOP1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOP1.UseCompatibleTextRendering = True
        Me.lblOP1.Visible = False
        '
        'lblOP2
        '
        Me.lblOP2.BackColor = System.Drawing.Color.Transparent
        Me.lblOP2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP2.ForeColor = System.Drawing.Color.Gray
        Me.lblOP2.Location = New System.Drawing.Point(364, 52)
        Me.lblOP2.Margin = New System.Windows.Forms.Padding(2)
        Me.lblOP2.Name = "lblOP2"
        Me.lblOP2.Size = New System.Drawing.Size(78, 21)
        Me.lblOP2.TabIndex = 304
        Me.lblOP2.Text = "< Output 2"
        Me.lblOP2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOP2.UseCompatibleTextRendering = True
        Me.lblOP2.Visible = False
        '
        'lblWVP
        '
        Me.lblWVP.BackColor = System.Drawing.Color.Transparent
        Me.lblWVP.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWVP.ForeColor = System.Drawing.Color.Gray
        Me.lblWVP.Location = New System.Drawing.Point(222, 227)
        Me.lblWVP.Margin = New System.Windows.Forms.Padding(2)
        Me.lblWVP.Name = "lblWVP"
        Me.lblWVP.Size = New System.Drawing.Size(125, 21)
        Me.lblWVP.TabIndex = 302
        Me.lblWVP.Text = "--.--"
        Me.lblWVP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWVP.UseCompatibleTextRendering = True
        '
        'lblOP1Volts
        '
        Me.lblOP1Volts.BackColor = System.Drawing.Color.Transparent
        Me.lblOP1Volts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP1Volts.ForeColor = System.Drawing.Color.Gray
        Me.lblOP1Volts.Location = New System.Drawing.Point(452, 27)
        Me.lblOP1Volts.Margin = New System.Windows.Forms.Padding(2)
        Me.lblOP1Volts.Name = "lblOP1Volts"
        Me.lblOP1Volts.Size = New System.Drawing.Size(79, 21)
        Me.lblOP1Volts.TabIndex = 305
        Me.lblOP1Volts.Text = "--.--"
        Me.lblOP1Volts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOP1Volts.UseCompatibleTextRendering = True
        Me.lblOP1Volts.Visible = False
        '
        'lblOP2Volts
        '
        Me.lblOP2Volts.BackColor = System.Drawing.Color.Transparent
        Me.lblOP2Volts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP2Volts.ForeColor = System.Drawing.Color.Gray
        Me.lblOP2Volts.Location = New System.Drawing.Point(452, 52)
        Me.lblOP2Volts.Margin = New System.Windows.Forms.Padding(2)
        Me.lblOP2Volts.Name = "lblOP2Volts"
        Me.lblOP2Volts.Size = New System.Drawing.Size(79, 21)
        Me.lblOP2Volts.TabIndex = 306
        Me.lblOP2Volts.Text = "--.--"
        Me.lblOP2Volts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOP2Volts.UseCompatibleTextRendering = True
        Me.lblOP2Volts.Visible = False
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(535, 2)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(60, 21)
        Me.Label29.TabIndex = 307
        Me.Label29.Text = "O/P V%"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.UseCompatibleTextRendering = True
        '
        'lblOP1VPcnt
        '
        Me.lblOP1VPcnt.BackColor = System.Drawing.Color.Transparent
        Me.lblOP1VPcnt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP1VPcnt.ForeColor = System.Drawing.Color.Gray
        Me.lblOP1VPcnt.Location = New System.Drawing.Point(535, 27)
        Me.lblOP1VPcnt.Margin = New System.Windows.Forms.Padding(2)
        Me.lblOP1VPcnt.Name = "lblOP1VPcnt"
        Me.lblOP1VPcnt.Size = New System.Drawing.Size(84, 21)
        Me.lblOP1VPcnt.TabIndex = 308
        Me.lblOP1VPcnt.Text = "--.--"
        Me.lblOP1VPcnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOP1VPcnt.UseCompatibleTextRendering = True
        Me.lblOP1VPcnt.Visible = False
        '
        'lblOP2VPcnt
        '
        Me.lblOP2VPcnt.BackColor = System.Drawing.Color.Transparent
        Me.lblOP2VPcnt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP2VPcnt.ForeColor = System.Drawing.Color.Gray
        Me.lblOP2VPcnt.Location = New System.Drawing.Point(535, 52)
        Me.lblOP2VPcnt.Margin = New System.Windows.Forms.Padding(2)
        Me.lblOP2VPcnt.Name = "lblOP2VPcnt"
        Me.lblOP2VPcnt.Size = New System.Drawing.Size(84, 21)
        Me.lblOP2VPcnt.TabIndex = 309
        Me.lblOP2VPcnt.Text = "--.--"
        Me.lblOP2VPcnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOP2VPcnt.UseCompatibleTextRendering = True
        Me.lblOP2VPcnt.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(2, 252)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(216, 21)
        Me.Label3.TabIndex = 310
        Me.Label3.Text = "Water vapour pressure (ice, Pa)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Timer1
        '
        '
        'lblERRORS
        '
        Me.lblERRORS.AutoSize = True
        Me.lblERRORS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblERRORS.ForeColor = System.Drawing.Color.Gray
        Me.lblERRORS.Location = New System.Drawing.Point(771, 201)
        Me.lblERRORS.Name = "lblERRORS"
        Me.lblERRORS.Size = New System.Drawing.Size(69, 18)
        Me.lblERRORS.TabIndex = 293
        Me.lblERRORS.Text = "WAITING..."
        Me.lblERRORS.UseCompatibleTextRendering = True
        '
        'btnABOUT
        '
        Me.btnABOUT.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnABOUT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnABOUT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnABOUT.Enabled = False
        Me.btnABOUT.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.btnABOUT.FlatAppearance.BorderSize = 0
        Me.btnABOUT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnABOUT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnABOUT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnABOUT.ForeColor = System.Drawing.Color.White
        Me.btnABOUT.Image = CType(resources.GetObject("btnABOUT.Image"), System.Drawing.Image)
        Me.btnABOUT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnABOUT.Location = New System.Drawing.Point(364, 83)
        Me.btnABOUT.Name = "btnABOUT"
        Me.btnABOUT.Size = New System.Drawing.Size(181, 31)
        Me.btnABOUT.TabIndex = 255
        Me.btnABOUT.Text = " About"
        Me.btnABOUT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnABOUT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnABOUT.UseVisualStyleBackColor = False
        '
        'btnLOGGING
        '
        Me.btnLOGGING.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnLOGGING.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnLOGGING.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLOGGING.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.btnLOGGING.FlatAppearance.BorderSize = 0
        Me.btnLOGGING.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnLOGGING.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLOGGING.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLOGGING.ForeColor = System.Drawing.Color.White
        Me.btnLOGGING.Image = CType(resources.GetObject("btnLOGGING.Image"), System.Drawing.Image)
        Me.btnLOGGING.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLOGGING.Location = New System.Drawing.Point(0, 83)
        Me.btnLOGGING.Name = "btnLOGGING"
        Me.btnLOGGING.Size = New System.Drawing.Size(181, 31)
        Me.btnLOGGING.TabIndex = 114
        Me.btnLOGGING.Text = " Data Logging"
        Me.btnLOGGING.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLOGGING.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLOGGING.UseVisualStyleBackColor = False
        '
        'btnQUIT
        '
        Me.btnQUIT.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnQUIT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnQUIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnQUIT.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.btnQUIT.FlatAppearance.BorderSize = 0
        Me.btnQUIT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnQUIT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQUIT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQUIT.ForeColor = System.Drawing.Color.White
        Me.btnQUIT.Image = CType(resources.GetObject("btnQUIT.Image"), System.Drawing.Image)
        Me.btnQUIT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQUIT.Location = New System.Drawing.Point(728, 83)
        Me.btnQUIT.Name = "btnQUIT"
        Me.btnQUIT.Size = New System.Drawing.Size(181, 31)
        Me.btnQUIT.TabIndex = 119
        Me.btnQUIT.Text = " Quit"
        Me.btnQUIT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQUIT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnQUIT.UseVisualStyleBackColor = False
        '
        'btnHELP
        '
        Me.btnHELP.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnHELP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnHELP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHELP.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.btnHELP.FlatAppearance.BorderSize = 0
        Me.btnHELP.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnHELP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHELP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHELP.ForeColor = System.Drawing.Color.White
        Me.btnHELP.Image = CType(resources.GetObject("btnHELP.Image"), System.Drawing.Image)
        Me.btnHELP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHELP.Location = New System.Drawing.Point(546, 83)
        Me.btnHELP.Name = "btnHELP"
        Me.btnHELP.Size = New System.Drawing.Size(181, 31)
        Me.btnHELP.TabIndex = 118
        Me.btnHELP.Text = " Help"
        Me.btnHELP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHELP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnHELP.UseVisualStyleBackColor = False
        '
        'LED_COMMS
        '
        Me.LED_COMMS.Image = My.Resources.Resources.OFF_2
        Me.LED_COMMS.InitialImage = CType(resources.GetObject("LED_COMMS.InitialImage"), System.Drawing.Image)
        Me.LED_COMMS.Location = New System.Drawing.Point(760, 143)
        Me.LED_COMMS.Name = "LED_COMMS"
        Me.LED_COMMS.Size = New System.Drawing.Size(52, 30)
        Me.LED_COMMS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.LED_COMMS.TabIndex = 283
        Me.LED_COMMS.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 400)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(909, 21)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 239
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox2.Location = New System.Drawing.Point(0, 421)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(909, 51)
        Me.PictureBox2.TabIndex = 238
        Me.PictureBox2.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(639, 162)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(1, 196)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 149
        Me.PictureBox4.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(909, 100)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'btnOPTIONSWINDOW
        '
        Me.btnOPTIONSWINDOW.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnOPTIONSWINDOW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnOPTIONSWINDOW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOPTIONSWINDOW.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.btnOPTIONSWINDOW.FlatAppearance.BorderSize = 0
        Me.btnOPTIONSWINDOW.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnOPTIONSWINDOW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOPTIONSWINDOW.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOPTIONSWINDOW.ForeColor = System.Drawing.Color.White
        Me.btnOPTIONSWINDOW.Image = CType(resources.GetObject("btnOPTIONSWINDOW.Image"), System.Drawing.Image)
        Me.btnOPTIONSWINDOW.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOPTIONSWINDOW.Location = New System.Drawing.Point(182, 83)
        Me.btnOPTIONSWINDOW.Name = "btnOPTIONSWINDOW"
        Me.btnOPTIONSWINDOW.Size = New System.Drawing.Size(181, 31)
        Me.btnOPTIONSWINDOW.TabIndex = 294
        Me.btnOPTIONSWINDOW.Text = "Options Window"
        Me.btnOPTIONSWINDOW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOPTIONSWINDOW.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOPTIONSWINDOW.UseVisualStyleBackColor = False
        '
        'frmMAIN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(909, 757)
        Me.Controls.Add(Me.btnOPTIONSWINDOW)
        Me.Controls.Add(Me.lblERRORS)
        Me.Controls.Add(Me.btnABOUT)
        Me.Controls.Add(Me.btnLOGGING)
        Me.Controls.Add(Me.btnQUIT)
        Me.Controls.Add(Me.btnHELP)
        Me.Controls.Add(Me.LED_COMMS)
        Me.Controls.Add(Me.lblERRLINK)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnOPTIONS)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lblUPDATERATE)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnZOOM)
        Me.Controls.Add(Me.txtLOGGING_INFO)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.btnSIZEY)
        Me.Controls.Add(Me.btnSIZEX)
        Me.Controls.Add(Me.btnSCROLLY)
        Me.Controls.Add(Me.btnSCROLLX)
        Me.Controls.Add(Me.btnPLOT)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.panelCHART)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TableValues)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMAIN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.panelCHART.ResumeLayout(False)
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.popupMenuCHART.ResumeLayout(False)
        Me.TableValues.ResumeLayout(False)
        CType(Me.LED_COMMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnLOGGING As System.Windows.Forms.Button
    Friend WithEvents btnHELP As System.Windows.Forms.Button
    Friend WithEvents btnQUIT As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tmrLEDS As System.Windows.Forms.Timer
    Friend WithEvents panelCHART As System.Windows.Forms.Panel
    Friend WithEvents btnOPTIONS As System.Windows.Forms.Button
    Friend WithEvents btnZOOM As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents btnSIZEY As System.Windows.Forms.Button
    Friend WithEvents btnSIZEX As System.Windows.Forms.Button
    Friend WithEvents btnSCROLLY As System.Windows.Forms.Button
    Friend WithEvents btnSCROLLX As System.Windows.Forms.Button
    Friend WithEvents btnPLOT As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Public WithEvents Chart As AxiStripChartXControl.AxiStripChartX
    Friend WithEvents tmrSECOND As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblUPDATERATE As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents popupMenuCHART As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtLOGGING_INFO As System.Windows.Forms.TextBox
    Friend WithEvents tmrRX_LED As System.Windows.Forms.Timer
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents btnABOUT As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblERRLINK As System.Windows.Forms.Label
    Friend WithEvents LED_COMMS As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents tmrmodBUSSERIAL As System.Windows.Forms.Timer
    Friend WithEvents TableValues As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblENTHALPY_ As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTEMPLABEL As System.Windows.Forms.Label
    Friend WithEvents lblDPLABEL As System.Windows.Forms.Label
    Friend WithEvents lblFPLABEL As System.Windows.Forms.Label
    Friend WithEvents lblWATERACT_ As System.Windows.Forms.Label
    Friend WithEvents lblABSHUM_ As System.Windows.Forms.Label
    Friend WithEvents lblWETBULB_ As System.Windows.Forms.Label
    Friend WithEvents lblRH As System.Windows.Forms.Label
    Friend WithEvents lblTEMP As System.Windows.Forms.Label
    Friend WithEvents lblDP As System.Windows.Forms.Label
    Friend WithEvents lblFP As System.Windows.Forms.Label
    Friend WithEvents lblWATERACT As System.Windows.Forms.Label
    Friend WithEvents lblABSHUM As System.Windows.Forms.Label
    Friend WithEvents lblWETBULB As System.Windows.Forms.Label
    Friend WithEvents lblENTH As System.Windows.Forms.Label
    Friend WithEvents lblWVP As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblOP1 As System.Windows.Forms.Label
    Friend WithEvents lblOP2 As System.Windows.Forms.Label
    Friend WithEvents lblOP1Volts As System.Windows.Forms.Label
    Friend WithEvents lblOP2Volts As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lblOP1VPcnt As System.Windows.Forms.Label
    Friend WithEvents lblOP2VPcnt As System.Windows.Forms.Label
    Friend WithEvents lblERRORS As System.Windows.Forms.Label
    Friend WithEvents btnOPTIONSWINDOW As System.Windows.Forms.Button
    Friend WithEvents lblWVPICE As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
