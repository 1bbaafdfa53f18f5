' Shows, checks and edits a probe's two five-point calibration tables (relative humidity and
' temperature), moving them between the probe over Modbus, the form's twenty text boxes and text
' files. GetTables unlocks the probe by writing 0x1234 to register 35, reads holding registers 80
' to 99 and the temperature unit from register 33, and ShowTables copies the values into the
' boxes. CheckTables is the common gate before saving or applying: it colours bad cells red and
' returns a message built from every failed rule. ApplyChanges writes the boxes back to registers
' 80 to 99 in the same layout they were read from. Text colour carries state: DarkOrange marks
' values typed or loaded by the user, red marks errors and black marks values that match the
' probe.
Imports System.IO
Imports System.Text

Public Class frmCALIBRATION

    ''' <summary>
    ''' Selects one of the four table columns for GetTxtValue; each column has five text boxes whose
    ''' names end in the point number 1 to 5.
    ''' </summary>
    Private Enum ColumnName As Integer
        RHREF = 1
        RHCORR = 2
        TEMPREF = 3
        TEMPCORR = 4
    End Enum

    ''' <summary>
    ''' Starts True and is set around the node display in the Load handler, so the assignment to
    ''' txtNODE happens while it is True.
    ''' </summary>
    Private Loading As Boolean = True

#Region " Prevent closure by ALT-F4"

    ''' <summary>
    ''' Win32 class style CS_NOCLOSE, which disables the Close item of the window menu, so ALT-F4
    ''' does not close the form and only btnCLOSE does.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' The style is added to the base parameters at window creation, so it applies for the
            ' whole life of the window.
            Dim MyCp As CreateParams = MyBase.CreateParams
            MyCp.ClassStyle = MyCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return MyCp
        End Get
    End Property

#End Region

    Public CalWindowShowing As Boolean = False
    Public GotFirstLotOfData As Boolean = False

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shows or hides the busy picture together with its label. An empty Msg keeps whatever text
    ''' the label had before, so a later Spinner(True) without a message repeats the previous text.
    ''' </summary>
    Private Sub Spinner(ByVal OnOrOff As Boolean, Optional ByVal Msg As String = "")

        If Msg <> "" Then lblAPPLYCHANGES.Text = Msg
        If OnOrOff Then
            picSPINNER.Visible = True
            lblAPPLYCHANGES.Visible = True
        Else
            picSPINNER.Visible = False
            lblAPPLYCHANGES.Visible = False
        End If

    End Sub

    Private Sub btnCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLOSE.Click

        ' The other form's button is enabled again before closing, so the advanced button is
        ' usable again once this form is gone.
        frmPARAMETERS.btnADVANCED.Enabled = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Built once per form instance: a fixed file name inside the user's roaming application-data
    ''' folder.
    ''' </summary>
    Dim DirPath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\HS3CalTables.txt"

    ''' <summary>
    ''' Reads both tables and the temperature unit from the probe into MyHS3 and returns False at
    ''' the first failed Modbus call, leaving earlier fields already updated. The control does not
    ''' update on its own; ShowTables must be called afterwards.
    ''' </summary>
    Private Function GetTables() As Boolean

        Dim Start As Integer = 80   'Start of temperature adjustment table in registers
        Dim StartRH As Integer = 90 'Start of RH adjustment table in registers
        Dim Results As Boolean

        Dim Index As Integer

        ' Register 35 is written with 0x1234 before the tables are read, the same step
        ' ApplyChanges performs before writing them.
        Results = modBUS.WriteRegister(modBUSslave, 35, &H1234)
        If Not Results Then Return False

        DelaymS(200)    'Allow time for data to change

        ' Reads 20 registers starting at 80. The loop below indexes modBUSRegisters by register
        ' address (80 to 99), so the read buffer holds values at their register numbers.
        Results = modBUS.ReadHOLDINGREGISTERS(modBUSslave, 80, 20, 800, Nothing)  'Read tables into modBUS registers
        If Not Results Then Return False

        'READ TABLES FROM MODBUS REGISTERS INTO VARIABLES
        For Index = 1 To 5
            ' Point Index takes registers StartRH and StartRH+1. For Index 1 these are 90
            ' (reference) and 91 (corrected); for Index 5 they are 98 and 99. DIV_10 is the
            ' counterpart of the x10 scaling that ApplyChanges applies when writing.
            MyHS3.MyRHCalTable.RefRH(Index) = GetUnSignedValue(modBUS.modBUSRegisters(StartRH), DivBy.DIV_10) 'Reference RH
            MyHS3.MyRHCalTable.CorrRH(Index) = GetUnSignedValue(modBUS.modBUSRegisters(StartRH + 1), DivBy.DIV_10) 'Corrected RH

            ' Temperatures are read as signed values so that readings below zero keep their sign.
            ' Point 1 uses registers 80 and 81, and point 5 uses 88 and 89.
            MyHS3.MyTEMPCalTable.RefTEMP(Index) = GetSignedValue(modBUS.modBUSRegisters(Start), DivBy.DIV_10)    'Reference temperature
            MyHS3.MyTEMPCalTable.CorrTEMP(Index) = GetSignedValue(modBUS.modBUSRegisters(Start + 1), DivBy.DIV_10)    'Corrected temperature
            StartRH = StartRH + 2       'Skip to next entry
            Start = Start + 2       'Skip to next entry
        Next

        'Get temperature unit
        DelaymS(200)

        Results = modBUS.ReadHOLDINGREGISTERS(modBUSslave, 33, 1, 500, Nothing)
        If Not Results Then Return False

        ' Any value other than the two known unit codes gives UNKNOWN and "°?". CheckTables then
        ' sets no temperature limits.
        If modBUS.modBUSRegisters(33) = classHS3.TUnit.DEGC Then
            MyHS3.MyParameters.TemperatureUnit = classHS3.TUnit.DEGC
            MyHS3.MyParameters.strTempUnit = "°C"
        ElseIf modBUS.modBUSRegisters(33) = classHS3.TUnit.DEGF Then
            MyHS3.MyParameters.TemperatureUnit = classHS3.TUnit.DEGF
            MyHS3.MyParameters.strTempUnit = "°F"
        Else
            MyHS3.MyParameters.TemperatureUnit = classHS3.TUnit.UNKNOWN
            MyHS3.MyParameters.strTempUnit = "°?"
        End If

        Return True

    End Function

    ''' <summary>
    ''' Copies the cached MyHS3 tables into the twenty boxes, with Single values converted
    ''' implicitly to text, and resets every table box to black because the boxes now match the
    ''' probe.
    ''' </summary>
    Private Sub ShowTables(Optional ByVal AlsoUpdateAdjust As Boolean = False)
        Dim index As Integer = 1

        txtREFRH1.Text = MyHS3.MyRHCalTable.RefRH(index)
        txtREFRH2.Text = MyHS3.MyRHCalTable.RefRH(index + 1)
        txtREFRH3.Text = MyHS3.MyRHCalTable.RefRH(index + 2)
        txtREFRH4.Text = MyHS3.MyRHCalTable.RefRH(index + 3)
        txtREFRH5.Text = MyHS3.MyRHCalTable.RefRH(index + 4)

        txtCORRH1.Text = MyHS3.MyRHCalTable.CorrRH(index)
        txtCORRH2.Text = MyHS3.MyRHCalTable.CorrRH(index + 1)
        txtCORRH3.Text = MyHS3.MyRHCalTable.CorrRH(index + 2)
        txtCORRH4.Text = MyHS3.MyRHCalTable.CorrRH(index + 3)
        txtCORRH5.Text = MyHS3.MyRHCalTable.CorrRH(index + 4)

        txtREFTEMP1.Text = MyHS3.MyTEMPCalTable.RefTEMP(index)
        txtREFTEMP2.Text = MyHS3.MyTEMPCalTable.RefTEMP(index + 1)
        txtREFTEMP3.Text = MyHS3.MyTEMPCalTable.RefTEMP(index + 2)
        txtREFTEMP4.Text = MyHS3.MyTEMPCalTable.RefTEMP(index + 3)
        txtREFTEMP5.Text = MyHS3.MyTEMPCalTable.RefTEMP(index + 4)

        txtCORRTEMP1.Text = MyHS3.MyTEMPCalTable.CorrTEMP(index)
        txtCORRTEMP2.Text = MyHS3.MyTEMPCalTable.CorrTEMP(index + 1)
        txtCORRTEMP3.Text = MyHS3.MyTEMPCalTable.CorrTEMP(index + 2)
        txtCORRTEMP4.Text = MyHS3.MyTEMPCalTable.CorrTEMP(index + 3)
        txtCORRTEMP5.Text = MyHS3.MyTEMPCalTable.CorrTEMP(index + 4)

        'Show/change temperature unit
        lblUNIT.Text = "Unit: " & MyHS3.MyParameters.strTempUnit
        ColourTables(Color.Black)

    End Sub

    ''' <summary>
    ''' Use this to index into the RH and TEMP table columns (when adjusting calibration tables), which are named by column and point number (eg: txtCORRH1)
    ''' </summary>
    Private Function GetTxtValue(ByVal Index As Integer, ByVal WhichColumn As ColumnName) As TextBox
        ' Builds the name prefix of the column. A ColumnName outside the enum leaves the prefix
        ' empty, and an empty prefix makes InStr return 1 for every name.
        Dim txtStr As String = ""

        If WhichColumn = ColumnName.RHREF Then
            txtStr = "txtREFRH"
        ElseIf WhichColumn = ColumnName.RHCORR Then
            txtStr = "txtCORR"
        ElseIf WhichColumn = ColumnName.TEMPREF Then
            txtStr = "txtREFTEMP"
        ElseIf WhichColumn = ColumnName.TEMPCORR Then
            txtStr = "txtCORRTEMP"
        End If

        ' Matching uses InStr on the name, so the first text box in the panel's control order
        ' whose name contains the prefix and ends with the digit Index is returned. Example: Index
        ' 3 with TEMPREF looks for a name containing "txtREFTEMP" that ends in "3".
        For Each c As Control In TableLayoutPanel1.Controls
            If TypeOf c Is TextBox And InStr(c.Name, txtStr) > 0 Then
                ' Only the last character is taken as the point number, so the scheme covers
                ' points 1 to 9. A name whose last character is not a digit would make CInt throw.
                Dim i As Integer = CInt(c.Name.Substring(c.Name.Length - 1))
                If Index = i Then
                    Return CType(c, TextBox)
                End If
            End If
        Next
        ' With no match the caller gets Nothing, and reading .Text from Nothing throws. In
        ' CheckTables that exception ends up in its Catch block.
        Return Nothing  'Should not happen!

    End Function

    ''' <summary>
    ''' Checks the twenty boxes in stages: numeric, strictly ascending, at least 0.1 apart, RH from
    ''' 0 to 100, and temperature within the limits for the unit. Each failing cell is marked red.
    ''' Msg receives the concatenated error lines, which are empty when every check passes, and
    ''' callers such as btnAPPLY_Click and btnSAVE_Click decide by Msg rather than by the return
    ''' value. ShowMsg only controls whether a message box appears.
    ''' </summary>
    Private Function CheckTables(Optional ByRef Msg As String = "", Optional ByVal ShowMsg As Boolean = False) As Boolean
        Dim Index As Integer
        Dim Value1 As Integer
        Dim Value2 As Integer
        ' Values are compared after multiplying by 100, so 10 here corresponds to 0.1 of a display
        ' unit.
        Dim Difference As Integer = 10

        ' Lets pending paint and key events finish before the colours are changed, so the last
        ' keystroke is included in the check.
        Application.DoEvents()

        Dim Retval As Boolean
        Dim ErrorMsg As String = ""

        Dim IsNotANumber As Boolean = False
        Dim OutOfOrder As Boolean = False
        Dim Duplicates As Boolean = False
        Dim RHOutOfBounds As Boolean = False
        Dim TempOutOfBounds As Boolean = False

        Dim TMin As Single
        Dim TMax As Single

        Dim TUnit As String

        Try
            'Light up any incorrect values
            For Each utxt As Control In TableLayoutPanel1.Controls
                ' Boxes already DarkOrange (edited or loaded) keep that colour when numeric; the
                ' others are reset to black so that red left from an earlier check is cleared.
                If TypeOf utxt Is TextBox Then
                    If Not IsNumeric(utxt.Text) Then
                        utxt.ForeColor = Color.Red
                        IsNotANumber = True
                    ElseIf utxt.ForeColor <> Color.DarkOrange Then
                        'Correctly modified values (and numbers) show up in DarkOrange
                        utxt.ForeColor = Color.Black
                    End If
                End If
            Next

            Application.DoEvents()

            ' Returns early because every later stage converts the text to Single. No message box
            ' is shown in this case even when ShowMsg is True, but Msg is filled in.
            If IsNotANumber Then
                ErrorMsg = ErrorMsg & "- One or more values not a number" & vbCr
                Msg = ErrorMsg
                Return False
            End If

            ''Is the table in ascending order of reference value?
            For Index = 1 To 4
                ' The comparison uses >=, so two equal neighbours count as out of order. Only the
                ' later cell of the pair (Index+1) is turned red.
                If CType(GetTxtValue(Index, ColumnName.RHREF).Text, Single) >= (CType(GetTxtValue(Index + 1, ColumnName.RHREF).Text, Single)) Then
                    GetTxtValue(Index + 1, ColumnName.RHREF).ForeColor = Color.Red
                    OutOfOrder = True
                End If
                If CType(GetTxtValue(Index, ColumnName.RHCORR).Text, Single) >= (CType(GetTxtValue(Index + 1, ColumnName.RHCORR).Text, Single)) Then
                    GetTxtValue(Index + 1, ColumnName.RHCORR).ForeColor = Color.Red
                    OutOfOrder = True
                End If
                If CType(GetTxtValue(Index, ColumnName.TEMPREF).Text, Single) >= (CType(GetTxtValue(Index + 1, ColumnName.TEMPREF).Text, Single)) Then
                    GetTxtValue(Index + 1, ColumnName.TEMPREF).ForeColor = Color.Red
                    OutOfOrder = True
                End If
                If CType(GetTxtValue(Index, ColumnName.TEMPCORR).Text, Single) >= (CType(GetTxtValue(Index + 1, ColumnName.TEMPCORR).Text, Single)) Then
                    GetTxtValue(Index + 1, ColumnName.TEMPCORR).ForeColor = Color.Red
                    OutOfOrder = True
                End If
            Next

            If OutOfOrder Then
                ErrorMsg = ErrorMsg & "- One or more values not in ascending order" & vbCr
            End If


            ''Check for duplicate reference RH and TEMP values
            For Index = 1 To 4
                ' Example: neighbours 45.0 and 45.06 give 4500 and 4506, a difference of 6, which
                ' is below 10 and flagged. Neighbours 45.0 and 45.2 give a difference of 20 and
                ' pass.
                Value1 = CInt(CSng(GetTxtValue(Index, ColumnName.RHREF).Text) * 100)
                Value2 = CInt(CSng(GetTxtValue(Index + 1, ColumnName.RHREF).Text) * 100)
                If Math.Abs(Value1 - Value2) < Difference Then
                    GetTxtValue(Index + 1, ColumnName.RHREF).ForeColor = Color.Red
                    Duplicates = True
                End If

                Value1 = CInt(CSng(GetTxtValue(Index, ColumnName.RHCORR).Text) * 100)
                Value2 = CInt(CSng(GetTxtValue(Index + 1, ColumnName.RHCORR).Text) * 100)
                If Math.Abs(Value1 - Value2) < Difference Then
                    GetTxtValue(Index + 1, ColumnName.RHCORR).ForeColor = Color.Red
                    Duplicates = True
                End If

                Value1 = CInt(CSng(GetTxtValue(Index, ColumnName.TEMPREF).Text) * 100)
                Value2 = CInt(CSng(GetTxtValue(Index + 1, ColumnName.TEMPREF).Text) * 100)
                If Math.Abs(Value1 - Value2) < Difference Then
                    GetTxtValue(Index + 1, ColumnName.TEMPREF).ForeColor = Color.Red
                    Duplicates = True
                End If

                Value1 = CInt(CSng(GetTxtValue(Index, ColumnName.TEMPCORR).Text) * 100)
                Value2 = CInt(CSng(GetTxtValue(Index + 1, ColumnName.TEMPCORR).Text) * 100)
                If Math.Abs(Value1 - Value2) < Difference Then
                    GetTxtValue(Index + 1, ColumnName.TEMPCORR).ForeColor = Color.Red
                    Duplicates = True
                End If
            Next

            If Duplicates Then
                ErrorMsg = ErrorMsg & "- One or more values less than the minimum difference apart." & vbCr &
                          "Minimums are 0.1%RH, 0.1°C and 0.1°F" & vbCr
            End If


            ''Are all the values within 0.0 to 100.0% RH?
            For Index = 1 To 5
                ' Both ends are inclusive: 0 and 100 are accepted, while -0.1 and 100.1 are
                ' flagged.
                If CSng(GetTxtValue(Index, ColumnName.RHREF).Text) < 0 Or CSng(GetTxtValue(Index, ColumnName.RHREF).Text) > 100 Then
                    GetTxtValue(Index, ColumnName.RHREF).ForeColor = Color.Red
                    RHOutOfBounds = True
                End If
                If CSng(GetTxtValue(Index, ColumnName.RHCORR).Text) < 0 Or CSng(GetTxtValue(Index, ColumnName.RHCORR).Text) > 100 Then
                    GetTxtValue(Index, ColumnName.RHCORR).ForeColor = Color.Red
                    RHOutOfBounds = True
                End If
            Next

            If RHOutOfBounds Then
                ErrorMsg = ErrorMsg & "- One or more RH values out of bounds (0.0 to 100.0%)" & vbCr
            End If


            ''Are all the temperatures within bounds?
            TUnit = MyHS3.MyParameters.strTempUnit

            ' The Fahrenheit limits are the Celsius ones converted: -250 °C is -418 °F and 250 °C
            ' is 482 °F. When the unit is UNKNOWN neither branch runs, TMin and TMax stay 0, and
            ' any temperature other than 0 is flagged.
            If MyHS3.MyParameters.TemperatureUnit = classHS3.TUnit.DEGC Then
                TMin = -250
                TMax = 250
            ElseIf MyHS3.MyParameters.TemperatureUnit = classHS3.TUnit.DEGF Then
                TMin = -418
                TMax = 482
            End If

            For Index = 1 To 5
                If CSng(GetTxtValue(Index, ColumnName.TEMPREF).Text) < TMin Or CSng(GetTxtValue(Index, ColumnName.TEMPREF).Text) > TMax Then
                    GetTxtValue(Index, ColumnName.TEMPREF).ForeColor = Color.Red
                    TempOutOfBounds = True
                End If
                If CSng(GetTxtValue(Index, ColumnName.TEMPCORR).Text) < TMin Or CSng(GetTxtValue(Index, ColumnName.TEMPCORR).Text) > TMax Then
                    GetTxtValue(Index, ColumnName.TEMPCORR).ForeColor = Color.Red
                    TempOutOfBounds = True
                End If
            Next

            If TempOutOfBounds Then
                ' The limits are put in the message using the current unit string, for example
                ' "(-250 to 250°C)".
                ErrorMsg = ErrorMsg & "- One or more temperature values out of bounds (" & CStr(TMin) & " to " & CStr(TMax) & TUnit & ")" & vbCr
            End If

            Msg = ErrorMsg

            ' Retval is True only when no stage added a line.
            If Len(ErrorMsg) = 0 Then
                Retval = True
            Else
                If ShowMsg Then MsgBox("The following errors were found in the tables:" & vbCr & vbCr & ErrorMsg, MsgBoxStyle.Critical, "Table errors")
                Retval = False
            End If

        Catch ex As Exception
            ' Msg holds the lines gathered before the exception and a line for it, so callers that
            ' judge by Msg refuse the tables too. The return value is False.
            Msg = ErrorMsg & "- One or more values could not be checked" & vbCr
            ' Reached when a conversion or control lookup throws. The generic box does not list
            ' the individual errors.
            If ShowMsg Then MsgBox("Errors were found in the calibration table(s)." & vbCr & vbCr & "Please check the values.", MsgBoxStyle.Critical, "Table error(s)")
            Retval = False
        End Try

        Return Retval

    End Function

    ''' <summary>
    ''' Runs before the form is visible, so the read and any table-error box happen before the first
    ''' paint. CalFormLoaded is set only later, in the Shown handler.
    ''' </summary>
    Private Sub frmCALIBRATION_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Hides the title-bar buttons; together with CS_NOCLOSE this leaves btnCLOSE as the way
        ' out.
        Me.ControlBox = False
        Me.Text = "HS3 Probe Application Software"

        Loading = True      'Stop text changed events from doing things
        ' Shows the address currently used for the probe so that txtNODE_Validating can compare an
        ' edit against modBUSslave.
        txtNODE.Text = CStr(modBUSslave)    'Display current node
        Loading = False

        Spinner(True, "Reading tables...")
        Dim Results As Boolean = GetTables()
        Spinner(False)

        If Results Then
            ShowTables()
            Dim errstr As String = ""
            ' ShowMsg is True, so table errors found in the values read from the probe are
            ' reported straight away.
            Results = CheckTables(errstr, True)
        Else
            MsgBox("Error attempting to read calibration tables.", MsgBoxStyle.Critical, Title:="Calibration tables read")
        End If

    End Sub

    ''' <summary>
    ''' True only for red, the error colour set by CheckTables and Changed. DarkOrange does not
    ''' count.
    ''' </summary>
    Private Function IsRed(ByVal mControl As Control) As Boolean

        'If the control has changed from the current status, controls text goes RED

        If mControl.ForeColor = Color.Red Then Return True

        'Or did not change...
        Return False

    End Function

    ''' <summary>
    ''' Always returns True as written, so the failure branch in tmrCHECKBUSY_Tick only runs if this
    ''' method changes.
    ''' </summary>
    Private Function WriteValues() As Boolean

        Return True

    End Function


    ''' <summary>
    ''' Polls the communications state on each tick until a write is allowed. It then runs
    ''' WriteValues once and clears WritePending and CanIWrite so the next write must be requested
    ''' again.
    ''' </summary>
    Private Sub tmrCHECKBUSY_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCHECKBUSY.Tick

        'Control procedure for write to controller
        'This timer checks the COMMS module every time it fires and cycles until comms is free

        Dim DoAbort As Boolean = False

        If MyCommsStatus.CanIWrite Then     'Wait until we can write to the controller (we won't be able to until the current read cycle has completed)

            ' Stopped before the write so that the timer cannot fire again while the write and its
            ' message box are in progress.
            tmrCHECKBUSY.Stop()

            Dim Success As Boolean = WriteValues()

            Spinner(OnOrOff:=False)

            If Not Success Then
                btnAPPLY.Enabled = True
                MsgBox("Communication errors occured while attempting to write new values." & vbCr & vbCr &
                       "You might want to try again.", MsgBoxStyle.Critical, "Write error")
            End If

            SetCursor(Me, Cursors.Default)
            MyCommsStatus.WritePending = False
            MyCommsStatus.CanIWrite = False

        End If

    End Sub


    Private Sub btnHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHELP.Click

        ' Opens topic "160" in the help file registered on the main form's HelpProvider1.
        Help.ShowHelp(Me, frmMAIN.HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "160")

    End Sub

    ''' <summary>
    ''' Compares a control against a reference control holding the original value and marks it red
    ''' when different or black when equal; any difference enables btnAPPLY. Nothing happens until
    ''' CalFormLoaded is set by the Shown handler, so values filled in while loading are not marked.
    ''' </summary>
    Private Sub Changed(ByVal mControl As Control, ByVal CompareTo As Control)

        'If the control has changed from the current status, controls text goes RED
        Dim myNUD As NumericUpDown
        Dim myText As TextBox
        Dim myCB As ComboBox

        If Not CalFormLoaded Then Exit Sub

        Dim ControlIsDirty As Boolean = False

        ' With no reference to compare against, the control is always treated as changed.
        If CompareTo Is Nothing Then
            mControl.ForeColor = Color.Red
            Exit Sub
        End If

        If TypeOf mControl Is System.Windows.Forms.ComboBox Then
            'Combo box
            myCB = CType(mControl, ComboBox)
            If myCB.SelectedItem <> CompareTo.Text Then
                myCB.ForeColor = Color.Red
                ControlIsDirty = True
            Else
                myCB.ForeColor = Color.Black
            End If

        ElseIf TypeOf mControl Is NumericUpDown Then
            'Up-down control
            myNUD = CType(mControl, NumericUpDown)
            ' NumericUpDown values are compared as Double, so the reference text must parse as a
            ' number or CDbl throws.
            If Not (Convert.ToDouble(myNUD.Value) = CDbl(CompareTo.Text)) Then
                myNUD.ForeColor = Color.Red
                ControlIsDirty = True
            Else
                myNUD.ForeColor = Color.Black
            End If

        ElseIf TypeOf mControl Is TextBox Then
            myText = CType(mControl, TextBox)
            If Not myText.Text = CompareTo.Text Then
                myText.ForeColor = Color.Red
                ControlIsDirty = True
            Else
                myText.ForeColor = Color.Black
            End If
        End If

        If ControlIsDirty Then btnAPPLY.Enabled = True
        If TypeOf mControl Is TextBox Then
            'Don't focus on a text box! It CLEARS IT before the user can type anything!!
        Else
            btnAPPLY.Focus()    '...and don't bring up an edit box!!!
        End If

    End Sub

    Private Sub frmCALIBRATION_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown
        ' Shown fires after Load has finished and the form is on screen, so Changed only starts
        ' reacting to edits made after that point.
        CalFormLoaded = True    'Only do stuff from BTN_CLICK etc when everything is properly loaded
    End Sub

    ''' <summary>
    ''' Packs the twenty boxes into the register layout read by GetTables (temperature pairs in 0 to
    ''' 9, RH pairs in 10 to 19) and writes them to registers 80 to 99 after the unlock write to
    ''' register 35. After a failure, answering Yes jumps back to Again, which re-reads every box
    ''' and repeats both writes.
    ''' </summary>
    Private Sub ApplyChanges()

Again:
        Dim Results As Boolean
        ' The array has 20 elements (0 to 19), one per register from 80 to 99.
        Dim MyDataValues(19) As Integer     'RH, TEMP VALUES

        ' Moving focus away from the boxes first means the value of any control that is still
        ' being edited is committed before the boxes are read.
        btnHELP.Focus() 'This kills the focus of the numericUpDown, which otherwise screws the changed routine with ??-colored controls

        Spinner(True, "Applying changes...")
        SetCursor(Me, Cursors.AppStarting)

        ' Text is parsed as Double, multiplied by 10 and stored in an Integer with rounding; for
        ' example "45.3" becomes 453. Non-numeric text throws here, which is why btnAPPLY_Click
        ' runs CheckTables first.
        MyDataValues(10) = CType(txtREFRH1.Text, Double) * 10
        MyDataValues(11) = CType(txtCORRH1.Text, Double) * 10
        MyDataValues(12) = CType(txtREFRH2.Text, Double) * 10
        MyDataValues(13) = CType(txtCORRH2.Text, Double) * 10
        MyDataValues(14) = CType(txtREFRH3.Text, Double) * 10
        MyDataValues(15) = CType(txtCORRH3.Text, Double) * 10
        MyDataValues(16) = CType(txtREFRH4.Text, Double) * 10
        MyDataValues(17) = CType(txtCORRH4.Text, Double) * 10
        MyDataValues(18) = CType(txtREFRH5.Text, Double) * 10
        MyDataValues(19) = CType(txtCORRH5.Text, Double) * 10

        ' The temperatures go through ConvertValue with a factor of 10 instead of direct
        ' multiplication, in the same interleaved reference/corrected order that GetTables reads.
        MyDataValues(0) = ConvertValue(CType(txtREFTEMP1.Text, Single), 10)
        MyDataValues(1) = ConvertValue(CType(txtCORRTEMP1.Text, Single), 10)
        MyDataValues(2) = ConvertValue(CType(txtREFTEMP2.Text, Single), 10)
        MyDataValues(3) = ConvertValue(CType(txtCORRTEMP2.Text, Single), 10)
        MyDataValues(4) = ConvertValue(CType(txtREFTEMP3.Text, Single), 10)
        MyDataValues(5) = ConvertValue(CType(txtCORRTEMP3.Text, Single), 10)
        MyDataValues(6) = ConvertValue(CType(txtREFTEMP4.Text, Single), 10)
        MyDataValues(7) = ConvertValue(CType(txtCORRTEMP4.Text, Single), 10)
        MyDataValues(8) = ConvertValue(CType(txtREFTEMP5.Text, Single), 10)
        MyDataValues(9) = ConvertValue(CType(txtCORRTEMP5.Text, Single), 10)

        ' *** IDENTIFY & ADDRESS PROBE ***
        Results = modBUS.WriteRegister(modBUSslave, 35, &H1234)
        If Not Results Then
            Spinner(False)
            SetCursor(Me, Cursors.Default)
            Dim resp As MsgBoxResult = MsgBox("Error writing calibration tables." & vbCr & vbCr & "Do you want to try again?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Calibration tables write")
            If resp = MsgBoxResult.Yes Then GoTo Again
        Else
            DelaymS(200)    'Allow time for data to change

            ' *** WRITE VALUES ***
            Results = modBUS.WriteRegisters(modBUSslave, 80, 20, MyDataValues)
            Spinner(False)
            SetCursor(Me, Cursors.Default)
            If Results Then
                ' After a successful write the boxes match the probe again, so the DarkOrange
                ' marks are cleared.
                ColourTables(Color.Black)
                MsgBox("Calibration tables written successfully.", MsgBoxStyle.Information, "Calibration tables write")
            Else
                Dim resp As MsgBoxResult = MsgBox("Error writing calibration tables." & vbCr & vbCr & "Do you want to try again?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Calibration tables write")
                If resp = MsgBoxResult.Yes Then GoTo Again
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs the whole apply sequence. A pending node address change (txtNODE DarkOrange) is sent
    ''' first; then the sensor is checked, the tables are validated, the user confirms, and
    ''' ApplyChanges runs with the other buttons disabled. Each stage returns early on failure or
    ''' refusal.
    ''' </summary>
    Private Sub btnAPPLY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAPPLY.Click

        ' txtNODE_Validating sets DarkOrange only for a valid address from 1 to 32 that differs
        ' from the current one.
        If txtNODE.ForeColor = Color.DarkOrange Then

            Dim resp As MsgBoxResult
            resp = MsgBox("Are you sure you want to change the node address?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Title:="Node address")
            If resp = MsgBoxResult.Yes Then
                Spinner(True, Msg:="Setting new address...")
                SetCursor(Me, Cursors.AppStarting)

                'MODBUS COMMAND TO CHANGE NODE

                Dim NodeResults As Boolean = modBUS.WriteRegister(modBUSslave, 0, CType(txtNODE.Text, Int32))
                ' The new address is sent to the current address. After the wait, modBUSslave is
                ' switched so that all later calls, including the table write below, go to the new
                ' address.
                DelaymS(1000)
                Spinner(OnOrOff:=False)
                SetCursor(Me, Cursors.Default)

                If NodeResults Then
                    MsgBox("The probe node address has been changed to " & txtNODE.Text & vbCr &
                           "The software will continue communicating with the probe using" & vbCr &
                           "this new address", MsgBoxStyle.Exclamation, Title:="Address change")
                    modBUSslave = CType(txtNODE.Text, Integer)
                Else
                    MsgBox("Could not change node address!" & vbCr & vbCr & "Please try again", MsgBoxStyle.Critical, Title:="Address error")
                    ' A failed address change stops the whole apply, so the tables are never
                    ' written to an address that may be wrong.
                    Return
                End If
            End If
        End If

        ''' 1. Check for FITTED SENSOR (else can't write tables)
        ''' 2. Check for SIMULATED SENSOR (else can't write tables)
        ''' 3. CHECK TABLES FOR ERRORS
        ''' 4. ASK FOR CONFIRMATION OF TABLES UPLOAD
        ''' 5. GO FOR IT

        Spinner(True, "Checking sensor type...")
        SetCursor(Me, Cursors.AppStarting)
        ' Refreshes the probe parameters; IsFitted and IsFixedOutput are read only when this call
        ' succeeds.
        Dim Results As Boolean = GetRegs110to123(Nothing)

        If Results Then
            If Not MyHS3.MyParameters.IsFitted Then
                Spinner(False)
                SetCursor(Me, Cursors.Default)
                MsgBox("You cannot upload calibration tables to a probe with no sensor fitted" & vbCr & vbCr & "Aborting upload", MsgBoxStyle.Exclamation, "Calibration tables write")
                Return
            End If
        End If

        If Results Then
            If MyHS3.MyParameters.IsFixedOutput Then
                Spinner(False)
                SetCursor(Me, Cursors.Default)
                MsgBox("You cannot adjust the calibration tables with simulator sensors" & vbCr & vbCr & "Aborting upload", MsgBoxStyle.Exclamation, "Calibration tables write")
                Return
            End If
        Else
            Spinner(False)
            SetCursor(Me, Cursors.Default)
            MsgBox("Error attempting to check sensor type" & vbCr & vbCr & "Aborting upload", MsgBoxStyle.Exclamation, "Sensor check")
            Return
        End If

        Spinner(True, "Sensor type OK")
        DelaymS(300)

        Dim errMsg As String = ""
        ' The Boolean result is kept but not used; the decision below is made on whether errMsg is
        ' empty, which also covers the exception path of CheckTables.
        Dim rslt As Boolean = CheckTables(errMsg)

        Spinner(False)
        SetCursor(Me, Cursors.Default)

        If Not errMsg = "" Then
            MsgBox("The following errors were found in the tables:" & vbCr & vbCr & errMsg & vbCr & vbCr & "Aborting table write operation.", MsgBoxStyle.Critical, "Calibration table errors")
            Exit Sub
        End If

        Dim resp2 As MsgBoxResult
        resp2 = MsgBox("Are you sure you want to apply the calibration tables?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Title:="Calibration tables write")
        If resp2 = MsgBoxResult.No Then Exit Sub

        ' Only buttons placed directly on the form are disabled, with btnHELP left enabled. The
        ' re-enable loop afterwards enables every such button, including btnAPPLY.
        For Each c As Control In Me.Controls
            If TypeOf c Is Button Then
                If c.Name = "btnHELP" Then Continue For
                c.Enabled = False
            End If
        Next

        ApplyChanges()

        For Each c As Control In Me.Controls
            If TypeOf c Is Button Then c.Enabled = True
        Next
    End Sub

    ''' <summary>
    ''' Fills the twenty boxes from a text file of twenty lines in this order: reference RH 1 to 5,
    ''' corrected RH 1 to 5, reference temperature 1 to 5, corrected temperature 1 to 5. This
    ''' matches the order SaveTables writes. A short file leaves the remaining boxes empty because
    ''' ReadLine returns Nothing at the end of the file.
    ''' </summary>
    Private Function LoadTables(ByVal MyFile As String) As Boolean

        Try
            Dim fd As StreamReader

            ' The file is decoded as Windows-1252. Any exception returns False, but boxes filled
            ' before the exception keep their new text.
            fd = New StreamReader(MyFile, Encoding.GetEncoding(1252))

            txtREFRH1.Text = fd.ReadLine()
            txtREFRH2.Text = fd.ReadLine()
            txtREFRH3.Text = fd.ReadLine()
            txtREFRH4.Text = fd.ReadLine()
            txtREFRH5.Text = fd.ReadLine()

            txtCORRH1.Text = fd.ReadLine()
            txtCORRH2.Text = fd.ReadLine()
            txtCORRH3.Text = fd.ReadLine()
            txtCORRH4.Text = fd.ReadLine()
            txtCORRH5.Text = fd.ReadLine()

            txtREFTEMP1.Text = fd.ReadLine()
            txtREFTEMP2.Text = fd.ReadLine()
            txtREFTEMP3.Text = fd.ReadLine()
            txtREFTEMP4.Text = fd.ReadLine()
            txtREFTEMP5.Text = fd.ReadLine()

            txtCORRTEMP1.Text = fd.ReadLine()
            txtCORRTEMP2.Text = fd.ReadLine()
            txtCORRTEMP3.Text = fd.ReadLine()
            txtCORRTEMP4.Text = fd.ReadLine()
            txtCORRTEMP5.Text = fd.ReadLine()

            fd.Close()

            Return True

        Catch ex As Exception
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Writes the boxes in the same twenty-line order that LoadTables reads, using StreamWriter's
    ''' default encoding. Any exception returns False.
    ''' </summary>
    Private Function SaveTables(ByVal MyFile As String) As Boolean

        Try
            Dim fd As StreamWriter

            fd = New StreamWriter(MyFile)

            fd.WriteLine(txtREFRH1.Text)
            fd.WriteLine(txtREFRH2.Text)
            fd.WriteLine(txtREFRH3.Text)
            fd.WriteLine(txtREFRH4.Text)
            fd.WriteLine(txtREFRH5.Text)

            fd.WriteLine(txtCORRH1.Text)
            fd.WriteLine(txtCORRH2.Text)
            fd.WriteLine(txtCORRH3.Text)
            fd.WriteLine(txtCORRH4.Text)
            fd.WriteLine(txtCORRH5.Text)

            fd.WriteLine(txtREFTEMP1.Text)
            fd.WriteLine(txtREFTEMP2.Text)
            fd.WriteLine(txtREFTEMP3.Text)
            fd.WriteLine(txtREFTEMP4.Text)
            fd.WriteLine(txtREFTEMP5.Text)

            fd.WriteLine(txtCORRTEMP1.Text)
            fd.WriteLine(txtCORRTEMP2.Text)
            fd.WriteLine(txtCORRTEMP3.Text)
            fd.WriteLine(txtCORRTEMP4.Text)
            fd.WriteLine(txtCORRTEMP5.Text)

            fd.Close()

            Return True

        Catch ex As Exception
            Return False
        End Try


    End Function


    ''' <summary>
    ''' Refuses to save tables that fail CheckTables, so a saved file always holds values that
    ''' passed every check at the time of saving.
    ''' </summary>
    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click

        Dim resp As DialogResult
        Dim msg As String
        Dim ok As Boolean

        msg = ""
        ok = CheckTables(msg)
        If Not msg = "" Then
            MsgBox("The following errors were found in the tables:" & vbCr & vbCr & msg & vbCr & vbCr & "Aborting save operation.", MsgBoxStyle.Critical, "Calibration table errors")
            Exit Sub
        End If

        resp = SaveFileDialog1.ShowDialog(Me)
        If resp = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ok = SaveTables(SaveFileDialog1.FileName)
        If ok Then
            MsgBox("Calibration tables saved.", MsgBoxStyle.Information, "Calibration tables save")
        Else
            MsgBox("Error. Calibration tables not saved.", MsgBoxStyle.Exclamation, "Calibration tables save")
        End If

    End Sub

    ''' <summary>
    ''' Affects only text boxes directly inside TableLayoutPanel1. Callers use it to mark all table
    ''' values as matching the probe (black) or as modified (DarkOrange).
    ''' </summary>
    Private Sub ColourTables(ByVal Col As Color)

        Dim txt As TextBox

        For Each c As Control In TableLayoutPanel1.Controls
            If TypeOf c Is TextBox Then
                txt = CType(c, TextBox)
                txt.ForeColor = Col
            End If
        Next c

    End Sub

    ''' <summary>
    ''' Loading only changes the boxes; nothing is sent to the probe until Apply.
    ''' </summary>
    Private Sub btnLOAD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLOAD.Click

        Dim resp As DialogResult
        Dim ok As Boolean
        Dim msg As String

        resp = OpenFileDialog1.ShowDialog(Me)
        If resp = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ok = LoadTables(OpenFileDialog1.FileName)
        ' Colouring happens before the check, so CheckTables keeps valid loaded values DarkOrange
        ' and turns only invalid ones red. This is also done when loading failed part-way.
        ColourTables(Color.DarkOrange)      'Colour the loaded values as modified
        If ok Then
            msg = ""
            ' ShowMsg is True, so errors are shown by CheckTables itself; the success box appears
            ' only when every check passes.
            ok = CheckTables(msg, True)
            If ok Then
                MsgBox("Calibration tables loaded.", MsgBoxStyle.Information, "Calibration tables load")
            End If
        Else
            MsgBox("Error loading calibration tables.", MsgBoxStyle.Exclamation, "Calibration tables load")
        End If

    End Sub


    ''' <summary>
    ''' Discards any edits in the boxes and replaces them with the values in the probe, after
    ''' confirmation.
    ''' </summary>
    Private Sub btnREAD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnREAD.Click

        'READ TABLES FROM DEVICE
        Dim resp As MsgBoxResult = MsgBox("Are you sure you want to read the calibration tables?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Title:="Calibration tables read")
        If resp = MsgBoxResult.No Then Exit Sub

        Spinner(True, "Reading tables...")
        Dim Results As Boolean = GetTables()
        Spinner(False)

        If Results Then
            ShowTables()
            Dim errorMsg As String = ""
            Results = CheckTables(errorMsg, True)
            ' The success box is shown even when CheckTables reported errors, because the read
            ' itself worked.
            MsgBox("Calibration tables read successfully.", MsgBoxStyle.Information, "Calibration tables read")
        Else
            MsgBox("Error attempting to read calibration tables.", MsgBoxStyle.Critical, "Calibration tables read")
        End If

    End Sub

    ''' <summary>
    ''' Runs the checks only to recolour the boxes; no message is shown and the result is ignored.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim errmsg As String = ""
        CheckTables(errmsg)
    End Sub

    Private Sub btnREAD_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnREAD.MouseEnter
        ToolTip1.ToolTipTitle = "Read"
        ToolTip1.SetToolTip(btnREAD, "Click to read the HS3 transmitter calibration tables")
    End Sub

    Private Sub btnLOAD_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLOAD.MouseEnter
        ToolTip1.ToolTipTitle = "Load"
        ToolTip1.SetToolTip(btnLOAD, "Click to load HS3 transmitter calibration tables from file")
    End Sub

    Private Sub btnSAVE_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSAVE.MouseEnter
        ToolTip1.ToolTipTitle = "Save"
        ToolTip1.SetToolTip(btnSAVE, "Click to save the HS3 transmitter calibration tables to file")
    End Sub

    Private Sub btnAPPLY_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnAPPLY.MouseClick

    End Sub

    Private Sub btnAPPLY_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAPPLY.MouseEnter
        ToolTip1.ToolTipTitle = "Apply"
        ToolTip1.SetToolTip(btnAPPLY, "Click to apply the calibration tables to the HS3 transmitter")
    End Sub

    Private Sub lblUNIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUNIT.Click

    End Sub

    Private Sub lblUNIT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUNIT.MouseEnter
        ToolTip1.ToolTipTitle = "Temperature unit"
        ToolTip1.SetToolTip(lblUNIT, "This is the temperature unit of the HS3 transmitter (°C or °F)")
    End Sub

#Region "COMPARISON TEXT EVENTHANDLERS"

    ''' <summary>
    ''' Any key press in a table box marks it DarkOrange, which CheckTables keeps for numeric
    ''' values. This signature takes EventArgs, and the Handles clause attaches it to the KeyPress
    ''' events through relaxed delegate conversion.
    ''' </summary>
    Private Sub TxtKeyPress(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtREFRH1.KeyPress, txtCORRH1.KeyPress,
                                txtREFRH2.KeyPress, txtCORRH2.KeyPress, txtREFRH3.KeyPress, txtCORRH3.KeyPress, txtREFRH4.KeyPress, txtCORRH4.KeyPress,
                                txtREFRH5.KeyPress, txtCORRH5.KeyPress,
                                txtCORRTEMP1.KeyPress, txtREFTEMP1.KeyPress, txtCORRTEMP2.KeyPress, txtREFTEMP2.KeyPress, txtCORRTEMP3.KeyPress, txtREFTEMP3.KeyPress,
                                txtCORRTEMP4.KeyPress, txtREFTEMP4.KeyPress, txtREFTEMP5.KeyPress, txtCORRTEMP5.KeyPress

        'Force the changed values to orange by setting the FORE COLOUR to Dark Orange
        CType(sender, TextBox).ForeColor = Color.DarkOrange

    End Sub

    Private Sub TxtKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtREFRH1.KeyPress, txtCORRH1.KeyPress,
                            txtREFRH2.KeyPress, txtCORRH2.KeyPress, txtREFRH3.KeyPress, txtCORRH3.KeyPress, txtREFRH4.KeyPress, txtCORRH4.KeyPress,
                            txtREFRH5.KeyPress, txtCORRH5.KeyPress,
                            txtCORRTEMP1.KeyPress, txtREFTEMP1.KeyPress, txtCORRTEMP2.KeyPress, txtREFTEMP2.KeyPress, txtCORRTEMP3.KeyPress, txtREFTEMP3.KeyPress,
                            txtCORRTEMP4.KeyPress, txtREFTEMP4.KeyPress, txtREFTEMP5.KeyPress, txtCORRTEMP5.KeyPress

    End Sub

    Private Sub txtCORRH1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCORRH1.TextChanged

    End Sub

    Private Sub txtREFRH5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtREFRH5.TextChanged

    End Sub

    Private Sub txtNODE_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNODE.KeyUp

    End Sub

    ''' <summary>
    ''' Accepts a new node address only when it is a whole number from 1 to 32 that differs from
    ''' modBUSslave, and marks it DarkOrange for btnAPPLY_Click. Every other input is replaced with
    ''' the current address. e.Cancel is never set, so focus can always leave the box.
    ''' </summary>
    Private Sub txtNODE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNODE.Validating

        Dim S As String = txtNODE.Text
        Dim result As Integer
        txtNODE.ForeColor = Color.Black

        ' More than three characters is rejected before any parsing.
        If S.Length > 3 Then
            txtNODE.Text = modBUSslave.ToString
            Exit Sub
        End If

        ' IsNumeric allows forms such as "1.5" that TryParse below then rejects, so both checks
        ' are needed.
        If Not IsNumeric(S) Then
            txtNODE.Text = modBUSslave.ToString
            Exit Sub
        End If

        'Range must be 1 to 32...
        If Int32.TryParse(S, result) Then
            ' Examples with modBUSslave = 1: "5" turns DarkOrange; "0", "33" and "1" are all reset
            ' to "1".
            If CType(S, Integer) > 0 And CType(S, Integer) < 33 And Not CType(S, Integer) = modBUSslave Then
                txtNODE.ForeColor = Color.DarkOrange
            Else
                txtNODE.Text = modBUSslave.ToString
                Exit Sub
            End If
        Else
            txtNODE.Text = modBUSslave.ToString
        End If

    End Sub

    Private Sub txtNODE_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNODE.TextChanged

    End Sub

#End Region 'Eventhandlers for changed values


End Class
