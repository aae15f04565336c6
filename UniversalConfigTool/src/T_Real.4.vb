Imports System.Runtime.CompilerServices

Namespace UniversalConfigTool
Partial Public Class T_Real
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each Timer1 tick and copies the shared real-time state into this window. In order,
    ''' it sends any pending read requests, turns checked output boxes into OutputChange calls, and
    ''' refreshes names and units. It then writes readings, the input, output and flag LEDs, and the
    ''' voltage outputs, and finally the math values and registers when the device has the math
    ''' feature. Each section is bounded by a count on CurrentDevice, so a device reporting MaxFlow
    ''' = 3 touches only the flow controls with suffixes 0, 1 and 2 and leaves the others with
    ''' whatever text they already had.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is stopped for the whole body and restarted only at its end. A slow pass, with
        ' hundreds of label writes plus up to three requests, therefore cannot overlap another
        ' tick. The next tick comes one full interval after the body finishes rather than one
        ' interval after it started, so the real refresh period is the interval plus the time this
        ' handler takes.
        Timer1.Enabled = False
        ' From here on, any runtime error makes execution continue at the next statement instead
        ' of leaving the handler. Examples are an index past the end of a RealTime array, a
        ' failing call on fComms, or an error raised inside a called method. Only that one
        ' statement is lost, and the last statement that re-enables the timer is still reached, so
        ' one bad value never stops polling.
        On Error Resume Next
        ' The info group box is shown while the link is online or while ComChannel equals 3, and
        ' hidden otherwise. This runs before the online test below, so the box is updated on every
        ' tick, even when nothing else is. VB's Or evaluates both sides, so both fComms properties
        ' are read each time.
        GroupBoxInfo.Visible = fComms.OnLine Or fComms.ComChannel = 3
        ' Everything else needs both a live connection and FocusOnMe. When either is false the
        ' whole refresh is skipped and every control keeps the last value it was given. An offline
        ' or unfocused form therefore shows stale readings, not cleared ones, and pending request
        ' flags stay raised until the next tick that passes this test.
        If fComms.OnLine = True AndAlso FocusOnMe = True Then
            ' Device information is refreshed first on each pass, before any request is sent or
            ' any control is read. The sections below therefore see whatever state
            ' UpdateDeviceInfo leaves for this pass, including the counts on CurrentDevice that
            ' bound every block.
            UpdateDeviceInfo()
            ' Each pending-request flag is cleared before its request goes out. One raised flag
            ' then yields exactly one request, even if the request itself raises an error that is
            ' resumed past. The matching button is enabled again only afterwards, so it stays
            ' unusable until the request has been handed to fComms.
            If UpdateAnFlag Then
                UpdateAnFlag = False
                ' The argument 15 is passed through as is; what it selects is decided inside
                ' UpdateAnalogRequest.
                fComms.UpdateAnalogRequest(15)
                ' Re-enabling here, inside the flag block, means the button comes back only on a
                ' tick that actually sent the request, not on every tick.
                UpdateANBut.Enabled = True
            End If

            ' Same one-shot pattern as the analog request: clear the flag, send the request, then
            ' give the button back.
            If Update1WFlag Then
                Update1WFlag = False
                fComms.Update1WRequest()
                Update1WBut.Enabled = True
            End If

            ' Same pattern again for the MB request. The three flags are independent, so a tick
            ' with all three raised sends the analog, 1W and MB requests in that order, all before
            ' any display work starts.
            If UpdateMBFlag Then
                UpdateMBFlag = False
                fComms.UpdateMBRequest()
                UpdateMBBut.Enabled = True
            End If

            ' The output check boxes work as one-shot commands rather than as a held state. A
            ' checked box calls OutputChange with its zero-based index and is unchecked at once,
            ' so it is seen as checked for at most one tick. With OutputNum = 4 only boxes 0 to 3
            ' are polled, and a checked box 4 or 5 stays checked without effect.
            If CurrentDevice.OutputNum >= 1 Then
                ' Only the Checked state triggers a change, so a box left Indeterminate is ignored
                ' by this and every following output block.
                If _CheckCambiarEstado_0.CheckState() = CheckState.Checked Then
                    OutputChange(0)
                    ' Unchecking right after the call is what makes the command fire once; without
                    ' it, OutputChange(0) would run again on every tick for as long as the box
                    ' stayed checked.
                    _CheckCambiarEstado_0.CheckState = CheckState.Unchecked
                End If
            End If
            ' Each further block raises the OutputNum threshold by one and the index by one. Box n
            ' is polled only when OutputNum is at least n + 1, so six boxes are the most this
            ' handler serves.
            If CurrentDevice.OutputNum >= 2 Then
                If _CheckCambiarEstado_1.CheckState = CheckState.Checked Then
                    OutputChange(1)
                    _CheckCambiarEstado_1.CheckState = CheckState.Unchecked
                End If
            End If
            If CurrentDevice.OutputNum >= 3 Then
                If _CheckCambiarEstado_2.CheckState = CheckState.Checked Then
                    OutputChange(2)
                    _CheckCambiarEstado_2.CheckState = CheckState.Unchecked
                End If
            End If
            If CurrentDevice.OutputNum >= 4 Then
                If _CheckCambiarEstado_3.CheckState = CheckState.Checked Then
                    OutputChange(3)
                    _CheckCambiarEstado_3.CheckState = CheckState.Unchecked
                End If
            End If
            If CurrentDevice.OutputNum >= 5 Then
                If _CheckCambiarEstado_4.CheckState = CheckState.Checked Then
                    OutputChange(4)
                    _CheckCambiarEstado_4.CheckState = CheckState.Unchecked
                End If
            End If
            ' Last output box, index 5. It is reached only when OutputNum is 6 or more.
            If CurrentDevice.OutputNum >= 6 Then
                If _CheckCambiarEstado_5.CheckState = CheckState.Checked Then
                    OutputChange(5)
                    _CheckCambiarEstado_5.CheckState = CheckState.Unchecked
                End If
            End If
            ' Digital input names are copied from RealTime.DIGName only when the label text
            ' differs, so a steady name causes no write. MaxDI sets how many of the eight labels
            ' follow their names; with MaxDI = 3 only labels 0, 1 and 2 are maintained.
            If CurrentDevice.MaxDI >= 1 Then
                If _Label_DIG_Name_0.Text <> RealTime.DIGName(0) Then _Label_DIG_Name_0.Text = RealTime.DIGName(0)
            End If
            If CurrentDevice.MaxDI >= 2 Then
                If _Label_DIG_Name_1.Text <> RealTime.DIGName(1) Then _Label_DIG_Name_1.Text = RealTime.DIGName(1)
            End If
            If CurrentDevice.MaxDI >= 3 Then
                If _Label_DIG_Name_2.Text <> RealTime.DIGName(2) Then _Label_DIG_Name_2.Text = RealTime.DIGName(2)
            End If
            If CurrentDevice.MaxDI >= 4 Then
                If _Label_DIG_Name_3.Text <> RealTime.DIGName(3) Then _Label_DIG_Name_3.Text = RealTime.DIGName(3)
            End If
            ' Device ID 5 is singled out. For it, the labels with index 4 and 5 are never written,
            ' whatever MaxDI says, while labels 6 and 7 still are. For ID 5 with MaxDI = 8, the
            ' refreshed labels are 0, 1, 2, 3, 6 and 7, and labels 4 and 5 keep the text they had.
            If CurrentDevice.ID <> 5 Then
                If CurrentDevice.MaxDI >= 5 Then
                    If _Label_DIG_Name_4.Text <> RealTime.DIGName(4) Then _Label_DIG_Name_4.Text = RealTime.DIGName(4)
                End If
                If CurrentDevice.MaxDI >= 6 Then
                    If _Label_DIG_Name_5.Text <> RealTime.DIGName(5) Then _Label_DIG_Name_5.Text = RealTime.DIGName(5)
                End If
            End If
            ' These two checks sit outside the ID 5 exception, so they depend on MaxDI alone.
            If CurrentDevice.MaxDI >= 7 Then
                If _Label_DIG_Name_6.Text <> RealTime.DIGName(6) Then _Label_DIG_Name_6.Text = RealTime.DIGName(6)
            End If
            If CurrentDevice.MaxDI >= 8 Then
                If _Label_DIG_Name_7.Text <> RealTime.DIGName(7) Then _Label_DIG_Name_7.Text = RealTime.DIGName(7)
            End If

            ' Counter (total) names use the same MaxFlow count as the flow names and readings
            ' below. For every flow channel that is maintained, the total label and the flow label
            ' are therefore kept together. With MaxFlow = 0 none of the eight are touched.
            If CurrentDevice.MaxFlow >= 1 Then
                If _Label_CNT_Name_0.Text <> RealTime.TotalName(0) Then
                    _Label_CNT_Name_0.Text = RealTime.TotalName(0)
                End If
            End If
            If CurrentDevice.MaxFlow >= 2 Then
                If _Label_CNT_Name_1.Text <> RealTime.TotalName(1) Then
                    _Label_CNT_Name_1.Text = RealTime.TotalName(1)
                End If

            End If
            If CurrentDevice.MaxFlow >= 3 Then
                If _Label_CNT_Name_2.Text <> RealTime.TotalName(2) Then
                    _Label_CNT_Name_2.Text = RealTime.TotalName(2)
                End If

            End If
            If CurrentDevice.MaxFlow >= 4 Then
                If _Label_CNT_Name_3.Text <> RealTime.TotalName(3) Then
                    _Label_CNT_Name_3.Text = RealTime.TotalName(3)
                End If

            End If
            If CurrentDevice.MaxFlow >= 5 Then
                If _Label_CNT_Name_4.Text <> RealTime.TotalName(4) Then
                    _Label_CNT_Name_4.Text = RealTime.TotalName(4)
                End If

            End If
            If CurrentDevice.MaxFlow >= 6 Then
                If _Label_CNT_Name_5.Text <> RealTime.TotalName(5) Then
                    _Label_CNT_Name_5.Text = RealTime.TotalName(5)
                End If

            End If
            If CurrentDevice.MaxFlow >= 7 Then
                If _Label_CNT_Name_6.Text <> RealTime.TotalName(6) Then
                    _Label_CNT_Name_6.Text = RealTime.TotalName(6)
                End If

            End If
            ' Eighth and last counter name, index 7, reached only when MaxFlow is 8 or more.
            If CurrentDevice.MaxFlow >= 8 Then
                If _Label_CNT_Name_7.Text <> RealTime.TotalName(7) Then
                    _Label_CNT_Name_7.Text = RealTime.TotalName(7)
                End If

            End If

            ' Flow name and unit are tested together with Or, which evaluates both comparisons. If
            ' either text differs, both labels are rewritten, so a channel's name and unit always
            ' come from the same pass.
            If CurrentDevice.MaxFlow >= 1 Then
                If _Label_FL_Name_0.Text <> RealTime.FlowName(0) Or _Label_FL_Unit_0.Text <> RealTime.FlowUnit(0) Then
                    _Label_FL_Name_0.Text = RealTime.FlowName(0)
                    _Label_FL_Unit_0.Text = RealTime.FlowUnit(0)
                End If
            End If
            If CurrentDevice.MaxFlow >= 2 Then
                If _Label_FL_Name_1.Text <> RealTime.FlowName(1) Or _Label_FL_Unit_1.Text <> RealTime.FlowUnit(1) Then
                    _Label_FL_Name_1.Text = RealTime.FlowName(1)
                    _Label_FL_Unit_1.Text = RealTime.FlowUnit(1)
                End If
            End If
            If CurrentDevice.MaxFlow >= 3 Then
                If _Label_FL_Name_2.Text <> RealTime.FlowName(2) Or _Label_FL_Unit_2.Text <> RealTime.FlowUnit(2) Then
                    _Label_FL_Name_2.Text = RealTime.FlowName(2)
                    _Label_FL_Unit_2.Text = RealTime.FlowUnit(2)
                End If
            End If
            If CurrentDevice.MaxFlow >= 4 Then
                If _Label_FL_Name_3.Text <> RealTime.FlowName(3) Or _Label_FL_Unit_3.Text <> RealTime.FlowUnit(3) Then
                    _Label_FL_Name_3.Text = RealTime.FlowName(3)
                    _Label_FL_Unit_3.Text = RealTime.FlowUnit(3)
                End If
            End If
            If CurrentDevice.MaxFlow >= 5 Then
                If _Label_FL_Name_4.Text <> RealTime.FlowName(4) Or _Label_FL_Unit_4.Text <> RealTime.FlowUnit(4) Then
                    _Label_FL_Name_4.Text = RealTime.FlowName(4)
                    _Label_FL_Unit_4.Text = RealTime.FlowUnit(4)
                End If
            End If

            If CurrentDevice.MaxFlow >= 6 Then
                If _Label_FL_Name_5.Text <> RealTime.FlowName(5) Or _Label_FL_Unit_5.Text <> RealTime.FlowUnit(5) Then
                    _Label_FL_Name_5.Text = RealTime.FlowName(5)
                    _Label_FL_Unit_5.Text = RealTime.FlowUnit(5)
                End If
            End If

            If CurrentDevice.MaxFlow >= 7 Then
                If _Label_FL_Name_6.Text <> RealTime.FlowName(6) Or _Label_FL_Unit_6.Text <> RealTime.FlowUnit(6) Then
                    _Label_FL_Name_6.Text = RealTime.FlowName(6)
                    _Label_FL_Unit_6.Text = RealTime.FlowUnit(6)
                End If
            End If

            ' Eighth flow slot. Flow, counter name and counter value sections all stop at index 7,
            ' so a MaxFlow above 8 still shows eight channels.
            If CurrentDevice.MaxFlow >= 8 Then
                If _Label_FL_Name_7.Text <> RealTime.FlowName(7) Or _Label_FL_Unit_7.Text <> RealTime.FlowUnit(7) Then
                    _Label_FL_Name_7.Text = RealTime.FlowName(7)
                    _Label_FL_Unit_7.Text = RealTime.FlowUnit(7)
                End If
            End If

            ' 1-Wire probe labels follow MaxOneW in the same way. The outer test skips the whole
            ' group for a count of zero or less, and the inner thresholds pick how many of the
            ' eight probe slots are refreshed. MaxOneW = 2 updates probes 0 and 1 only.
            If CurrentDevice.MaxOneW > 0 Then
                If CurrentDevice.MaxOneW >= 1 Then
                    If _Label_PB_Name_0.Text <> RealTime.OneWireName(0) Or _Label_PB_Unit_0.Text <> RealTime.OneWireUnit(0) Then
                        _Label_PB_Name_0.Text = RealTime.OneWireName(0)
                        _Label_PB_Unit_0.Text = RealTime.OneWireUnit(0)
                    End If
                End If
                If CurrentDevice.MaxOneW >= 2 Then
                    If _Label_PB_Name_1.Text <> RealTime.OneWireName(1) Or _Label_PB_Unit_1.Text <> RealTime.OneWireUnit(1) Then
                        _Label_PB_Name_1.Text = RealTime.OneWireName(1)
                        _Label_PB_Unit_1.Text = RealTime.OneWireUnit(1)
                    End If
                End If
                If CurrentDevice.MaxOneW >= 3 Then
                    If _Label_PB_Name_2.Text <> RealTime.OneWireName(2) Or _Label_PB_Unit_2.Text <> RealTime.OneWireUnit(2) Then
                        _Label_PB_Name_2.Text = RealTime.OneWireName(2)
                        _Label_PB_Unit_2.Text = RealTime.OneWireUnit(2)
                    End If
                End If
                If CurrentDevice.MaxOneW >= 4 Then
                    If _Label_PB_Name_3.Text <> RealTime.OneWireName(3) Or _Label_PB_Unit_3.Text <> RealTime.OneWireUnit(3) Then
                        _Label_PB_Name_3.Text = RealTime.OneWireName(3)
                        _Label_PB_Unit_3.Text = RealTime.OneWireUnit(3)
                    End If
                End If
                If CurrentDevice.MaxOneW >= 5 Then
                    If _Label_PB_Name_4.Text <> RealTime.OneWireName(4) Or _Label_PB_Unit_4.Text <> RealTime.OneWireUnit(4) Then
                        _Label_PB_Name_4.Text = RealTime.OneWireName(4)
                        _Label_PB_Unit_4.Text = RealTime.OneWireUnit(4)
                    End If
                End If
                If CurrentDevice.MaxOneW >= 6 Then
                    If _Label_PB_Name_5.Text <> RealTime.OneWireName(5) Or _Label_PB_Unit_5.Text <> RealTime.OneWireUnit(5) Then
                        _Label_PB_Name_5.Text = RealTime.OneWireName(5)
                        _Label_PB_Unit_5.Text = RealTime.OneWireUnit(5)
                    End If
                End If
                If CurrentDevice.MaxOneW >= 7 Then
                    If _Label_PB_Name_6.Text <> RealTime.OneWireName(6) Or _Label_PB_Unit_6.Text <> RealTime.OneWireUnit(6) Then
                        _Label_PB_Name_6.Text = RealTime.OneWireName(6)
                        _Label_PB_Unit_6.Text = RealTime.OneWireUnit(6)
                    End If
                End If
                ' Last probe name slot. As with the flows, counts above 8 behave as 8.
                If CurrentDevice.MaxOneW >= 8 Then
                    If _Label_PB_Name_7.Text <> RealTime.OneWireName(7) Or _Label_PB_Unit_7.Text <> RealTime.OneWireUnit(7) Then
                        _Label_PB_Name_7.Text = RealTime.OneWireName(7)
                        _Label_PB_Unit_7.Text = RealTime.OneWireUnit(7)
                    End If
                End If
            End If

            ' Analog names and units have only four slots, and no threshold above 4 is tested, so
            ' a MaxAI of 6 updates the same four labels as a MaxAI of 4.
            If CurrentDevice.MaxAI > 0 Then
                If CurrentDevice.MaxAI >= 1 Then
                    If _Label_AN_Name_0.Text <> RealTime.AnalogName(0) Or _Label_AN_Unit_0.Text <> RealTime.AnalogUnit(0) Then
                        _Label_AN_Name_0.Text = RealTime.AnalogName(0)
                        _Label_AN_Unit_0.Text = RealTime.AnalogUnit(0)
                    End If
                End If
                If CurrentDevice.MaxAI >= 2 Then
                    If _Label_AN_Name_1.Text <> RealTime.AnalogName(1) Or _Label_AN_Unit_1.Text <> RealTime.AnalogUnit(1) Then
                        _Label_AN_Name_1.Text = RealTime.AnalogName(1)
                        _Label_AN_Unit_1.Text = RealTime.AnalogUnit(1)
                    End If
                End If
                If CurrentDevice.MaxAI >= 3 Then
                    If _Label_AN_Name_2.Text <> RealTime.AnalogName(2) Or _Label_AN_Unit_2.Text <> RealTime.AnalogUnit(2) Then
                        _Label_AN_Name_2.Text = RealTime.AnalogName(2)
                        _Label_AN_Unit_2.Text = RealTime.AnalogUnit(2)
                    End If
                End If
                If CurrentDevice.MaxAI >= 4 Then
                    If _Label_AN_Name_3.Text <> RealTime.AnalogName(3) Or _Label_AN_Unit_3.Text <> RealTime.AnalogUnit(3) Then
                        _Label_AN_Name_3.Text = RealTime.AnalogName(3)
                        _Label_AN_Unit_3.Text = RealTime.AnalogUnit(3)
                    End If
                End If
            End If

            ' The device ID chooses which extension layout is maintained. IDs 2, 10, 14 and 16 get
            ' up to 32 MODBUS name and unit pairs, bounded by MaxMB. IDs 6, 7, 9, 11, 15 and 17
            ' get 128 module slots through PrintExp. Any other ID gets neither, so those controls
            ' keep their previous text.
            Select Case CurrentDevice.ID
                Case 2, 10, 14, 16

                    ' Unlike the other sections, MODBUS names and units are compared and written
                    ' separately. A changed unit rewrites only the unit label and leaves the name
                    ' label alone, and the reverse holds too.
                    If CurrentDevice.MaxMB >= 1 Then
                        If _Label_MB_Name_0.Text <> RealTime.MODBUSName(0) Then
                            _Label_MB_Name_0.Text = RealTime.MODBUSName(0)
                        End If
                        If _Label_MB_Unit_0.Text <> RealTime.MODBUSUnit(0) Then
                            _Label_MB_Unit_0.Text = RealTime.MODBUSUnit(0)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 2 Then
                        If _Label_MB_Name_1.Text <> RealTime.MODBUSName(1) Then
                            _Label_MB_Name_1.Text = RealTime.MODBUSName(1)
                        End If
                        If _Label_MB_Unit_1.Text <> RealTime.MODBUSUnit(1) Then
                            _Label_MB_Unit_1.Text = RealTime.MODBUSUnit(1)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 3 Then
                        If _Label_MB_Name_2.Text <> RealTime.MODBUSName(2) Then
                            _Label_MB_Name_2.Text = RealTime.MODBUSName(2)
                        End If
                        If _Label_MB_Unit_2.Text <> RealTime.MODBUSUnit(2) Then
                            _Label_MB_Unit_2.Text = RealTime.MODBUSUnit(2)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 4 Then
                        If _Label_MB_Name_3.Text <> RealTime.MODBUSName(3) Then
                            _Label_MB_Name_3.Text = RealTime.MODBUSName(3)
                        End If
                        If _Label_MB_Unit_3.Text <> RealTime.MODBUSUnit(3) Then
                            _Label_MB_Unit_3.Text = RealTime.MODBUSUnit(3)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 5 Then
                        If _Label_MB_Name_4.Text <> RealTime.MODBUSName(4) Then
                            _Label_MB_Name_4.Text = RealTime.MODBUSName(4)
                        End If
                        If _Label_MB_Unit_4.Text <> RealTime.MODBUSUnit(4) Then
                            _Label_MB_Unit_4.Text = RealTime.MODBUSUnit(4)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 6 Then
                        If _Label_MB_Name_5.Text <> RealTime.MODBUSName(5) Then
                            _Label_MB_Name_5.Text = RealTime.MODBUSName(5)
                        End If
                        If _Label_MB_Unit_5.Text <> RealTime.MODBUSUnit(5) Then
                            _Label_MB_Unit_5.Text = RealTime.MODBUSUnit(5)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 7 Then
                        If _Label_MB_Name_6.Text <> RealTime.MODBUSName(6) Then
                            _Label_MB_Name_6.Text = RealTime.MODBUSName(6)
                        End If
                        If _Label_MB_Unit_6.Text <> RealTime.MODBUSUnit(6) Then
                            _Label_MB_Unit_6.Text = RealTime.MODBUSUnit(6)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 8 Then
                        If _Label_MB_Name_7.Text <> RealTime.MODBUSName(7) Then
                            _Label_MB_Name_7.Text = RealTime.MODBUSName(7)
                        End If
                        If _Label_MB_Unit_7.Text <> RealTime.MODBUSUnit(7) Then
                            _Label_MB_Unit_7.Text = RealTime.MODBUSUnit(7)
                        End If
                    End If

                    ' The count keeps going past eight. MaxMB = 12, for example, maintains slots 0
                    ' through 11 and leaves 12 through 31 untouched.
                    If CurrentDevice.MaxMB >= 9 Then
                        If _Label_MB_Name_8.Text <> RealTime.MODBUSName(8) Then
                            _Label_MB_Name_8.Text = RealTime.MODBUSName(8)
                        End If
                        If _Label_MB_Unit_8.Text <> RealTime.MODBUSUnit(8) Then
                            _Label_MB_Unit_8.Text = RealTime.MODBUSUnit(8)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 10 Then
                        If _Label_MB_Name_9.Text <> RealTime.MODBUSName(9) Then
                            _Label_MB_Name_9.Text = RealTime.MODBUSName(9)
                        End If
                        If _Label_MB_Unit_9.Text <> RealTime.MODBUSUnit(9) Then
                            _Label_MB_Unit_9.Text = RealTime.MODBUSUnit(9)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 11 Then
                        If _Label_MB_Name_10.Text <> RealTime.MODBUSName(10) Then
                            _Label_MB_Name_10.Text = RealTime.MODBUSName(10)
                        End If
                        If _Label_MB_Unit_10.Text <> RealTime.MODBUSUnit(10) Then
                            _Label_MB_Unit_10.Text = RealTime.MODBUSUnit(10)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 12 Then
                        If _Label_MB_Name_11.Text <> RealTime.MODBUSName(11) Then
                            _Label_MB_Name_11.Text = RealTime.MODBUSName(11)
                        End If
                        If _Label_MB_Unit_11.Text <> RealTime.MODBUSUnit(11) Then
                            _Label_MB_Unit_11.Text = RealTime.MODBUSUnit(11)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 13 Then
                        If _Label_MB_Name_12.Text <> RealTime.MODBUSName(12) Then
                            _Label_MB_Name_12.Text = RealTime.MODBUSName(12)
                        End If
                        If _Label_MB_Unit_12.Text <> RealTime.MODBUSUnit(12) Then
                            _Label_MB_Unit_12.Text = RealTime.MODBUSUnit(12)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 14 Then
                        If _Label_MB_Name_13.Text <> RealTime.MODBUSName(13) Then
                            _Label_MB_Name_13.Text = RealTime.MODBUSName(13)
                        End If
                        If _Label_MB_Unit_13.Text <> RealTime.MODBUSUnit(13) Then
                            _Label_MB_Unit_13.Text = RealTime.MODBUSUnit(13)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 15 Then
                        If _Label_MB_Name_14.Text <> RealTime.MODBUSName(14) Then
                            _Label_MB_Name_14.Text = RealTime.MODBUSName(14)
                        End If
                        If _Label_MB_Unit_14.Text <> RealTime.MODBUSUnit(14) Then
                            _Label_MB_Unit_14.Text = RealTime.MODBUSUnit(14)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 16 Then
                        If _Label_MB_Name_15.Text <> RealTime.MODBUSName(15) Then
                            _Label_MB_Name_15.Text = RealTime.MODBUSName(15)
                        End If
                        If _Label_MB_Unit_15.Text <> RealTime.MODBUSUnit(15) Then
                            _Label_MB_Unit_15.Text = RealTime.MODBUSUnit(15)
                        End If
                    End If

                    ' Slots 16 onward need MaxMB of 17 or more. The suffix on each control always
                    ' equals the index into RealTime.MODBUSName and MODBUSUnit.
                    If CurrentDevice.MaxMB >= 17 Then
                        If _Label_MB_Name_16.Text <> RealTime.MODBUSName(16) Then
                            _Label_MB_Name_16.Text = RealTime.MODBUSName(16)
                        End If
                        If _Label_MB_Unit_16.Text <> RealTime.MODBUSUnit(16) Then
                            _Label_MB_Unit_16.Text = RealTime.MODBUSUnit(16)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 18 Then
                        If _Label_MB_Name_17.Text <> RealTime.MODBUSName(17) Then
                            _Label_MB_Name_17.Text = RealTime.MODBUSName(17)
                        End If
                        If _Label_MB_Unit_17.Text <> RealTime.MODBUSUnit(17) Then
                            _Label_MB_Unit_17.Text = RealTime.MODBUSUnit(17)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 19 Then
                        If _Label_MB_Name_18.Text <> RealTime.MODBUSName(18) Then
                            _Label_MB_Name_18.Text = RealTime.MODBUSName(18)
                        End If
                        If _Label_MB_Unit_18.Text <> RealTime.MODBUSUnit(18) Then
                            _Label_MB_Unit_18.Text = RealTime.MODBUSUnit(18)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 20 Then
                        If _Label_MB_Name_19.Text <> RealTime.MODBUSName(19) Then
                            _Label_MB_Name_19.Text = RealTime.MODBUSName(19)
                        End If
                        If _Label_MB_Unit_19.Text <> RealTime.MODBUSUnit(19) Then
                            _Label_MB_Unit_19.Text = RealTime.MODBUSUnit(19)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 21 Then
                        If _Label_MB_Name_20.Text <> RealTime.MODBUSName(20) Then
                            _Label_MB_Name_20.Text = RealTime.MODBUSName(20)
                        End If
                        If _Label_MB_Unit_20.Text <> RealTime.MODBUSUnit(20) Then
                            _Label_MB_Unit_20.Text = RealTime.MODBUSUnit(20)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 22 Then
                        If _Label_MB_Name_21.Text <> RealTime.MODBUSName(21) Then
                            _Label_MB_Name_21.Text = RealTime.MODBUSName(21)
                        End If
                        If _Label_MB_Unit_21.Text <> RealTime.MODBUSUnit(21) Then
                            _Label_MB_Unit_21.Text = RealTime.MODBUSUnit(21)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 23 Then
                        If _Label_MB_Name_22.Text <> RealTime.MODBUSName(22) Then
                            _Label_MB_Name_22.Text = RealTime.MODBUSName(22)
                        End If
                        If _Label_MB_Unit_22.Text <> RealTime.MODBUSUnit(22) Then
                            _Label_MB_Unit_22.Text = RealTime.MODBUSUnit(22)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 24 Then
                        If _Label_MB_Name_23.Text <> RealTime.MODBUSName(23) Then
                            _Label_MB_Name_23.Text = RealTime.MODBUSName(23)
                        End If
                        If _Label_MB_Unit_23.Text <> RealTime.MODBUSUnit(23) Then
                            _Label_MB_Unit_23.Text = RealTime.MODBUSUnit(23)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 25 Then
                        If _Label_MB_Name_24.Text <> RealTime.MODBUSName(24) Then
                            _Label_MB_Name_24.Text = RealTime.MODBUSName(24)
                        End If
                        If _Label_MB_Unit_24.Text <> RealTime.MODBUSUnit(24) Then
                            _Label_MB_Unit_24.Text = RealTime.MODBUSUnit(24)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 26 Then
                        If _Label_MB_Name_25.Text <> RealTime.MODBUSName(25) Then
                            _Label_MB_Name_25.Text = RealTime.MODBUSName(25)
                        End If
                        If _Label_MB_Unit_25.Text <> RealTime.MODBUSUnit(25) Then
                            _Label_MB_Unit_25.Text = RealTime.MODBUSUnit(25)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 27 Then
                        If _Label_MB_Name_26.Text <> RealTime.MODBUSName(26) Then
                            _Label_MB_Name_26.Text = RealTime.MODBUSName(26)
                        End If
                        If _Label_MB_Unit_26.Text <> RealTime.MODBUSUnit(26) Then
                            _Label_MB_Unit_26.Text = RealTime.MODBUSUnit(26)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 28 Then
                        If _Label_MB_Name_27.Text <> RealTime.MODBUSName(27) Then
                            _Label_MB_Name_27.Text = RealTime.MODBUSName(27)
                        End If
                        If _Label_MB_Unit_27.Text <> RealTime.MODBUSUnit(27) Then
                            _Label_MB_Unit_27.Text = RealTime.MODBUSUnit(27)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 29 Then
                        If _Label_MB_Name_28.Text <> RealTime.MODBUSName(28) Then
                            _Label_MB_Name_28.Text = RealTime.MODBUSName(28)
                        End If
                        If _Label_MB_Unit_28.Text <> RealTime.MODBUSUnit(28) Then
                            _Label_MB_Unit_28.Text = RealTime.MODBUSUnit(28)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 30 Then
                        If _Label_MB_Name_29.Text <> RealTime.MODBUSName(29) Then
                            _Label_MB_Name_29.Text = RealTime.MODBUSName(29)
                        End If
                        If _Label_MB_Unit_29.Text <> RealTime.MODBUSUnit(29) Then
                            _Label_MB_Unit_29.Text = RealTime.MODBUSUnit(29)
                        End If
                    End If
                    If CurrentDevice.MaxMB >= 31 Then
                        If _Label_MB_Name_30.Text <> RealTime.MODBUSName(30) Then
                            _Label_MB_Name_30.Text = RealTime.MODBUSName(30)
                        End If
                        If _Label_MB_Unit_30.Text <> RealTime.MODBUSUnit(30) Then
                            _Label_MB_Unit_30.Text = RealTime.MODBUSUnit(30)
                        End If
                    End If
                    ' Last MODBUS slot, index 31. A MaxMB above 32 maintains the same 32 slots.
                    If CurrentDevice.MaxMB >= 32 Then
                        If _Label_MB_Name_31.Text <> RealTime.MODBUSName(31) Then
                            _Label_MB_Name_31.Text = RealTime.MODBUSName(31)
                        End If
                        If _Label_MB_Unit_31.Text <> RealTime.MODBUSUnit(31) Then
                            _Label_MB_Unit_31.Text = RealTime.MODBUSUnit(31)
                        End If
                    End If
                ' Every module slot from 0 to 127 goes to PrintExp on every tick, and this handler
                ' makes no count check. Each call receives the label, data and unit controls of
                ' one slot plus that slot's index. Any limit on how many slots are active must
                ' therefore come from PrintExp itself or from the data it reads.
                Case 6, 7, 9, 11, 15, 17
                    ' Slots are visited in ascending order. If a call raises an error, the
                    ' resume-next handling in this method continues with the next call, so one
                    ' failing slot does not stop the slots after it.
                    PrintExp(_LabelModulo_0, _DataModulo_0, _UnitModulo_0, 0)
                    PrintExp(_LabelModulo_1, _DataModulo_1, _UnitModulo_1, 1)
                    PrintExp(_LabelModulo_2, _DataModulo_2, _UnitModulo_2, 2)
                    PrintExp(_LabelModulo_3, _DataModulo_3, _UnitModulo_3, 3)
                    PrintExp(_LabelModulo_4, _DataModulo_4, _UnitModulo_4, 4)
                    PrintExp(_LabelModulo_5, _DataModulo_5, _UnitModulo_5, 5)
                    PrintExp(_LabelModulo_6, _DataModulo_6, _UnitModulo_6, 6)
                    PrintExp(_LabelModulo_7, _DataModulo_7, _UnitModulo_7, 7)
                    PrintExp(_LabelModulo_8, _DataModulo_8, _UnitModulo_8, 8)
                    PrintExp(_LabelModulo_9, _DataModulo_9, _UnitModulo_9, 9)
                    PrintExp(_LabelModulo_10, _DataModulo_10, _UnitModulo_10, 10)
                    PrintExp(_LabelModulo_11, _DataModulo_11, _UnitModulo_11, 11)
                    PrintExp(_LabelModulo_12, _DataModulo_12, _UnitModulo_12, 12)
                    PrintExp(_LabelModulo_13, _DataModulo_13, _UnitModulo_13, 13)
                    PrintExp(_LabelModulo_14, _DataModulo_14, _UnitModulo_14, 14)
                    PrintExp(_LabelModulo_15, _DataModulo_15, _UnitModulo_15, 15)
                    PrintExp(_LabelModulo_16, _DataModulo_16, _UnitModulo_16, 16)
                    PrintExp(_LabelModulo_17, _DataModulo_17, _UnitModulo_17, 17)
                    PrintExp(_LabelModulo_18, _DataModulo_18, _UnitModulo_18, 18)
                    PrintExp(_LabelModulo_19, _DataModulo_19, _UnitModulo_19, 19)
                    PrintExp(_LabelModulo_20, _DataModulo_20, _UnitModulo_20, 20)
                    PrintExp(_LabelModulo_21, _DataModulo_21, _UnitModulo_21, 21)
                    PrintExp(_LabelModulo_22, _DataModulo_22, _UnitModulo_22, 22)
                    PrintExp(_LabelModulo_23, _DataModulo_23, _UnitModulo_23, 23)
                    PrintExp(_LabelModulo_24, _DataModulo_24, _UnitModulo_24, 24)
                    PrintExp(_LabelModulo_25, _DataModulo_25, _UnitModulo_25, 25)
                    PrintExp(_LabelModulo_26, _DataModulo_26, _UnitModulo_26, 26)
                    PrintExp(_LabelModulo_27, _DataModulo_27, _UnitModulo_27, 27)
                    PrintExp(_LabelModulo_28, _DataModulo_28, _UnitModulo_28, 28)
                    PrintExp(_LabelModulo_29, _DataModulo_29, _UnitModulo_29, 29)
                    PrintExp(_LabelModulo_30, _DataModulo_30, _UnitModulo_30, 30)
                    PrintExp(_LabelModulo_31, _DataModulo_31, _UnitModulo_31, 31)
                    PrintExp(_LabelModulo_32, _DataModulo_32, _UnitModulo_32, 32)
                    PrintExp(_LabelModulo_33, _DataModulo_33, _UnitModulo_33, 33)
                    PrintExp(_LabelModulo_34, _DataModulo_34, _UnitModulo_34, 34)
                    PrintExp(_LabelModulo_35, _DataModulo_35, _UnitModulo_35, 35)
                    PrintExp(_LabelModulo_36, _DataModulo_36, _UnitModulo_36, 36)
                    PrintExp(_LabelModulo_37, _DataModulo_37, _UnitModulo_37, 37)
                    PrintExp(_LabelModulo_38, _DataModulo_38, _UnitModulo_38, 38)
                    PrintExp(_LabelModulo_39, _DataModulo_39, _UnitModulo_39, 39)
                    PrintExp(_LabelModulo_40, _DataModulo_40, _UnitModulo_40, 40)
                    PrintExp(_LabelModulo_41, _DataModulo_41, _UnitModulo_41, 41)
                    PrintExp(_LabelModulo_42, _DataModulo_42, _UnitModulo_42, 42)
                    PrintExp(_LabelModulo_43, _DataModulo_43, _UnitModulo_43, 43)
                    PrintExp(_LabelModulo_44, _DataModulo_44, _UnitModulo_44, 44)
                    PrintExp(_LabelModulo_45, _DataModulo_45, _UnitModulo_45, 45)
                    PrintExp(_LabelModulo_46, _DataModulo_46, _UnitModulo_46, 46)
                    PrintExp(_LabelModulo_47, _DataModulo_47, _UnitModulo_47, 47)
                    PrintExp(_LabelModulo_48, _DataModulo_48, _UnitModulo_48, 48)
                    PrintExp(_LabelModulo_49, _DataModulo_49, _UnitModulo_49, 49)
                    PrintExp(_LabelModulo_50, _DataModulo_50, _UnitModulo_50, 50)
                    PrintExp(_LabelModulo_51, _DataModulo_51, _UnitModulo_51, 51)
                    PrintExp(_LabelModulo_52, _DataModulo_52, _UnitModulo_52, 52)
                    PrintExp(_LabelModulo_53, _DataModulo_53, _UnitModulo_53, 53)
                    PrintExp(_LabelModulo_54, _DataModulo_54, _UnitModulo_54, 54)
                    PrintExp(_LabelModulo_55, _DataModulo_55, _UnitModulo_55, 55)
                    PrintExp(_LabelModulo_56, _DataModulo_56, _UnitModulo_56, 56)
                    PrintExp(_LabelModulo_57, _DataModulo_57, _UnitModulo_57, 57)
                    PrintExp(_LabelModulo_58, _DataModulo_58, _UnitModulo_58, 58)
                    PrintExp(_LabelModulo_59, _DataModulo_59, _UnitModulo_59, 59)
                    PrintExp(_LabelModulo_60, _DataModulo_60, _UnitModulo_60, 60)
                    PrintExp(_LabelModulo_61, _DataModulo_61, _UnitModulo_61, 61)
                    PrintExp(_LabelModulo_62, _DataModulo_62, _UnitModulo_62, 62)
                    PrintExp(_LabelModulo_63, _DataModulo_63, _UnitModulo_63, 63)
                    PrintExp(_LabelModulo_64, _DataModulo_64, _UnitModulo_64, 64)
                    ' The control suffix and the index argument must match. Here suffix 65 pairs
                    ' with index 65, and a slot added or moved must keep the same pairing or it
                    ' would display another slot's data.
                    PrintExp(_LabelModulo_65, _DataModulo_65, _UnitModulo_65, 65)
                    PrintExp(_LabelModulo_66, _DataModulo_66, _UnitModulo_66, 66)
                    PrintExp(_LabelModulo_67, _DataModulo_67, _UnitModulo_67, 67)
                    PrintExp(_LabelModulo_68, _DataModulo_68, _UnitModulo_68, 68)
                    PrintExp(_LabelModulo_69, _DataModulo_69, _UnitModulo_69, 69)
                    PrintExp(_LabelModulo_70, _DataModulo_70, _UnitModulo_70, 70)
                    PrintExp(_LabelModulo_71, _DataModulo_71, _UnitModulo_71, 71)
                    PrintExp(_LabelModulo_72, _DataModulo_72, _UnitModulo_72, 72)
                    PrintExp(_LabelModulo_73, _DataModulo_73, _UnitModulo_73, 73)
                    PrintExp(_LabelModulo_74, _DataModulo_74, _UnitModulo_74, 74)
                    PrintExp(_LabelModulo_75, _DataModulo_75, _UnitModulo_75, 75)
                    PrintExp(_LabelModulo_76, _DataModulo_76, _UnitModulo_76, 76)
                    PrintExp(_LabelModulo_77, _DataModulo_77, _UnitModulo_77, 77)
                    PrintExp(_LabelModulo_78, _DataModulo_78, _UnitModulo_78, 78)
                    PrintExp(_LabelModulo_79, _DataModulo_79, _UnitModulo_79, 79)
                    PrintExp(_LabelModulo_80, _DataModulo_80, _UnitModulo_80, 80)
                    PrintExp(_LabelModulo_81, _DataModulo_81, _UnitModulo_81, 81)
                    PrintExp(_LabelModulo_82, _DataModulo_82, _UnitModulo_82, 82)
                    PrintExp(_LabelModulo_83, _DataModulo_83, _UnitModulo_83, 83)
                    PrintExp(_LabelModulo_84, _DataModulo_84, _UnitModulo_84, 84)
                    PrintExp(_LabelModulo_85, _DataModulo_85, _UnitModulo_85, 85)
                    PrintExp(_LabelModulo_86, _DataModulo_86, _UnitModulo_86, 86)
                    PrintExp(_LabelModulo_87, _DataModulo_87, _UnitModulo_87, 87)
                    PrintExp(_LabelModulo_88, _DataModulo_88, _UnitModulo_88, 88)
                    PrintExp(_LabelModulo_89, _DataModulo_89, _UnitModulo_89, 89)
                    PrintExp(_LabelModulo_90, _DataModulo_90, _UnitModulo_90, 90)
                    PrintExp(_LabelModulo_91, _DataModulo_91, _UnitModulo_91, 91)
                    PrintExp(_LabelModulo_92, _DataModulo_92, _UnitModulo_92, 92)
                    PrintExp(_LabelModulo_93, _DataModulo_93, _UnitModulo_93, 93)
                    PrintExp(_LabelModulo_94, _DataModulo_94, _UnitModulo_94, 94)
                    PrintExp(_LabelModulo_95, _DataModulo_95, _UnitModulo_95, 95)
                    PrintExp(_LabelModulo_96, _DataModulo_96, _UnitModulo_96, 96)
                    PrintExp(_LabelModulo_97, _DataModulo_97, _UnitModulo_97, 97)
                    PrintExp(_LabelModulo_98, _DataModulo_98, _UnitModulo_98, 98)
                    PrintExp(_LabelModulo_99, _DataModulo_99, _UnitModulo_99, 99)
                    PrintExp(_LabelModulo_100, _DataModulo_100, _UnitModulo_100, 100)
                    PrintExp(_LabelModulo_101, _DataModulo_101, _UnitModulo_101, 101)
                    PrintExp(_LabelModulo_102, _DataModulo_102, _UnitModulo_102, 102)
                    PrintExp(_LabelModulo_103, _DataModulo_103, _UnitModulo_103, 103)
                    PrintExp(_LabelModulo_104, _DataModulo_104, _UnitModulo_104, 104)
                    PrintExp(_LabelModulo_105, _DataModulo_105, _UnitModulo_105, 105)
                    PrintExp(_LabelModulo_106, _DataModulo_106, _UnitModulo_106, 106)
                    PrintExp(_LabelModulo_107, _DataModulo_107, _UnitModulo_107, 107)
                    PrintExp(_LabelModulo_108, _DataModulo_108, _UnitModulo_108, 108)
                    PrintExp(_LabelModulo_109, _DataModulo_109, _UnitModulo_109, 109)
                    PrintExp(_LabelModulo_110, _DataModulo_110, _UnitModulo_110, 110)
                    PrintExp(_LabelModulo_111, _DataModulo_111, _UnitModulo_111, 111)
                    PrintExp(_LabelModulo_112, _DataModulo_112, _UnitModulo_112, 112)
                    PrintExp(_LabelModulo_113, _DataModulo_113, _UnitModulo_113, 113)
                    PrintExp(_LabelModulo_114, _DataModulo_114, _UnitModulo_114, 114)
                    PrintExp(_LabelModulo_115, _DataModulo_115, _UnitModulo_115, 115)
                    PrintExp(_LabelModulo_116, _DataModulo_116, _UnitModulo_116, 116)
                    PrintExp(_LabelModulo_117, _DataModulo_117, _UnitModulo_117, 117)
                    PrintExp(_LabelModulo_118, _DataModulo_118, _UnitModulo_118, 118)
                    PrintExp(_LabelModulo_119, _DataModulo_119, _UnitModulo_119, 119)
                    PrintExp(_LabelModulo_120, _DataModulo_120, _UnitModulo_120, 120)
                    PrintExp(_LabelModulo_121, _DataModulo_121, _UnitModulo_121, 121)
                    PrintExp(_LabelModulo_122, _DataModulo_122, _UnitModulo_122, 122)
                    PrintExp(_LabelModulo_123, _DataModulo_123, _UnitModulo_123, 123)
                    PrintExp(_LabelModulo_124, _DataModulo_124, _UnitModulo_124, 124)
                    PrintExp(_LabelModulo_125, _DataModulo_125, _UnitModulo_125, 125)
                    PrintExp(_LabelModulo_126, _DataModulo_126, _UnitModulo_126, 126)
                    ' The last slot is 127, so these device IDs make 128 PrintExp calls on every
                    ' focused, online tick.
                    PrintExp(_LabelModulo_127, _DataModulo_127, _UnitModulo_127, 127)
            End Select

            ' Math channel names and units are kept for up to 32 slots, bounded by MaxMath, for
            ' every device. The math values and register texts further down are filled only when
            ' the math feature bit is set. On a device without that bit, names can therefore
            ' appear while the value labels keep their earlier text.
            If CurrentDevice.MaxMath >= 1 Then
                If _Label_MAT_Name_0.Text <> RealTime.MathName(0) Or _Label_MAT_Unit_0.Text <> RealTime.MathUnit(0) Then
                    _Label_MAT_Name_0.Text = RealTime.MathName(0)
                    _Label_MAT_Unit_0.Text = RealTime.MathUnit(0)

                End If
            End If
            If CurrentDevice.MaxMath >= 2 Then
                If _Label_MAT_Name_1.Text <> RealTime.MathName(1) Or _Label_MAT_Unit_1.Text <> RealTime.MathUnit(1) Then
                    _Label_MAT_Name_1.Text = RealTime.MathName(1)
                    _Label_MAT_Unit_1.Text = RealTime.MathUnit(1)

                End If
            End If

            If CurrentDevice.MaxMath >= 3 Then
                If _Label_MAT_Name_2.Text <> RealTime.MathName(2) Or _Label_MAT_Unit_2.Text <> RealTime.MathUnit(2) Then
                    _Label_MAT_Name_2.Text = RealTime.MathName(2)
                    _Label_MAT_Unit_2.Text = RealTime.MathUnit(2)

                End If
            End If
            If CurrentDevice.MaxMath >= 4 Then
                If _Label_MAT_Name_3.Text <> RealTime.MathName(3) Or _Label_MAT_Unit_3.Text <> RealTime.MathUnit(3) Then
                    _Label_MAT_Name_3.Text = RealTime.MathName(3)
                    _Label_MAT_Unit_3.Text = RealTime.MathUnit(3)

                End If
            End If
            If CurrentDevice.MaxMath >= 5 Then
                If _Label_MAT_Name_4.Text <> RealTime.MathName(4) Or _Label_MAT_Unit_4.Text <> RealTime.MathUnit(4) Then
                    _Label_MAT_Name_4.Text = RealTime.MathName(4)
                    _Label_MAT_Unit_4.Text = RealTime.MathUnit(4)

                End If
            End If
            If CurrentDevice.MaxMath >= 6 Then
                If _Label_MAT_Name_5.Text <> RealTime.MathName(5) Or _Label_MAT_Unit_5.Text <> RealTime.MathUnit(5) Then
                    _Label_MAT_Name_5.Text = RealTime.MathName(5)
                    _Label_MAT_Unit_5.Text = RealTime.MathUnit(5)

                End If
            End If
            If CurrentDevice.MaxMath >= 7 Then
                If _Label_MAT_Name_6.Text <> RealTime.MathName(6) Or _Label_MAT_Unit_6.Text <> RealTime.MathUnit(6) Then
                    _Label_MAT_Name_6.Text = RealTime.MathName(6)
                    _Label_MAT_Unit_6.Text = RealTime.MathUnit(6)

                End If
            End If
            If CurrentDevice.MaxMath >= 8 Then
                If _Label_MAT_Name_7.Text <> RealTime.MathName(7) Or _Label_MAT_Unit_7.Text <> RealTime.MathUnit(7) Then
                    _Label_MAT_Name_7.Text = RealTime.MathName(7)
                    _Label_MAT_Unit_7.Text = RealTime.MathUnit(7)

                End If
            End If
            ' Past slot 8 the pattern is the same. MaxMath = 10 refreshes slots 0 through 9 and
            ' leaves the rest as they were.
            If CurrentDevice.MaxMath >= 9 Then
                If _Label_MAT_Name_8.Text <> RealTime.MathName(8) Or _Label_MAT_Unit_8.Text <> RealTime.MathUnit(8) Then
                    _Label_MAT_Name_8.Text = RealTime.MathName(8)
                    _Label_MAT_Unit_8.Text = RealTime.MathUnit(8)

                End If
            End If
            If CurrentDevice.MaxMath >= 10 Then
                If _Label_MAT_Name_9.Text <> RealTime.MathName(9) Or _Label_MAT_Unit_9.Text <> RealTime.MathUnit(9) Then
                    _Label_MAT_Name_9.Text = RealTime.MathName(9)
                    _Label_MAT_Unit_9.Text = RealTime.MathUnit(9)

                End If
            End If
            If CurrentDevice.MaxMath >= 11 Then
                If _Label_MAT_Name_10.Text <> RealTime.MathName(10) Or _Label_MAT_Unit_10.Text <> RealTime.MathUnit(10) Then
                    _Label_MAT_Name_10.Text = RealTime.MathName(10)
                    _Label_MAT_Unit_10.Text = RealTime.MathUnit(10)

                End If
            End If
            If CurrentDevice.MaxMath >= 12 Then
                If _Label_MAT_Name_11.Text <> RealTime.MathName(11) Or _Label_MAT_Unit_11.Text <> RealTime.MathUnit(11) Then
                    _Label_MAT_Name_11.Text = RealTime.MathName(11)
                    _Label_MAT_Unit_11.Text = RealTime.MathUnit(11)

                End If
            End If
            If CurrentDevice.MaxMath >= 13 Then
                If _Label_MAT_Name_12.Text <> RealTime.MathName(12) Or _Label_MAT_Unit_12.Text <> RealTime.MathUnit(12) Then
                    _Label_MAT_Name_12.Text = RealTime.MathName(12)
                    _Label_MAT_Unit_12.Text = RealTime.MathUnit(12)

                End If
            End If
            If CurrentDevice.MaxMath >= 14 Then
                If _Label_MAT_Name_13.Text <> RealTime.MathName(13) Or _Label_MAT_Unit_13.Text <> RealTime.MathUnit(13) Then
                    _Label_MAT_Name_13.Text = RealTime.MathName(13)
                    _Label_MAT_Unit_13.Text = RealTime.MathUnit(13)

                End If
            End If
            If CurrentDevice.MaxMath >= 15 Then
                If _Label_MAT_Name_14.Text <> RealTime.MathName(14) Or _Label_MAT_Unit_14.Text <> RealTime.MathUnit(14) Then
                    _Label_MAT_Name_14.Text = RealTime.MathName(14)
                    _Label_MAT_Unit_14.Text = RealTime.MathUnit(14)

                End If
            End If
            If CurrentDevice.MaxMath >= 16 Then
                If _Label_MAT_Name_15.Text <> RealTime.MathName(15) Or _Label_MAT_Unit_15.Text <> RealTime.MathUnit(15) Then
                    _Label_MAT_Name_15.Text = RealTime.MathName(15)
                    _Label_MAT_Unit_15.Text = RealTime.MathUnit(15)

                End If
            End If
            If CurrentDevice.MaxMath >= 17 Then
                If _Label_MAT_Name_16.Text <> RealTime.MathName(16) Or _Label_MAT_Unit_16.Text <> RealTime.MathUnit(16) Then
                    _Label_MAT_Name_16.Text = RealTime.MathName(16)
                    _Label_MAT_Unit_16.Text = RealTime.MathUnit(16)

                End If
            End If
            If CurrentDevice.MaxMath >= 18 Then
                If _Label_MAT_Name_17.Text <> RealTime.MathName(17) Or _Label_MAT_Unit_17.Text <> RealTime.MathUnit(17) Then
                    _Label_MAT_Name_17.Text = RealTime.MathName(17)
                    _Label_MAT_Unit_17.Text = RealTime.MathUnit(17)

                End If
            End If
            If CurrentDevice.MaxMath >= 19 Then
                If _Label_MAT_Name_18.Text <> RealTime.MathName(18) Or _Label_MAT_Unit_18.Text <> RealTime.MathUnit(18) Then
                    _Label_MAT_Name_18.Text = RealTime.MathName(18)
                    _Label_MAT_Unit_18.Text = RealTime.MathUnit(18)

                End If
            End If
            If CurrentDevice.MaxMath >= 20 Then
                If _Label_MAT_Name_19.Text <> RealTime.MathName(19) Or _Label_MAT_Unit_19.Text <> RealTime.MathUnit(19) Then
                    _Label_MAT_Name_19.Text = RealTime.MathName(19)
                    _Label_MAT_Unit_19.Text = RealTime.MathUnit(19)

                End If
            End If
            If CurrentDevice.MaxMath >= 21 Then
                If _Label_MAT_Name_20.Text <> RealTime.MathName(20) Or _Label_MAT_Unit_20.Text <> RealTime.MathUnit(20) Then
                    _Label_MAT_Name_20.Text = RealTime.MathName(20)
                    _Label_MAT_Unit_20.Text = RealTime.MathUnit(20)

                End If
            End If
            If CurrentDevice.MaxMath >= 22 Then
                If _Label_MAT_Name_21.Text <> RealTime.MathName(21) Or _Label_MAT_Unit_21.Text <> RealTime.MathUnit(21) Then
                    _Label_MAT_Name_21.Text = RealTime.MathName(21)
                    _Label_MAT_Unit_21.Text = RealTime.MathUnit(21)

                End If
            End If
            If CurrentDevice.MaxMath >= 23 Then
                If _Label_MAT_Name_22.Text <> RealTime.MathName(22) Or _Label_MAT_Unit_22.Text <> RealTime.MathUnit(22) Then
                    _Label_MAT_Name_22.Text = RealTime.MathName(22)
                    _Label_MAT_Unit_22.Text = RealTime.MathUnit(22)

                End If
            End If
            If CurrentDevice.MaxMath >= 24 Then
                If _Label_MAT_Name_23.Text <> RealTime.MathName(23) Or _Label_MAT_Unit_23.Text <> RealTime.MathUnit(23) Then
                    _Label_MAT_Name_23.Text = RealTime.MathName(23)
                    _Label_MAT_Unit_23.Text = RealTime.MathUnit(23)

                End If
            End If
            If CurrentDevice.MaxMath >= 25 Then
                If _Label_MAT_Name_24.Text <> RealTime.MathName(24) Or _Label_MAT_Unit_24.Text <> RealTime.MathUnit(24) Then
                    _Label_MAT_Name_24.Text = RealTime.MathName(24)
                    _Label_MAT_Unit_24.Text = RealTime.MathUnit(24)

                End If
            End If
            If CurrentDevice.MaxMath >= 26 Then
                If _Label_MAT_Name_25.Text <> RealTime.MathName(25) Or _Label_MAT_Unit_25.Text <> RealTime.MathUnit(25) Then
                    _Label_MAT_Name_25.Text = RealTime.MathName(25)
                    _Label_MAT_Unit_25.Text = RealTime.MathUnit(25)

                End If
            End If
            If CurrentDevice.MaxMath >= 27 Then
                If _Label_MAT_Name_26.Text <> RealTime.MathName(26) Or _Label_MAT_Unit_26.Text <> RealTime.MathUnit(26) Then
                    _Label_MAT_Name_26.Text = RealTime.MathName(26)
                    _Label_MAT_Unit_26.Text = RealTime.MathUnit(26)

                End If
            End If
            If CurrentDevice.MaxMath >= 28 Then
                If _Label_MAT_Name_27.Text <> RealTime.MathName(27) Or _Label_MAT_Unit_27.Text <> RealTime.MathUnit(27) Then
                    _Label_MAT_Name_27.Text = RealTime.MathName(27)
                    _Label_MAT_Unit_27.Text = RealTime.MathUnit(27)

                End If
            End If
            If CurrentDevice.MaxMath >= 29 Then
                If _Label_MAT_Name_28.Text <> RealTime.MathName(28) Or _Label_MAT_Unit_28.Text <> RealTime.MathUnit(28) Then
                    _Label_MAT_Name_28.Text = RealTime.MathName(28)
                    _Label_MAT_Unit_28.Text = RealTime.MathUnit(28)

                End If
            End If
            If CurrentDevice.MaxMath >= 30 Then
                If _Label_MAT_Name_29.Text <> RealTime.MathName(29) Or _Label_MAT_Unit_29.Text <> RealTime.MathUnit(29) Then
                    _Label_MAT_Name_29.Text = RealTime.MathName(29)
                    _Label_MAT_Unit_29.Text = RealTime.MathUnit(29)

                End If
            End If
            If CurrentDevice.MaxMath >= 31 Then
                If _Label_MAT_Name_30.Text <> RealTime.MathName(30) Or _Label_MAT_Unit_30.Text <> RealTime.MathUnit(30) Then
                    _Label_MAT_Name_30.Text = RealTime.MathName(30)
                    _Label_MAT_Unit_30.Text = RealTime.MathUnit(30)

                End If
            End If
            ' Last math name slot, index 31.
            If CurrentDevice.MaxMath >= 32 Then
                If _Label_MAT_Name_31.Text <> RealTime.MathName(31) Or _Label_MAT_Unit_31.Text <> RealTime.MathUnit(31) Then
                    _Label_MAT_Name_31.Text = RealTime.MathName(31)
                    _Label_MAT_Unit_31.Text = RealTime.MathUnit(31)

                End If
            End If

            ' Counter and flow readings are converted to text with CStr, which formats using the
            ' current culture, and then every comma is replaced with a point so the display reads
            ' the same on any locale. A total of 1234.5 formatted as "1234,5" under a
            ' comma-decimal culture is shown as "1234.5". The comparison uses the converted text,
            ' so a reading that formats the same as before causes no write.
            If CurrentDevice.MaxFlow >= 1 Then
                ' If either the counter or the flow text changed, both labels are rewritten. Each
                ' conversion runs once for the comparison and again for the assignment.
                If _Digit_CNT_0.Text <> CStr(RealTime.DIG_CNT(0)).Replace(",", ".") Or _Digit_FL_0.Text <> CStr(RealTime.DIG_FLOW(0)).Replace(",", ".") Then
                    _Digit_CNT_0.Text = CStr(RealTime.DIG_CNT(0)).Replace(",", ".")
                    _Digit_FL_0.Text = CStr(RealTime.DIG_FLOW(0)).Replace(",", ".")
                End If
            End If
            If CurrentDevice.MaxFlow >= 2 Then
                If _Digit_CNT_1.Text <> CStr(RealTime.DIG_CNT(1)).Replace(",", ".") Or _Digit_FL_1.Text <> CStr(RealTime.DIG_FLOW(1)).Replace(",", ".") Then
                    _Digit_CNT_1.Text = CStr(RealTime.DIG_CNT(1)).Replace(",", ".")
                    _Digit_FL_1.Text = CStr(RealTime.DIG_FLOW(1)).Replace(",", ".")
                End If
            End If
            If CurrentDevice.MaxFlow >= 3 Then
                If _Digit_CNT_2.Text <> CStr(RealTime.DIG_CNT(2)).Replace(",", ".") Or _Digit_FL_2.Text <> CStr(RealTime.DIG_FLOW(2)).Replace(",", ".") Then
                    _Digit_CNT_2.Text = CStr(RealTime.DIG_CNT(2)).Replace(",", ".")
                    _Digit_FL_2.Text = CStr(RealTime.DIG_FLOW(2)).Replace(",", ".")
                End If
            End If
            If CurrentDevice.MaxFlow >= 4 Then
                If _Digit_CNT_3.Text <> CStr(RealTime.DIG_CNT(3)).Replace(",", ".") Or _Digit_FL_3.Text <> CStr(RealTime.DIG_FLOW(3)).Replace(",", ".") Then
                    _Digit_CNT_3.Text = CStr(RealTime.DIG_CNT(3)).Replace(",", ".")
                    _Digit_FL_3.Text = CStr(RealTime.DIG_FLOW(3)).Replace(",", ".")
                End If
            End If
            If CurrentDevice.MaxFlow >= 5 Then
                If _Digit_CNT_4.Text <> CStr(RealTime.DIG_CNT(4)).Replace(",", ".") Or _Digit_FL_4.Text <> CStr(RealTime.DIG_FLOW(4)).Replace(",", ".") Then
                    _Digit_CNT_4.Text = CStr(RealTime.DIG_CNT(4)).Replace(",", ".")
                    _Digit_FL_4.Text = CStr(RealTime.DIG_FLOW(4)).Replace(",", ".")
                End If
            End If
            If CurrentDevice.MaxFlow >= 6 Then
                If _Digit_CNT_5.Text <> CStr(RealTime.DIG_CNT(5)).Replace(",", ".") Or _Digit_FL_5.Text <> CStr(RealTime.DIG_FLOW(5)).Replace(",", ".") Then
                    _Digit_CNT_5.Text = CStr(RealTime.DIG_CNT(5)).Replace(",", ".")
                    _Digit_FL_5.Text = CStr(RealTime.DIG_FLOW(5)).Replace(",", ".")
                End If
            End If
            If CurrentDevice.MaxFlow >= 7 Then
                If _Digit_CNT_6.Text <> CStr(RealTime.DIG_CNT(6)).Replace(",", ".") Or _Digit_FL_6.Text <> CStr(RealTime.DIG_FLOW(6)).Replace(",", ".") Then
                    _Digit_CNT_6.Text = CStr(RealTime.DIG_CNT(6)).Replace(",", ".")
                    _Digit_FL_6.Text = CStr(RealTime.DIG_FLOW(6)).Replace(",", ".")
                End If
            End If
            ' Last counter and flow pair, index 7, matching the eight-slot limit of the name
            ' sections.
            If CurrentDevice.MaxFlow >= 8 Then
                If _Digit_CNT_7.Text <> CStr(RealTime.DIG_CNT(7)).Replace(",", ".") Or _Digit_FL_7.Text <> CStr(RealTime.DIG_FLOW(7)).Replace(",", ".") Then
                    _Digit_CNT_7.Text = CStr(RealTime.DIG_CNT(7)).Replace(",", ".")
                    _Digit_FL_7.Text = CStr(RealTime.DIG_FLOW(7)).Replace(",", ".")
                End If
            End If
            ' Probe readings are assigned on every tick, with no change test and no comma-to-point
            ' step. They appear exactly as RealTime.OneWireIn holds them once converted to label
            ' text.
            If CurrentDevice.MaxOneW > 0 Then
                If CurrentDevice.MaxOneW >= 1 Then
                    _Digit_PB_0.Text = RealTime.OneWireIn(0)
                End If
                If CurrentDevice.MaxOneW >= 2 Then
                    _Digit_PB_1.Text = RealTime.OneWireIn(1)
                End If
                If CurrentDevice.MaxOneW >= 3 Then
                    _Digit_PB_2.Text = RealTime.OneWireIn(2)
                End If
                If CurrentDevice.MaxOneW >= 4 Then
                    _Digit_PB_3.Text = RealTime.OneWireIn(3)
                End If
                If CurrentDevice.MaxOneW >= 5 Then
                    _Digit_PB_4.Text = RealTime.OneWireIn(4)
                End If
                If CurrentDevice.MaxOneW >= 6 Then
                    _Digit_PB_5.Text = RealTime.OneWireIn(5)
                End If
                If CurrentDevice.MaxOneW >= 7 Then
                    _Digit_PB_6.Text = RealTime.OneWireIn(6)
                End If
                If CurrentDevice.MaxOneW >= 8 Then
                    _Digit_PB_7.Text = RealTime.OneWireIn(7)
                End If
            End If
            ' Analog readings are written directly in the same way, for at most four inputs,
            ' matching the four analog name slots.
            If CurrentDevice.MaxAI > 0 Then
                If CurrentDevice.MaxAI >= 1 Then
                    _Digit_AN_0.Text = RealTime.AnalogIn(0)
                End If
                If CurrentDevice.MaxAI >= 2 Then
                    _Digit_AN_1.Text = RealTime.AnalogIn(1)
                End If
                If CurrentDevice.MaxAI >= 3 Then
                    _Digit_AN_2.Text = RealTime.AnalogIn(2)
                End If
                If CurrentDevice.MaxAI >= 4 Then
                    _Digit_AN_3.Text = RealTime.AnalogIn(3)
                End If

            End If

            ' Each digital input LED reads one bit of RealTime.DigitalIn. Input n uses the value 2
            ' to the power n, and a nonzero And result counts as True. With DigitalIn = 5 (binary
            ' 101) and MaxDI = 3, LEDs 0 and 2 take the lit colour and LED 1 the unlit one.
            If CurrentDevice.MaxDI >= 1 Then
                If (RealTime.DigitalIn And 1) Then
                    ' The colours are copied from the two pattern controls, PatronLedEncendido and
                    ' PatronLedApagado. Changing the BackColor of those two controls changes every
                    ' input, output and flag LED on the next tick.
                    _Led_D_0.BackColor = PatronLedEncendido.BackColor
                Else
                    _Led_D_0.BackColor = PatronLedApagado.BackColor
                End If
            End If
            If CurrentDevice.MaxDI >= 2 Then
                If (RealTime.DigitalIn And 2) Then
                    _Led_D_1.BackColor = PatronLedEncendido.BackColor
                Else
                    _Led_D_1.BackColor = PatronLedApagado.BackColor
                End If
            End If
            If CurrentDevice.MaxDI >= 3 Then
                If (RealTime.DigitalIn And 4) Then
                    _Led_D_2.BackColor = PatronLedEncendido.BackColor
                Else
                    _Led_D_2.BackColor = PatronLedApagado.BackColor
                End If
            End If
            If CurrentDevice.MaxDI >= 4 Then
                If (RealTime.DigitalIn And 8) Then
                    _Led_D_3.BackColor = PatronLedEncendido.BackColor
                Else
                    _Led_D_3.BackColor = PatronLedApagado.BackColor
                End If
            End If
            If CurrentDevice.MaxDI >= 5 Then
                If (RealTime.DigitalIn And 16) Then
                    _Led_D_4.BackColor = PatronLedEncendido.BackColor
                Else
                    _Led_D_4.BackColor = PatronLedApagado.BackColor
                End If
            End If
            If CurrentDevice.MaxDI >= 6 Then
                If (RealTime.DigitalIn And 32) Then
                    _Led_D_5.BackColor = PatronLedEncendido.BackColor
                Else
                    _Led_D_5.BackColor = PatronLedApagado.BackColor
                End If
            End If
            If CurrentDevice.MaxDI >= 7 Then
                If (RealTime.DigitalIn And 64) Then
                    _Led_D_6.BackColor = PatronLedEncendido.BackColor
                Else
                    _Led_D_6.BackColor = PatronLedApagado.BackColor
                End If
            End If
            If CurrentDevice.MaxDI >= 8 Then
                If (RealTime.DigitalIn And 128) Then
                    _Led_D_7.BackColor = PatronLedEncendido.BackColor
                Else
                    _Led_D_7.BackColor = PatronLedApagado.BackColor
                End If
            End If
            ' This ninth input LED, mask 256, is driven only when MaxDI reaches 9. The input name
            ' labels above cover eight inputs.
            If CurrentDevice.MaxDI >= 9 Then
                If (RealTime.DigitalIn And 256) Then
                    _Led_D_8.BackColor = PatronLedEncendido.BackColor
                Else
                    _Led_D_8.BackColor = PatronLedApagado.BackColor
                End If
            End If
            ' Output LEDs mirror bits 0 to 5 of RealTime.DigitalOut, bounded by OutputNum, the
            ' same count that decides which check boxes are polled at the top. An LED follows
            ' RealTime.DigitalOut, not its check box, so a command sent through OutputChange shows
            ' only once the device state read into DigitalOut reflects it.
            If CurrentDevice.OutputNum >= 1 Then

                If (RealTime.DigitalOut And 1) Then
                    _Led_O_0.BackColor = PatronLedEncendido.BackColor
                Else
                    _Led_O_0.BackColor = PatronLedApagado.BackColor
                End If

            End If
            If CurrentDevice.OutputNum >= 2 Then
                If (RealTime.DigitalOut And 2) Then
                    _Led_O_1.BackColor = PatronLedEncendido.BackColor
                Else
                    _Led_O_1.BackColor = PatronLedApagado.BackColor
                End If
            End If
            If CurrentDevice.OutputNum >= 3 Then
                If (RealTime.DigitalOut And 4) Then
                    _Led_O_2.BackColor = PatronLedEncendido.BackColor
                Else
                    _Led_O_2.BackColor = PatronLedApagado.BackColor
                End If
            End If
            If CurrentDevice.OutputNum >= 4 Then
                If (RealTime.DigitalOut And 8) Then
                    _Led_O_3.BackColor = PatronLedEncendido.BackColor
                Else
                    _Led_O_3.BackColor = PatronLedApagado.BackColor
                End If
            End If
            If CurrentDevice.OutputNum >= 5 Then
                If (RealTime.DigitalOut And 16) Then
                    _Led_O_4.BackColor = PatronLedEncendido.BackColor
                Else
                    _Led_O_4.BackColor = PatronLedApagado.BackColor
                End If
            End If
            If CurrentDevice.OutputNum >= 6 Then
                If (RealTime.DigitalOut And 32) Then
                    _Led_O_5.BackColor = PatronLedEncendido.BackColor
                Else
                    ' Sixth output LED, mask 32, the last one and the same limit as the six output
                    ' check boxes.
                    _Led_O_5.BackColor = PatronLedApagado.BackColor
                End If
            End If

            ' The 32 flag LEDs are refreshed on every tick from RealTime.Flag, with no device
            ' count, one bit each: flag n uses 2 to the power n. A Flag of 1025 (1024 + 1) lights
            ' F_0 and F_10 and shows the other thirty as off.
            If (RealTime.Flag And 1) Then
                _Led_F_0.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_0.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 2) Then
                _Led_F_1.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_1.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 4) Then
                _Led_F_2.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_2.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 8) Then
                _Led_F_3.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_3.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 16) Then
                _Led_F_4.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_4.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 32) Then
                _Led_F_5.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_5.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 64) Then
                _Led_F_6.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_6.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 128) Then
                _Led_F_7.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_7.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 256) Then
                _Led_F_8.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_8.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 512) Then
                _Led_F_9.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_9.BackColor = PatronLedApagado.BackColor
            End If

            ' The masks keep doubling: 1024 is bit 10, 2048 is bit 11, and so on. A new flag LED
            ' has to use the next power of two so it tests its own bit and no other.
            If (RealTime.Flag And 1024) Then
                _Led_F_10.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_10.BackColor = PatronLedApagado.BackColor
            End If
            If (RealTime.Flag And 2048) Then
                _Led_F_11.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_11.BackColor = PatronLedApagado.BackColor
            End If
            If (RealTime.Flag And 4096) Then
                _Led_F_12.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_12.BackColor = PatronLedApagado.BackColor
            End If
            If (RealTime.Flag And 8192) Then
                _Led_F_13.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_13.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 16384) Then
                _Led_F_14.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_14.BackColor = PatronLedApagado.BackColor
            End If
            If (RealTime.Flag And 32768) Then
                _Led_F_15.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_15.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 65536) Then
                _Led_F_16.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_16.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 131072) Then
                _Led_F_17.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_17.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 262144) Then
                _Led_F_18.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_18.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 524288) Then
                _Led_F_19.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_19.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 1048576) Then
                _Led_F_20.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_20.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 2097152) Then
                _Led_F_21.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_21.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 4194304) Then
                _Led_F_22.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_22.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 8388608) Then
                _Led_F_23.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_23.BackColor = PatronLedApagado.BackColor
            End If

            ' 16777216 is 2 to the power 24, so F_24 tracks bit 24. The pattern holds through bit
            ' 31.
            If (RealTime.Flag And 16777216) Then
                _Led_F_24.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_24.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 33554432) Then
                _Led_F_25.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_25.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 67108864) Then
                _Led_F_26.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_26.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 134217728) Then
                _Led_F_27.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_27.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 268435456) Then
                _Led_F_28.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_28.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 536870912) Then
                _Led_F_29.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_29.BackColor = PatronLedApagado.BackColor
            End If

            If (RealTime.Flag And 1073741824) Then
                _Led_F_30.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_30.BackColor = PatronLedApagado.BackColor
            End If

            ' The literal 2147483648 does not fit in an Integer, so VB types it as Long and the
            ' And is done in Long. A flag value held in a signed 32-bit type with bit 31 set is
            ' negative. Widening it to Long keeps that bit set through sign extension, so F_31
            ' still lights in that case.
            If (RealTime.Flag And 2147483648) Then
                _Led_F_31.BackColor = PatronLedEncendido.BackColor
            Else
                _Led_F_31.BackColor = PatronLedApagado.BackColor
            End If

            ' MODBUS readings use the same four IDs as the MODBUS names in the Select Case above,
            ' written here as a chain of equality tests. Values are assigned on every tick with no
            ' change test and no comma-to-point step, so they show as RealTime.MODBUSIn holds
            ' them.
            If CurrentDevice.ID = 2 Or CurrentDevice.ID = 10 Or CurrentDevice.ID = 14 Or CurrentDevice.ID = 16 Then
                If CurrentDevice.MaxMB >= 1 Then
                    _Digit_MB_0.Text = RealTime.MODBUSIn(0)
                End If
                If CurrentDevice.MaxMB >= 2 Then
                    _Digit_MB_1.Text = RealTime.MODBUSIn(1)
                End If
                If CurrentDevice.MaxMB >= 3 Then
                    _Digit_MB_2.Text = RealTime.MODBUSIn(2)
                End If
                If CurrentDevice.MaxMB >= 4 Then
                    _Digit_MB_3.Text = RealTime.MODBUSIn(3)
                End If
                If CurrentDevice.MaxMB >= 5 Then
                    _Digit_MB_4.Text = RealTime.MODBUSIn(4)
                End If
                If CurrentDevice.MaxMB >= 6 Then
                    _Digit_MB_5.Text = RealTime.MODBUSIn(5)
                End If
                If CurrentDevice.MaxMB >= 7 Then
                    _Digit_MB_6.Text = RealTime.MODBUSIn(6)
                End If
                If CurrentDevice.MaxMB >= 8 Then
                    _Digit_MB_7.Text = RealTime.MODBUSIn(7)
                End If
                If CurrentDevice.MaxMB >= 9 Then
                    _Digit_MB_8.Text = RealTime.MODBUSIn(8)
                End If
                If CurrentDevice.MaxMB >= 10 Then
                    _Digit_MB_9.Text = RealTime.MODBUSIn(9)
                End If
                If CurrentDevice.MaxMB >= 11 Then
                    _Digit_MB_10.Text = RealTime.MODBUSIn(10)
                End If
                If CurrentDevice.MaxMB >= 12 Then
                    _Digit_MB_11.Text = RealTime.MODBUSIn(11)
                End If
                If CurrentDevice.MaxMB >= 13 Then
                    _Digit_MB_12.Text = RealTime.MODBUSIn(12)
                End If
                If CurrentDevice.MaxMB >= 14 Then
                    _Digit_MB_13.Text = RealTime.MODBUSIn(13)
                End If
                If CurrentDevice.MaxMB >= 15 Then
                    _Digit_MB_14.Text = RealTime.MODBUSIn(14)
                End If
                If CurrentDevice.MaxMB >= 16 Then
                    _Digit_MB_15.Text = RealTime.MODBUSIn(15)
                End If
                ' Slots above 16 need MaxMB of 17 or more. Value slots and name slots share the
                ' same thresholds, so a reading always has its name and unit label maintained
                ' alongside it.
                If CurrentDevice.MaxMB >= 17 Then
                    _Digit_MB_16.Text = RealTime.MODBUSIn(16)
                End If
                If CurrentDevice.MaxMB >= 18 Then
                    _Digit_MB_17.Text = RealTime.MODBUSIn(17)
                End If
                If CurrentDevice.MaxMB >= 19 Then
                    _Digit_MB_18.Text = RealTime.MODBUSIn(18)
                End If
                If CurrentDevice.MaxMB >= 20 Then
                    _Digit_MB_19.Text = RealTime.MODBUSIn(19)
                End If
                If CurrentDevice.MaxMB >= 21 Then
                    _Digit_MB_20.Text = RealTime.MODBUSIn(20)
                End If
                If CurrentDevice.MaxMB >= 22 Then
                    _Digit_MB_21.Text = RealTime.MODBUSIn(21)
                End If
                If CurrentDevice.MaxMB >= 23 Then
                    _Digit_MB_22.Text = RealTime.MODBUSIn(22)
                End If
                If CurrentDevice.MaxMB >= 24 Then
                    _Digit_MB_23.Text = RealTime.MODBUSIn(23)
                End If
                If CurrentDevice.MaxMB >= 25 Then
                    _Digit_MB_24.Text = RealTime.MODBUSIn(24)
                End If
                If CurrentDevice.MaxMB >= 26 Then
                    _Digit_MB_25.Text = RealTime.MODBUSIn(25)
                End If
                If CurrentDevice.MaxMB >= 27 Then
                    _Digit_MB_26.Text = RealTime.MODBUSIn(26)
                End If
                If CurrentDevice.MaxMB >= 28 Then
                    _Digit_MB_27.Text = RealTime.MODBUSIn(27)
                End If
                If CurrentDevice.MaxMB >= 29 Then
                    _Digit_MB_28.Text = RealTime.MODBUSIn(28)
                End If
                If CurrentDevice.MaxMB >= 30 Then
                    _Digit_MB_29.Text = RealTime.MODBUSIn(29)
                End If
                If CurrentDevice.MaxMB >= 31 Then
                    _Digit_MB_30.Text = RealTime.MODBUSIn(30)
                End If
                ' Last MODBUS value slot, index 31, matching the last name slot.
                If CurrentDevice.MaxMB >= 32 Then
                    _Digit_MB_31.Text = RealTime.MODBUSIn(31)
                End If
            End If
            ' All voltage outputs share one displayed value. An output that is on, meaning its
            ' RealTime.voltageOutput entry is above zero, shows RealTime.boostVoltage with a point
            ' as the decimal separator; an output that is off shows "0". With boostVoltage = 12.5,
            ' voltageOutput(0) = 1 and voltageOutput(1) = 0, the first label reads "12.5" and the
            ' second reads "0".
            If CurrentDevice.voltageOutput > 0 Then

                ' CurrentDevice.voltageOutput is a count of outputs, while RealTime.voltageOutput
                ' is a per-output array. The count picks which labels are touched, and the array
                ' picks what each one shows.
                If CurrentDevice.voltageOutput >= 1 Then
                    If RealTime.voltageOutput(0) > 0 Then
                        _Digit_VO_0.Text = CStr(RealTime.boostVoltage).Replace(",", ".")
                    Else
                        ' A fixed "0" is written for an output that is off, so only the on state
                        ' goes through culture formatting and the comma replacement.
                        _Digit_VO_0.Text = "0"
                    End If

                End If

                If CurrentDevice.voltageOutput >= 2 Then
                    If RealTime.voltageOutput(1) > 0 Then
                        _Digit_VO_1.Text = CStr(RealTime.boostVoltage).Replace(",", ".")
                    Else
                        _Digit_VO_1.Text = "0"
                    End If
                End If
                If CurrentDevice.voltageOutput >= 3 Then
                    If RealTime.voltageOutput(2) > 0 Then
                        _Digit_VO_2.Text = CStr(RealTime.boostVoltage).Replace(",", ".")
                    Else
                        _Digit_VO_2.Text = "0"
                    End If
                End If
                ' Fourth and last voltage output, index 3. A count above 4 touches the same four
                ' labels.
                If CurrentDevice.voltageOutput >= 4 Then
                    If RealTime.voltageOutput(3) > 0 Then
                        _Digit_VO_3.Text = CStr(RealTime.boostVoltage).Replace(",", ".")
                    Else
                        _Digit_VO_3.Text = "0"
                    End If
                End If
            End If

            ' Math values and register texts require the math-channel bit in
            ' CurrentDevice.Features, where a nonzero And with FEATURE_MATH_CHANEL counts as True.
            ' Without the bit, every _Digit_MAT and _Digit_RMAT label keeps its previous text,
            ' even though the math names above are still refreshed.
            If (CurrentDevice.Features And FEATURE_MATH_CHANEL) Then
                If CurrentDevice.MaxMath >= 1 Then
                    ' Values go through the same CStr and comma-to-point conversion as the
                    ' counters, and a label is written only when the converted text has changed. A
                    ' value formatted as "3,75" under a comma-decimal culture is compared and
                    ' shown as "3.75".
                    If _Digit_MAT_0.Text <> CStr(RealTime.MathIn(0)).Replace(",", ".") Then
                        _Digit_MAT_0.Text = CStr(RealTime.MathIn(0)).Replace(",", ".")
                    End If
                End If

                If CurrentDevice.MaxMath >= 2 Then
                    If _Digit_MAT_1.Text <> CStr(RealTime.MathIn(1)).Replace(",", ".") Then
                        _Digit_MAT_1.Text = CStr(RealTime.MathIn(1)).Replace(",", ".")
                    End If
                End If

                If CurrentDevice.MaxMath >= 3 Then
                    If _Digit_MAT_2.Text <> CStr(RealTime.MathIn(2)).Replace(",", ".") Then
                        _Digit_MAT_2.Text = CStr(RealTime.MathIn(2)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 4 Then
                    If _Digit_MAT_3.Text <> CStr(RealTime.MathIn(3)).Replace(",", ".") Then
                        _Digit_MAT_3.Text = CStr(RealTime.MathIn(3)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 5 Then
                    If _Digit_MAT_4.Text <> CStr(RealTime.MathIn(4)).Replace(",", ".") Then
                        _Digit_MAT_4.Text = CStr(RealTime.MathIn(4)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 6 Then
                    If _Digit_MAT_5.Text <> CStr(RealTime.MathIn(5)).Replace(",", ".") Then
                        _Digit_MAT_5.Text = CStr(RealTime.MathIn(5)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 7 Then
                    If _Digit_MAT_6.Text <> CStr(RealTime.MathIn(6)).Replace(",", ".") Then
                        _Digit_MAT_6.Text = CStr(RealTime.MathIn(6)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 8 Then
                    If _Digit_MAT_7.Text <> CStr(RealTime.MathIn(7)).Replace(",", ".") Then
                        _Digit_MAT_7.Text = CStr(RealTime.MathIn(7)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 9 Then
                    If _Digit_MAT_8.Text <> CStr(RealTime.MathIn(8)).Replace(",", ".") Then
                        _Digit_MAT_8.Text = CStr(RealTime.MathIn(8)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 10 Then
                    If _Digit_MAT_9.Text <> CStr(RealTime.MathIn(9)).Replace(",", ".") Then
                        _Digit_MAT_9.Text = CStr(RealTime.MathIn(9)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 11 Then
                    If _Digit_MAT_10.Text <> CStr(RealTime.MathIn(10)).Replace(",", ".") Then
                        _Digit_MAT_10.Text = CStr(RealTime.MathIn(10)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 12 Then
                    If _Digit_MAT_11.Text <> CStr(RealTime.MathIn(11)).Replace(",", ".") Then
                        _Digit_MAT_11.Text = CStr(RealTime.MathIn(11)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 13 Then
                    If _Digit_MAT_12.Text <> CStr(RealTime.MathIn(12)).Replace(",", ".") Then
                        _Digit_MAT_12.Text = CStr(RealTime.MathIn(12)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 14 Then
                    If _Digit_MAT_13.Text <> CStr(RealTime.MathIn(13)).Replace(",", ".") Then
                        _Digit_MAT_13.Text = CStr(RealTime.MathIn(13)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 15 Then
                    If _Digit_MAT_14.Text <> CStr(RealTime.MathIn(14)).Replace(",", ".") Then
                        _Digit_MAT_14.Text = CStr(RealTime.MathIn(14)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 16 Then
                    If _Digit_MAT_15.Text <> CStr(RealTime.MathIn(15)).Replace(",", ".") Then
                        _Digit_MAT_15.Text = CStr(RealTime.MathIn(15)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 17 Then
                    If _Digit_MAT_16.Text <> CStr(RealTime.MathIn(16)).Replace(",", ".") Then
                        _Digit_MAT_16.Text = CStr(RealTime.MathIn(16)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 18 Then
                    If _Digit_MAT_17.Text <> CStr(RealTime.MathIn(17)).Replace(",", ".") Then
                        _Digit_MAT_17.Text = CStr(RealTime.MathIn(17)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 19 Then
                    If _Digit_MAT_18.Text <> CStr(RealTime.MathIn(18)).Replace(",", ".") Then
                        _Digit_MAT_18.Text = CStr(RealTime.MathIn(18)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 20 Then
                    If _Digit_MAT_19.Text <> CStr(RealTime.MathIn(19)).Replace(",", ".") Then
                        _Digit_MAT_19.Text = CStr(RealTime.MathIn(19)).Replace(",", ".")
                    End If
                End If
                ' From slot 20 on, MaxMath of 21 or more is needed; MaxMath = 24 fills slots 0
                ' through 23 and leaves 24 to 31 alone.
                If CurrentDevice.MaxMath >= 21 Then
                    If _Digit_MAT_20.Text <> CStr(RealTime.MathIn(20)).Replace(",", ".") Then
                        _Digit_MAT_20.Text = CStr(RealTime.MathIn(20)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 22 Then
                    If _Digit_MAT_21.Text <> CStr(RealTime.MathIn(21)).Replace(",", ".") Then
                        _Digit_MAT_21.Text = CStr(RealTime.MathIn(21)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 23 Then
                    If _Digit_MAT_22.Text <> CStr(RealTime.MathIn(22)).Replace(",", ".") Then
                        _Digit_MAT_22.Text = CStr(RealTime.MathIn(22)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 24 Then
                    If _Digit_MAT_23.Text <> CStr(RealTime.MathIn(23)).Replace(",", ".") Then
                        _Digit_MAT_23.Text = CStr(RealTime.MathIn(23)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 25 Then
                    If _Digit_MAT_24.Text <> CStr(RealTime.MathIn(24)).Replace(",", ".") Then
                        _Digit_MAT_24.Text = CStr(RealTime.MathIn(24)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 26 Then
                    If _Digit_MAT_25.Text <> CStr(RealTime.MathIn(25)).Replace(",", ".") Then
                        _Digit_MAT_25.Text = CStr(RealTime.MathIn(25)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 27 Then
                    If _Digit_MAT_26.Text <> CStr(RealTime.MathIn(26)).Replace(",", ".") Then
                        _Digit_MAT_26.Text = CStr(RealTime.MathIn(26)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 28 Then
                    If _Digit_MAT_27.Text <> CStr(RealTime.MathIn(27)).Replace(",", ".") Then
                        _Digit_MAT_27.Text = CStr(RealTime.MathIn(27)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 29 Then
                    If _Digit_MAT_28.Text <> CStr(RealTime.MathIn(28)).Replace(",", ".") Then
                        _Digit_MAT_28.Text = CStr(RealTime.MathIn(28)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 30 Then
                    If _Digit_MAT_29.Text <> CStr(RealTime.MathIn(29)).Replace(",", ".") Then
                        _Digit_MAT_29.Text = CStr(RealTime.MathIn(29)).Replace(",", ".")
                    End If
                End If
                If CurrentDevice.MaxMath >= 31 Then
                    If _Digit_MAT_30.Text <> CStr(RealTime.MathIn(30)).Replace(",", ".") Then
                        _Digit_MAT_30.Text = CStr(RealTime.MathIn(30)).Replace(",", ".")
                    End If
                End If
                ' Last math value slot, index 31, matching the 32 name slots above.
                If CurrentDevice.MaxMath >= 32 Then
                    If _Digit_MAT_31.Text <> CStr(RealTime.MathIn(31)).Replace(",", ".") Then
                        _Digit_MAT_31.Text = CStr(RealTime.MathIn(31)).Replace(",", ".")
                    End If
                End If

                ' All 32 register texts are written on every tick with no MaxMath bound and no
                ' change test. Each vertical bar gets a space on either side, so "10|20|30" is
                ' shown as "10 | 20 | 30". A Nothing entry makes that one assignment raise an
                ' error, which is resumed past, and the label keeps its old text.
                _Digit_RMAT_0.Text = RealTime.MReg(0).Replace("|", " | ")
                _Digit_RMAT_1.Text = RealTime.MReg(1).Replace("|", " | ")
                _Digit_RMAT_2.Text = RealTime.MReg(2).Replace("|", " | ")
                _Digit_RMAT_3.Text = RealTime.MReg(3).Replace("|", " | ")
                _Digit_RMAT_4.Text = RealTime.MReg(4).Replace("|", " | ")
                _Digit_RMAT_5.Text = RealTime.MReg(5).Replace("|", " | ")
                _Digit_RMAT_6.Text = RealTime.MReg(6).Replace("|", " | ")
                _Digit_RMAT_7.Text = RealTime.MReg(7).Replace("|", " | ")
                _Digit_RMAT_8.Text = RealTime.MReg(8).Replace("|", " | ")
                _Digit_RMAT_9.Text = RealTime.MReg(9).Replace("|", " | ")
                _Digit_RMAT_10.Text = RealTime.MReg(10).Replace("|", " | ")
                _Digit_RMAT_11.Text = RealTime.MReg(11).Replace("|", " | ")
                _Digit_RMAT_12.Text = RealTime.MReg(12).Replace("|", " | ")
                _Digit_RMAT_13.Text = RealTime.MReg(13).Replace("|", " | ")
                _Digit_RMAT_14.Text = RealTime.MReg(14).Replace("|", " | ")
                _Digit_RMAT_15.Text = RealTime.MReg(15).Replace("|", " | ")
                _Digit_RMAT_16.Text = RealTime.MReg(16).Replace("|", " | ")
                ' Register labels and MReg indices match one to one. Adding a register label means
                ' adding the same index here, since the count is fixed at 32 rather than taken
                ' from the device.
                _Digit_RMAT_17.Text = RealTime.MReg(17).Replace("|", " | ")
                _Digit_RMAT_18.Text = RealTime.MReg(18).Replace("|", " | ")
                _Digit_RMAT_19.Text = RealTime.MReg(19).Replace("|", " | ")
                _Digit_RMAT_20.Text = RealTime.MReg(20).Replace("|", " | ")
                _Digit_RMAT_21.Text = RealTime.MReg(21).Replace("|", " | ")
                _Digit_RMAT_22.Text = RealTime.MReg(22).Replace("|", " | ")
                _Digit_RMAT_23.Text = RealTime.MReg(23).Replace("|", " | ")
                _Digit_RMAT_24.Text = RealTime.MReg(24).Replace("|", " | ")
                _Digit_RMAT_25.Text = RealTime.MReg(25).Replace("|", " | ")
                _Digit_RMAT_26.Text = RealTime.MReg(26).Replace("|", " | ")
                _Digit_RMAT_27.Text = RealTime.MReg(27).Replace("|", " | ")
                _Digit_RMAT_28.Text = RealTime.MReg(28).Replace("|", " | ")
                _Digit_RMAT_29.Text = RealTime.MReg(29).Replace("|", " | ")
                _Digit_RMAT_30.Text = RealTime.MReg(30).Replace("|", " | ")
                _Digit_RMAT_31.Text = RealTime.MReg(31).Replace("|", " | ")

            End If
        End If
        ' Restarts polling. Because errors are resumed rather than thrown, this line runs after
        ' every pass, including passes that skipped the refresh because the device was offline or
        ' the form did not have focus.
        Timer1.Enabled = True

    End Sub

End Class
End Namespace
