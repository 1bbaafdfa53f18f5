<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCHARTOPTIONS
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
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chkRH = New System.Windows.Forms.CheckBox()
        Me.chkTEMPERATURE = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkRESTOREXY = New System.Windows.Forms.CheckBox()
        Me.comboSCALETO = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.panelSCALEY = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtYMIN = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtYMAX = New System.Windows.Forms.TextBox()
        Me.btnCLOSE = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.comboUPDATERATE = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnRESETCHART = New System.Windows.Forms.Button()
        Me.chkDEWPOINT = New System.Windows.Forms.CheckBox()
        Me.chkFROSTPOINT = New System.Windows.Forms.CheckBox()
        Me.chkWATERACT = New System.Windows.Forms.CheckBox()
        Me.chkABSHUM = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.chkWVP = New System.Windows.Forms.CheckBox()
        Me.chkENTHALPY = New System.Windows.Forms.CheckBox()
        Me.chkWETBULB = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chkWVPICE = New System.Windows.Forms.CheckBox()
        Me.btnSHOWALL = New System.Windows.Forms.Button()
        Me.btnHIDEALL = New System.Windows.Forms.Button()
        Me.panelSCALEY.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(12, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(105, 18)
        Me.Label8.TabIndex = 175
        Me.Label8.Text = "Show/Hide series"
        Me.Label8.UseCompatibleTextRendering = True
        '
        'chkRH
        '
        Me.chkRH.AutoSize = True
        Me.chkRH.Checked = True
        Me.chkRH.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkRH.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkRH.ForeColor = System.Drawing.Color.Gray
        Me.chkRH.Location = New System.Drawing.Point(12, 81)
        Me.chkRH.Name = "chkRH"
        Me.chkRH.Size = New System.Drawing.Size(72, 17)
        Me.chkRH.TabIndex = 176
        Me.chkRH.Text = "Show RH"
        Me.chkRH.UseVisualStyleBackColor = True
        '
        'chkTEMPERATURE
        '
        Me.chkTEMPERATURE.AutoSize = True
        Me.chkTEMPERATURE.Checked = True
        Me.chkTEMPERATURE.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTEMPERATURE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkTEMPERATURE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkTEMPERATURE.ForeColor = System.Drawing.Color.Gray
        Me.chkTEMPERATURE.Location = New System.Drawing.Point(12, 104)
        Me.chkTEMPERATURE.Name = "chkTEMPERATURE"
        Me.chkTEMPERATURE.Size = New System.Drawing.Size(129, 17)
        Me.chkTEMPERATURE.TabIndex = 178
        Me.chkTEMPERATURE.Text = "Show temperature"
        Me.chkTEMPERATURE.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(246, 198)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 18)
        Me.Label1.TabIndex = 182
        Me.Label1.Text = "Restore on plot mode"
        Me.Label1.UseCompatibleTextRendering = True
        '
        'chkRESTOREXY
        '
        Me.chkRESTOREXY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkRESTOREXY.AutoSize = True
        Me.chkRESTOREXY.Checked = True
        Me.chkRESTOREXY.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRESTOREXY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkRESTOREXY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkRESTOREXY.ForeColor = System.Drawing.Color.Gray
        Me.chkRESTOREXY.Location = New System.Drawing.Point(246, 219)
        Me.chkRESTOREXY.Name = "chkRESTOREXY"
        Me.chkRESTOREXY.Size = New System.Drawing.Size(188, 17)
        Me.chkRESTOREXY.TabIndex = 183
        Me.chkRESTOREXY.Text = "Restore XY axis on plot mode"
        Me.chkRESTOREXY.UseVisualStyleBackColor = True
        '
        'comboSCALETO
        '
        Me.comboSCALETO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboSCALETO.BackColor = System.Drawing.Color.LightGray
        Me.comboSCALETO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboSCALETO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboSCALETO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboSCALETO.ForeColor = System.Drawing.Color.Black
        Me.comboSCALETO.FormattingEnabled = True
        Me.comboSCALETO.Location = New System.Drawing.Point(312, 284)
        Me.comboSCALETO.Name = "comboSCALETO"
        Me.comboSCALETO.Size = New System.Drawing.Size(150, 21)
        Me.comboSCALETO.TabIndex = 185
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(246, 287)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 18)
        Me.Label3.TabIndex = 186
        Me.Label3.Text = "Scale to:"
        Me.Label3.UseCompatibleTextRendering = True
        '
        'panelSCALEY
        '
        Me.panelSCALEY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panelSCALEY.Controls.Add(Me.Label5)
        Me.panelSCALEY.Controls.Add(Me.txtYMIN)
        Me.panelSCALEY.Controls.Add(Me.Label4)
        Me.panelSCALEY.Controls.Add(Me.txtYMAX)
        Me.panelSCALEY.Location = New System.Drawing.Point(312, 311)
        Me.panelSCALEY.Name = "panelSCALEY"
        Me.panelSCALEY.Size = New System.Drawing.Size(150, 57)
        Me.panelSCALEY.TabIndex = 191
        Me.panelSCALEY.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(75, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 18)
        Me.Label5.TabIndex = 194
        Me.Label5.Text = "min"
        Me.Label5.UseCompatibleTextRendering = True
        '
        'txtYMIN
        '
        Me.txtYMIN.BackColor = System.Drawing.Color.LightGray
        Me.txtYMIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtYMIN.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtYMIN.Location = New System.Drawing.Point(75, 20)
        Me.txtYMIN.Multiline = True
        Me.txtYMIN.Name = "txtYMIN"
        Me.txtYMIN.Size = New System.Drawing.Size(65, 21)
        Me.txtYMIN.TabIndex = 193
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(2, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 18)
        Me.Label4.TabIndex = 192
        Me.Label4.Text = "max"
        Me.Label4.UseCompatibleTextRendering = True
        '
        'txtYMAX
        '
        Me.txtYMAX.BackColor = System.Drawing.Color.LightGray
        Me.txtYMAX.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtYMAX.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtYMAX.Location = New System.Drawing.Point(2, 20)
        Me.txtYMAX.Multiline = True
        Me.txtYMAX.Name = "txtYMAX"
        Me.txtYMAX.Size = New System.Drawing.Size(65, 21)
        Me.txtYMAX.TabIndex = 191
        '
        'btnCLOSE
        '
        Me.btnCLOSE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLOSE.BackColor = System.Drawing.Color.LightGray
        Me.btnCLOSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCLOSE.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCLOSE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCLOSE.ForeColor = System.Drawing.Color.Black
        Me.btnCLOSE.Location = New System.Drawing.Point(403, 408)
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.Size = New System.Drawing.Size(59, 26)
        Me.btnCLOSE.TabIndex = 192
        Me.btnCLOSE.Text = "Close"
        Me.btnCLOSE.UseCompatibleTextRendering = True
        Me.btnCLOSE.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(246, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 18)
        Me.Label6.TabIndex = 193
        Me.Label6.Text = "Update rate"
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(246, 83)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 18)
        Me.Label7.TabIndex = 195
        Me.Label7.Text = "Update every:"
        Me.Label7.UseCompatibleTextRendering = True
        '
        'comboUPDATERATE
        '
        Me.comboUPDATERATE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboUPDATERATE.BackColor = System.Drawing.Color.LightGray
        Me.comboUPDATERATE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboUPDATERATE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboUPDATERATE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboUPDATERATE.ForeColor = System.Drawing.Color.Black
        Me.comboUPDATERATE.FormattingEnabled = True
        Me.comboUPDATERATE.Location = New System.Drawing.Point(355, 80)
        Me.comboUPDATERATE.Name = "comboUPDATERATE"
        Me.comboUPDATERATE.Size = New System.Drawing.Size(107, 21)
        Me.comboUPDATERATE.TabIndex = 194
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
        Me.Button1.Location = New System.Drawing.Point(338, 408)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(59, 26)
        Me.Button1.TabIndex = 196
        Me.Button1.Text = "Help"
        Me.Button1.UseCompatibleTextRendering = True
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(246, 129)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 18)
        Me.Label9.TabIndex = 197
        Me.Label9.Text = "Reset"
        Me.Label9.UseCompatibleTextRendering = True
        '
        'btnRESETCHART
        '
        Me.btnRESETCHART.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRESETCHART.BackColor = System.Drawing.Color.LightGray
        Me.btnRESETCHART.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRESETCHART.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnRESETCHART.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRESETCHART.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRESETCHART.ForeColor = System.Drawing.Color.Black
        Me.btnRESETCHART.Location = New System.Drawing.Point(246, 150)
        Me.btnRESETCHART.Name = "btnRESETCHART"
        Me.btnRESETCHART.Size = New System.Drawing.Size(97, 26)
        Me.btnRESETCHART.TabIndex = 198
        Me.btnRESETCHART.Text = "Reset chart..."
        Me.btnRESETCHART.UseCompatibleTextRendering = True
        Me.btnRESETCHART.UseVisualStyleBackColor = False
        '
        'chkDEWPOINT
        '
        Me.chkDEWPOINT.AutoSize = True
        Me.chkDEWPOINT.Checked = True
        Me.chkDEWPOINT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDEWPOINT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDEWPOINT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkDEWPOINT.ForeColor = System.Drawing.Color.Gray
        Me.chkDEWPOINT.Location = New System.Drawing.Point(12, 127)
        Me.chkDEWPOINT.Name = "chkDEWPOINT"
        Me.chkDEWPOINT.Size = New System.Drawing.Size(111, 17)
        Me.chkDEWPOINT.TabIndex = 199
        Me.chkDEWPOINT.Text = "Show dew point"
        Me.chkDEWPOINT.UseVisualStyleBackColor = True
        '
        'chkFROSTPOINT
        '
        Me.chkFROSTPOINT.AutoSize = True
        Me.chkFROSTPOINT.Checked = True
        Me.chkFROSTPOINT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFROSTPOINT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkFROSTPOINT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkFROSTPOINT.ForeColor = System.Drawing.Color.Gray
        Me.chkFROSTPOINT.Location = New System.Drawing.Point(12, 150)
        Me.chkFROSTPOINT.Name = "chkFROSTPOINT"
        Me.chkFROSTPOINT.Size = New System.Drawing.Size(115, 17)
        Me.chkFROSTPOINT.TabIndex = 200
        Me.chkFROSTPOINT.Text = "Show frost point"
        Me.chkFROSTPOINT.UseVisualStyleBackColor = True
        '
        'chkWATERACT
        '
        Me.chkWATERACT.AutoSize = True
        Me.chkWATERACT.Checked = True
        Me.chkWATERACT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkWATERACT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkWATERACT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkWATERACT.ForeColor = System.Drawing.Color.Gray
        Me.chkWATERACT.Location = New System.Drawing.Point(12, 173)
        Me.chkWATERACT.Name = "chkWATERACT"
        Me.chkWATERACT.Size = New System.Drawing.Size(135, 17)
        Me.chkWATERACT.TabIndex = 201
        Me.chkWATERACT.Text = "Show water activity"
        Me.chkWATERACT.UseVisualStyleBackColor = True
        '
        'chkABSHUM
        '
        Me.chkABSHUM.AutoSize = True
        Me.chkABSHUM.Checked = True
        Me.chkABSHUM.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkABSHUM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkABSHUM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkABSHUM.ForeColor = System.Drawing.Color.Gray
        Me.chkABSHUM.Location = New System.Drawing.Point(12, 196)
        Me.chkABSHUM.Name = "chkABSHUM"
        Me.chkABSHUM.Size = New System.Drawing.Size(158, 17)
        Me.chkABSHUM.TabIndex = 202
        Me.chkABSHUM.Text = "Show absolute humidity"
        Me.chkABSHUM.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(474, 36)
        Me.Label10.TabIndex = 203
        Me.Label10.Text = "Chart Options"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.DarkGray
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(0, 36)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(474, 5)
        Me.Label11.TabIndex = 204
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkWVP
        '
        Me.chkWVP.AutoSize = True
        Me.chkWVP.Checked = True
        Me.chkWVP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkWVP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkWVP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkWVP.ForeColor = System.Drawing.Color.Gray
        Me.chkWVP.Location = New System.Drawing.Point(12, 265)
        Me.chkWVP.Name = "chkWVP"
        Me.chkWVP.Size = New System.Drawing.Size(127, 17)
        Me.chkWVP.TabIndex = 207
        Me.chkWVP.Text = "Show WVP (water)"
        Me.chkWVP.UseVisualStyleBackColor = True
        '
        'chkENTHALPY
        '
        Me.chkENTHALPY.AutoSize = True
        Me.chkENTHALPY.Checked = True
        Me.chkENTHALPY.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkENTHALPY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkENTHALPY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkENTHALPY.ForeColor = System.Drawing.Color.Gray
        Me.chkENTHALPY.Location = New System.Drawing.Point(12, 242)
        Me.chkENTHALPY.Name = "chkENTHALPY"
        Me.chkENTHALPY.Size = New System.Drawing.Size(106, 17)
        Me.chkENTHALPY.TabIndex = 206
        Me.chkENTHALPY.Text = "Show enthalpy"
        Me.chkENTHALPY.UseVisualStyleBackColor = True
        '
        'chkWETBULB
        '
        Me.chkWETBULB.AutoSize = True
        Me.chkWETBULB.Checked = True
        Me.chkWETBULB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkWETBULB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkWETBULB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkWETBULB.ForeColor = System.Drawing.Color.Gray
        Me.chkWETBULB.Location = New System.Drawing.Point(12, 219)
        Me.chkWETBULB.Name = "chkWETBULB"
        Me.chkWETBULB.Size = New System.Drawing.Size(104, 17)
        Me.chkWETBULB.TabIndex = 205
        Me.chkWETBULB.Text = "Show wet bulb"
        Me.chkWETBULB.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(246, 263)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 18)
        Me.Label12.TabIndex = 209
        Me.Label12.Text = "Y-scale"
        Me.Label12.UseCompatibleTextRendering = True
        '
        'chkWVPICE
        '
        Me.chkWVPICE.AutoSize = True
        Me.chkWVPICE.Checked = True
        Me.chkWVPICE.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkWVPICE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkWVPICE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkWVPICE.ForeColor = System.Drawing.Color.Gray
        Me.chkWVPICE.Location = New System.Drawing.Point(12, 288)
        Me.chkWVPICE.Name = "chkWVPICE"
        Me.chkWVPICE.Size = New System.Drawing.Size(110, 17)
        Me.chkWVPICE.TabIndex = 210
        Me.chkWVPICE.Text = "Show WVP (ice)"
        Me.chkWVPICE.UseVisualStyleBackColor = True
        '
        'btnSHOWALL
        '
        Me.btnSHOWALL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSHOWALL.BackColor = System.Drawing.Color.LightGray
        Me.btnSHOWALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSHOWALL.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnSHOWALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSHOWALL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSHOWALL.ForeColor = System.Drawing.Color.Black
        Me.btnSHOWALL.Location = New System.Drawing.Point(12, 311)
        Me.btnSHOWALL.Name = "btnSHOWALL"
        Me.btnSHOWALL.Size = New System.Drawing.Size(84, 26)
        Me.btnSHOWALL.TabIndex = 211
        Me.btnSHOWALL.Text = "Show ALL"
        Me.btnSHOWALL.UseCompatibleTextRendering = True
        Me.btnSHOWALL.UseVisualStyleBackColor = False
        '
        'btnHIDEALL
        '
        Me.btnHIDEALL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHIDEALL.BackColor = System.Drawing.Color.LightGray
        Me.btnHIDEALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHIDEALL.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnHIDEALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHIDEALL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHIDEALL.ForeColor = System.Drawing.Color.Black
        Me.btnHIDEALL.Location = New System.Drawing.Point(12, 343)
        Me.btnHIDEALL.Name = "btnHIDEALL"
        Me.btnHIDEALL.Size = New System.Drawing.Size(84, 26)
        Me.btnHIDEALL.TabIndex = 212
        Me.btnHIDEALL.Text = "Hide ALL"
        Me.btnHIDEALL.UseCompatibleTextRendering = True
        Me.btnHIDEALL.UseVisualStyleBackColor = False
        '
        'frmCHARTOPTIONS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(474, 446)
        Me.Controls.Add(Me.btnHIDEALL)
        Me.Controls.Add(Me.btnSHOWALL)
        Me.Controls.Add(Me.chkWVPICE)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.chkWVP)
        Me.Controls.Add(Me.chkENTHALPY)
        Me.Controls.Add(Me.chkWETBULB)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.chkABSHUM)
        Me.Controls.Add(Me.chkWATERACT)
        Me.Controls.Add(Me.chkFROSTPOINT)
        Me.Controls.Add(Me.chkDEWPOINT)
        Me.Controls.Add(Me.btnRESETCHART)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.comboUPDATERATE)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnCLOSE)
        Me.Controls.Add(Me.panelSCALEY)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.comboSCALETO)
        Me.Controls.Add(Me.chkRESTOREXY)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkTEMPERATURE)
        Me.Controls.Add(Me.chkRH)
        Me.Controls.Add(Me.Label8)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(490, 500)
        Me.MinimumSize = New System.Drawing.Size(490, 450)
        Me.Name = "frmCHARTOPTIONS"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.panelSCALEY.ResumeLayout(False)
        Me.panelSCALEY.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents chkRH As System.Windows.Forms.CheckBox
    Friend WithEvents chkTEMPERATURE As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkRESTOREXY As System.Windows.Forms.CheckBox
    Friend WithEvents comboSCALETO As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents panelSCALEY As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtYMIN As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtYMAX As System.Windows.Forms.TextBox
    Friend WithEvents btnCLOSE As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents comboUPDATERATE As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnRESETCHART As System.Windows.Forms.Button
    Friend WithEvents chkDEWPOINT As System.Windows.Forms.CheckBox
    Friend WithEvents chkFROSTPOINT As System.Windows.Forms.CheckBox
    Friend WithEvents chkWATERACT As System.Windows.Forms.CheckBox
    Friend WithEvents chkABSHUM As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents chkWVP As System.Windows.Forms.CheckBox
    Friend WithEvents chkENTHALPY As System.Windows.Forms.CheckBox
    Friend WithEvents chkWETBULB As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chkWVPICE As System.Windows.Forms.CheckBox
    Friend WithEvents btnSHOWALL As System.Windows.Forms.Button
    Friend WithEvents btnHIDEALL As System.Windows.Forms.Button
End Class
