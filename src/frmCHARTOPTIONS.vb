''' <summary>
''' Provides an options window that drives the chart on frmMAIN. Each measurement checkbox toggles
''' one chart channel and its legend entry. The scaling combo switches between autoscale and a
''' manual Y range typed into two text boxes, and the update-rate combo stores an interval in
''' seconds and mirrors it onto a label on frmMAIN. Load calls InitChartOptions, whose assignments
''' raise the change handlers, so frmMAIN.Chart is already being configured while this form loads.
''' Show all and Hide all work only through the checkboxes and leave the chart work to the per-box
''' handlers, and the close button hides the form rather than closing it.
''' </summary>
Public Class frmCHARTOPTIONS
    '-- global variables
    Public ChartInterval As Integer = 2

    ' -- declarations for declaring unclickable X button at compile-time
    Const CP_NOCLOSE_BUTTON As Integer = &H200
    ''' <summary>
    ''' Adds the CP_NOCLOSE_BUTTON bit to the class style Windows uses when it creates this form's
    ''' window, and the Or keeps every style bit the base form already set. The value is read when
    ''' the window handle is created, so it shapes the window from the start rather than being
    ''' changed afterwards.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmCHARTOPTIONS_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        '-- dont do anything
    End Sub
    Private Sub frmCHARTOPTIONS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '=========================================================================================================================
        '-- this routine disables the close button on form, sets text, 
        '-- and adds entries for combo-boxes
        '=========================================================================================================================
        ControlBox = False                                  '-- disable default X from working
        Me.Text = "HS3 Probe Application Software"          '-- text in form header
        ' InitChartOptions raises the combo and checkbox change handlers, which reach into
        ' frmMAIN.Chart, so loading this form also configures the chart as a side effect.
        InitChartOptions()                                  '-- other values to set up at startup

    End Sub

    ''' <summary>
    ''' Items are appended rather than replaced, so each call adds another copy of every combo
    ''' entry; Load is what calls it here.
    ''' </summary>
    Public Sub InitChartOptions()
        '=========================================================================================================================
        '-- initialization routines
        '=========================================================================================================================
        '-- enabled the scaling combo-box option
        comboSCALETO.Items.Add("Autoscale all data")
        comboSCALETO.Items.Add("Manual scaling")
        ' Setting the index fires comboSCALETO_SelectedIndexChanged, which turns autoscale on and
        ' hides the manual scaling panel.
        comboSCALETO.SelectedIndex = 0

        '-- load the update rate
        comboUPDATERATE.Items.Add("2 secs")
        comboUPDATERATE.Items.Add("10 secs")
        comboUPDATERATE.Items.Add("30 secs")
        comboUPDATERATE.Items.Add("1 min")
        ' Fires comboUPDATERATE_SelectedIndexChanged, which sets ChartInterval to 2 and the label
        ' on frmMAIN to "2 SECONDS".
        comboUPDATERATE.SelectedIndex = 0

        '-- checkbox at 'on' by default
        With Me
            ' A box raises CheckedChanged only when its value actually changes, so a box that is
            ' already checked does not send visibility to the chart again here.
            .chkRH.Checked = True
            .chkTEMPERATURE.Checked = True
            .chkDEWPOINT.Checked = True
            .chkFROSTPOINT.Checked = True
            .chkWATERACT.Checked = True
            .chkABSHUM.Checked = True
            .chkWETBULB.Checked = True
            .chkENTHALPY.Checked = True
            .chkWVP.Checked = True
            .chkWVPICE.Checked = True
        End With

    End Sub
    ''' <summary>
    ''' Each measurement checkbox owns one fixed chart channel index: RH 0, temperature 1, dew point
    ''' 2, frost point 3, water activity 4, absolute humidity 5, wet bulb 6, enthalpy 7, WVP 8, WVP
    ''' ice 9. Visibility and the legend entry are always set together, so a hidden channel never
    ''' keeps its legend line.
    ''' </summary>
    Private Sub chkRH_CheckedChanged(sender As Object, e As EventArgs) Handles chkRH.CheckedChanged
        '=========================================================================================================================
        '-- displays RH data in chart
        '=========================================================================================================================
        If chkRH.Checked = True Then
            frmMAIN.Chart.SetChannelVisible(0, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(0, True)
        Else
            frmMAIN.Chart.SetChannelVisible(0, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(0, False)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as chkRH, applied to channel 1.
    ''' </summary>
    Private Sub chkTEMPERATURE_CheckedChanged(sender As Object, e As EventArgs) Handles chkTEMPERATURE.CheckedChanged
        '=========================================================================================================================
        '-- displays temperature data in chart
        '=========================================================================================================================
        If chkTEMPERATURE.Checked = True Then
            frmMAIN.Chart.SetChannelVisible(1, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(1, True)
        Else
            frmMAIN.Chart.SetChannelVisible(1, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(1, False)
        End If
    End Sub

    ''' <summary>
    ''' Index 0 returns to autoscale with both ends of the axis allowed to adjust. Index 1 turns
    ''' autoscale off and seeds the manual boxes from the axis the chart currently shows, so manual
    ''' scaling starts from the visible range rather than from empty boxes.
    ''' </summary>
    Private Sub comboSCALETO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboSCALETO.SelectedIndexChanged
        '=========================================================================================================================
        '-- option that sets the scaling Y axis to either autoscale or manual input max/min.
        '=========================================================================================================================
        frmMAIN.Chart.BeginUpdate()

        Select Case comboSCALETO.SelectedIndex
            Case 0
                Me.panelSCALEY.Visible = False
                frmMAIN.Chart.AutoScaleEnabled = True
                frmMAIN.Chart.AutoScaleMaxAdjustEnabled = True
                frmMAIN.Chart.AutoScaleMinAdjustEnabled = True
            Case 1
                frmMAIN.Chart.AutoScaleEnabled = False
                ' CInt rounds to the nearest whole number and sends halves to the even neighbour,
                ' so 47.5 shows as 48 and 46.5 as 46. Assigning this text fires
                ' txtYMAX_TextChanged before txtYMIN is filled, so that first call pairs the new
                ' maximum with whatever minimum text the box still held.
                txtYMAX.Text = CInt(frmMAIN.Chart.YAxisMax)
                txtYMIN.Text = CInt(frmMAIN.Chart.YAxisMin)
                Me.panelSCALEY.Visible = True
        End Select

        ' EndUpdate runs for every index, including -1 or any value other than 0 and 1, so the
        ' BeginUpdate above is always matched.
        frmMAIN.Chart.EndUpdate()

    End Sub

    ''' <summary>
    ''' Both boxes are read on every change, so editing either one sends the current minimum and
    ''' maximum pair as text. Any exception from the chart, for example while a box is empty or only
    ''' partly typed, is dropped without a message, and the next keystroke tries again.
    ''' </summary>
    Private Sub txtYMAX_TextChanged(sender As Object, e As EventArgs) Handles txtYMAX.TextChanged
        '=========================================================================================================================
        '-- max y-value for chart.
        '=========================================================================================================================
        Try
            frmMAIN.Chart.SetYAxisMinMax(Me.txtYMIN.Text, Me.txtYMAX.Text)
            frmMAIN.Chart.RepaintAll()
        Catch ex As Exception
            '-- supress any errors
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of txtYMAX_TextChanged; both handlers pass the minimum first and the maximum second.
    ''' </summary>
    Private Sub txtYMIN_TextChanged(sender As Object, e As EventArgs) Handles txtYMIN.TextChanged
        '=========================================================================================================================
        '-- min y-value for chart.
        '=========================================================================================================================
        Try
            frmMAIN.Chart.SetYAxisMinMax(Me.txtYMIN.Text, Me.txtYMAX.Text)
            frmMAIN.Chart.RepaintAll()
        Catch ex As Exception
            '-- supress any errors
        End Try

    End Sub

    ''' <summary>
    ''' Hide keeps the form instance and its controls alive, so ChartInterval and every checkbox and
    ''' combo choice are still in place the next time the form is shown.
    ''' </summary>
    Private Sub btnCLOSE_Click(sender As Object, e As EventArgs) Handles btnCLOSE.Click
        '=========================================================================================================================
        '-- closes the form
        '=========================================================================================================================
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Copies the checkbox state straight into the chart's RestoreXYAxisOnPlotMode flag. Nothing
    ''' here sets this box at load and Show all and Hide all skip it, so the chart keeps its own
    ''' setting until the box is first toggled.
    ''' </summary>
    Private Sub chkRESTOREXY_CheckedChanged(sender As Object, e As EventArgs) Handles chkRESTOREXY.CheckedChanged
        '=========================================================================================================================
        '-- sets the setting to restore the XY axis of the chart every time you are in plot mode.
        '=========================================================================================================================
        If chkRESTOREXY.Checked = True Then
            frmMAIN.Chart.RestoreXYAxisOnPlotMode = True
        Else
            frmMAIN.Chart.RestoreXYAxisOnPlotMode = False
        End If
    End Sub

    ''' <summary>
    ''' Maps the list position to seconds as 0→2, 1→10, 2→30 and 3→60. An index outside 0 to 3, such
    ''' as -1 when nothing is selected, leaves ChartInterval at its previous value, and the label is
    ''' still rewritten from that value.
    ''' </summary>
    Private Sub comboUPDATERATE_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboUPDATERATE.SelectedIndexChanged
        '=========================================================================================================================
        '-- sets the rate at which the chart updates
        '=========================================================================================================================
        Select Case comboUPDATERATE.SelectedIndex
            Case 0
                ChartInterval = 2
            Case 1
                ChartInterval = 10
            Case 2
                ChartInterval = 30
            Case 3
                ChartInterval = 60
        End Select

        ' Only 60 is worded as a minute and every other value is shown in seconds, so index 2
        ' gives "30 SECONDS" while index 3 gives "1 MINUTE".
        If ChartInterval <> 60 Then
            frmMAIN.lblUPDATERATE.Text = ChartInterval & " SECONDS"
        Else
            frmMAIN.lblUPDATERATE.Text = "1 MINUTE"
        End If
    End Sub

    ''' <summary>
    ''' Opens the help file named by the main form's HelpProvider1. HelpNavigator.TopicId makes the
    ''' final string argument a topic id rather than a keyword or index entry.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        '=========================================================================================================================
        '-- pulls up help
        '=========================================================================================================================
        Help.ShowHelp(Me, frmMAIN.HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "135")
    End Sub

    Private Sub btnRESETCHART_Click(sender As Object, e As EventArgs) Handles btnRESETCHART.Click
        '=========================================================================================================================
        '-- resets the chart and values
        '=========================================================================================================================
        Dim ANSWER As MsgBoxResult

        ' MsgBoxStyle values are flags, so adding Question and YesNo shows a question icon with
        ' Yes and No buttons. Any answer other than Yes leaves the chart untouched.
        ANSWER = MsgBox("Resetting the chart will clear it of ALL data." & vbCr _
                                     & vbCr & "Click yes to reset the chart or no to cancel.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Reset chart")

        If ANSWER = MsgBoxResult.Yes Then
            '-- so clear the data
            For i = 1 To 2
                ' Each of the two passes calls ClearData and then frmMAIN.InitChart, in that
                ' order, so the chart is initialised again after it is cleared rather than before.
                Call frmMAIN.Chart.ClearData()
                Call frmMAIN.InitChart()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as chkRH, applied to channel 2.
    ''' </summary>
    Private Sub chkDEWPOINT_CheckedChanged(sender As Object, e As EventArgs) Handles chkDEWPOINT.CheckedChanged
        '=========================================================================================================================
        '-- displays dew point data in chart
        '=========================================================================================================================
        If chkDEWPOINT.Checked = True Then
            frmMAIN.Chart.SetChannelVisible(2, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(2, True)
        Else
            frmMAIN.Chart.SetChannelVisible(2, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(2, False)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as chkRH, applied to channel 3.
    ''' </summary>
    Private Sub chkFROSTPOINT_CheckedChanged(sender As Object, e As EventArgs) Handles chkFROSTPOINT.CheckedChanged
        '=========================================================================================================================
        '-- displays frost point data in chart
        '=========================================================================================================================
        If chkFROSTPOINT.Checked = True Then
            frmMAIN.Chart.SetChannelVisible(3, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(3, True)
        Else
            frmMAIN.Chart.SetChannelVisible(3, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(3, False)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as chkRH, applied to channel 4.
    ''' </summary>
    Private Sub chkWATERACT_CheckedChanged(sender As Object, e As EventArgs) Handles chkWATERACT.CheckedChanged
        '=========================================================================================================================
        '-- displays water activity data in chart
        '=========================================================================================================================
        If chkWATERACT.Checked = True Then
            frmMAIN.Chart.SetChannelVisible(4, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(4, True)
        Else
            frmMAIN.Chart.SetChannelVisible(4, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(4, False)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as chkRH, applied to channel 5.
    ''' </summary>
    Private Sub chkABSHUM_CheckedChanged(sender As Object, e As EventArgs) Handles chkABSHUM.CheckedChanged
        '=========================================================================================================================
        '-- displays absolute humidity data in chart
        '=========================================================================================================================
        If chkABSHUM.Checked = True Then
            frmMAIN.Chart.SetChannelVisible(5, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(5, True)
        Else
            frmMAIN.Chart.SetChannelVisible(5, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(5, False)
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as chkRH, applied to channel 6.
    ''' </summary>
    Private Sub chkWETBULB_CheckedChanged(sender As Object, e As EventArgs) Handles chkWETBULB.CheckedChanged
        '=========================================================================================================================
        '-- displays wet bulb temperature data in chart
        '=========================================================================================================================
        If chkWETBULB.Checked = True Then
            frmMAIN.Chart.SetChannelVisible(6, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(6, True)
        Else
            frmMAIN.Chart.SetChannelVisible(6, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(6, False)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as chkRH, applied to channel 7.
    ''' </summary>
    Private Sub chkENTHALPY_CheckedChanged(sender As Object, e As EventArgs) Handles chkENTHALPY.CheckedChanged
        '=========================================================================================================================
        '-- displays enthalpy data in chart
        '=========================================================================================================================
        If chkENTHALPY.Checked = True Then
            frmMAIN.Chart.SetChannelVisible(7, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(7, True)
        Else
            frmMAIN.Chart.SetChannelVisible(7, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(7, False)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as chkRH, applied to channel 8.
    ''' </summary>
    Private Sub chkWVP_CheckedChanged(sender As Object, e As EventArgs) Handles chkWVP.CheckedChanged
        '=========================================================================================================================
        '-- displays WVP (water) data in chart
        '=========================================================================================================================
        If chkWVP.Checked = True Then
            frmMAIN.Chart.SetChannelVisible(8, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(8, True)
        Else
            frmMAIN.Chart.SetChannelVisible(8, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(8, False)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as chkRH, applied to channel 9, the highest channel index this form sets.
    ''' </summary>
    Private Sub chkWVPICE_CheckedChanged(sender As Object, e As EventArgs) Handles chkWVPICE.CheckedChanged
        '=========================================================================================================================
        '-- displays WVP (ice) data in chart
        '=========================================================================================================================
        If chkWVPICE.Checked = True Then
            frmMAIN.Chart.SetChannelVisible(9, True)
            frmMAIN.Chart.SetChannelVisibleInLegend(9, True)
        Else
            frmMAIN.Chart.SetChannelVisible(9, False)
            frmMAIN.Chart.SetChannelVisibleInLegend(9, False)
        End If
    End Sub

    ''' <summary>
    ''' Changes only the checkboxes and lets each box's CheckedChanged handler show its own channel,
    ''' so the per-box channel mapping lives in one place. Me.Controls holds only controls placed
    ''' directly on the form, so a checkbox inside a panel or group box is not reached by this loop,
    ''' and a box that is already checked raises no event.
    ''' </summary>
    Private Sub btnSHOWALL_Click(sender As Object, e As EventArgs) Handles btnSHOWALL.Click
        '=========================================================================================================================
        '-- displays all data in chart
        '=========================================================================================================================
        Dim c As CheckBox

        For Each ctrWhichControl As System.Windows.Forms.Control In Me.Controls
            If TypeOf ctrWhichControl Is CheckBox Then
                ' The TypeOf test above guarantees that this implicit cast from Control to
                ' CheckBox succeeds.
                c = ctrWhichControl

                '-- because the chkRESTOREXY is the only other checkbox, it should be ignored so that it keeps its properties
                If c.Name <> "chkRESTOREXY" Then
                    c.Checked = True
                End If

            End If
        Next
    End Sub

    ''' <summary>
    ''' Walks the controls the same way as btnSHOWALL_Click but sets Checked to False. Every channel
    ''' and its legend entry is therefore hidden through the per-box handlers, while chkRESTOREXY is
    ''' left as it was.
    ''' </summary>
    Private Sub btnHIDEALL_Click(sender As Object, e As EventArgs) Handles btnHIDEALL.Click
        '=========================================================================================================================
        '-- hides all data in chart
        '=========================================================================================================================
        Dim c As CheckBox

        For Each ctrWhichControl As System.Windows.Forms.Control In Me.Controls
            If TypeOf ctrWhichControl Is CheckBox Then
                c = ctrWhichControl

                '-- because the chkRESTOREXY is the only other checkbox, it should be ignored so that it keeps its properties
                If c.Name <> "chkRESTOREXY" Then
                    ' Unchecking a box that is already clear raises no CheckedChanged, so channels
                    ' that are already hidden are not sent to the chart again.
                    c.Checked = False
                End If

            End If

        Next

    End Sub
End Class
