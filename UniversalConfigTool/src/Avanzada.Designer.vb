Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Avanzada
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Avanzada))
        Me.FrameVoice = New System.Windows.Forms.GroupBox()
        Me.FrameVoiceNoAnswer = New System.Windows.Forms.GroupBox()
        Me.FrameVoiceAck = New System.Windows.Forms.GroupBox()
        Me.LabelVoiceAckNotice = New System.Windows.Forms.Label()
        Me.FrameSMS = New System.Windows.Forms.GroupBox()
        Me.LabelSMSNotice = New System.Windows.Forms.Label()
        Me.FrameSMSLimit = New System.Windows.Forms.GroupBox()
        Me.SMSLimitNotice = New System.Windows.Forms.Label()
        Me.ComboMaxSMSDay = New System.Windows.Forms.ComboBox()
        Me.FrameMOD_EXP = New System.Windows.Forms.GroupBox()
        Me.LabelEXP = New System.Windows.Forms.Label()
        Me.LabelMOD = New System.Windows.Forms.Label()
        Me.TrackMOD_EXP = New System.Windows.Forms.TrackBar()
        Me.FrameSampleRate = New System.Windows.Forms.GroupBox()
        Me.ComboSampleRate = New System.Windows.Forms.ComboBox()
        Me.FramePolicy = New System.Windows.Forms.GroupBox()
        Me.LabelPolicy = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBoxReenv = New System.Windows.Forms.GroupBox()
        Me.LabelReenvios = New System.Windows.Forms.Label()
        Me.LabelTiempoReenvios = New System.Windows.Forms.Label()
        Me.LabelNumeroReenvios = New System.Windows.Forms.Label()
        Me.RENVN = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RENVT = New System.Windows.Forms.TextBox()
        Me.GroupBoxRest = New System.Windows.Forms.GroupBox()
        Me.LabelRestauracion = New System.Windows.Forms.Label()
        Me.RestoreText = New System.Windows.Forms.TextBox()
        Me.FramePassword = New System.Windows.Forms.GroupBox()
        Me.LabelPass = New System.Windows.Forms.Label()
        Me.ButtonPass = New System.Windows.Forms.Button()
        Me.FramePressCal = New System.Windows.Forms.GroupBox()
        Me.ButtonCal = New System.Windows.Forms.Button()
        Me.FrameThor = New System.Windows.Forms.GroupBox()
        Me.ThorNotice = New System.Windows.Forms.Label()
        Me.ComboThor = New System.Windows.Forms.ComboBox()
        Me.GroupBoxLocaleSettings = New System.Windows.Forms.GroupBox()
        Me.UTCStatus2 = New System.Windows.Forms.Label()
        Me.UTCStatus = New System.Windows.Forms.Label()
        Me.ButtonSetTimeZone = New System.Windows.Forms.Button()
        Me.GroupBoxNtpServer = New System.Windows.Forms.GroupBox()
        Me.LabelNtpServer = New System.Windows.Forms.Label()
        Me.OtherNtpServer = New System.Windows.Forms.TextBox()
        Me.ComboNtpServer = New System.Windows.Forms.ComboBox()
        Me.FramePressPwr = New System.Windows.Forms.GroupBox()
        Me.PressNotice = New System.Windows.Forms.Label()
        Me.ComboPressPwr = New System.Windows.Forms.ComboBox()
        Me.OptionTx = New UniversalConfigTool.CustomRadioButton()
        Me.OptionPower = New UniversalConfigTool.CustomRadioButton()
        Me.OptionSMSWait = New UniversalConfigTool.CustomRadioButton()
        Me.OptionSMSNoWait = New UniversalConfigTool.CustomRadioButton()
        Me.OptionRetryTwice = New UniversalConfigTool.CustomRadioButton()
        Me.OptionRetryOnce = New UniversalConfigTool.CustomRadioButton()
        Me.OptionNoRetry = New UniversalConfigTool.CustomRadioButton()
        Me.OptionAnswerKey = New UniversalConfigTool.CustomRadioButton()
        Me.OptionAnswer = New UniversalConfigTool.CustomRadioButton()
        Me.FrameVoice.SuspendLayout()
        Me.FrameVoiceNoAnswer.SuspendLayout()
        Me.FrameVoiceAck.SuspendLayout()
        Me.FrameSMS.SuspendLayout()
        Me.FrameSMSLimit.SuspendLayout()
        Me.FrameMOD_EXP.SuspendLayout()
        CType(Me.TrackMOD_EXP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FrameSampleRate.SuspendLayout()
        Me.FramePolicy.SuspendLayout()
        Me.GroupBoxReenv.SuspendLayout()
        Me.GroupBoxRest.SuspendLayout()
        Me.FramePassword.SuspendLayout()
        Me.FramePressCal.SuspendLayout()
        Me.FrameThor.SuspendLayout()
        Me.GroupBoxLocaleSettings.SuspendLayout()
        Me.GroupBoxNtpServer.SuspendLayout()
        Me.FramePressPwr.SuspendLayout()
        Me.SuspendLayout()
        '
        'FrameVoice
        '
        Me.FrameVoice.BackColor = System.Drawing.Color.Transparent
        Me.FrameVoice.BackgroundImage = CType(resources.GetObject("FrameVoice.BackgroundImage"), System.Drawing.Image)
        Me.FrameVoice.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameVoice.Controls.Add(Me.FrameVoiceNoAnswer)
        Me.FrameVoice.Controls.Add(Me.FrameVoiceAck)
        Me.FrameVoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameVoice.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameVoice.ForeColor = System.Drawing.Color.White
        Me.FrameVoice.Location = New System.Drawing.Point(12, 15)
        Me.FrameVoice.Name = "FrameVoice"
        Me.FrameVoice.Size = New System.Drawing.Size(302, 269)
        Me.FrameVoice.TabIndex = 7
        Me.FrameVoice.TabStop = False
        Me.FrameVoice.Text = "Configuración alertas por llamada de voz"
        '
        'FrameVoiceNoAnswer
        '
        Me.FrameVoiceNoAnswer.BackColor = System.Drawing.Color.Transparent
        Me.FrameVoiceNoAnswer.Controls.Add(Me.OptionRetryTwice)
        Me.FrameVoiceNoAnswer.Controls.Add(Me.OptionRetryOnce)
        Me.FrameVoiceNoAnswer.Controls.Add(Me.OptionNoRetry)
        Me.FrameVoiceNoAnswer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameVoiceNoAnswer.ForeColor = System.Drawing.Color.White
        Me.FrameVoiceNoAnswer.Location = New System.Drawing.Point(12, 169)
        Me.FrameVoiceNoAnswer.Name = "FrameVoiceNoAnswer"
        Me.FrameVoiceNoAnswer.Size = New System.Drawing.Size(278, 94)
        Me.FrameVoiceNoAnswer.TabIndex = 8
        Me.FrameVoiceNoAnswer.TabStop = False
        Me.FrameVoiceNoAnswer.Text = "Si llamada no se descuelga..."
        '
        'FrameVoiceAck
        '
        Me.FrameVoiceAck.BackColor = System.Drawing.Color.Transparent
        Me.FrameVoiceAck.Controls.Add(Me.OptionAnswerKey)
        Me.FrameVoiceAck.Controls.Add(Me.OptionAnswer)
        Me.FrameVoiceAck.Controls.Add(Me.LabelVoiceAckNotice)
        Me.FrameVoiceAck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameVoiceAck.ForeColor = System.Drawing.Color.White
        Me.FrameVoiceAck.Location = New System.Drawing.Point(12, 18)
        Me.FrameVoiceAck.Name = "FrameVoiceAck"
        Me.FrameVoiceAck.Size = New System.Drawing.Size(278, 145)
        Me.FrameVoiceAck.TabIndex = 8
        Me.FrameVoiceAck.TabStop = False
        Me.FrameVoiceAck.Text = "La alarma se considerará entregada..."
        '
        'LabelVoiceAckNotice
        '
        Me.LabelVoiceAckNotice.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVoiceAckNotice.Location = New System.Drawing.Point(9, 60)
        Me.LabelVoiceAckNotice.Name = "LabelVoiceAckNotice"
        Me.LabelVoiceAckNotice.Size = New System.Drawing.Size(263, 80)
        Me.LabelVoiceAckNotice.TabIndex = 2
        Me.LabelVoiceAckNotice.Text = "Se llamara a todos los numeros en orden de prioridad hasta que alguno descuelgue." &
    ""
        '
        'FrameSMS
        '
        Me.FrameSMS.BackColor = System.Drawing.Color.Transparent
        Me.FrameSMS.BackgroundImage = CType(resources.GetObject("FrameSMS.BackgroundImage"), System.Drawing.Image)
        Me.FrameSMS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameSMS.Controls.Add(Me.LabelSMSNotice)
        Me.FrameSMS.Controls.Add(Me.OptionSMSWait)
        Me.FrameSMS.Controls.Add(Me.OptionSMSNoWait)
        Me.FrameSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameSMS.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameSMS.ForeColor = System.Drawing.Color.White
        Me.FrameSMS.Location = New System.Drawing.Point(12, 292)
        Me.FrameSMS.Name = "FrameSMS"
        Me.FrameSMS.Size = New System.Drawing.Size(302, 119)
        Me.FrameSMS.TabIndex = 8
        Me.FrameSMS.TabStop = False
        Me.FrameSMS.Text = "Configuración alertas por SMS"
        '
        'LabelSMSNotice
        '
        Me.LabelSMSNotice.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSMSNotice.Location = New System.Drawing.Point(12, 75)
        Me.LabelSMSNotice.Name = "LabelSMSNotice"
        Me.LabelSMSNotice.Size = New System.Drawing.Size(277, 39)
        Me.LabelSMSNotice.TabIndex = 15
        Me.LabelSMSNotice.Text = "Puede acusar recibo de las alarmas enviando el comando ""ALMREC"" y asi parar los p" &
    "roximos envios."
        '
        'FrameSMSLimit
        '
        Me.FrameSMSLimit.BackColor = System.Drawing.Color.Transparent
        Me.FrameSMSLimit.BackgroundImage = CType(resources.GetObject("FrameSMSLimit.BackgroundImage"), System.Drawing.Image)
        Me.FrameSMSLimit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameSMSLimit.Controls.Add(Me.SMSLimitNotice)
        Me.FrameSMSLimit.Controls.Add(Me.ComboMaxSMSDay)
        Me.FrameSMSLimit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameSMSLimit.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameSMSLimit.ForeColor = System.Drawing.Color.White
        Me.FrameSMSLimit.Location = New System.Drawing.Point(320, 15)
        Me.FrameSMSLimit.Name = "FrameSMSLimit"
        Me.FrameSMSLimit.Size = New System.Drawing.Size(441, 65)
        Me.FrameSMSLimit.TabIndex = 9
        Me.FrameSMSLimit.TabStop = False
        Me.FrameSMSLimit.Text = "Limite de SMS por dia"
        '
        'SMSLimitNotice
        '
        Me.SMSLimitNotice.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SMSLimitNotice.Location = New System.Drawing.Point(140, 14)
        Me.SMSLimitNotice.Name = "SMSLimitNotice"
        Me.SMSLimitNotice.Size = New System.Drawing.Size(283, 47)
        Me.SMSLimitNotice.TabIndex = 1
        Me.SMSLimitNotice.Text = "ATENCIÓN: Cuando se supere este límite el equipo dejará de notificarle las nuevas" &
    " alarmas hasta las 0h del proximo dia."
        '
        'ComboMaxSMSDay
        '
        Me.ComboMaxSMSDay.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboMaxSMSDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboMaxSMSDay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboMaxSMSDay.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboMaxSMSDay.ForeColor = System.Drawing.Color.White
        Me.ComboMaxSMSDay.FormattingEnabled = True
        Me.ComboMaxSMSDay.Items.AddRange(New Object() {"200", "300", "400", "500"})
        Me.ComboMaxSMSDay.Location = New System.Drawing.Point(28, 24)
        Me.ComboMaxSMSDay.Name = "ComboMaxSMSDay"
        Me.ComboMaxSMSDay.Size = New System.Drawing.Size(94, 23)
        Me.ComboMaxSMSDay.TabIndex = 0
        '
        'FrameMOD_EXP
        '
        Me.FrameMOD_EXP.BackColor = System.Drawing.Color.Transparent
        Me.FrameMOD_EXP.BackgroundImage = CType(resources.GetObject("FrameMOD_EXP.BackgroundImage"), System.Drawing.Image)
        Me.FrameMOD_EXP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameMOD_EXP.Controls.Add(Me.LabelEXP)
        Me.FrameMOD_EXP.Controls.Add(Me.LabelMOD)
        Me.FrameMOD_EXP.Controls.Add(Me.TrackMOD_EXP)
        Me.FrameMOD_EXP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameMOD_EXP.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameMOD_EXP.ForeColor = System.Drawing.Color.White
        Me.FrameMOD_EXP.Location = New System.Drawing.Point(320, 158)
        Me.FrameMOD_EXP.Name = "FrameMOD_EXP"
        Me.FrameMOD_EXP.Size = New System.Drawing.Size(441, 89)
        Me.FrameMOD_EXP.TabIndex = 11
        Me.FrameMOD_EXP.TabStop = False
        Me.FrameMOD_EXP.Text = "Asignacion de canales MODBUS/EXPANSION"
        '
        'LabelEXP
        '
        Me.LabelEXP.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelEXP.AutoSize = True
        Me.LabelEXP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEXP.Location = New System.Drawing.Point(359, 63)
        Me.LabelEXP.Name = "LabelEXP"
        Me.LabelEXP.Size = New System.Drawing.Size(64, 15)
        Me.LabelEXP.TabIndex = 4
        Me.LabelEXP.Text = "EXP[xx-xx]"
        Me.LabelEXP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelMOD
        '
        Me.LabelMOD.AutoSize = True
        Me.LabelMOD.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMOD.Location = New System.Drawing.Point(13, 63)
        Me.LabelMOD.Name = "LabelMOD"
        Me.LabelMOD.Size = New System.Drawing.Size(93, 15)
        Me.LabelMOD.TabIndex = 3
        Me.LabelMOD.Text = "MODBUS[xx-xx]"
        '
        'TrackMOD_EXP
        '
        Me.TrackMOD_EXP.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TrackMOD_EXP.LargeChange = 1
        Me.TrackMOD_EXP.Location = New System.Drawing.Point(9, 25)
        Me.TrackMOD_EXP.Maximum = 128
        Me.TrackMOD_EXP.Name = "TrackMOD_EXP"
        Me.TrackMOD_EXP.Size = New System.Drawing.Size(415, 45)
        Me.TrackMOD_EXP.TabIndex = 0
        Me.TrackMOD_EXP.TickFrequency = 10
        '
        'FrameSampleRate
        '
        Me.FrameSampleRate.BackColor = System.Drawing.Color.Transparent
        Me.FrameSampleRate.BackgroundImage = CType(resources.GetObject("FrameSampleRate.BackgroundImage"), System.Drawing.Image)
        Me.FrameSampleRate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameSampleRate.Controls.Add(Me.ComboSampleRate)
        Me.FrameSampleRate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameSampleRate.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameSampleRate.ForeColor = System.Drawing.Color.White
        Me.FrameSampleRate.Location = New System.Drawing.Point(320, 253)
        Me.FrameSampleRate.Name = "FrameSampleRate"
        Me.FrameSampleRate.Size = New System.Drawing.Size(441, 66)
        Me.FrameSampleRate.TabIndex = 10
        Me.FrameSampleRate.TabStop = False
        Me.FrameSampleRate.Text = "Frecuencia muestreo entradas digitales"
        '
        'ComboSampleRate
        '
        Me.ComboSampleRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboSampleRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSampleRate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboSampleRate.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboSampleRate.ForeColor = System.Drawing.Color.White
        Me.ComboSampleRate.FormattingEnabled = True
        Me.ComboSampleRate.Items.AddRange(New Object() {"64Hz", "256Hz"})
        Me.ComboSampleRate.Location = New System.Drawing.Point(28, 27)
        Me.ComboSampleRate.Name = "ComboSampleRate"
        Me.ComboSampleRate.Size = New System.Drawing.Size(75, 23)
        Me.ComboSampleRate.TabIndex = 0
        '
        'FramePolicy
        '
        Me.FramePolicy.BackColor = System.Drawing.Color.Transparent
        Me.FramePolicy.Controls.Add(Me.LabelPolicy)
        Me.FramePolicy.Controls.Add(Me.OptionTx)
        Me.FramePolicy.Controls.Add(Me.OptionPower)
        Me.FramePolicy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FramePolicy.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.FramePolicy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FramePolicy.Location = New System.Drawing.Point(767, 469)
        Me.FramePolicy.Name = "FramePolicy"
        Me.FramePolicy.Size = New System.Drawing.Size(421, 84)
        Me.FramePolicy.TabIndex = 12
        Me.FramePolicy.TabStop = False
        Me.FramePolicy.Text = "Politica de transmision"
        Me.FramePolicy.Visible = False
        '
        'LabelPolicy
        '
        Me.LabelPolicy.Location = New System.Drawing.Point(19, 39)
        Me.LabelPolicy.Name = "LabelPolicy"
        Me.LabelPolicy.Size = New System.Drawing.Size(384, 38)
        Me.LabelPolicy.TabIndex = 3
        '
        'Timer1
        '
        '
        'GroupBoxReenv
        '
        Me.GroupBoxReenv.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxReenv.BackgroundImage = CType(resources.GetObject("GroupBoxReenv.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxReenv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxReenv.Controls.Add(Me.LabelReenvios)
        Me.GroupBoxReenv.Controls.Add(Me.LabelTiempoReenvios)
        Me.GroupBoxReenv.Controls.Add(Me.LabelNumeroReenvios)
        Me.GroupBoxReenv.Controls.Add(Me.RENVN)
        Me.GroupBoxReenv.Controls.Add(Me.Label3)
        Me.GroupBoxReenv.Controls.Add(Me.RENVT)
        Me.GroupBoxReenv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxReenv.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxReenv.ForeColor = System.Drawing.Color.White
        Me.GroupBoxReenv.Location = New System.Drawing.Point(12, 417)
        Me.GroupBoxReenv.Name = "GroupBoxReenv"
        Me.GroupBoxReenv.Size = New System.Drawing.Size(302, 75)
        Me.GroupBoxReenv.TabIndex = 13
        Me.GroupBoxReenv.TabStop = False
        Me.GroupBoxReenv.Text = "Configuración de reenvios"
        '
        'LabelReenvios
        '
        Me.LabelReenvios.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelReenvios.Location = New System.Drawing.Point(194, 18)
        Me.LabelReenvios.Name = "LabelReenvios"
        Me.LabelReenvios.Size = New System.Drawing.Size(104, 48)
        Me.LabelReenvios.TabIndex = 12
        Me.LabelReenvios.Text = "Efectivo en alarmas con ""Reenviar"" activado."
        Me.LabelReenvios.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTiempoReenvios
        '
        Me.LabelTiempoReenvios.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTiempoReenvios.Location = New System.Drawing.Point(20, 45)
        Me.LabelTiempoReenvios.Name = "LabelTiempoReenvios"
        Me.LabelTiempoReenvios.Size = New System.Drawing.Size(98, 15)
        Me.LabelTiempoReenvios.TabIndex = 11
        Me.LabelTiempoReenvios.Text = "Tiempo reenvios:"
        Me.LabelTiempoReenvios.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelNumeroReenvios
        '
        Me.LabelNumeroReenvios.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNumeroReenvios.Location = New System.Drawing.Point(11, 20)
        Me.LabelNumeroReenvios.Name = "LabelNumeroReenvios"
        Me.LabelNumeroReenvios.Size = New System.Drawing.Size(107, 15)
        Me.LabelNumeroReenvios.TabIndex = 10
        Me.LabelNumeroReenvios.Text = "Numero reenvios:"
        Me.LabelNumeroReenvios.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RENVN
        '
        Me.RENVN.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.RENVN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RENVN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RENVN.ForeColor = System.Drawing.Color.White
        Me.RENVN.Location = New System.Drawing.Point(119, 18)
        Me.RENVN.MaxLength = 3
        Me.RENVN.Name = "RENVN"
        Me.RENVN.Size = New System.Drawing.Size(38, 23)
        Me.RENVN.TabIndex = 7
        Me.RENVN.Text = "3"
        Me.RENVN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(163, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 15)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Min."
        '
        'RENVT
        '
        Me.RENVT.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.RENVT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RENVT.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RENVT.ForeColor = System.Drawing.Color.White
        Me.RENVT.Location = New System.Drawing.Point(119, 43)
        Me.RENVT.MaxLength = 3
        Me.RENVT.Name = "RENVT"
        Me.RENVT.Size = New System.Drawing.Size(38, 23)
        Me.RENVT.TabIndex = 7
        Me.RENVT.Text = "10"
        Me.RENVT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBoxRest
        '
        Me.GroupBoxRest.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxRest.BackgroundImage = CType(resources.GetObject("GroupBoxRest.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxRest.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxRest.Controls.Add(Me.LabelRestauracion)
        Me.GroupBoxRest.Controls.Add(Me.RestoreText)
        Me.GroupBoxRest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxRest.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxRest.ForeColor = System.Drawing.Color.White
        Me.GroupBoxRest.Location = New System.Drawing.Point(12, 498)
        Me.GroupBoxRest.Name = "GroupBoxRest"
        Me.GroupBoxRest.Size = New System.Drawing.Size(302, 55)
        Me.GroupBoxRest.TabIndex = 14
        Me.GroupBoxRest.TabStop = False
        Me.GroupBoxRest.Text = "Texto restauracion"
        '
        'LabelRestauracion
        '
        Me.LabelRestauracion.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRestauracion.Location = New System.Drawing.Point(144, 15)
        Me.LabelRestauracion.Name = "LabelRestauracion"
        Me.LabelRestauracion.Size = New System.Drawing.Size(152, 32)
        Me.LabelRestauracion.TabIndex = 13
        Me.LabelRestauracion.Text = "Encabezado de los mensajes de restauracion de alarma."
        Me.LabelRestauracion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RestoreText
        '
        Me.RestoreText.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.RestoreText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RestoreText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RestoreText.ForeColor = System.Drawing.Color.White
        Me.RestoreText.Location = New System.Drawing.Point(9, 21)
        Me.RestoreText.MaxLength = 19
        Me.RestoreText.Name = "RestoreText"
        Me.RestoreText.Size = New System.Drawing.Size(115, 23)
        Me.RestoreText.TabIndex = 6
        '
        'FramePassword
        '
        Me.FramePassword.BackColor = System.Drawing.Color.Transparent
        Me.FramePassword.BackgroundImage = CType(resources.GetObject("FramePassword.BackgroundImage"), System.Drawing.Image)
        Me.FramePassword.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FramePassword.Controls.Add(Me.LabelPass)
        Me.FramePassword.Controls.Add(Me.ButtonPass)
        Me.FramePassword.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FramePassword.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FramePassword.ForeColor = System.Drawing.Color.White
        Me.FramePassword.Location = New System.Drawing.Point(320, 86)
        Me.FramePassword.Name = "FramePassword"
        Me.FramePassword.Size = New System.Drawing.Size(441, 66)
        Me.FramePassword.TabIndex = 11
        Me.FramePassword.TabStop = False
        Me.FramePassword.Text = "Contraseña"
        '
        'LabelPass
        '
        Me.LabelPass.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPass.Location = New System.Drawing.Point(140, 14)
        Me.LabelPass.Name = "LabelPass"
        Me.LabelPass.Size = New System.Drawing.Size(283, 47)
        Me.LabelPass.TabIndex = 20
        Me.LabelPass.Text = "La contraseña se compone de 4 digitos. Se solicitara en las conexiones por modem " &
    "y bluetooth."
        '
        'ButtonPass
        '
        Me.ButtonPass.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ButtonPass.BackgroundImage = CType(resources.GetObject("ButtonPass.BackgroundImage"), System.Drawing.Image)
        Me.ButtonPass.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonPass.FlatAppearance.BorderSize = 0
        Me.ButtonPass.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonPass.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonPass.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPass.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPass.Location = New System.Drawing.Point(16, 20)
        Me.ButtonPass.Name = "ButtonPass"
        Me.ButtonPass.Size = New System.Drawing.Size(115, 34)
        Me.ButtonPass.TabIndex = 19
        Me.ButtonPass.Text = "Cambiar"
        Me.ButtonPass.UseVisualStyleBackColor = False
        '
        'FramePressCal
        '
        Me.FramePressCal.BackColor = System.Drawing.Color.Transparent
        Me.FramePressCal.BackgroundImage = CType(resources.GetObject("FramePressCal.BackgroundImage"), System.Drawing.Image)
        Me.FramePressCal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FramePressCal.Controls.Add(Me.ButtonCal)
        Me.FramePressCal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FramePressCal.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FramePressCal.ForeColor = System.Drawing.Color.White
        Me.FramePressCal.Location = New System.Drawing.Point(320, 469)
        Me.FramePressCal.Name = "FramePressCal"
        Me.FramePressCal.Size = New System.Drawing.Size(441, 84)
        Me.FramePressCal.TabIndex = 17
        Me.FramePressCal.TabStop = False
        Me.FramePressCal.Text = "Calibracion sondas de presion internas"
        '
        'ButtonCal
        '
        Me.ButtonCal.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ButtonCal.BackgroundImage = CType(resources.GetObject("ButtonCal.BackgroundImage"), System.Drawing.Image)
        Me.ButtonCal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonCal.FlatAppearance.BorderSize = 0
        Me.ButtonCal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonCal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonCal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCal.Location = New System.Drawing.Point(163, 29)
        Me.ButtonCal.Name = "ButtonCal"
        Me.ButtonCal.Size = New System.Drawing.Size(115, 34)
        Me.ButtonCal.TabIndex = 20
        Me.ButtonCal.Text = "Calibrar"
        Me.ButtonCal.UseVisualStyleBackColor = False
        '
        'FrameThor
        '
        Me.FrameThor.BackColor = System.Drawing.Color.Transparent
        Me.FrameThor.BackgroundImage = CType(resources.GetObject("FrameThor.BackgroundImage"), System.Drawing.Image)
        Me.FrameThor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameThor.Controls.Add(Me.ThorNotice)
        Me.FrameThor.Controls.Add(Me.ComboThor)
        Me.FrameThor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameThor.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameThor.ForeColor = System.Drawing.Color.White
        Me.FrameThor.Location = New System.Drawing.Point(320, 325)
        Me.FrameThor.Name = "FrameThor"
        Me.FrameThor.Size = New System.Drawing.Size(441, 66)
        Me.FrameThor.TabIndex = 18
        Me.FrameThor.TabStop = False
        Me.FrameThor.Text = "Modulo de salidas"
        '
        'ThorNotice
        '
        Me.ThorNotice.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThorNotice.Location = New System.Drawing.Point(140, 19)
        Me.ThorNotice.Name = "ThorNotice"
        Me.ThorNotice.Size = New System.Drawing.Size(280, 36)
        Me.ThorNotice.TabIndex = 2
        Me.ThorNotice.Text = "Configuracion del modulo de salidas conectado al equipo."
        '
        'ComboThor
        '
        Me.ComboThor.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboThor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboThor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboThor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboThor.ForeColor = System.Drawing.Color.White
        Me.ComboThor.FormattingEnabled = True
        Me.ComboThor.Items.AddRange(New Object() {"--", "THOR-2", "THOR-7"})
        Me.ComboThor.Location = New System.Drawing.Point(28, 27)
        Me.ComboThor.Name = "ComboThor"
        Me.ComboThor.Size = New System.Drawing.Size(75, 23)
        Me.ComboThor.TabIndex = 0
        '
        'GroupBoxLocaleSettings
        '
        Me.GroupBoxLocaleSettings.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxLocaleSettings.BackgroundImage = CType(resources.GetObject("GroupBoxLocaleSettings.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxLocaleSettings.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxLocaleSettings.Controls.Add(Me.UTCStatus2)
        Me.GroupBoxLocaleSettings.Controls.Add(Me.UTCStatus)
        Me.GroupBoxLocaleSettings.Controls.Add(Me.ButtonSetTimeZone)
        Me.GroupBoxLocaleSettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxLocaleSettings.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxLocaleSettings.ForeColor = System.Drawing.Color.White
        Me.GroupBoxLocaleSettings.Location = New System.Drawing.Point(767, 15)
        Me.GroupBoxLocaleSettings.Name = "GroupBoxLocaleSettings"
        Me.GroupBoxLocaleSettings.Size = New System.Drawing.Size(421, 65)
        Me.GroupBoxLocaleSettings.TabIndex = 112
        Me.GroupBoxLocaleSettings.TabStop = False
        Me.GroupBoxLocaleSettings.Text = "Configuración regional"
        '
        'UTCStatus2
        '
        Me.UTCStatus2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UTCStatus2.Location = New System.Drawing.Point(173, 39)
        Me.UTCStatus2.Name = "UTCStatus2"
        Me.UTCStatus2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UTCStatus2.Size = New System.Drawing.Size(138, 15)
        Me.UTCStatus2.TabIndex = 53
        Me.UTCStatus2.Text = "UTC+1"
        '
        'UTCStatus
        '
        Me.UTCStatus.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UTCStatus.Location = New System.Drawing.Point(173, 20)
        Me.UTCStatus.Name = "UTCStatus"
        Me.UTCStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UTCStatus.Size = New System.Drawing.Size(138, 15)
        Me.UTCStatus.TabIndex = 52
        Me.UTCStatus.Text = "UTC+1"
        '
        'ButtonSetTimeZone
        '
        Me.ButtonSetTimeZone.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ButtonSetTimeZone.BackgroundImage = CType(resources.GetObject("ButtonSetTimeZone.BackgroundImage"), System.Drawing.Image)
        Me.ButtonSetTimeZone.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonSetTimeZone.FlatAppearance.BorderSize = 0
        Me.ButtonSetTimeZone.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonSetTimeZone.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonSetTimeZone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSetTimeZone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSetTimeZone.Location = New System.Drawing.Point(15, 20)
        Me.ButtonSetTimeZone.Name = "ButtonSetTimeZone"
        Me.ButtonSetTimeZone.Size = New System.Drawing.Size(148, 34)
        Me.ButtonSetTimeZone.TabIndex = 51
        Me.ButtonSetTimeZone.Text = "Zona horaria"
        Me.ButtonSetTimeZone.UseVisualStyleBackColor = False
        '
        'GroupBoxNtpServer
        '
        Me.GroupBoxNtpServer.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxNtpServer.BackgroundImage = CType(resources.GetObject("GroupBoxNtpServer.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxNtpServer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxNtpServer.Controls.Add(Me.LabelNtpServer)
        Me.GroupBoxNtpServer.Controls.Add(Me.OtherNtpServer)
        Me.GroupBoxNtpServer.Controls.Add(Me.ComboNtpServer)
        Me.GroupBoxNtpServer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxNtpServer.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxNtpServer.ForeColor = System.Drawing.Color.White
        Me.GroupBoxNtpServer.Location = New System.Drawing.Point(767, 86)
        Me.GroupBoxNtpServer.Name = "GroupBoxNtpServer"
        Me.GroupBoxNtpServer.Size = New System.Drawing.Size(421, 65)
        Me.GroupBoxNtpServer.TabIndex = 113
        Me.GroupBoxNtpServer.TabStop = False
        Me.GroupBoxNtpServer.Text = "Servidor de hora"
        '
        'LabelNtpServer
        '
        Me.LabelNtpServer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNtpServer.Location = New System.Drawing.Point(189, 30)
        Me.LabelNtpServer.Name = "LabelNtpServer"
        Me.LabelNtpServer.Size = New System.Drawing.Size(98, 15)
        Me.LabelNtpServer.TabIndex = 12
        Me.LabelNtpServer.Text = "Servidor NTP:"
        Me.LabelNtpServer.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'OtherNtpServer
        '
        Me.OtherNtpServer.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.OtherNtpServer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OtherNtpServer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherNtpServer.ForeColor = System.Drawing.Color.White
        Me.OtherNtpServer.Location = New System.Drawing.Point(288, 25)
        Me.OtherNtpServer.MaxLength = 19
        Me.OtherNtpServer.Name = "OtherNtpServer"
        Me.OtherNtpServer.Size = New System.Drawing.Size(115, 23)
        Me.OtherNtpServer.TabIndex = 7
        '
        'ComboNtpServer
        '
        Me.ComboNtpServer.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboNtpServer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboNtpServer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboNtpServer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboNtpServer.ForeColor = System.Drawing.Color.White
        Me.ComboNtpServer.FormattingEnabled = True
        Me.ComboNtpServer.Items.AddRange(New Object() {"200", "300", "400", "500"})
        Me.ComboNtpServer.Location = New System.Drawing.Point(15, 25)
        Me.ComboNtpServer.Name = "ComboNtpServer"
        Me.ComboNtpServer.Size = New System.Drawing.Size(148, 23)
        Me.ComboNtpServer.TabIndex = 1
        '
        'FramePressPwr
        '
        Me.FramePressPwr.BackColor = System.Drawing.Color.Transparent
        Me.FramePressPwr.BackgroundImage = CType(resources.GetObject("FramePressPwr.BackgroundImage"), System.Drawing.Image)
        Me.FramePressPwr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FramePressPwr.Controls.Add(Me.PressNotice)
        Me.FramePressPwr.Controls.Add(Me.ComboPressPwr)
        Me.FramePressPwr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FramePressPwr.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FramePressPwr.ForeColor = System.Drawing.Color.White
        Me.FramePressPwr.Location = New System.Drawing.Point(320, 397)
        Me.FramePressPwr.Name = "FramePressPwr"
        Me.FramePressPwr.Size = New System.Drawing.Size(441, 66)
        Me.FramePressPwr.TabIndex = 114
        Me.FramePressPwr.TabStop = False
        Me.FramePressPwr.Text = "Configuración energía sonda presión"
        '
        'PressNotice
        '
        Me.PressNotice.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PressNotice.Location = New System.Drawing.Point(140, 19)
        Me.PressNotice.Name = "PressNotice"
        Me.PressNotice.Size = New System.Drawing.Size(280, 36)
        Me.PressNotice.TabIndex = 2
        Me.PressNotice.Text = "No modifique este parámetro si no esta seguro de su función."
        '
        'ComboPressPwr
        '
        Me.ComboPressPwr.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboPressPwr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPressPwr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboPressPwr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPressPwr.ForeColor = System.Drawing.Color.White
        Me.ComboPressPwr.FormattingEnabled = True
        Me.ComboPressPwr.Items.AddRange(New Object() {"DEFAULT", "0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ComboPressPwr.Location = New System.Drawing.Point(28, 27)
        Me.ComboPressPwr.Name = "ComboPressPwr"
        Me.ComboPressPwr.Size = New System.Drawing.Size(75, 23)
        Me.ComboPressPwr.TabIndex = 0
        '
        'OptionTx
        '
        Me.OptionTx.AutoSize = True
        Me.OptionTx.BackColor = System.Drawing.Color.Transparent
        Me.OptionTx.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OptionTx.FillImage = Nothing
        Me.OptionTx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptionTx.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.OptionTx.Location = New System.Drawing.Point(205, 18)
        Me.OptionTx.Name = "OptionTx"
        Me.OptionTx.Size = New System.Drawing.Size(167, 19)
        Me.OptionTx.TabIndex = 1
        Me.OptionTx.TabStop = True
        Me.OptionTx.Text = "Prio. seguridad transmision"
        Me.OptionTx.UseVisualStyleBackColor = True
        '
        'OptionPower
        '
        Me.OptionPower.AutoSize = True
        Me.OptionPower.BackColor = System.Drawing.Color.Transparent
        Me.OptionPower.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OptionPower.FillImage = Nothing
        Me.OptionPower.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptionPower.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.OptionPower.Location = New System.Drawing.Point(19, 18)
        Me.OptionPower.Name = "OptionPower"
        Me.OptionPower.Size = New System.Drawing.Size(144, 19)
        Me.OptionPower.TabIndex = 0
        Me.OptionPower.TabStop = True
        Me.OptionPower.Text = "Prio. ahorro energetico"
        Me.OptionPower.UseVisualStyleBackColor = True
        '
        'OptionSMSWait
        '
        Me.OptionSMSWait.BackColor = System.Drawing.Color.Transparent
        Me.OptionSMSWait.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OptionSMSWait.FillImage = Nothing
        Me.OptionSMSWait.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptionSMSWait.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionSMSWait.Location = New System.Drawing.Point(9, 47)
        Me.OptionSMSWait.Name = "OptionSMSWait"
        Me.OptionSMSWait.Size = New System.Drawing.Size(290, 25)
        Me.OptionSMSWait.TabIndex = 14
        Me.OptionSMSWait.TabStop = True
        Me.OptionSMSWait.Text = "Esperar 5 min. antes de pasar a siguiente prioridad."
        Me.OptionSMSWait.UseVisualStyleBackColor = True
        '
        'OptionSMSNoWait
        '
        Me.OptionSMSNoWait.BackColor = System.Drawing.Color.Transparent
        Me.OptionSMSNoWait.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OptionSMSNoWait.FillImage = Nothing
        Me.OptionSMSNoWait.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptionSMSNoWait.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionSMSNoWait.Location = New System.Drawing.Point(9, 20)
        Me.OptionSMSNoWait.Name = "OptionSMSNoWait"
        Me.OptionSMSNoWait.Size = New System.Drawing.Size(262, 21)
        Me.OptionSMSNoWait.TabIndex = 13
        Me.OptionSMSNoWait.TabStop = True
        Me.OptionSMSNoWait.Text = "Enviar todos los SMS seguidos."
        Me.OptionSMSNoWait.UseVisualStyleBackColor = True
        '
        'OptionRetryTwice
        '
        Me.OptionRetryTwice.BackColor = System.Drawing.Color.Transparent
        Me.OptionRetryTwice.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OptionRetryTwice.FillImage = Nothing
        Me.OptionRetryTwice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptionRetryTwice.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionRetryTwice.Location = New System.Drawing.Point(6, 62)
        Me.OptionRetryTwice.Name = "OptionRetryTwice"
        Me.OptionRetryTwice.Size = New System.Drawing.Size(268, 21)
        Me.OptionRetryTwice.TabIndex = 11
        Me.OptionRetryTwice.TabStop = True
        Me.OptionRetryTwice.Text = "Se llamara 2 veces mas en intervalos de 5 min."
        Me.OptionRetryTwice.UseVisualStyleBackColor = True
        '
        'OptionRetryOnce
        '
        Me.OptionRetryOnce.BackColor = System.Drawing.Color.Transparent
        Me.OptionRetryOnce.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OptionRetryOnce.FillImage = Nothing
        Me.OptionRetryOnce.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptionRetryOnce.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionRetryOnce.Location = New System.Drawing.Point(6, 40)
        Me.OptionRetryOnce.Name = "OptionRetryOnce"
        Me.OptionRetryOnce.Size = New System.Drawing.Size(237, 24)
        Me.OptionRetryOnce.TabIndex = 10
        Me.OptionRetryOnce.TabStop = True
        Me.OptionRetryOnce.Text = "Se llamara una vez mas dentro de 5 min."
        Me.OptionRetryOnce.UseVisualStyleBackColor = True
        '
        'OptionNoRetry
        '
        Me.OptionNoRetry.BackColor = System.Drawing.Color.Transparent
        Me.OptionNoRetry.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OptionNoRetry.FillImage = Nothing
        Me.OptionNoRetry.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptionNoRetry.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionNoRetry.Location = New System.Drawing.Point(6, 18)
        Me.OptionNoRetry.Name = "OptionNoRetry"
        Me.OptionNoRetry.Size = New System.Drawing.Size(237, 22)
        Me.OptionNoRetry.TabIndex = 9
        Me.OptionNoRetry.TabStop = True
        Me.OptionNoRetry.Text = "Se pasara de inmediato al siguiente"
        Me.OptionNoRetry.UseVisualStyleBackColor = True
        '
        'OptionAnswerKey
        '
        Me.OptionAnswerKey.AutoSize = True
        Me.OptionAnswerKey.BackColor = System.Drawing.Color.Transparent
        Me.OptionAnswerKey.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OptionAnswerKey.FillImage = Nothing
        Me.OptionAnswerKey.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptionAnswerKey.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionAnswerKey.Location = New System.Drawing.Point(6, 36)
        Me.OptionAnswerKey.Name = "OptionAnswerKey"
        Me.OptionAnswerKey.Size = New System.Drawing.Size(171, 19)
        Me.OptionAnswerKey.TabIndex = 14
        Me.OptionAnswerKey.TabStop = True
        Me.OptionAnswerKey.Text = "Al descolgar y pulsar tecla #"
        Me.OptionAnswerKey.UseVisualStyleBackColor = True
        '
        'OptionAnswer
        '
        Me.OptionAnswer.AutoSize = True
        Me.OptionAnswer.BackColor = System.Drawing.Color.Transparent
        Me.OptionAnswer.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OptionAnswer.FillImage = Nothing
        Me.OptionAnswer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptionAnswer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionAnswer.Location = New System.Drawing.Point(6, 20)
        Me.OptionAnswer.Name = "OptionAnswer"
        Me.OptionAnswer.Size = New System.Drawing.Size(89, 19)
        Me.OptionAnswer.TabIndex = 13
        Me.OptionAnswer.TabStop = True
        Me.OptionAnswer.Text = "Al descolgar"
        Me.OptionAnswer.UseVisualStyleBackColor = True
        '
        'Avanzada
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me.FramePressPwr)
        Me.Controls.Add(Me.GroupBoxNtpServer)
        Me.Controls.Add(Me.GroupBoxLocaleSettings)
        Me.Controls.Add(Me.FrameThor)
        Me.Controls.Add(Me.FramePressCal)
        Me.Controls.Add(Me.FramePassword)
        Me.Controls.Add(Me.GroupBoxRest)
        Me.Controls.Add(Me.GroupBoxReenv)
        Me.Controls.Add(Me.FramePolicy)
        Me.Controls.Add(Me.FrameSampleRate)
        Me.Controls.Add(Me.FrameMOD_EXP)
        Me.Controls.Add(Me.FrameSMSLimit)
        Me.Controls.Add(Me.FrameSMS)
        Me.Controls.Add(Me.FrameVoice)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Avanzada"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.FrameVoice.ResumeLayout(False)
        Me.FrameVoiceNoAnswer.ResumeLayout(False)
        Me.FrameVoiceAck.ResumeLayout(False)
        Me.FrameVoiceAck.PerformLayout()
        Me.FrameSMS.ResumeLayout(False)
        Me.FrameSMSLimit.ResumeLayout(False)
        Me.FrameMOD_EXP.ResumeLayout(False)
        Me.FrameMOD_EXP.PerformLayout()
        CType(Me.TrackMOD_EXP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FrameSampleRate.ResumeLayout(False)
        Me.FramePolicy.ResumeLayout(False)
        Me.FramePolicy.PerformLayout()
        Me.GroupBoxReenv.ResumeLayout(False)
        Me.GroupBoxReenv.PerformLayout()
        Me.GroupBoxRest.ResumeLayout(False)
        Me.GroupBoxRest.PerformLayout()
        Me.FramePassword.ResumeLayout(False)
        Me.FramePressCal.ResumeLayout(False)
        Me.FrameThor.ResumeLayout(False)
        Me.GroupBoxLocaleSettings.ResumeLayout(False)
        Me.GroupBoxNtpServer.ResumeLayout(False)
        Me.GroupBoxNtpServer.PerformLayout()
        Me.FramePressPwr.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FrameVoice As Windows.Forms.GroupBox
    Friend WithEvents FrameVoiceNoAnswer As Windows.Forms.GroupBox
    Friend WithEvents FrameVoiceAck As Windows.Forms.GroupBox
    Friend WithEvents FrameSMS As Windows.Forms.GroupBox
    Friend WithEvents FrameSMSLimit As Windows.Forms.GroupBox
    Friend WithEvents FrameMOD_EXP As Windows.Forms.GroupBox
    Friend WithEvents FrameSampleRate As Windows.Forms.GroupBox
    Friend WithEvents FramePolicy As Windows.Forms.GroupBox
    Friend WithEvents OptionAnswerKey As UniversalConfigTool.CustomRadioButton
    Friend WithEvents OptionAnswer As UniversalConfigTool.CustomRadioButton
    Friend WithEvents LabelVoiceAckNotice As Windows.Forms.Label
    Friend WithEvents SMSLimitNotice As Windows.Forms.Label
    Friend WithEvents ComboMaxSMSDay As Windows.Forms.ComboBox
    Friend WithEvents TrackMOD_EXP As Windows.Forms.TrackBar
    Friend WithEvents ComboSampleRate As Windows.Forms.ComboBox
    Friend WithEvents OptionTx As UniversalConfigTool.CustomRadioButton
    Friend WithEvents OptionPower As UniversalConfigTool.CustomRadioButton
    Friend WithEvents OptionRetryOnce As UniversalConfigTool.CustomRadioButton
    Friend WithEvents OptionNoRetry As UniversalConfigTool.CustomRadioButton
    Friend WithEvents OptionRetryTwice As UniversalConfigTool.CustomRadioButton
    Friend WithEvents LabelSMSNotice As Windows.Forms.Label
    Friend WithEvents OptionSMSWait As UniversalConfigTool.CustomRadioButton
    Friend WithEvents OptionSMSNoWait As UniversalConfigTool.CustomRadioButton
    Friend WithEvents Timer1 As Windows.Forms.Timer
    Friend WithEvents LabelPolicy As Windows.Forms.Label
    Friend WithEvents LabelMOD As Windows.Forms.Label
    Friend WithEvents LabelEXP As Windows.Forms.Label
    Friend WithEvents GroupBoxReenv As Windows.Forms.GroupBox
    Friend WithEvents LabelTiempoReenvios As Windows.Forms.Label
    Friend WithEvents LabelNumeroReenvios As Windows.Forms.Label
    Friend WithEvents RENVN As Windows.Forms.TextBox
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents RENVT As Windows.Forms.TextBox
    Friend WithEvents GroupBoxRest As Windows.Forms.GroupBox
    Friend WithEvents RestoreText As Windows.Forms.TextBox
    Friend WithEvents LabelReenvios As Windows.Forms.Label
    Friend WithEvents LabelRestauracion As Windows.Forms.Label
    Friend WithEvents FramePassword As Windows.Forms.GroupBox
    Friend WithEvents LabelPass As Windows.Forms.Label
    Friend WithEvents ButtonPass As Windows.Forms.Button
    Friend WithEvents FramePressCal As Windows.Forms.GroupBox
    Friend WithEvents ButtonCal As Windows.Forms.Button
    Friend WithEvents FrameThor As Windows.Forms.GroupBox
    Friend WithEvents ThorNotice As Windows.Forms.Label
    Friend WithEvents ComboThor As Windows.Forms.ComboBox
    Friend WithEvents GroupBoxLocaleSettings As Windows.Forms.GroupBox
    Friend WithEvents UTCStatus2 As Windows.Forms.Label
    Friend WithEvents UTCStatus As Windows.Forms.Label
    Friend WithEvents ButtonSetTimeZone As Windows.Forms.Button
    Friend WithEvents GroupBoxNtpServer As Windows.Forms.GroupBox
    Friend WithEvents OtherNtpServer As Windows.Forms.TextBox
    Friend WithEvents ComboNtpServer As Windows.Forms.ComboBox
    Friend WithEvents LabelNtpServer As Windows.Forms.Label
    Friend WithEvents FramePressPwr As Windows.Forms.GroupBox
    Friend WithEvents PressNotice As Windows.Forms.Label
    Friend WithEvents ComboPressPwr As Windows.Forms.ComboBox
End Class
End Namespace
