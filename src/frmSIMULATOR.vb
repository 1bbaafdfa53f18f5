''' <summary>
''' A form that sets and reads back the fixed relative humidity and temperature that the probe
''' simulates, over Modbus. The Apply buttons call Writing to lock the buttons, then WriteValue,
''' which unlocks register 63, checks the value against the limits, writes register 36 or 37 and
''' relocks. Next, ReadBack fills the result labels and FinishedWriting restores the UI. A second
''' path marks edited controls red through Changed (only after Shown sets CalFormLoaded), and
''' ApplyChanges then queues a write that tmrCHECKBUSY performs once MyCommsStatus grants CanIWrite.
''' </summary>
Public Class frmSIMULATOR

#Region "Code to disable the [X] on frmSIMULATOR"

	Private Const CP_NOCLOSE_BUTTON As Integer = &H200

	''' <summary>
	''' OR-ing CP_NOCLOSE_BUTTON (&amp;H200) into the window class style greys out the title-bar
	''' close button, so the form can only be left through Back or Close.
	''' </summary>
	Protected Overrides ReadOnly Property CreateParams() As CreateParams
		Get
			Dim myCp As CreateParams = MyBase.CreateParams
			myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
			Return myCp
		End Get
	End Property

#End Region

	Public SIMWindowShowing As Boolean = False

	''' <summary>
	''' Chooses the branch in WriteValue, and through it the target register: RH writes register 36
	''' and TEMP writes register 37.
	''' </summary>
	Public Enum WhichOutput
		RH = 1
		TEMP = 2
	End Enum

	''' <summary>
	''' The spinner and its "apply changes" label are always shown or hidden together.
	''' </summary>
	Public Sub Spinner(ByVal OnOrOff As Boolean)
		If OnOrOff Then
			picSPINNER.Visible = True
			lblAPPLYCHANGES.Visible = True
		Else
			picSPINNER.Visible = False
			lblAPPLYCHANGES.Visible = False
		End If
	End Sub

	Private Sub btnCLOSE_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCLOSE.Click
		ExitApp()
	End Sub

	Private Sub frmSIMULATOR_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
		' Bounds come from the simulation limits, which are held in °C. They are converted when
		' the probe reports °F, so the box accepts values in the unit the user types. RH bounds
		' need no conversion.
		ControlBox = False

		Me.Text = "HS3 Probe Application Software"

		'appropriate temp unit:
		If MyHS3.MyParameters.TemperatureUnit = classHS3.TUnit.DEGF Then
			txtFIXEDTEMP.MaxValue = DegCtoF(MyHS3.MyLimits.TemperatureSimLimits(1))
			txtFIXEDTEMP.MinValue = DegCtoF(MyHS3.MyLimits.TemperatureSimLimits(0))
		Else
			txtFIXEDTEMP.MaxValue = MyHS3.MyLimits.TemperatureSimLimits(1)
			txtFIXEDTEMP.MinValue = MyHS3.MyLimits.TemperatureSimLimits(0)
		End If

		txtFIXEDRH.MaxValue = MyHS3.MyLimits.RHSimLimits(1)
		txtFIXEDRH.MinValue = MyHS3.MyLimits.RHSimLimits(0)
	End Sub

	''' <summary>
	''' Red text is the marker that Changed uses for a control whose value differs from the probe's.
	''' </summary>
	Private Function IsRed(ByVal mControl As Control) As Boolean
		If mControl.ForeColor = Color.Red Then
			Return True
		Else
			Return False
		End If
	End Function

	Private Function WriteValues() As Boolean
		Return True
	End Function

	''' <summary>
	''' Polls until the comms layer allows a write. The timer is stopped first, because a MsgBox
	''' pumps messages and would otherwise let further ticks start another write.
	''' </summary>
	Private Sub tmrCHECKBUSY_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrCHECKBUSY.Tick
		Dim Success As Boolean = False

		If MyCommsStatus.CanIWrite Then
			tmrCHECKBUSY.Stop()
			Success = WriteValues()

			Spinner(False)

			' On failure only the RH Apply button is turned back on, so the user can try again.
			If Success = False Then
				btnAPPLYRH.Enabled = True

				MsgBox("Communication errors occured while attempting to write new values." & vbCr & vbCr & _
				"You might want to try again.", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Write error")
			Else
			End If

			SetCursor(Me, Cursors.Default)

			' Clearing both flags hands the bus back, so the next queued write has to wait for a
			' fresh grant.
			MyCommsStatus.WritePending = False
			MyCommsStatus.CanIWrite = False
		Else
		End If
	End Sub

	Private Sub btnHELP_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHELP.Click
		Help.ShowHelp(Me, frmMAIN.HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "170")
	End Sub

	''' <summary>
	''' A null CompareTo marks the control dirty without comparing. Otherwise the control turns red
	''' or black depending on whether its value matches CompareTo.Text.
	''' </summary>
	Private Sub Changed(ByVal mControl As Control, ByVal CompareTo As Control)

		' Ignored until the form has been shown, so values set during load don't mark controls
		' dirty.
		If Not CalFormLoaded Then Exit Sub

		Dim ControlIsDirty As Boolean = False

		If CompareTo Is Nothing Then
			mControl.ForeColor = Color.Red
			Exit Sub
		End If

		If TypeOf mControl Is ComboBox Then
			Dim boxMyControl As ComboBox = DirectCast(mControl, ComboBox)

			If boxMyControl.SelectedItem <> CompareTo.Text Then
				boxMyControl.ForeColor = Color.Red
				ControlIsDirty = True
			Else
				boxMyControl.ForeColor = Color.Black
			End If
		ElseIf TypeOf mControl Is NumericUpDown Then
			Dim boxMyControl As NumericUpDown = DirectCast(mControl, NumericUpDown)

			If boxMyControl.Value <> CompareTo.Text Then
				boxMyControl.ForeColor = Color.Red
				ControlIsDirty = True
			Else
				boxMyControl.ForeColor = Color.Black
			End If
		ElseIf TypeOf mControl Is TextBox Then
			Dim boxMyControl As TextBox = DirectCast(mControl, TextBox)

			If boxMyControl.Text <> CompareTo.Text Then
				boxMyControl.ForeColor = Color.Red
				ControlIsDirty = True
			Else
				boxMyControl.ForeColor = Color.Black
			End If
		End If

		If ControlIsDirty Then
			btnAPPLYRH.Enabled = True
		End If

		'set focus away from control (apply button)
		If TypeOf mControl Is TextBox Then
			Exit Sub
		End If

		' Take focus off the selection
		btnAPPLYRH.Focus()
	End Sub

	Private Sub frmSIMULATOR_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Shown
		CalFormLoaded = True
	End Sub

	''' <summary>
	''' Focus moves to Help and DoEvents runs first, so the focused control's pending change events
	''' can recolour it before the scan. Only the form's direct child controls are checked.
	''' </summary>
	Private Sub ApplyChanges()

		btnHELP.Focus()
		Application.DoEvents()

		Dim AreWeDirty As Boolean = False
		For Each mControl As Control In Controls
			If mControl.ForeColor = Color.Red Then AreWeDirty = True
		Next

		If Not AreWeDirty Then Exit Sub

		btnAPPLYRH.Enabled = False

		Spinner(True)
		SetCursor(Me, Cursors.AppStarting)
		MyCommsStatus.WritePending = True

		tmrCHECKBUSY.Start()
	End Sub

	Private Function WriteValue(ByVal Value As String, ByVal Op As WhichOutput, ByRef Err As String) As Boolean
		' A value that is not a number is refused before register 63 is unlocked. Once unlocked, it
		' is relocked with &HFFFF on every path, whether the value was written or not.
		If Not IsNumeric(Value) Then Err = "The value is not a number." : Return False
		' The unlock happens before validation, so a value that is out of range also goes through
		' the relock at the end.
		Dim success As Boolean = modBUS.WriteRegister(modBUSslave, 63, 24887) 'unlock diagnostic mode

		Dim ErrorString As String = ""

		If Not success Then Err = "Unable to unlock diagnostic mode." : Return False

		If Op = WhichOutput.RH Then
			'validate value:
			If CSng(Value) < MyHS3.MyLimits.RHLimits(0) Then
				ErrorString = "RH value lower than low limit of " & MyHS3.MyLimits.RHLimits(0)
			End If

			' Both bounds are checked separately. For example, "105" against a high limit of 100
			' sets ErrorString, skips the register 36 write, and ends with the relock and a False
			' result.
			If CSng(Value) > MyHS3.MyLimits.RHLimits(1) Then
				ErrorString = "RH value higher than high limit of " & MyHS3.MyLimits.RHLimits(1)
			End If

			If ErrorString = "" Then
				'fine, change RH:
				success = modBUS.WriteRegister(modBUSslave, 36, ConvertValueUnsigned(Value, 10))

				If success Then
					'success, now lock diagnostic mode:
					success = modBUS.WriteRegister(modBUSslave, 63, &HFFFF)

					If success Then
					Else
						ErrorString = "New RH value written but unable to lock diagnostic mode."
					End If
				Else
					ErrorString = "Error attemtping to write RH value."
				End If
			End If

		ElseIf Op = WhichOutput.TEMP Then
			'validate value:
			' The limits are in °C and the value in the probe's unit.
			If CSng(Value) < If(MyHS3.MyParameters.TemperatureUnit = classHS3.TUnit.DEGF, DegCtoF(MyHS3.MyLimits.TemperatureSimLimits(0)), CSng(MyHS3.MyLimits.TemperatureSimLimits(0))) Then
				If MyHS3.MyParameters.TemperatureUnit = classHS3.TUnit.DEGF Then
					ErrorString = "Temperature value lower than low limit of " & DegCtoF(MyHS3.MyLimits.TemperatureSimLimits(0)) & "°F"
				Else
					ErrorString = "Temperature value lower than low limit of " & MyHS3.MyLimits.TemperatureSimLimits(0) & "°C"
				End If
			End If
			If CSng(Value) > If(MyHS3.MyParameters.TemperatureUnit = classHS3.TUnit.DEGF, DegCtoF(MyHS3.MyLimits.TemperatureSimLimits(1)), CSng(MyHS3.MyLimits.TemperatureSimLimits(1))) Then
				If MyHS3.MyParameters.TemperatureUnit = classHS3.TUnit.DEGF Then
					ErrorString = "Temperature value higher than high limit of " & DegCtoF(MyHS3.MyLimits.TemperatureSimLimits(1)) & "°F"
				Else
					ErrorString = "Temperature value higher than high limit of " & MyHS3.MyLimits.TemperatureSimLimits(1) & "°C"
				End If
			End If

			If ErrorString = "" Then
				'fine, change temperature:
				success = modBUS.WriteRegister(modBUSslave, 37, ConvertValue(Value, 10))

				If success Then
					'success, now lock diagnostic mode:
					success = modBUS.WriteRegister(modBUSslave, 63, &HFFFF)

					If success Then
					Else
						ErrorString = "New temperature value written but unable to lock diagnostic mode."
					End If
				Else
					ErrorString = "Error attemtping to write temperature value."
				End If
			End If
		End If

		' This relock also runs after a failed lock attempt, and its own result is ignored so the
		' first error message is kept.
		If ErrorString <> "" Then
			modBUS.WriteRegister(modBUSslave, 63, &HFFFF) 'lock diagnostic mode again
			Err = ErrorString
			Return False
		Else
			Err = ""
			Return True
		End If

	End Function

	''' <summary>
	''' All three action buttons are disabled so no second read or write can start while the bus is
	''' in use. Reads pass False to skip the spinner.
	''' </summary>
	Private Sub Writing(Optional ByVal ShowSpinner As Boolean = True)
		If ShowSpinner Then
			Spinner(True)
		End If

		SetCursor(Me, Cursors.WaitCursor)
		btnAPPLYRH.Enabled = False
		btnAPPLYTEMP.Enabled = False
		btnREAD.Enabled = False
	End Sub

	''' <summary>
	''' Re-enables every button unconditionally, whatever the outcome of the operation.
	''' </summary>
	Private Sub FinishedWriting()
		Spinner(False)
		SetCursor(Me, Cursors.Default)
		btnAPPLYRH.Enabled = True
		btnAPPLYTEMP.Enabled = True
		btnREAD.Enabled = True
	End Sub

	Private Sub btnAPPLYRH_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAPPLYRH.Click
		Writing()

		Dim Success As Boolean
		Dim Err As String = ""
		' After a successful write the values are read back, so the labels show what the probe
		' actually holds and not what was typed.
		Success = WriteValue(txtFIXEDRH.Text, WhichOutput.RH, Err)

		If Not Success Then
			FinishedWriting()
			MsgBox(Err & vbCr & _
			vbCr & "Please try again.", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Writing error")
			Exit Sub
		End If

		Dim ReadBackSuccess As Boolean = ReadBack()

		' The UI is restored before any message box, so it is already usable while the result is
		' displayed.
		FinishedWriting()

		If Not ReadBackSuccess Then
			MsgBox("New RH written successfully but fixed values could" & vbCr & _
			"not be read back.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Read error")
			Exit Sub
		End If

		MsgBox("New RH written and read back successfully.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Success")

	End Sub

	Private Sub btnAPPLYTEMP_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAPPLYTEMP.Click
		Writing()

		Dim Success As Boolean
		Dim Err As String = ""
		Success = WriteValue(txtFIXEDTEMP.Text, WhichOutput.TEMP, Err)

		If Not Success Then
			FinishedWriting()
			MsgBox(Err & vbCr & _
			vbCr & "Please try again.", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Writing error")
			Exit Sub
		End If

		Dim ReadBackSuccess As Boolean = ReadBack()

		FinishedWriting()

		If Not ReadBackSuccess Then
			MsgBox("New temperature written successfully but fixed values could" & vbCr & _
			"not be read back.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Read error")
			Exit Sub
		End If

		MsgBox("New temperature written and read back successfully.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Success")

	End Sub

	Private Sub btnBACK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBACK.Click
		' Hiding rather than closing keeps this instance and its state for the next time it is
		' shown.
		Hide()

		CentreForm(frmOPTIONS)
		frmOPTIONS.Show()
	End Sub

	Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs)
		GetRegs110to123(Nothing)
	End Sub

	''' <summary>
	''' ReadFixedOutputs stores the values in MyHS3.MyParameters. The labels change only on success,
	''' so a failed read leaves them as they were.
	''' </summary>
	Private Function ReadBack() As Boolean
		Dim Success As Boolean = ReadFixedOutputs()

		If Not Success Then Return False

		lblRH.Text = MyHS3.MyParameters.FixedRH
		lblTEMP.Text = MyHS3.MyParameters.FixedTEMP

		Return True
	End Function

	Private Sub btnREAD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnREAD.Click
		' The placeholders are visible during the blocking read and are replaced by the values or
		' by "error".
		lblRH.Text = "reading..." : lblTEMP.Text = "reading..."
		Writing(False)

		Dim ReadBackSuccess As Boolean = ReadBack()

		FinishedWriting()

		If Not ReadBackSuccess Then
			lblRH.Text = "error" : lblTEMP.Text = "error"
			MsgBox("Fixed values could not be read.", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Read unsuccessful")
			Exit Sub
		End If
	End Sub

	Private Sub tmrCHECKVALUES_Tick(ByVal sender As Object, ByVal e As EventArgs)

	End Sub
End Class
