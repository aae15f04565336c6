Namespace UniversalConfigTool
Module ResourceUseCalc

  ''' <summary>
  ''' Bytes per log record; for example, 100 records give 4000 bytes of LogData.
  ''' </summary>
  Private Const RECORD_SIZE As Integer = 40
  ''' <summary>
  ''' Kept at module level between calls; it stays 0, meaning no alarm cost, until
  ''' SetAlarmNumEstimation is called.
  ''' </summary>
  Private AlarmNumEstimation As Integer

  Public Sub SetAlarmNumEstimation(ByVal Input As Integer)
    AlarmNumEstimation = Input
  End Sub

  Public Sub CalcConfResourceUse()

    ' Any runtime error is skipped and execution goes on with the next statement, so a failed step
    ' leaves its target field unchanged rather than stopping the estimate.
    On Error Resume Next

    Dim ActDays As Integer
    Dim ResourceUsePerAct As New TPResourceUse
    ' These four tables are indexed by AdvConf.PTAONT, so only values 0 to 8 are valid. Any other
    ' value raises an error that is skipped, and no transducer power is added.
    Dim PresTranSlow() As Double = {0.000054, 0.000064, 0.000074, 0.000084, 0.000094, 0.000104, 0.000114, 0.000124, 0.000134}
    Dim PresTranMedium() As Double = {0.000078, 0.000099, 0.00012, 0.000141, 0.000162, 0.000183, 0.000204, 0.000225, 0.000246}
    Dim PresTranFast() As Double = {0.000129, 0.000172, 0.000215, 0.000258, 0.000301, 0.000344, 0.000387, 0.00043, 0.000473}
    Dim PresTranOff() As Double = {0.000443, 0.000603, 0.000783, 0.000923, 0.001063, 0.001203, 0.001343, 0.001483, 0.001623}
    Dim VarMin1_OneW As Double = 0.000068 '0,2448 A/hora
    Dim VarMin5_OneW As Double = 0.000075 '0,2700 A/hora
    Dim VarMin10_OneW As Double = 0.000091 '0,3276 A/hora
    Dim VarMin30_OneW As Double = 0.000176 '0,6336 A/hora
    Dim VarMinFSK1K2_OneW As Double = 0.00013319999999999999
    Dim VarMinFSKV23_OneW As Double = 0.0002016
    Dim PowerFSKV23 As Double = 0.0002160000000000000 '36mA 6s/min 60min/h
    Dim Timer As TimeSpan
    Timer = New TimeSpan

    '------------------------- Timers over actions

    ResourceUse.Clear()
    ' Loops 0 to 15 assume each timer array has at least 16 entries. Each timer has 8 action
    ' slots. The totals were cleared just above, so repeated calls do not accumulate.
    For i As Byte = 0 To 15
      ' Period is a divisor below; a zero period would divide by zero, so such timers are skipped.
      If CTimerConf(i).HabilTimer = True And CTimerConf(i).Period > 0 Then
        ' One accumulator is reused for every timer, so it must be cleared before each one.
        ResourceUsePerAct.Clear()
        'Analog Input polling power taken as constant
        ResourceUsePerAct.OtherPower = 0.036000000000000000
        For j As Byte = 0 To 7
          ResourceUsePerAct += ActionToResourceUse(CTimerConf(i).Act(j))
        Next
        If CTimerConf(i).Siempre Then
          ' 2419200 is the number of seconds in a 28-day month, so this is activations per month.
          ' For example, a 3600 s period gives 672.
          ActDays = 2419200 / CTimerConf(i).Period
        Else
          Timer = CTimerConf(i).StopTime - CTimerConf(i).StartTime
          ActDays = WeekToActiveDays(CTimerConf(i).Week)
          ' Window length times active days per week times 4 weeks, divided by the period. For
          ' example, an 8 h window (28800 s) on 5 days with a 600 s period gives 960. ActDays is
          ' an Integer, so the result is rounded.
          ActDays = Timer.TotalSeconds * ActDays * 4 / CTimerConf(i).Period
        End If
        ' Per-activation power times activations, spread over the month's seconds, gives a monthly
        ' average. Data is scaled by the count alone.
        ResourceUsePerAct.MultiplyPower(ActDays / 2419200)
        ResourceUsePerAct.MultiplyData(ActDays)
        ResourceUse += ResourceUsePerAct
      End If
    Next

    For i As Byte = 0 To 15
      If WTimerConf(i).HabilTimer = True Then
        ResourceUsePerAct.Clear()
        'Analog Input polling power taken as constant
        ResourceUsePerAct.OtherPower = 0.036000000000000000
        For j As Byte = 0 To 7
          ResourceUsePerAct += ActionToResourceUse(WTimerConf(i).Act(j))
        Next
        ActDays = WeekToActiveDays(WTimerConf(i).Week)
        ' Weekly timers fire once per active day; 4 weeks per month.
        ActDays = ActDays * 4
        ResourceUsePerAct.MultiplyPower(ActDays / 2419200)
        ResourceUsePerAct.MultiplyData(ActDays)
        ResourceUse += ResourceUsePerAct
      End If
    Next


    For i As Byte = 0 To 15
      If MTimerConf(i).HabilTimer = True Then
        ResourceUsePerAct.Clear()
        'Analog Input polling power taken as constant
        ResourceUsePerAct.OtherPower = 0.036000000000000000
        For j As Byte = 0 To 7
          ResourceUsePerAct += ActionToResourceUse(MTimerConf(i).Act(j))
        Next
        ' The monthly activation count is used as it stands, with no period.
        ActDays = MonthToActiveDays(MTimerConf(i).Mes)
        ResourceUsePerAct.MultiplyPower(ActDays / 2419200)
        ResourceUsePerAct.MultiplyData(ActDays)
        ResourceUse += ResourceUsePerAct
      End If
    Next

    '---------------------------------------------

    '------------------------- Other constant consumptions
    Select Case CurrentDevice.ID
      Case HWID_DF1, HWID_DF1EX
        'DF1-EX consumptions over entire configuration 
        'Analog Input power electrovalve activation as constant
        'RS485 power take over entire configuration
        ResourceUse.OtherPower += VarMin30_OneW

        'AnalogIn power of PT sensor taken as constant
        Select Case AnalogConf(2).TransientSensitivity
          Case 1
            ' The baseline added just above is subtracted again, so the two together equal the
            ' table value times 3.6. For example, index 0 gives 0.000054 × 3.6 = 0.0001944.
            ResourceUse.PresTranPower += PresTranSlow(AdvConf.PTAONT) * 3.6 - VarMin30_OneW
          Case 2
            ResourceUse.PresTranPower += PresTranMedium(AdvConf.PTAONT) * 3.6 - VarMin30_OneW
          Case 3
            ResourceUse.PresTranPower += PresTranFast(AdvConf.PTAONT) * 3.6 - VarMin30_OneW
          Case 0
            If AnalogConf(2).Interfaz = INT_PRESSURE Then ResourceUse.PresTranPower += PresTranOff(AdvConf.PTAONT) * 3.6 - VarMin30_OneW
        End Select

      ' DF9 reads the transducer settings from analog channel 0, while DF1 uses channel 2.
      Case HWID_DF9
        'DF9 consumptions over entire configuration
        'Analog Input power electrovalve activation as constant
        'RS485 power take over entire configuration
        ResourceUse.OtherPower += VarMinFSKV23_OneW

        'AnalogIn power of PT sensor taken as constant
        Select Case AnalogConf(0).TransientSensitivity
          Case 1
            ResourceUse.PresTranPower += PresTranSlow(AdvConf.PTAONT) * 3.6 - VarMinFSKV23_OneW
          Case 2
            ResourceUse.PresTranPower += PresTranMedium(AdvConf.PTAONT) * 3.6 - VarMinFSKV23_OneW
          Case 3
            ResourceUse.PresTranPower += PresTranFast(AdvConf.PTAONT) * 3.6 - VarMinFSKV23_OneW
          Case 0
            If AnalogConf(0).Interfaz = INT_PRESSURE Then ResourceUse.PresTranPower += PresTranOff(AdvConf.PTAONT) * 3.6 - VarMinFSKV23_OneW
        End Select

      Case HWID_DB7
        'DB7 consumptions over entire configuration
        'Analog Input power electrovalve teken as constant
        'RS485 power take over entire configuration
        ResourceUse.OtherPower += VarMinFSKV23_OneW

        'AnalogIn power of PT sensor taken as constant
        Select Case AnalogConf(2).TransientSensitivity
          Case 1
            ' DB7 uses the fixed per-minute figures instead of the tables, and it ignores PTAONT.
            ResourceUse.PresTranPower += VarMin1_OneW * 3.6 - VarMinFSKV23_OneW
          Case 2
            ResourceUse.PresTranPower += VarMin5_OneW * 3.6 - VarMinFSKV23_OneW
          Case 3
            ResourceUse.PresTranPower += VarMin30_OneW * 3.6 - VarMinFSKV23_OneW
          Case 0
            If AnalogConf(2).Interfaz = INT_PRESSURE Then ResourceUse.PresTranPower += VarMin10_OneW * 3.6 - VarMinFSKV23_OneW
        End Select

      ' These models add only a fixed communication figure, with no transducer term.
      Case HWID_ZMC, HWID_DC1, HWID_GMC
        'ZMC, DC1 and GMC consumptions over entire configuration
        ResourceUse.OtherPower += PowerFSKV23 '36mA 6s/min 60min/h

    End Select
    '---------------------------------------------

    'Alarm consumption from the estimated number of alarms
    ResourceUse.AlarmPower = AlarmPowerUse(AlarmNumEstimation)
    ResourceUse.AlarmData = AlarmDataUse(AlarmNumEstimation)

    'LogRecords data size taken as constant
    ResourceUse.LogData = ResourceUse.LogRecords * RECORD_SIZE

    'Data consumed each day
    Dim DataPerDay As Double = ResourceUse.LogRecords / 1000 * 60
    DataPerDay /= 28
    ResourceUse.CommsPower += 0.72 * DataPerDay / 86400

    ' Totals must be solved after every contribution, including alarms and comms, has been added.
    ResourceUse.SolveTotalPower()
    ResourceUse.SolveTotalData()

    Select Case CurrentDevice.ID
      Case HWID_DF1, HWID_DF1EX
        ' Capacity divided by total power gives hours; dividing by 24 gives days. For example,
        ' 93.6 / 0.039 = 2400 h, which is 100 days. If TotalPower is 0, CInt overflows, the error
        ' is skipped, and the field is left unchanged.
        ResourceUse.BattLife1 = CInt(93.6 / ResourceUse.TotalPower / 24)
        ResourceUse.BattLife2 = CInt(187.2 / ResourceUse.TotalPower / 24)
      ' Only one figure is set for these models; BattLife2 is not assigned here.
      Case HWID_DB7, HWID_DC1
        ResourceUse.BattLife1 = CInt(46.8 / ResourceUse.TotalPower / 24)
      Case HWID_DF9
        ResourceUse.BattLife1 = CInt(187.2 / ResourceUse.TotalPower / 24)
        ResourceUse.BattLife2 = CInt(60 / ResourceUse.TotalPower / 24)
      Case HWID_ZMC, HWID_GMC
        ResourceUse.BattLife1 = CInt(187.2 / ResourceUse.TotalPower / 24)
        ResourceUse.BattLife2 = 0
      Case Else
        ResourceUse.BattLife1 = CInt(93.6 / ResourceUse.TotalPower / 24)
        ResourceUse.BattLife2 = 0
    End Select

  End Sub

  ''' <summary>
  ''' Two independent Selects run on the same code. The first sets power, the second sets log
  ''' records and data, so one code can add both.
  ''' </summary>
  Public Function ActionToResourceUse(ByVal Action As Integer) As Globales.TPResourceUse
    Dim AuxResourceUse As New Globales.TPResourceUse

    AuxResourceUse.Clear()
    Select Case Action

      ' Codes 0 to 39 cost nothing.
      Case 0, 1, 2, 3, 4, 5, 6, 7, 8, 9,
                10, 11, 12, 13, 14, 15, 16, 17, 18, 19,
                20, 21, 22, 23, 24, 25, 26, 27, 28, 29,
                30, 31, 32, 33, 34, 35, 36, 37, 38, 39
        'X - No action

        '---Action SWT ON
      Case 42
        'SWT
        'RS485 power included into polling polling power taken as constant
        AuxResourceUse.OtherPower = 14.400000000000002

        '---Action TLM ENABLE
      Case 43
        'Telephone TX, RX, ring and hangoff power taken as constant
        AuxResourceUse.CommsPower = 21.6

        '---Action AINx Polling
      Case 44, 53
        ' Codes 44 to 47 only poll the group; 53 to 56 poll it and also log records in the second
        ' Select.
        AuxResourceUse.AnalogPower = CalcAnalogInPower(0)
      Case 45, 54
        AuxResourceUse.AnalogPower = CalcAnalogInPower(1)
      Case 46, 55
        AuxResourceUse.AnalogPower = CalcAnalogInPower(2)
      Case 47, 56
        AuxResourceUse.AnalogPower = CalcAnalogInPower(3)

        '---Action PMx 1 min - Enables MODBUS for a minute in Device
      Case 48
        'RS485 power taken as constant
        AuxResourceUse.CommsPower = 14.400000000000002

      Case 49
        'X - No action


        '---Action PMx n min - Enables MODBUS for n minutes in device
      Case 50
        'RS485 power taken as constant
        AuxResourceUse.CommsPower = 43.2
      Case 51
        'RS485 power take as constant
        AuxResourceUse.CommsPower = 86.4
      Case 52
        'RS485 power take as constant
        AuxResourceUse.CommsPower = 129.60000000000002

        '---Action MBISx Sampling
      Case 70
        'Alternatively consider the action of the four groups
        'Modbus Inputs interrogation power taken as constant
        'RS485 power take over entire configuration
        AuxResourceUse.MODBUSPower += CalcMODBUSPower(0)
        AuxResourceUse.MODBUSPower += CalcMODBUSPower(1)
        AuxResourceUse.MODBUSPower += CalcMODBUSPower(2)
        AuxResourceUse.MODBUSPower += CalcMODBUSPower(3)

      Case 71, 75
        ' Codes 71 to 74 cost power only; 75 to 78 also add log records below.
        AuxResourceUse.MODBUSPower = CalcMODBUSPower(0)
      Case 72, 76
        AuxResourceUse.MODBUSPower = CalcMODBUSPower(1)
      Case 73, 77
        AuxResourceUse.MODBUSPower = CalcMODBUSPower(2)
      Case 74, 78
        AuxResourceUse.MODBUSPower = CalcMODBUSPower(3)

        '---Action TLX Allow MODBUS power X
      Case 79
        AuxResourceUse.CommsPower = 21.6

        '---Action LT n - Enable alarms for n seconds
      Case 89
        AuxResourceUse.CommsPower = 77.76

        '---Action Activate PULSCNT
      Case 98, 150
        ' Codes 98 to 101 and 150 to 153 charge the same one-wire channels 0 to 3; codes 155 to
        ' 158 cover channels 4 to 7.
        AuxResourceUse.OWPower = CalcOWPower(0)
      Case 99, 151
        AuxResourceUse.OWPower = CalcOWPower(1)
      Case 100, 152
        AuxResourceUse.OWPower = CalcOWPower(2)
      Case 101, 153
        AuxResourceUse.OWPower = CalcOWPower(3)
      Case 155
        AuxResourceUse.OWPower = CalcOWPower(4)
      Case 156
        AuxResourceUse.OWPower = CalcOWPower(5)
      Case 157
        AuxResourceUse.OWPower = CalcOWPower(6)
      Case 158
        AuxResourceUse.OWPower = CalcOWPower(7)


      Case 159
        'DF9 communication activation constant
        AuxResourceUse.CommsPower = 51.839999999999996

    End Select

    Select Case Action

      Case 49
        'X - No action

      Case 53
        AuxResourceUse.LogRecords = CalcAnalogInLogLength(0)
      Case 54
        AuxResourceUse.LogRecords = CalcAnalogInLogLength(1)
      Case 55
        AuxResourceUse.LogRecords = CalcAnalogInLogLength(2)
      Case 56
        AuxResourceUse.LogRecords = CalcAnalogInLogLength(3)

      Case 57, 58, 59, 60, 61, 62, 63, 64
        AuxResourceUse.LogRecords = 1

      Case 65
        ' The record count for the channel pair is the number of channels whose Interfaz is 6,
        ' from 0 to 2.
        If CaudalConf(0).Interfaz = 6 Then AuxResourceUse.LogRecords = 1
        If CaudalConf(1).Interfaz = 6 Then AuxResourceUse.LogRecords += 1
      Case 66
        If CaudalConf(2).Interfaz = 6 Then AuxResourceUse.LogRecords = 1
        If CaudalConf(3).Interfaz = 6 Then AuxResourceUse.LogRecords += 1
      Case 67
        If CaudalConf(4).Interfaz = 6 Then
          AuxResourceUse.LogRecords = 1
        End If
        If CaudalConf(5).Interfaz = 6 Then
          AuxResourceUse.LogRecords += 1
        End If
      Case 68
        If CaudalConf(6).Interfaz = 6 Then AuxResourceUse.LogRecords = 1
        If CaudalConf(7).Interfaz = 6 Then AuxResourceUse.LogRecords += 1

      Case 75
        AuxResourceUse.LogRecords = CalcMBInLogLength(0)
      Case 76
        AuxResourceUse.LogRecords = CalcMBInLogLength(1)
      Case 77
        AuxResourceUse.LogRecords = CalcMBInLogLength(2)
      Case 78
        AuxResourceUse.LogRecords = CalcMBInLogLength(3)

      Case 79
        AuxResourceUse.ZenrilinData = 512
      Case 89
        AuxResourceUse.ZenrilinData = 1024

      Case 80, 154
        'Digital In hist log record
        AuxResourceUse.LogRecords = 1
      Case 94, 95, 96, 97,
        138, 139, 140, 141, 142, 143, 144, 145, 146, 147, 148, 149
        'Power consumption computed in LogPulses
        AuxResourceUse.LogRecords = 1

      Case 155, 156, 157, 158,
        98, 99, 100, 101
        'Power consumption already computed in LogPulses
        AuxResourceUse.LogRecords = 1

      Case 102, 103, 104, 105, 106, 107, 108, 109
        AuxResourceUse.LogRecords = 1

      Case 110
        AuxResourceUse.LogRecords = CalcEXPInLogLength(0)
      Case 111
        AuxResourceUse.LogRecords = CalcEXPInLogLength(1)
      Case 112
        AuxResourceUse.LogRecords = CalcEXPInLogLength(2)
      Case 113
        AuxResourceUse.LogRecords = CalcEXPInLogLength(3)
      Case 114
        AuxResourceUse.LogRecords = CalcEXPInLogLength(4)
      Case 115
        AuxResourceUse.LogRecords = CalcEXPInLogLength(5)
      Case 116
        AuxResourceUse.LogRecords = CalcEXPInLogLength(6)
      Case 117
        AuxResourceUse.LogRecords = CalcEXPInLogLength(7)
      Case 118
        AuxResourceUse.LogRecords = CalcEXPInLogLength(8)
      Case 119
        AuxResourceUse.LogRecords = CalcEXPInLogLength(9)
      Case 120
        AuxResourceUse.LogRecords = CalcEXPInLogLength(10)
      Case 121
        AuxResourceUse.LogRecords = CalcEXPInLogLength(11)
      Case 122
        AuxResourceUse.LogRecords = CalcEXPInLogLength(12)
      Case 123
        AuxResourceUse.LogRecords = CalcEXPInLogLength(13)
      Case 124
        AuxResourceUse.LogRecords = CalcEXPInLogLength(14)
      Case 125
        AuxResourceUse.LogRecords = CalcEXPInLogLength(15)

      Case 168
        AuxResourceUse.LogRecords = CalcMathInLogLength(0)
      Case 169
        AuxResourceUse.LogRecords = CalcMathInLogLength(1)
      Case 170
        AuxResourceUse.LogRecords = CalcMathInLogLength(2)
      Case 171
        AuxResourceUse.LogRecords = CalcMathInLogLength(3)
      Case 172
        AuxResourceUse.LogRecords = CalcMathInLogLength(4)
      Case 173
        AuxResourceUse.LogRecords = CalcMathInLogLength(5)
      Case 174
        AuxResourceUse.LogRecords = CalcMathInLogLength(6)
      Case 175
        AuxResourceUse.LogRecords = CalcMathInLogLength(7)

      ' Both monthly codes log 8 records per activation.
      Case 176, 177
        'Monthly log
        AuxResourceUse.LogRecords = 8

    End Select
    Return AuxResourceUse
  End Function

  ''' <summary>
  ''' Tiempo is in hundredths of a second. The fixed 0.005 term is added once for the digital inputs
  ''' and once more for the voltage or resistive inputs when each is present. For example, one input
  ''' at 7.2 V and Tiempo 100 gives (0.005 + 0.0132) × 7.2 = 0.13104.
  ''' </summary>
  Private Function CalcAnalogInPower(ByVal Group As Integer) As Double
    Dim PowerConsumption As Double = 0
    Dim NumP_SW As Integer
    Dim NumP_SD As Integer
    Dim SamplingTime As Double
    Dim Voltage As Double

    Voltage = GruposConf(Group).Voltaje
    SamplingTime = GruposConf(Group).Tiempo / 100
    NumP_SW = 0
    NumP_SD = 0
    ' Only inputs in this group count. Interfaz 1 counts as digital; 2, 3 and 8 count as voltage
    ' or resistive; any other value adds nothing.
    For i As Integer = 0 To CurrentDevice.MaxAI - 1
      If AnalogConf(i).Grupo = Group Then
        Select Case AnalogConf(i).Interfaz
          Case 0
            'Power consumption calculation as unused interface
          Case 1
            'Power consumption calculation as digital interface
            NumP_SW += 1
          Case 2, 3, 8
            'Power consumption calculation as voltage or resistive input
            NumP_SD += 1
          Case Else
            'Power consumption calculation as unused interface
        End Select
      End If
    Next
    If (NumP_SW > 0) Then PowerConsumption = (0.005 + 0.012 * NumP_SW * (Voltage / 7.2) * 1.1) * 7.2 * SamplingTime
    If (NumP_SD > 0) Then PowerConsumption += (0.005 + 0.012 * NumP_SD * (Voltage / 7.2) * 1.1) * 7.2 * SamplingTime
    Return PowerConsumption
  End Function

  Private Function CalcMODBUSPower(ByVal Group As Integer) As Double
    Dim PowerConsumption As Double = 0
    Dim SamplingTime As Double
    Dim Voltage As Double

    Voltage = MBGruposConf(Group).Voltaje
    SamplingTime = MBGruposConf(Group).Tiempo / 100
    For i As Integer = 0 To CurrentDevice.MaxMB - 1
      ' Each configured slave (address above 0) in the group costs 0.072 plus the sampling term,
      ' with the 0.005 term charged per slave. At 7.2 V and Tiempo 100 that is 0.20304 per slave.
      If MODBUSConf(i).Grupo = Group And MODBUSConf(i).SlaveAddres > 0 Then
        PowerConsumption += 0.07200000000000001
        PowerConsumption += (0.005 + 0.012 * (Voltage / 7.2) * 1.1) * 7.2 * SamplingTime
      End If
    Next
    CalcMODBUSPower = PowerConsumption
  End Function

  Private Function CalcOWPower(ByVal Index As Integer) As Double
    Dim PowerConsumption As Double = 0
    ' An index at or beyond the device's one-wire count costs 0.
    If Index < CurrentDevice.MaxOneW Then
      Select Case OneWireConf(Index).Interfaz
        Case 0
          'No power consumption
        Case 4, 5
          PowerConsumption = 0.036000000000000004
        Case 9
          'if resistance power consumption
          PowerConsumption = 0.5760000000000001
          'if none or NTC power consumption 0, so default case.
      End Select
    End If
    Return PowerConsumption
  End Function

  Private Function CalcAnalogInLogLength(ByVal Group As Integer) As Integer
    Dim LogLengthSum As Integer
    Dim LogLengthCalc As Integer

    LogLengthSum = 0
    For i As Integer = 0 To CurrentDevice.MaxAI - 1
      If (AnalogConf(i).Interfaz <> 0) And (AnalogConf(i).Grupo = Group) Then
        ' LogOpt 15 writes 4 records per cycle; every other option writes 1. The same rule is
        ' repeated in the three functions below.
        Select Case AnalogConf(i).LogOpt
          Case 1
            'Periodic event logged every recording cycle
            LogLengthCalc = 1
          Case 2
            'Periodic event logged every recording cycle
            LogLengthCalc = 1
          Case 15
            LogLengthCalc = 4
          Case Else
            'Periodic event logged every recording cycle
            LogLengthCalc = 1
        End Select
        LogLengthSum += LogLengthCalc
      End If
    Next i
    CalcAnalogInLogLength = LogLengthSum
  End Function

  Private Function CalcMBInLogLength(ByVal Group As Integer) As Integer
    Dim LogLengthSum As Integer
    Dim LogLengthCalc As Integer

    LogLengthSum = 0
    For i As Integer = 0 To CurrentDevice.MaxMB - 1
      If (MODBUSConf(i).SlaveAddres > 0) And (MODBUSConf(i).Grupo = Group) Then
        Select Case MODBUSConf(i).LogOpt
          Case 1
            'Periodic event logged every recording cycle
            LogLengthCalc = 1
          Case 2
            'Periodic event logged every recording cycle
            LogLengthCalc = 1
          Case 15
            LogLengthCalc = 4
          Case Else
            'Periodic event logged every recording cycle
            LogLengthCalc = 1
        End Select
        LogLengthSum += LogLengthCalc
      End If
    Next i
    CalcMBInLogLength = LogLengthSum
  End Function

  Private Function CalcEXPInLogLength(ByVal Group As Integer) As Integer
    Dim LogLengthSum As Integer
    Dim LogLengthCalc As Integer

    LogLengthSum = 0
    ' Both channel bounds are inclusive.
    For i As Integer = CurrentDevice.EXPLoCh To CurrentDevice.EXPHiCh
      If (ModulosConf(i).Mode <> 0) And (ModulosConf(i).Group = Group) Then
        Select Case ModulosConf(i).LogOpt
          Case 1 : LogLengthCalc = 1
          Case 2 : LogLengthCalc = 1
          Case 15 : LogLengthCalc = 4
          Case Else : LogLengthCalc = 1
        End Select
        LogLengthSum += LogLengthCalc
      End If
    Next i
    Return LogLengthSum
  End Function

  Private Function CalcMathInLogLength(ByVal Group As Integer) As Integer
    Dim LogLengthSum As Integer
    Dim LogLengthCalc As Integer

    LogLengthSum = 0
    For i As Integer = 0 To CurrentDevice.MaxMath - 1
      ' Only math channels whose Interfaz is 6 are logged.
      If (MathConf(i).Interfaz = 6) And (MathConf(i).Grupo = Group) Then
        Select Case MathConf(i).LogOpt
          Case 1
            'Periodic event logged every recording cycle
            LogLengthCalc = 1
          Case 2
            'Periodic event logged every recording cycle
            LogLengthCalc = 1
          Case 15
            LogLengthCalc = 4
          Case Else
            'Periodic event logged every recording cycle
            LogLengthCalc = 1
        End Select
        LogLengthSum += LogLengthCalc
      End If
    Next
    CalcMathInLogLength = LogLengthSum
  End Function

  Public Function AlarmPowerUse(ByVal AlarmNumber As Integer) As Double
    Dim Output As Double
    Const Period As Double = 0.1
    Const Current As Double = 7.2 '7.2mA
    Const BuzzTime As Double = 30
    Const SecondsInMonth As Double = 28 * 24 * 3600

    ' For example, 100 alarms give 100 × 0.1 × 7.2 × 30 / 2419200 ≈ 0.000893.
    Output = AlarmNumber * Period * Current * BuzzTime / SecondsInMonth
    Return Output
  End Function

  Public Function AlarmDataUse(ByVal AlarmNumber As Integer) As Double
    Dim Output As Double

    ' 512 per alarm; for example, 10 alarms give 5120.
    Output = AlarmNumber * 512
    Return Output
  End Function

End Module
End Namespace
