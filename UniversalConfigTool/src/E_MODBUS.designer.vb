Namespace UniversalConfigTool
Partial Class E_MODBUS
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(E_MODBUS))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FrameInterface = New System.Windows.Forms.GroupBox()
        Me.PanelRTU = New System.Windows.Forms.Panel()
        Me.ComboTipo = New System.Windows.Forms.ComboBox()
        Me.LabelRegAdd = New System.Windows.Forms.Label()
        Me.LabelTipo = New System.Windows.Forms.Label()
        Me.RegAddres = New System.Windows.Forms.TextBox()
        Me.ComboEndian = New System.Windows.Forms.ComboBox()
        Me.LabelEndian = New System.Windows.Forms.Label()
        Me.LabelLog = New System.Windows.Forms.Label()
        Me.ComboLogOpt = New System.Windows.Forms.ComboBox()
        Me.SlaveAddres = New System.Windows.Forms.TextBox()
        Me.LabelServer = New System.Windows.Forms.Label()
        Me.LabelSlave = New System.Windows.Forms.Label()
        Me.ComboServIndex = New System.Windows.Forms.ComboBox()
        Me.FrameNombre = New System.Windows.Forms.GroupBox()
        Me.Nombre = New System.Windows.Forms.TextBox()
        Me.FrameUnidad = New System.Windows.Forms.GroupBox()
        Me.Unidad = New System.Windows.Forms.TextBox()
        Me.FrameGrupo = New System.Windows.Forms.GroupBox()
        Me.Grupo = New System.Windows.Forms.ComboBox()
        Me.FrameConversion = New System.Windows.Forms.GroupBox()
        Me.LabelPlus = New System.Windows.Forms.Label()
        Me.ComboBit = New System.Windows.Forms.ComboBox()
        Me.Constante = New System.Windows.Forms.TextBox()
        Me.LabelTrueIf = New System.Windows.Forms.Label()
        Me.Multiplicador = New System.Windows.Forms.TextBox()
        Me.LabelMult = New System.Windows.Forms.Label()
        Me.FrameMasterSlave = New System.Windows.Forms.GroupBox()
        Me.MySlaveId = New System.Windows.Forms.TextBox()
        Me.LabelMySlvId = New System.Windows.Forms.Label()
        Me.LabelMbTo = New System.Windows.Forms.Label()
        Me.FrameVelocidad = New System.Windows.Forms.GroupBox()
        Me.LabelBStop = New System.Windows.Forms.Label()
        Me.LabelParidad = New System.Windows.Forms.Label()
        Me.LabelVelocidad = New System.Windows.Forms.Label()
        Me.LabelBaudios = New System.Windows.Forms.Label()
        Me.ComboStop = New System.Windows.Forms.ComboBox()
        Me.ComboParidad = New System.Windows.Forms.ComboBox()
        Me.ComboVelocidad = New System.Windows.Forms.ComboBox()
        Me.GroupBoxConfigGeneralModbus = New System.Windows.Forms.GroupBox()
        Me.ComboTO = New System.Windows.Forms.ComboBox()
        Me.FrameAlarma = New System.Windows.Forms.GroupBox()
        Me.FrameFlag = New System.Windows.Forms.GroupBox()
        Me.FlagCombo = New System.Windows.Forms.ComboBox()
        Me.LabelFlag = New System.Windows.Forms.Label()
        Me.FrameHorario = New System.Windows.Forms.GroupBox()
        Me.LabelFinal = New System.Windows.Forms.Label()
        Me.LabelInicio = New System.Windows.Forms.Label()
        Me.ImagenAlarmaConfigurada_3 = New System.Windows.Forms.PictureBox()
        Me.ImagenAlarmaConfigurada_2 = New System.Windows.Forms.PictureBox()
        Me.ImagenAlarmaConfigurada_1 = New System.Windows.Forms.PictureBox()
        Me.ImagenAlarmaConfigurada_0 = New System.Windows.Forms.PictureBox()
        Me.FrameAcciones = New System.Windows.Forms.GroupBox()
        Me.BotonBajo = New System.Windows.Forms.Button()
        Me.BotonNormal = New System.Windows.Forms.Button()
        Me.BotonAlto = New System.Windows.Forms.Button()
        Me.FrameConsigna = New System.Windows.Forms.GroupBox()
        Me.LabelPersist = New System.Windows.Forms.Label()
        Me.LabelHist = New System.Windows.Forms.Label()
        Me.LabelMin = New System.Windows.Forms.Label()
        Me.LabelMax = New System.Windows.Forms.Label()
        Me.Persist = New System.Windows.Forms.TextBox()
        Me.Histeresis = New System.Windows.Forms.TextBox()
        Me.Minimo = New System.Windows.Forms.TextBox()
        Me.Maximo = New System.Windows.Forms.TextBox()
        Me.FrameTexto = New System.Windows.Forms.GroupBox()
        Me.TextoAlarma = New System.Windows.Forms.TextBox()
        Me.FrameNotificacion = New System.Windows.Forms.GroupBox()
        Me.FrameConfigGrupoSeleccionado = New System.Windows.Forms.GroupBox()
        Me.ComboPeriodoGrupoSeleccionado = New System.Windows.Forms.ComboBox()
        Me.LabelSecGrupoSeleccionado = New System.Windows.Forms.Label()
        Me.LabelVoltiosGrupoSeleccionado = New System.Windows.Forms.Label()
        Me.LabelPeriodGrupoSeleccionado = New System.Windows.Forms.Label()
        Me.ComboTensionGrupoSeleccionado = New System.Windows.Forms.ComboBox()
        Me.LabelTensionGrupoSeleccionado = New System.Windows.Forms.Label()
        Me.ComboSalidaGrupoSeleccionado = New System.Windows.Forms.ComboBox()
        Me.LabelSalidaGrupoSeleccionado = New System.Windows.Forms.Label()
        Me.Linea1 = New System.Windows.Forms.Panel()
        Me.Linea3 = New System.Windows.Forms.Panel()
        Me.Linea2 = New System.Windows.Forms.Panel()
        Me.GroupBoxConfigGeneralModbusTcp = New System.Windows.Forms.GroupBox()
        Me.BoxServIP = New System.Windows.Forms.MaskedTextBox()
        Me.LabelServIP = New System.Windows.Forms.Label()
        Me.Borrar = New System.Windows.Forms.Button()
        Me.Anadir = New System.Windows.Forms.Button()
        Me.LabelServName = New System.Windows.Forms.Label()
        Me.BoxServName = New System.Windows.Forms.TextBox()
        Me.ListaServidores = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.HorarioHabil = New UniversalConfigTool.CustomCheckBox()
        Me.CheckDom = New UniversalConfigTool.CustomCheckBox()
        Me.CheckSab = New UniversalConfigTool.CustomCheckBox()
        Me.HoraFinal = New UniversalConfigTool.CustomDateTimePicker()
        Me.CheckVie = New UniversalConfigTool.CustomCheckBox()
        Me.CheckJue = New UniversalConfigTool.CustomCheckBox()
        Me.HoraInicio = New UniversalConfigTool.CustomDateTimePicker()
        Me.CheckMie = New UniversalConfigTool.CustomCheckBox()
        Me.CheckMar = New UniversalConfigTool.CustomCheckBox()
        Me.CheckLun = New UniversalConfigTool.CustomCheckBox()
        Me.ReenvHabil = New UniversalConfigTool.CustomCheckBox()
        Me.RestHabil = New UniversalConfigTool.CustomCheckBox()
        Me.AlarmaHabil = New UniversalConfigTool.CustomCheckBox()
        Me.NotNone = New UniversalConfigTool.CustomRadioButton()
        Me.NotGPRSVoz = New UniversalConfigTool.CustomRadioButton()
        Me.NotGPRSSMS = New UniversalConfigTool.CustomRadioButton()
        Me.NotGPRS = New UniversalConfigTool.CustomRadioButton()
        Me.NotVoz = New UniversalConfigTool.CustomRadioButton()
        Me.NotSMS = New UniversalConfigTool.CustomRadioButton()
        Me.Config3 = New UniversalConfigTool.CustomRadioButton()
        Me.Config2 = New UniversalConfigTool.CustomRadioButton()
        Me.Config1 = New UniversalConfigTool.CustomRadioButton()
        Me.Config0 = New UniversalConfigTool.CustomRadioButton()
        Me.SlaveOpt = New UniversalConfigTool.CustomRadioButton()
        Me.MasterOpt = New UniversalConfigTool.CustomRadioButton()
        Me.mbDisable = New UniversalConfigTool.CustomRadioButton()
        Me.mbServTCP = New UniversalConfigTool.CustomRadioButton()
        Me.mbTCP = New UniversalConfigTool.CustomRadioButton()
        Me.mbRTU = New UniversalConfigTool.CustomRadioButton()
        Me.OptDigital = New UniversalConfigTool.CustomRadioButton()
        Me.OptAnalog = New UniversalConfigTool.CustomRadioButton()
        Me.FrameInterface.SuspendLayout()
        Me.PanelRTU.SuspendLayout()
        Me.FrameNombre.SuspendLayout()
        Me.FrameUnidad.SuspendLayout()
        Me.FrameGrupo.SuspendLayout()
        Me.FrameConversion.SuspendLayout()
        Me.FrameMasterSlave.SuspendLayout()
        Me.FrameVelocidad.SuspendLayout()
        Me.GroupBoxConfigGeneralModbus.SuspendLayout()
        Me.FrameAlarma.SuspendLayout()
        Me.FrameFlag.SuspendLayout()
        Me.FrameHorario.SuspendLayout()
        CType(Me.ImagenAlarmaConfigurada_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenAlarmaConfigurada_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenAlarmaConfigurada_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenAlarmaConfigurada_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FrameAcciones.SuspendLayout()
        Me.FrameConsigna.SuspendLayout()
        Me.FrameTexto.SuspendLayout()
        Me.FrameNotificacion.SuspendLayout()
        Me.FrameConfigGrupoSeleccionado.SuspendLayout()
        Me.GroupBoxConfigGeneralModbusTcp.SuspendLayout()
        Me.SuspendLayout()
        '
        'FrameInterface
        '
        Me.FrameInterface.BackColor = System.Drawing.Color.Transparent
        Me.FrameInterface.BackgroundImage = CType(resources.GetObject("FrameInterface.BackgroundImage"), System.Drawing.Image)
        Me.FrameInterface.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameInterface.Controls.Add(Me.PanelRTU)
        Me.FrameInterface.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameInterface.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameInterface.ForeColor = System.Drawing.Color.White
        Me.FrameInterface.Location = New System.Drawing.Point(20, 18)
        Me.FrameInterface.Name = "FrameInterface"
        Me.FrameInterface.Size = New System.Drawing.Size(186, 211)
        Me.FrameInterface.TabIndex = 16
        Me.FrameInterface.TabStop = False
        Me.FrameInterface.Text = "Interfaz"
        '
        'PanelRTU
        '
        Me.PanelRTU.Controls.Add(Me.mbDisable)
        Me.PanelRTU.Controls.Add(Me.mbServTCP)
        Me.PanelRTU.Controls.Add(Me.ComboTipo)
        Me.PanelRTU.Controls.Add(Me.LabelRegAdd)
        Me.PanelRTU.Controls.Add(Me.LabelTipo)
        Me.PanelRTU.Controls.Add(Me.RegAddres)
        Me.PanelRTU.Controls.Add(Me.ComboEndian)
        Me.PanelRTU.Controls.Add(Me.LabelEndian)
        Me.PanelRTU.Controls.Add(Me.LabelLog)
        Me.PanelRTU.Controls.Add(Me.ComboLogOpt)
        Me.PanelRTU.Controls.Add(Me.mbTCP)
        Me.PanelRTU.Controls.Add(Me.mbRTU)
        Me.PanelRTU.Controls.Add(Me.SlaveAddres)
        Me.PanelRTU.Controls.Add(Me.LabelServer)
        Me.PanelRTU.Controls.Add(Me.LabelSlave)
        Me.PanelRTU.Controls.Add(Me.ComboServIndex)
        Me.PanelRTU.ForeColor = System.Drawing.Color.White
        Me.PanelRTU.Location = New System.Drawing.Point(0, 14)
        Me.PanelRTU.Name = "PanelRTU"
        Me.PanelRTU.Size = New System.Drawing.Size(186, 197)
        Me.PanelRTU.TabIndex = 127
        '
        'ComboTipo
        '
        Me.ComboTipo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTipo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboTipo.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboTipo.ForeColor = System.Drawing.Color.White
        Me.ComboTipo.FormattingEnabled = True
        Me.ComboTipo.Items.AddRange(New Object() {"INT16", "UINT16", "INT32", "UINT32", "INT64", "UINT64", "Float", "Double", "MAG8000 Total", "MAG8000 Date"})
        Me.ComboTipo.Location = New System.Drawing.Point(65, 110)
        Me.ComboTipo.Name = "ComboTipo"
        Me.ComboTipo.Size = New System.Drawing.Size(109, 20)
        Me.ComboTipo.TabIndex = 25
        '
        'LabelRegAdd
        '
        Me.LabelRegAdd.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRegAdd.Location = New System.Drawing.Point(10, 92)
        Me.LabelRegAdd.Name = "LabelRegAdd"
        Me.LabelRegAdd.Size = New System.Drawing.Size(74, 15)
        Me.LabelRegAdd.TabIndex = 15
        Me.LabelRegAdd.Text = "Reg. Addres:"
        Me.LabelRegAdd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTipo
        '
        Me.LabelTipo.AutoSize = True
        Me.LabelTipo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTipo.Location = New System.Drawing.Point(10, 113)
        Me.LabelTipo.Name = "LabelTipo"
        Me.LabelTipo.Size = New System.Drawing.Size(33, 15)
        Me.LabelTipo.TabIndex = 24
        Me.LabelTipo.Text = "Tipo:"
        Me.LabelTipo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RegAddres
        '
        Me.RegAddres.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.RegAddres.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RegAddres.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegAddres.ForeColor = System.Drawing.Color.White
        Me.RegAddres.Location = New System.Drawing.Point(92, 89)
        Me.RegAddres.MaxLength = 6
        Me.RegAddres.Name = "RegAddres"
        Me.RegAddres.Size = New System.Drawing.Size(82, 19)
        Me.RegAddres.TabIndex = 14
        '
        'ComboEndian
        '
        Me.ComboEndian.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboEndian.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboEndian.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboEndian.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboEndian.ForeColor = System.Drawing.Color.White
        Me.ComboEndian.FormattingEnabled = True
        Me.ComboEndian.Items.AddRange(New Object() {"Big", "Little"})
        Me.ComboEndian.Location = New System.Drawing.Point(65, 129)
        Me.ComboEndian.Name = "ComboEndian"
        Me.ComboEndian.Size = New System.Drawing.Size(109, 20)
        Me.ComboEndian.TabIndex = 23
        '
        'LabelEndian
        '
        Me.LabelEndian.AutoSize = True
        Me.LabelEndian.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEndian.Location = New System.Drawing.Point(10, 132)
        Me.LabelEndian.Name = "LabelEndian"
        Me.LabelEndian.Size = New System.Drawing.Size(46, 15)
        Me.LabelEndian.TabIndex = 22
        Me.LabelEndian.Text = "Endian:"
        Me.LabelEndian.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelLog
        '
        Me.LabelLog.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLog.Location = New System.Drawing.Point(12, 144)
        Me.LabelLog.Name = "LabelLog"
        Me.LabelLog.Size = New System.Drawing.Size(162, 22)
        Me.LabelLog.TabIndex = 21
        Me.LabelLog.Text = "Al registrar este canal:"
        Me.LabelLog.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ComboLogOpt
        '
        Me.ComboLogOpt.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboLogOpt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboLogOpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboLogOpt.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboLogOpt.ForeColor = System.Drawing.Color.White
        Me.ComboLogOpt.FormattingEnabled = True
        Me.ComboLogOpt.Items.AddRange(New Object() {"Salvar inmediato", "Salvar promedio", "Salvar promedio, max. y min."})
        Me.ComboLogOpt.Location = New System.Drawing.Point(12, 169)
        Me.ComboLogOpt.Name = "ComboLogOpt"
        Me.ComboLogOpt.Size = New System.Drawing.Size(162, 20)
        Me.ComboLogOpt.TabIndex = 18
        '
        'SlaveAddres
        '
        Me.SlaveAddres.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.SlaveAddres.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SlaveAddres.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlaveAddres.ForeColor = System.Drawing.Color.White
        Me.SlaveAddres.Location = New System.Drawing.Point(92, 71)
        Me.SlaveAddres.MaxLength = 3
        Me.SlaveAddres.Name = "SlaveAddres"
        Me.SlaveAddres.Size = New System.Drawing.Size(82, 19)
        Me.SlaveAddres.TabIndex = 12
        '
        'LabelServer
        '
        Me.LabelServer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelServer.Location = New System.Drawing.Point(10, 53)
        Me.LabelServer.Name = "LabelServer"
        Me.LabelServer.Size = New System.Drawing.Size(49, 15)
        Me.LabelServer.TabIndex = 51
        Me.LabelServer.Text = "Server:"
        Me.LabelServer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelServer.Visible = False
        '
        'LabelSlave
        '
        Me.LabelSlave.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSlave.Location = New System.Drawing.Point(10, 74)
        Me.LabelSlave.Name = "LabelSlave"
        Me.LabelSlave.Size = New System.Drawing.Size(80, 15)
        Me.LabelSlave.TabIndex = 13
        Me.LabelSlave.Text = "Slave Addres:"
        Me.LabelSlave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboServIndex
        '
        Me.ComboServIndex.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboServIndex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboServIndex.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboServIndex.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboServIndex.ForeColor = System.Drawing.Color.White
        Me.ComboServIndex.FormattingEnabled = True
        Me.ComboServIndex.Location = New System.Drawing.Point(65, 50)
        Me.ComboServIndex.Name = "ComboServIndex"
        Me.ComboServIndex.Size = New System.Drawing.Size(109, 20)
        Me.ComboServIndex.TabIndex = 114
        Me.ComboServIndex.Visible = False
        '
        'FrameNombre
        '
        Me.FrameNombre.BackColor = System.Drawing.Color.Transparent
        Me.FrameNombre.BackgroundImage = CType(resources.GetObject("FrameNombre.BackgroundImage"), System.Drawing.Image)
        Me.FrameNombre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameNombre.Controls.Add(Me.Nombre)
        Me.FrameNombre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameNombre.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameNombre.ForeColor = System.Drawing.Color.White
        Me.FrameNombre.Location = New System.Drawing.Point(221, 18)
        Me.FrameNombre.Name = "FrameNombre"
        Me.FrameNombre.Size = New System.Drawing.Size(246, 57)
        Me.FrameNombre.TabIndex = 17
        Me.FrameNombre.TabStop = False
        Me.FrameNombre.Text = "Nombre"
        '
        'Nombre
        '
        Me.Nombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Nombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nombre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nombre.ForeColor = System.Drawing.Color.White
        Me.Nombre.Location = New System.Drawing.Point(18, 21)
        Me.Nombre.MaxLength = 31
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Size = New System.Drawing.Size(214, 23)
        Me.Nombre.TabIndex = 0
        '
        'FrameUnidad
        '
        Me.FrameUnidad.BackColor = System.Drawing.Color.Transparent
        Me.FrameUnidad.BackgroundImage = CType(resources.GetObject("FrameUnidad.BackgroundImage"), System.Drawing.Image)
        Me.FrameUnidad.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameUnidad.Controls.Add(Me.Unidad)
        Me.FrameUnidad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameUnidad.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameUnidad.ForeColor = System.Drawing.Color.White
        Me.FrameUnidad.Location = New System.Drawing.Point(481, 18)
        Me.FrameUnidad.Name = "FrameUnidad"
        Me.FrameUnidad.Size = New System.Drawing.Size(117, 57)
        Me.FrameUnidad.TabIndex = 19
        Me.FrameUnidad.TabStop = False
        Me.FrameUnidad.Text = "Unidad"
        '
        'Unidad
        '
        Me.Unidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Unidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Unidad.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unidad.ForeColor = System.Drawing.Color.White
        Me.Unidad.Location = New System.Drawing.Point(14, 21)
        Me.Unidad.MaxLength = 9
        Me.Unidad.Name = "Unidad"
        Me.Unidad.Size = New System.Drawing.Size(92, 23)
        Me.Unidad.TabIndex = 0
        '
        'FrameGrupo
        '
        Me.FrameGrupo.BackColor = System.Drawing.Color.Transparent
        Me.FrameGrupo.BackgroundImage = CType(resources.GetObject("FrameGrupo.BackgroundImage"), System.Drawing.Image)
        Me.FrameGrupo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameGrupo.Controls.Add(Me.Grupo)
        Me.FrameGrupo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameGrupo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameGrupo.ForeColor = System.Drawing.Color.White
        Me.FrameGrupo.Location = New System.Drawing.Point(610, 18)
        Me.FrameGrupo.Name = "FrameGrupo"
        Me.FrameGrupo.Size = New System.Drawing.Size(115, 57)
        Me.FrameGrupo.TabIndex = 20
        Me.FrameGrupo.TabStop = False
        Me.FrameGrupo.Text = "Grupo"
        '
        'Grupo
        '
        Me.Grupo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Grupo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Grupo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Grupo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grupo.ForeColor = System.Drawing.Color.White
        Me.Grupo.FormattingEnabled = True
        Me.Grupo.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.Grupo.Location = New System.Drawing.Point(34, 21)
        Me.Grupo.Name = "Grupo"
        Me.Grupo.Size = New System.Drawing.Size(56, 23)
        Me.Grupo.TabIndex = 0
        '
        'FrameConversion
        '
        Me.FrameConversion.BackColor = System.Drawing.Color.Transparent
        Me.FrameConversion.BackgroundImage = CType(resources.GetObject("FrameConversion.BackgroundImage"), System.Drawing.Image)
        Me.FrameConversion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameConversion.Controls.Add(Me.LabelPlus)
        Me.FrameConversion.Controls.Add(Me.OptDigital)
        Me.FrameConversion.Controls.Add(Me.OptAnalog)
        Me.FrameConversion.Controls.Add(Me.ComboBit)
        Me.FrameConversion.Controls.Add(Me.Constante)
        Me.FrameConversion.Controls.Add(Me.LabelTrueIf)
        Me.FrameConversion.Controls.Add(Me.Multiplicador)
        Me.FrameConversion.Controls.Add(Me.LabelMult)
        Me.FrameConversion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameConversion.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameConversion.ForeColor = System.Drawing.Color.White
        Me.FrameConversion.Location = New System.Drawing.Point(221, 155)
        Me.FrameConversion.Name = "FrameConversion"
        Me.FrameConversion.Size = New System.Drawing.Size(504, 74)
        Me.FrameConversion.TabIndex = 21
        Me.FrameConversion.TabStop = False
        Me.FrameConversion.Text = "Parámetros conversión a unidad de ingeniería"
        '
        'LabelPlus
        '
        Me.LabelPlus.AutoSize = True
        Me.LabelPlus.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPlus.Location = New System.Drawing.Point(354, 19)
        Me.LabelPlus.Name = "LabelPlus"
        Me.LabelPlus.Size = New System.Drawing.Size(15, 15)
        Me.LabelPlus.TabIndex = 22
        Me.LabelPlus.Text = "+"
        '
        'ComboBit
        '
        Me.ComboBit.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboBit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBit.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBit.ForeColor = System.Drawing.Color.White
        Me.ComboBit.FormattingEnabled = True
        Me.ComboBit.Items.AddRange(New Object() {"Big", "Little"})
        Me.ComboBit.Location = New System.Drawing.Point(300, 42)
        Me.ComboBit.Name = "ComboBit"
        Me.ComboBit.Size = New System.Drawing.Size(122, 23)
        Me.ComboBit.TabIndex = 19
        '
        'Constante
        '
        Me.Constante.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Constante.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Constante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Constante.ForeColor = System.Drawing.Color.White
        Me.Constante.Location = New System.Drawing.Point(375, 15)
        Me.Constante.MaxLength = 10
        Me.Constante.Name = "Constante"
        Me.Constante.Size = New System.Drawing.Size(47, 23)
        Me.Constante.TabIndex = 3
        '
        'LabelTrueIf
        '
        Me.LabelTrueIf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTrueIf.Location = New System.Drawing.Point(188, 45)
        Me.LabelTrueIf.Name = "LabelTrueIf"
        Me.LabelTrueIf.Size = New System.Drawing.Size(111, 20)
        Me.LabelTrueIf.TabIndex = 4
        Me.LabelTrueIf.Text = "Verdadero si:"
        Me.LabelTrueIf.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Multiplicador
        '
        Me.Multiplicador.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Multiplicador.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Multiplicador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Multiplicador.ForeColor = System.Drawing.Color.White
        Me.Multiplicador.Location = New System.Drawing.Point(300, 15)
        Me.Multiplicador.MaxLength = 11
        Me.Multiplicador.Name = "Multiplicador"
        Me.Multiplicador.Size = New System.Drawing.Size(47, 23)
        Me.Multiplicador.TabIndex = 0
        '
        'LabelMult
        '
        Me.LabelMult.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMult.Location = New System.Drawing.Point(217, 19)
        Me.LabelMult.Name = "LabelMult"
        Me.LabelMult.Size = New System.Drawing.Size(82, 15)
        Me.LabelMult.TabIndex = 2
        Me.LabelMult.Text = "Multiplicador:"
        Me.LabelMult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FrameMasterSlave
        '
        Me.FrameMasterSlave.BackColor = System.Drawing.Color.Transparent
        Me.FrameMasterSlave.Controls.Add(Me.SlaveOpt)
        Me.FrameMasterSlave.Controls.Add(Me.MasterOpt)
        Me.FrameMasterSlave.Controls.Add(Me.MySlaveId)
        Me.FrameMasterSlave.Controls.Add(Me.LabelMySlvId)
        Me.FrameMasterSlave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameMasterSlave.ForeColor = System.Drawing.Color.White
        Me.FrameMasterSlave.Location = New System.Drawing.Point(254, 19)
        Me.FrameMasterSlave.Name = "FrameMasterSlave"
        Me.FrameMasterSlave.Size = New System.Drawing.Size(170, 65)
        Me.FrameMasterSlave.TabIndex = 23
        Me.FrameMasterSlave.TabStop = False
        Me.FrameMasterSlave.Text = "Maestro / Esclavo"
        '
        'MySlaveId
        '
        Me.MySlaveId.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.MySlaveId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MySlaveId.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MySlaveId.ForeColor = System.Drawing.Color.White
        Me.MySlaveId.Location = New System.Drawing.Point(100, 33)
        Me.MySlaveId.MaxLength = 3
        Me.MySlaveId.Name = "MySlaveId"
        Me.MySlaveId.Size = New System.Drawing.Size(60, 23)
        Me.MySlaveId.TabIndex = 2
        '
        'LabelMySlvId
        '
        Me.LabelMySlvId.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMySlvId.Location = New System.Drawing.Point(79, 15)
        Me.LabelMySlvId.Name = "LabelMySlvId"
        Me.LabelMySlvId.Size = New System.Drawing.Size(83, 15)
        Me.LabelMySlvId.TabIndex = 7
        Me.LabelMySlvId.Text = "Slave Addr:"
        Me.LabelMySlvId.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelMbTo
        '
        Me.LabelMbTo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMbTo.Location = New System.Drawing.Point(260, 96)
        Me.LabelMbTo.Name = "LabelMbTo"
        Me.LabelMbTo.Size = New System.Drawing.Size(59, 15)
        Me.LabelMbTo.TabIndex = 8
        Me.LabelMbTo.Text = "Timeout:"
        Me.LabelMbTo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FrameVelocidad
        '
        Me.FrameVelocidad.BackColor = System.Drawing.Color.Transparent
        Me.FrameVelocidad.Controls.Add(Me.LabelBStop)
        Me.FrameVelocidad.Controls.Add(Me.LabelParidad)
        Me.FrameVelocidad.Controls.Add(Me.LabelVelocidad)
        Me.FrameVelocidad.Controls.Add(Me.LabelBaudios)
        Me.FrameVelocidad.Controls.Add(Me.ComboStop)
        Me.FrameVelocidad.Controls.Add(Me.ComboParidad)
        Me.FrameVelocidad.Controls.Add(Me.ComboVelocidad)
        Me.FrameVelocidad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameVelocidad.ForeColor = System.Drawing.Color.White
        Me.FrameVelocidad.Location = New System.Drawing.Point(15, 19)
        Me.FrameVelocidad.Name = "FrameVelocidad"
        Me.FrameVelocidad.Size = New System.Drawing.Size(227, 98)
        Me.FrameVelocidad.TabIndex = 22
        Me.FrameVelocidad.TabStop = False
        Me.FrameVelocidad.Text = "Parámetros serie"
        '
        'LabelBStop
        '
        Me.LabelBStop.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBStop.Location = New System.Drawing.Point(8, 69)
        Me.LabelBStop.Name = "LabelBStop"
        Me.LabelBStop.Size = New System.Drawing.Size(76, 20)
        Me.LabelBStop.TabIndex = 6
        Me.LabelBStop.Text = "Bits stop"
        Me.LabelBStop.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelParidad
        '
        Me.LabelParidad.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelParidad.Location = New System.Drawing.Point(8, 45)
        Me.LabelParidad.Name = "LabelParidad"
        Me.LabelParidad.Size = New System.Drawing.Size(76, 20)
        Me.LabelParidad.TabIndex = 5
        Me.LabelParidad.Text = "Paridad"
        Me.LabelParidad.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelVelocidad
        '
        Me.LabelVelocidad.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVelocidad.Location = New System.Drawing.Point(8, 21)
        Me.LabelVelocidad.Name = "LabelVelocidad"
        Me.LabelVelocidad.Size = New System.Drawing.Size(76, 20)
        Me.LabelVelocidad.TabIndex = 4
        Me.LabelVelocidad.Text = "Velocidad"
        Me.LabelVelocidad.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelBaudios
        '
        Me.LabelBaudios.AutoSize = True
        Me.LabelBaudios.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBaudios.Location = New System.Drawing.Point(165, 21)
        Me.LabelBaudios.Name = "LabelBaudios"
        Me.LabelBaudios.Size = New System.Drawing.Size(49, 15)
        Me.LabelBaudios.TabIndex = 3
        Me.LabelBaudios.Text = "Baudios"
        '
        'ComboStop
        '
        Me.ComboStop.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboStop.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboStop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboStop.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboStop.ForeColor = System.Drawing.Color.White
        Me.ComboStop.FormattingEnabled = True
        Me.ComboStop.Items.AddRange(New Object() {"1", "2"})
        Me.ComboStop.Location = New System.Drawing.Point(90, 66)
        Me.ComboStop.Name = "ComboStop"
        Me.ComboStop.Size = New System.Drawing.Size(69, 23)
        Me.ComboStop.TabIndex = 2
        '
        'ComboParidad
        '
        Me.ComboParidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboParidad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboParidad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboParidad.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboParidad.ForeColor = System.Drawing.Color.White
        Me.ComboParidad.FormattingEnabled = True
        Me.ComboParidad.Items.AddRange(New Object() {"None", "Odd", "Even"})
        Me.ComboParidad.Location = New System.Drawing.Point(90, 42)
        Me.ComboParidad.Name = "ComboParidad"
        Me.ComboParidad.Size = New System.Drawing.Size(69, 23)
        Me.ComboParidad.TabIndex = 1
        '
        'ComboVelocidad
        '
        Me.ComboVelocidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboVelocidad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboVelocidad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboVelocidad.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboVelocidad.ForeColor = System.Drawing.Color.White
        Me.ComboVelocidad.FormattingEnabled = True
        Me.ComboVelocidad.Items.AddRange(New Object() {"1200", "2400", "4800", "9600", "19200", "38400", "57600", "115200"})
        Me.ComboVelocidad.Location = New System.Drawing.Point(90, 18)
        Me.ComboVelocidad.Name = "ComboVelocidad"
        Me.ComboVelocidad.Size = New System.Drawing.Size(69, 23)
        Me.ComboVelocidad.TabIndex = 0
        '
        'GroupBoxConfigGeneralModbus
        '
        Me.GroupBoxConfigGeneralModbus.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxConfigGeneralModbus.BackgroundImage = CType(resources.GetObject("GroupBoxConfigGeneralModbus.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxConfigGeneralModbus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxConfigGeneralModbus.Controls.Add(Me.FrameVelocidad)
        Me.GroupBoxConfigGeneralModbus.Controls.Add(Me.FrameMasterSlave)
        Me.GroupBoxConfigGeneralModbus.Controls.Add(Me.ComboTO)
        Me.GroupBoxConfigGeneralModbus.Controls.Add(Me.LabelMbTo)
        Me.GroupBoxConfigGeneralModbus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxConfigGeneralModbus.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxConfigGeneralModbus.ForeColor = System.Drawing.Color.White
        Me.GroupBoxConfigGeneralModbus.Location = New System.Drawing.Point(749, 290)
        Me.GroupBoxConfigGeneralModbus.Name = "GroupBoxConfigGeneralModbus"
        Me.GroupBoxConfigGeneralModbus.Size = New System.Drawing.Size(439, 130)
        Me.GroupBoxConfigGeneralModbus.TabIndex = 23
        Me.GroupBoxConfigGeneralModbus.TabStop = False
        Me.GroupBoxConfigGeneralModbus.Text = "Configuración general MODBUS-RTU"
        '
        'ComboTO
        '
        Me.ComboTO.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboTO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboTO.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboTO.ForeColor = System.Drawing.Color.White
        Me.ComboTO.FormattingEnabled = True
        Me.ComboTO.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "10", "15", "20"})
        Me.ComboTO.Location = New System.Drawing.Point(328, 93)
        Me.ComboTO.Name = "ComboTO"
        Me.ComboTO.Size = New System.Drawing.Size(50, 23)
        Me.ComboTO.TabIndex = 52
        '
        'FrameAlarma
        '
        Me.FrameAlarma.BackColor = System.Drawing.Color.Transparent
        Me.FrameAlarma.BackgroundImage = CType(resources.GetObject("FrameAlarma.BackgroundImage"), System.Drawing.Image)
        Me.FrameAlarma.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameAlarma.Controls.Add(Me.FrameFlag)
        Me.FrameAlarma.Controls.Add(Me.FrameHorario)
        Me.FrameAlarma.Controls.Add(Me.ImagenAlarmaConfigurada_3)
        Me.FrameAlarma.Controls.Add(Me.ImagenAlarmaConfigurada_2)
        Me.FrameAlarma.Controls.Add(Me.ImagenAlarmaConfigurada_1)
        Me.FrameAlarma.Controls.Add(Me.ImagenAlarmaConfigurada_0)
        Me.FrameAlarma.Controls.Add(Me.ReenvHabil)
        Me.FrameAlarma.Controls.Add(Me.RestHabil)
        Me.FrameAlarma.Controls.Add(Me.AlarmaHabil)
        Me.FrameAlarma.Controls.Add(Me.FrameAcciones)
        Me.FrameAlarma.Controls.Add(Me.FrameConsigna)
        Me.FrameAlarma.Controls.Add(Me.FrameTexto)
        Me.FrameAlarma.Controls.Add(Me.FrameNotificacion)
        Me.FrameAlarma.Controls.Add(Me.Config3)
        Me.FrameAlarma.Controls.Add(Me.Config2)
        Me.FrameAlarma.Controls.Add(Me.Config1)
        Me.FrameAlarma.Controls.Add(Me.Config0)
        Me.FrameAlarma.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameAlarma.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameAlarma.ForeColor = System.Drawing.Color.White
        Me.FrameAlarma.Location = New System.Drawing.Point(20, 242)
        Me.FrameAlarma.Name = "FrameAlarma"
        Me.FrameAlarma.Size = New System.Drawing.Size(705, 313)
        Me.FrameAlarma.TabIndex = 46
        Me.FrameAlarma.TabStop = False
        Me.FrameAlarma.Text = "Alarmas"
        '
        'FrameFlag
        '
        Me.FrameFlag.BackColor = System.Drawing.Color.Transparent
        Me.FrameFlag.Controls.Add(Me.FlagCombo)
        Me.FrameFlag.Controls.Add(Me.LabelFlag)
        Me.FrameFlag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameFlag.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameFlag.ForeColor = System.Drawing.Color.White
        Me.FrameFlag.Location = New System.Drawing.Point(570, 25)
        Me.FrameFlag.Name = "FrameFlag"
        Me.FrameFlag.Size = New System.Drawing.Size(124, 80)
        Me.FrameFlag.TabIndex = 63
        Me.FrameFlag.TabStop = False
        Me.FrameFlag.Text = "Flag"
        '
        'FlagCombo
        '
        Me.FlagCombo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.FlagCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FlagCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FlagCombo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagCombo.ForeColor = System.Drawing.Color.White
        Me.FlagCombo.FormattingEnabled = True
        Me.FlagCombo.Location = New System.Drawing.Point(16, 34)
        Me.FlagCombo.Name = "FlagCombo"
        Me.FlagCombo.Size = New System.Drawing.Size(94, 23)
        Me.FlagCombo.TabIndex = 6
        '
        'LabelFlag
        '
        Me.LabelFlag.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFlag.Location = New System.Drawing.Point(8, 16)
        Me.LabelFlag.Name = "LabelFlag"
        Me.LabelFlag.Size = New System.Drawing.Size(72, 15)
        Me.LabelFlag.TabIndex = 21
        Me.LabelFlag.Text = "Habilitar si"
        Me.LabelFlag.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FrameHorario
        '
        Me.FrameHorario.BackColor = System.Drawing.Color.Transparent
        Me.FrameHorario.Controls.Add(Me.LabelFinal)
        Me.FrameHorario.Controls.Add(Me.HorarioHabil)
        Me.FrameHorario.Controls.Add(Me.CheckDom)
        Me.FrameHorario.Controls.Add(Me.CheckSab)
        Me.FrameHorario.Controls.Add(Me.HoraFinal)
        Me.FrameHorario.Controls.Add(Me.CheckVie)
        Me.FrameHorario.Controls.Add(Me.CheckJue)
        Me.FrameHorario.Controls.Add(Me.HoraInicio)
        Me.FrameHorario.Controls.Add(Me.CheckMie)
        Me.FrameHorario.Controls.Add(Me.CheckMar)
        Me.FrameHorario.Controls.Add(Me.LabelInicio)
        Me.FrameHorario.Controls.Add(Me.CheckLun)
        Me.FrameHorario.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameHorario.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameHorario.ForeColor = System.Drawing.Color.White
        Me.FrameHorario.Location = New System.Drawing.Point(201, 25)
        Me.FrameHorario.Name = "FrameHorario"
        Me.FrameHorario.Size = New System.Drawing.Size(360, 80)
        Me.FrameHorario.TabIndex = 64
        Me.FrameHorario.TabStop = False
        Me.FrameHorario.Text = "Rango horario de habilitación"
        '
        'LabelFinal
        '
        Me.LabelFinal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinal.Location = New System.Drawing.Point(183, 51)
        Me.LabelFinal.Name = "LabelFinal"
        Me.LabelFinal.Size = New System.Drawing.Size(48, 20)
        Me.LabelFinal.TabIndex = 177
        Me.LabelFinal.Text = "Final:"
        Me.LabelFinal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelInicio
        '
        Me.LabelInicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInicio.Location = New System.Drawing.Point(70, 51)
        Me.LabelInicio.Name = "LabelInicio"
        Me.LabelInicio.Size = New System.Drawing.Size(48, 20)
        Me.LabelInicio.TabIndex = 19
        Me.LabelInicio.Text = "Inicio:"
        Me.LabelInicio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ImagenAlarmaConfigurada_3
        '
        Me.ImagenAlarmaConfigurada_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ImagenAlarmaConfigurada_3.Image = CType(resources.GetObject("ImagenAlarmaConfigurada_3.Image"), System.Drawing.Image)
        Me.ImagenAlarmaConfigurada_3.Location = New System.Drawing.Point(509, 1)
        Me.ImagenAlarmaConfigurada_3.Margin = New System.Windows.Forms.Padding(0)
        Me.ImagenAlarmaConfigurada_3.Name = "ImagenAlarmaConfigurada_3"
        Me.ImagenAlarmaConfigurada_3.Size = New System.Drawing.Size(14, 16)
        Me.ImagenAlarmaConfigurada_3.TabIndex = 60
        Me.ImagenAlarmaConfigurada_3.TabStop = False
        Me.ImagenAlarmaConfigurada_3.Visible = False
        '
        'ImagenAlarmaConfigurada_2
        '
        Me.ImagenAlarmaConfigurada_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ImagenAlarmaConfigurada_2.Image = CType(resources.GetObject("ImagenAlarmaConfigurada_2.Image"), System.Drawing.Image)
        Me.ImagenAlarmaConfigurada_2.Location = New System.Drawing.Point(369, 1)
        Me.ImagenAlarmaConfigurada_2.Margin = New System.Windows.Forms.Padding(0)
        Me.ImagenAlarmaConfigurada_2.Name = "ImagenAlarmaConfigurada_2"
        Me.ImagenAlarmaConfigurada_2.Size = New System.Drawing.Size(14, 16)
        Me.ImagenAlarmaConfigurada_2.TabIndex = 59
        Me.ImagenAlarmaConfigurada_2.TabStop = False
        Me.ImagenAlarmaConfigurada_2.Visible = False
        '
        'ImagenAlarmaConfigurada_1
        '
        Me.ImagenAlarmaConfigurada_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ImagenAlarmaConfigurada_1.Image = CType(resources.GetObject("ImagenAlarmaConfigurada_1.Image"), System.Drawing.Image)
        Me.ImagenAlarmaConfigurada_1.Location = New System.Drawing.Point(229, 1)
        Me.ImagenAlarmaConfigurada_1.Margin = New System.Windows.Forms.Padding(0)
        Me.ImagenAlarmaConfigurada_1.Name = "ImagenAlarmaConfigurada_1"
        Me.ImagenAlarmaConfigurada_1.Size = New System.Drawing.Size(14, 16)
        Me.ImagenAlarmaConfigurada_1.TabIndex = 58
        Me.ImagenAlarmaConfigurada_1.TabStop = False
        Me.ImagenAlarmaConfigurada_1.Visible = False
        '
        'ImagenAlarmaConfigurada_0
        '
        Me.ImagenAlarmaConfigurada_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ImagenAlarmaConfigurada_0.Image = CType(resources.GetObject("ImagenAlarmaConfigurada_0.Image"), System.Drawing.Image)
        Me.ImagenAlarmaConfigurada_0.Location = New System.Drawing.Point(89, 1)
        Me.ImagenAlarmaConfigurada_0.Margin = New System.Windows.Forms.Padding(0)
        Me.ImagenAlarmaConfigurada_0.Name = "ImagenAlarmaConfigurada_0"
        Me.ImagenAlarmaConfigurada_0.Size = New System.Drawing.Size(14, 16)
        Me.ImagenAlarmaConfigurada_0.TabIndex = 57
        Me.ImagenAlarmaConfigurada_0.TabStop = False
        Me.ImagenAlarmaConfigurada_0.Visible = False
        '
        'FrameAcciones
        '
        Me.FrameAcciones.BackColor = System.Drawing.Color.Transparent
        Me.FrameAcciones.Controls.Add(Me.BotonBajo)
        Me.FrameAcciones.Controls.Add(Me.BotonNormal)
        Me.FrameAcciones.Controls.Add(Me.BotonAlto)
        Me.FrameAcciones.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameAcciones.ForeColor = System.Drawing.Color.White
        Me.FrameAcciones.Location = New System.Drawing.Point(388, 185)
        Me.FrameAcciones.Name = "FrameAcciones"
        Me.FrameAcciones.Size = New System.Drawing.Size(206, 112)
        Me.FrameAcciones.TabIndex = 7
        Me.FrameAcciones.TabStop = False
        Me.FrameAcciones.Text = "Acciones a ejecutar por alarma"
        '
        'BotonBajo
        '
        Me.BotonBajo.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BotonBajo.BackgroundImage = CType(resources.GetObject("BotonBajo.BackgroundImage"), System.Drawing.Image)
        Me.BotonBajo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BotonBajo.FlatAppearance.BorderSize = 0
        Me.BotonBajo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonBajo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonBajo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BotonBajo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonBajo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BotonBajo.Location = New System.Drawing.Point(22, 78)
        Me.BotonBajo.Name = "BotonBajo"
        Me.BotonBajo.Size = New System.Drawing.Size(160, 23)
        Me.BotonBajo.TabIndex = 2
        Me.BotonBajo.Text = "Valor bajo"
        Me.BotonBajo.UseVisualStyleBackColor = False
        '
        'BotonNormal
        '
        Me.BotonNormal.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BotonNormal.BackgroundImage = CType(resources.GetObject("BotonNormal.BackgroundImage"), System.Drawing.Image)
        Me.BotonNormal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BotonNormal.FlatAppearance.BorderSize = 0
        Me.BotonNormal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonNormal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonNormal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BotonNormal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonNormal.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BotonNormal.Location = New System.Drawing.Point(22, 50)
        Me.BotonNormal.Name = "BotonNormal"
        Me.BotonNormal.Size = New System.Drawing.Size(160, 23)
        Me.BotonNormal.TabIndex = 1
        Me.BotonNormal.Text = "Valor nominal"
        Me.BotonNormal.UseVisualStyleBackColor = False
        '
        'BotonAlto
        '
        Me.BotonAlto.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BotonAlto.BackgroundImage = CType(resources.GetObject("BotonAlto.BackgroundImage"), System.Drawing.Image)
        Me.BotonAlto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BotonAlto.FlatAppearance.BorderSize = 0
        Me.BotonAlto.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonAlto.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonAlto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BotonAlto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonAlto.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BotonAlto.Location = New System.Drawing.Point(22, 21)
        Me.BotonAlto.Name = "BotonAlto"
        Me.BotonAlto.Size = New System.Drawing.Size(160, 23)
        Me.BotonAlto.TabIndex = 0
        Me.BotonAlto.Text = "Valor alto"
        Me.BotonAlto.UseVisualStyleBackColor = False
        '
        'FrameConsigna
        '
        Me.FrameConsigna.BackColor = System.Drawing.Color.Transparent
        Me.FrameConsigna.Controls.Add(Me.LabelPersist)
        Me.FrameConsigna.Controls.Add(Me.LabelHist)
        Me.FrameConsigna.Controls.Add(Me.LabelMin)
        Me.FrameConsigna.Controls.Add(Me.LabelMax)
        Me.FrameConsigna.Controls.Add(Me.Persist)
        Me.FrameConsigna.Controls.Add(Me.Histeresis)
        Me.FrameConsigna.Controls.Add(Me.Minimo)
        Me.FrameConsigna.Controls.Add(Me.Maximo)
        Me.FrameConsigna.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameConsigna.ForeColor = System.Drawing.Color.White
        Me.FrameConsigna.Location = New System.Drawing.Point(201, 185)
        Me.FrameConsigna.Name = "FrameConsigna"
        Me.FrameConsigna.Size = New System.Drawing.Size(169, 112)
        Me.FrameConsigna.TabIndex = 6
        Me.FrameConsigna.TabStop = False
        Me.FrameConsigna.Text = "Parámetros de consigna"
        '
        'LabelPersist
        '
        Me.LabelPersist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPersist.Location = New System.Drawing.Point(19, 83)
        Me.LabelPersist.Name = "LabelPersist"
        Me.LabelPersist.Size = New System.Drawing.Size(64, 15)
        Me.LabelPersist.TabIndex = 7
        Me.LabelPersist.Text = "Persisten:"
        Me.LabelPersist.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelHist
        '
        Me.LabelHist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHist.Location = New System.Drawing.Point(19, 62)
        Me.LabelHist.Name = "LabelHist"
        Me.LabelHist.Size = New System.Drawing.Size(64, 15)
        Me.LabelHist.TabIndex = 6
        Me.LabelHist.Text = "Histéresis:"
        Me.LabelHist.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelMin
        '
        Me.LabelMin.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMin.Location = New System.Drawing.Point(19, 41)
        Me.LabelMin.Name = "LabelMin"
        Me.LabelMin.Size = New System.Drawing.Size(64, 15)
        Me.LabelMin.TabIndex = 5
        Me.LabelMin.Text = "Minimo:"
        Me.LabelMin.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelMax
        '
        Me.LabelMax.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMax.Location = New System.Drawing.Point(19, 20)
        Me.LabelMax.Name = "LabelMax"
        Me.LabelMax.Size = New System.Drawing.Size(64, 15)
        Me.LabelMax.TabIndex = 4
        Me.LabelMax.Text = "Maximo:"
        Me.LabelMax.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Persist
        '
        Me.Persist.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Persist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Persist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Persist.ForeColor = System.Drawing.Color.White
        Me.Persist.Location = New System.Drawing.Point(84, 81)
        Me.Persist.MaxLength = 12
        Me.Persist.Name = "Persist"
        Me.Persist.Size = New System.Drawing.Size(67, 23)
        Me.Persist.TabIndex = 3
        '
        'Histeresis
        '
        Me.Histeresis.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Histeresis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Histeresis.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Histeresis.ForeColor = System.Drawing.Color.White
        Me.Histeresis.Location = New System.Drawing.Point(84, 60)
        Me.Histeresis.MaxLength = 12
        Me.Histeresis.Name = "Histeresis"
        Me.Histeresis.Size = New System.Drawing.Size(67, 23)
        Me.Histeresis.TabIndex = 2
        '
        'Minimo
        '
        Me.Minimo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Minimo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Minimo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minimo.ForeColor = System.Drawing.Color.White
        Me.Minimo.Location = New System.Drawing.Point(84, 39)
        Me.Minimo.MaxLength = 12
        Me.Minimo.Name = "Minimo"
        Me.Minimo.Size = New System.Drawing.Size(67, 23)
        Me.Minimo.TabIndex = 1
        '
        'Maximo
        '
        Me.Maximo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Maximo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Maximo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Maximo.ForeColor = System.Drawing.Color.White
        Me.Maximo.Location = New System.Drawing.Point(84, 18)
        Me.Maximo.MaxLength = 12
        Me.Maximo.Name = "Maximo"
        Me.Maximo.Size = New System.Drawing.Size(67, 23)
        Me.Maximo.TabIndex = 0
        '
        'FrameTexto
        '
        Me.FrameTexto.BackColor = System.Drawing.Color.Transparent
        Me.FrameTexto.Controls.Add(Me.TextoAlarma)
        Me.FrameTexto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameTexto.ForeColor = System.Drawing.Color.White
        Me.FrameTexto.Location = New System.Drawing.Point(201, 111)
        Me.FrameTexto.Name = "FrameTexto"
        Me.FrameTexto.Size = New System.Drawing.Size(493, 66)
        Me.FrameTexto.TabIndex = 5
        Me.FrameTexto.TabStop = False
        Me.FrameTexto.Text = "Texto de alarma"
        '
        'TextoAlarma
        '
        Me.TextoAlarma.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextoAlarma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextoAlarma.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoAlarma.ForeColor = System.Drawing.Color.White
        Me.TextoAlarma.Location = New System.Drawing.Point(17, 25)
        Me.TextoAlarma.MaxLength = 49
        Me.TextoAlarma.Name = "TextoAlarma"
        Me.TextoAlarma.Size = New System.Drawing.Size(462, 23)
        Me.TextoAlarma.TabIndex = 8
        '
        'FrameNotificacion
        '
        Me.FrameNotificacion.BackColor = System.Drawing.Color.Transparent
        Me.FrameNotificacion.Controls.Add(Me.NotNone)
        Me.FrameNotificacion.Controls.Add(Me.NotGPRSVoz)
        Me.FrameNotificacion.Controls.Add(Me.NotGPRSSMS)
        Me.FrameNotificacion.Controls.Add(Me.NotGPRS)
        Me.FrameNotificacion.Controls.Add(Me.NotVoz)
        Me.FrameNotificacion.Controls.Add(Me.NotSMS)
        Me.FrameNotificacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameNotificacion.ForeColor = System.Drawing.Color.White
        Me.FrameNotificacion.Location = New System.Drawing.Point(22, 111)
        Me.FrameNotificacion.Name = "FrameNotificacion"
        Me.FrameNotificacion.Size = New System.Drawing.Size(164, 186)
        Me.FrameNotificacion.TabIndex = 4
        Me.FrameNotificacion.TabStop = False
        Me.FrameNotificacion.Text = "Notificación por"
        '
        'FrameConfigGrupoSeleccionado
        '
        Me.FrameConfigGrupoSeleccionado.BackColor = System.Drawing.Color.Transparent
        Me.FrameConfigGrupoSeleccionado.BackgroundImage = CType(resources.GetObject("FrameConfigGrupoSeleccionado.BackgroundImage"), System.Drawing.Image)
        Me.FrameConfigGrupoSeleccionado.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameConfigGrupoSeleccionado.Controls.Add(Me.ComboPeriodoGrupoSeleccionado)
        Me.FrameConfigGrupoSeleccionado.Controls.Add(Me.LabelSecGrupoSeleccionado)
        Me.FrameConfigGrupoSeleccionado.Controls.Add(Me.LabelVoltiosGrupoSeleccionado)
        Me.FrameConfigGrupoSeleccionado.Controls.Add(Me.LabelPeriodGrupoSeleccionado)
        Me.FrameConfigGrupoSeleccionado.Controls.Add(Me.ComboTensionGrupoSeleccionado)
        Me.FrameConfigGrupoSeleccionado.Controls.Add(Me.LabelTensionGrupoSeleccionado)
        Me.FrameConfigGrupoSeleccionado.Controls.Add(Me.ComboSalidaGrupoSeleccionado)
        Me.FrameConfigGrupoSeleccionado.Controls.Add(Me.LabelSalidaGrupoSeleccionado)
        Me.FrameConfigGrupoSeleccionado.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameConfigGrupoSeleccionado.ForeColor = System.Drawing.Color.White
        Me.FrameConfigGrupoSeleccionado.Location = New System.Drawing.Point(221, 81)
        Me.FrameConfigGrupoSeleccionado.Name = "FrameConfigGrupoSeleccionado"
        Me.FrameConfigGrupoSeleccionado.Size = New System.Drawing.Size(504, 68)
        Me.FrameConfigGrupoSeleccionado.TabIndex = 47
        Me.FrameConfigGrupoSeleccionado.TabStop = False
        Me.FrameConfigGrupoSeleccionado.Text = "Configuración del grupo 0"
        Me.FrameConfigGrupoSeleccionado.Visible = False
        '
        'ComboPeriodoGrupoSeleccionado
        '
        Me.ComboPeriodoGrupoSeleccionado.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboPeriodoGrupoSeleccionado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPeriodoGrupoSeleccionado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboPeriodoGrupoSeleccionado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPeriodoGrupoSeleccionado.ForeColor = System.Drawing.Color.White
        Me.ComboPeriodoGrupoSeleccionado.FormattingEnabled = True
        Me.ComboPeriodoGrupoSeleccionado.Location = New System.Drawing.Point(364, 38)
        Me.ComboPeriodoGrupoSeleccionado.Name = "ComboPeriodoGrupoSeleccionado"
        Me.ComboPeriodoGrupoSeleccionado.Size = New System.Drawing.Size(66, 23)
        Me.ComboPeriodoGrupoSeleccionado.TabIndex = 8
        '
        'LabelSecGrupoSeleccionado
        '
        Me.LabelSecGrupoSeleccionado.AutoSize = True
        Me.LabelSecGrupoSeleccionado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSecGrupoSeleccionado.Location = New System.Drawing.Point(436, 43)
        Me.LabelSecGrupoSeleccionado.Name = "LabelSecGrupoSeleccionado"
        Me.LabelSecGrupoSeleccionado.Size = New System.Drawing.Size(59, 15)
        Me.LabelSecGrupoSeleccionado.TabIndex = 7
        Me.LabelSecGrupoSeleccionado.Text = "Segundos"
        '
        'LabelVoltiosGrupoSeleccionado
        '
        Me.LabelVoltiosGrupoSeleccionado.AutoSize = True
        Me.LabelVoltiosGrupoSeleccionado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVoltiosGrupoSeleccionado.Location = New System.Drawing.Point(436, 17)
        Me.LabelVoltiosGrupoSeleccionado.Name = "LabelVoltiosGrupoSeleccionado"
        Me.LabelVoltiosGrupoSeleccionado.Size = New System.Drawing.Size(42, 15)
        Me.LabelVoltiosGrupoSeleccionado.TabIndex = 6
        Me.LabelVoltiosGrupoSeleccionado.Text = "Voltios"
        '
        'LabelPeriodGrupoSeleccionado
        '
        Me.LabelPeriodGrupoSeleccionado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPeriodGrupoSeleccionado.Location = New System.Drawing.Point(218, 43)
        Me.LabelPeriodGrupoSeleccionado.Name = "LabelPeriodGrupoSeleccionado"
        Me.LabelPeriodGrupoSeleccionado.Size = New System.Drawing.Size(147, 15)
        Me.LabelPeriodGrupoSeleccionado.TabIndex = 4
        Me.LabelPeriodGrupoSeleccionado.Text = "Periodo de activacion:"
        Me.LabelPeriodGrupoSeleccionado.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboTensionGrupoSeleccionado
        '
        Me.ComboTensionGrupoSeleccionado.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboTensionGrupoSeleccionado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTensionGrupoSeleccionado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboTensionGrupoSeleccionado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboTensionGrupoSeleccionado.ForeColor = System.Drawing.Color.White
        Me.ComboTensionGrupoSeleccionado.FormattingEnabled = True
        Me.ComboTensionGrupoSeleccionado.Items.AddRange(New Object() {"0", "12", "24"})
        Me.ComboTensionGrupoSeleccionado.Location = New System.Drawing.Point(364, 14)
        Me.ComboTensionGrupoSeleccionado.Name = "ComboTensionGrupoSeleccionado"
        Me.ComboTensionGrupoSeleccionado.Size = New System.Drawing.Size(66, 23)
        Me.ComboTensionGrupoSeleccionado.TabIndex = 3
        '
        'LabelTensionGrupoSeleccionado
        '
        Me.LabelTensionGrupoSeleccionado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTensionGrupoSeleccionado.Location = New System.Drawing.Point(215, 19)
        Me.LabelTensionGrupoSeleccionado.Name = "LabelTensionGrupoSeleccionado"
        Me.LabelTensionGrupoSeleccionado.Size = New System.Drawing.Size(150, 15)
        Me.LabelTensionGrupoSeleccionado.TabIndex = 2
        Me.LabelTensionGrupoSeleccionado.Text = "Tension de excitacion:"
        Me.LabelTensionGrupoSeleccionado.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboSalidaGrupoSeleccionado
        '
        Me.ComboSalidaGrupoSeleccionado.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboSalidaGrupoSeleccionado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSalidaGrupoSeleccionado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboSalidaGrupoSeleccionado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboSalidaGrupoSeleccionado.ForeColor = System.Drawing.Color.White
        Me.ComboSalidaGrupoSeleccionado.FormattingEnabled = True
        Me.ComboSalidaGrupoSeleccionado.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.ComboSalidaGrupoSeleccionado.Location = New System.Drawing.Point(157, 25)
        Me.ComboSalidaGrupoSeleccionado.Name = "ComboSalidaGrupoSeleccionado"
        Me.ComboSalidaGrupoSeleccionado.Size = New System.Drawing.Size(45, 23)
        Me.ComboSalidaGrupoSeleccionado.TabIndex = 1
        '
        'LabelSalidaGrupoSeleccionado
        '
        Me.LabelSalidaGrupoSeleccionado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSalidaGrupoSeleccionado.Location = New System.Drawing.Point(-2, 30)
        Me.LabelSalidaGrupoSeleccionado.Name = "LabelSalidaGrupoSeleccionado"
        Me.LabelSalidaGrupoSeleccionado.Size = New System.Drawing.Size(160, 15)
        Me.LabelSalidaGrupoSeleccionado.TabIndex = 0
        Me.LabelSalidaGrupoSeleccionado.Text = "Alimentacion desde salida:"
        Me.LabelSalidaGrupoSeleccionado.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Linea1
        '
        Me.Linea1.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Linea1.Location = New System.Drawing.Point(740, 50)
        Me.Linea1.Name = "Linea1"
        Me.Linea1.Size = New System.Drawing.Size(1, 70)
        Me.Linea1.TabIndex = 48
        Me.Linea1.Visible = False
        '
        'Linea3
        '
        Me.Linea3.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Linea3.Location = New System.Drawing.Point(729, 119)
        Me.Linea3.Name = "Linea3"
        Me.Linea3.Size = New System.Drawing.Size(12, 1)
        Me.Linea3.TabIndex = 49
        Me.Linea3.Visible = False
        '
        'Linea2
        '
        Me.Linea2.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Linea2.Location = New System.Drawing.Point(729, 50)
        Me.Linea2.Name = "Linea2"
        Me.Linea2.Size = New System.Drawing.Size(12, 1)
        Me.Linea2.TabIndex = 50
        Me.Linea2.Visible = False
        '
        'GroupBoxConfigGeneralModbusTcp
        '
        Me.GroupBoxConfigGeneralModbusTcp.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxConfigGeneralModbusTcp.BackgroundImage = CType(resources.GetObject("GroupBoxConfigGeneralModbusTcp.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxConfigGeneralModbusTcp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxConfigGeneralModbusTcp.Controls.Add(Me.BoxServIP)
        Me.GroupBoxConfigGeneralModbusTcp.Controls.Add(Me.LabelServIP)
        Me.GroupBoxConfigGeneralModbusTcp.Controls.Add(Me.Borrar)
        Me.GroupBoxConfigGeneralModbusTcp.Controls.Add(Me.Anadir)
        Me.GroupBoxConfigGeneralModbusTcp.Controls.Add(Me.LabelServName)
        Me.GroupBoxConfigGeneralModbusTcp.Controls.Add(Me.BoxServName)
        Me.GroupBoxConfigGeneralModbusTcp.Controls.Add(Me.ListaServidores)
        Me.GroupBoxConfigGeneralModbusTcp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxConfigGeneralModbusTcp.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxConfigGeneralModbusTcp.ForeColor = System.Drawing.Color.White
        Me.GroupBoxConfigGeneralModbusTcp.Location = New System.Drawing.Point(749, 427)
        Me.GroupBoxConfigGeneralModbusTcp.Name = "GroupBoxConfigGeneralModbusTcp"
        Me.GroupBoxConfigGeneralModbusTcp.Size = New System.Drawing.Size(439, 128)
        Me.GroupBoxConfigGeneralModbusTcp.TabIndex = 51
        Me.GroupBoxConfigGeneralModbusTcp.TabStop = False
        Me.GroupBoxConfigGeneralModbusTcp.Text = "Lista servidores MODBUS-TCP"
        '
        'BoxServIP
        '
        Me.BoxServIP.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BoxServIP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BoxServIP.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        Me.BoxServIP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxServIP.ForeColor = System.Drawing.Color.White
        Me.BoxServIP.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.BoxServIP.Location = New System.Drawing.Point(15, 86)
        Me.BoxServIP.Mask = "000\.000\.000\.000"
        Me.BoxServIP.Name = "BoxServIP"
        Me.BoxServIP.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.BoxServIP.ResetOnPrompt = False
        Me.BoxServIP.ResetOnSpace = False
        Me.BoxServIP.Size = New System.Drawing.Size(94, 23)
        Me.BoxServIP.TabIndex = 2
        Me.BoxServIP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxServIP.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'LabelServIP
        '
        Me.LabelServIP.AutoSize = True
        Me.LabelServIP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelServIP.Location = New System.Drawing.Point(15, 68)
        Me.LabelServIP.Name = "LabelServIP"
        Me.LabelServIP.Size = New System.Drawing.Size(20, 15)
        Me.LabelServIP.TabIndex = 38
        Me.LabelServIP.Text = "IP:"
        '
        'Borrar
        '
        Me.Borrar.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Borrar.BackgroundImage = CType(resources.GetObject("Borrar.BackgroundImage"), System.Drawing.Image)
        Me.Borrar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Borrar.FlatAppearance.BorderSize = 0
        Me.Borrar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Borrar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Borrar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Borrar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Borrar.Location = New System.Drawing.Point(122, 83)
        Me.Borrar.Name = "Borrar"
        Me.Borrar.Size = New System.Drawing.Size(76, 29)
        Me.Borrar.TabIndex = 4
        Me.Borrar.Text = "Borrar"
        Me.Borrar.UseVisualStyleBackColor = False
        '
        'Anadir
        '
        Me.Anadir.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Anadir.BackgroundImage = CType(resources.GetObject("Anadir.BackgroundImage"), System.Drawing.Image)
        Me.Anadir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Anadir.FlatAppearance.BorderSize = 0
        Me.Anadir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Anadir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Anadir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Anadir.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Anadir.Location = New System.Drawing.Point(122, 40)
        Me.Anadir.Name = "Anadir"
        Me.Anadir.Size = New System.Drawing.Size(76, 29)
        Me.Anadir.TabIndex = 3
        Me.Anadir.Text = "Añadir"
        Me.Anadir.UseVisualStyleBackColor = False
        '
        'LabelServName
        '
        Me.LabelServName.AutoSize = True
        Me.LabelServName.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelServName.Location = New System.Drawing.Point(15, 23)
        Me.LabelServName.Name = "LabelServName"
        Me.LabelServName.Size = New System.Drawing.Size(54, 15)
        Me.LabelServName.TabIndex = 34
        Me.LabelServName.Text = "Nombre:"
        '
        'BoxServName
        '
        Me.BoxServName.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BoxServName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BoxServName.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxServName.ForeColor = System.Drawing.Color.White
        Me.BoxServName.Location = New System.Drawing.Point(15, 41)
        Me.BoxServName.MaxLength = 8
        Me.BoxServName.Name = "BoxServName"
        Me.BoxServName.Size = New System.Drawing.Size(94, 23)
        Me.BoxServName.TabIndex = 1
        '
        'ListaServidores
        '
        Me.ListaServidores.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ListaServidores.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ListaServidores.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListaServidores.ForeColor = System.Drawing.Color.White
        Me.ListaServidores.FullRowSelect = True
        Me.ListaServidores.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListaServidores.Location = New System.Drawing.Point(209, 22)
        Me.ListaServidores.MultiSelect = False
        Me.ListaServidores.Name = "ListaServidores"
        Me.ListaServidores.Size = New System.Drawing.Size(215, 90)
        Me.ListaServidores.TabIndex = 33
        Me.ListaServidores.TabStop = False
        Me.ListaServidores.UseCompatibleStateImageBehavior = False
        Me.ListaServidores.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Nombre"
        Me.ColumnHeader1.Width = 98
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "IP"
        Me.ColumnHeader2.Width = 94
        '
        'HorarioHabil
        '
        Me.HorarioHabil.AutoSize = True
        Me.HorarioHabil.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.HorarioHabil.Checked = True
        Me.HorarioHabil.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HorarioHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HorarioHabil.FillImage = Nothing
        Me.HorarioHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HorarioHabil.ForeColor = System.Drawing.Color.White
        Me.HorarioHabil.Location = New System.Drawing.Point(220, 0)
        Me.HorarioHabil.Name = "HorarioHabil"
        Me.HorarioHabil.Size = New System.Drawing.Size(69, 19)
        Me.HorarioHabil.TabIndex = 22
        Me.HorarioHabil.Text = "Siempre"
        Me.HorarioHabil.UseVisualStyleBackColor = False
        '
        'CheckDom
        '
        Me.CheckDom.AutoSize = True
        Me.CheckDom.BackColor = System.Drawing.Color.Transparent
        Me.CheckDom.Checked = True
        Me.CheckDom.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckDom.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckDom.FillImage = Nothing
        Me.CheckDom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckDom.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckDom.Location = New System.Drawing.Point(299, 23)
        Me.CheckDom.Name = "CheckDom"
        Me.CheckDom.Size = New System.Drawing.Size(49, 19)
        Me.CheckDom.TabIndex = 18
        Me.CheckDom.Text = "Dom"
        Me.CheckDom.UseVisualStyleBackColor = True
        '
        'CheckSab
        '
        Me.CheckSab.AutoSize = True
        Me.CheckSab.BackColor = System.Drawing.Color.Transparent
        Me.CheckSab.Checked = True
        Me.CheckSab.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckSab.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckSab.FillImage = Nothing
        Me.CheckSab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckSab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckSab.Location = New System.Drawing.Point(252, 23)
        Me.CheckSab.Name = "CheckSab"
        Me.CheckSab.Size = New System.Drawing.Size(42, 19)
        Me.CheckSab.TabIndex = 17
        Me.CheckSab.Text = "Sab"
        Me.CheckSab.UseVisualStyleBackColor = True
        '
        'HoraFinal
        '
        Me.HoraFinal.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.HoraFinal.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me.HoraFinal.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me.HoraFinal.CustomFormat = "HH:mm"
        Me.HoraFinal.Enabled = False
        Me.HoraFinal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraFinal.ForeColor = System.Drawing.Color.White
        Me.HoraFinal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.HoraFinal.Location = New System.Drawing.Point(232, 47)
        Me.HoraFinal.Name = "HoraFinal"
        Me.HoraFinal.ShowUpDown = True
        Me.HoraFinal.Size = New System.Drawing.Size(55, 23)
        Me.HoraFinal.TabIndex = 176
        Me.HoraFinal.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        'CheckVie
        '
        Me.CheckVie.AutoSize = True
        Me.CheckVie.BackColor = System.Drawing.Color.Transparent
        Me.CheckVie.Checked = True
        Me.CheckVie.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckVie.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckVie.FillImage = Nothing
        Me.CheckVie.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckVie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckVie.Location = New System.Drawing.Point(206, 23)
        Me.CheckVie.Name = "CheckVie"
        Me.CheckVie.Size = New System.Drawing.Size(39, 19)
        Me.CheckVie.TabIndex = 16
        Me.CheckVie.Text = "Vie"
        Me.CheckVie.UseVisualStyleBackColor = True
        '
        'CheckJue
        '
        Me.CheckJue.AutoSize = True
        Me.CheckJue.BackColor = System.Drawing.Color.Transparent
        Me.CheckJue.Checked = True
        Me.CheckJue.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckJue.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckJue.FillImage = Nothing
        Me.CheckJue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckJue.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckJue.Location = New System.Drawing.Point(159, 23)
        Me.CheckJue.Name = "CheckJue"
        Me.CheckJue.Size = New System.Drawing.Size(40, 19)
        Me.CheckJue.TabIndex = 15
        Me.CheckJue.Text = "Jue"
        Me.CheckJue.UseVisualStyleBackColor = True
        '
        'HoraInicio
        '
        Me.HoraInicio.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.HoraInicio.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me.HoraInicio.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me.HoraInicio.CustomFormat = "HH:mm"
        Me.HoraInicio.Enabled = False
        Me.HoraInicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraInicio.ForeColor = System.Drawing.Color.White
        Me.HoraInicio.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.HoraInicio.Location = New System.Drawing.Point(119, 47)
        Me.HoraInicio.Name = "HoraInicio"
        Me.HoraInicio.ShowUpDown = True
        Me.HoraInicio.Size = New System.Drawing.Size(55, 23)
        Me.HoraInicio.TabIndex = 175
        Me.HoraInicio.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        'CheckMie
        '
        Me.CheckMie.AutoSize = True
        Me.CheckMie.BackColor = System.Drawing.Color.Transparent
        Me.CheckMie.Checked = True
        Me.CheckMie.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckMie.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckMie.FillImage = Nothing
        Me.CheckMie.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckMie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMie.Location = New System.Drawing.Point(112, 23)
        Me.CheckMie.Name = "CheckMie"
        Me.CheckMie.Size = New System.Drawing.Size(43, 19)
        Me.CheckMie.TabIndex = 14
        Me.CheckMie.Text = "Mie"
        Me.CheckMie.UseVisualStyleBackColor = True
        '
        'CheckMar
        '
        Me.CheckMar.AutoSize = True
        Me.CheckMar.BackColor = System.Drawing.Color.Transparent
        Me.CheckMar.Checked = True
        Me.CheckMar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckMar.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckMar.FillImage = Nothing
        Me.CheckMar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckMar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMar.Location = New System.Drawing.Point(66, 23)
        Me.CheckMar.Name = "CheckMar"
        Me.CheckMar.Size = New System.Drawing.Size(44, 19)
        Me.CheckMar.TabIndex = 13
        Me.CheckMar.Text = "Mar"
        Me.CheckMar.UseVisualStyleBackColor = True
        '
        'CheckLun
        '
        Me.CheckLun.AutoSize = True
        Me.CheckLun.BackColor = System.Drawing.Color.Transparent
        Me.CheckLun.Checked = True
        Me.CheckLun.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckLun.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckLun.FillImage = Nothing
        Me.CheckLun.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckLun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckLun.Location = New System.Drawing.Point(19, 23)
        Me.CheckLun.Name = "CheckLun"
        Me.CheckLun.Size = New System.Drawing.Size(36, 19)
        Me.CheckLun.TabIndex = 12
        Me.CheckLun.Text = "Lu"
        Me.CheckLun.UseVisualStyleBackColor = True
        '
        'ReenvHabil
        '
        Me.ReenvHabil.BackColor = System.Drawing.Color.Transparent
        Me.ReenvHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ReenvHabil.FillImage = Nothing
        Me.ReenvHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReenvHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReenvHabil.Location = New System.Drawing.Point(31, 81)
        Me.ReenvHabil.Name = "ReenvHabil"
        Me.ReenvHabil.Size = New System.Drawing.Size(140, 20)
        Me.ReenvHabil.TabIndex = 10
        Me.ReenvHabil.Text = "Reenviar"
        Me.ReenvHabil.UseVisualStyleBackColor = True
        '
        'RestHabil
        '
        Me.RestHabil.BackColor = System.Drawing.Color.Transparent
        Me.RestHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RestHabil.FillImage = Nothing
        Me.RestHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RestHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RestHabil.Location = New System.Drawing.Point(31, 55)
        Me.RestHabil.Name = "RestHabil"
        Me.RestHabil.Size = New System.Drawing.Size(140, 20)
        Me.RestHabil.TabIndex = 9
        Me.RestHabil.Text = "Mensaje restauración"
        Me.RestHabil.UseVisualStyleBackColor = True
        '
        'AlarmaHabil
        '
        Me.AlarmaHabil.BackColor = System.Drawing.Color.Transparent
        Me.AlarmaHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AlarmaHabil.FillImage = Nothing
        Me.AlarmaHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AlarmaHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmaHabil.Location = New System.Drawing.Point(31, 28)
        Me.AlarmaHabil.Name = "AlarmaHabil"
        Me.AlarmaHabil.Size = New System.Drawing.Size(140, 20)
        Me.AlarmaHabil.TabIndex = 8
        Me.AlarmaHabil.Text = "Habilitar alarma"
        Me.AlarmaHabil.UseVisualStyleBackColor = True
        '
        'NotNone
        '
        Me.NotNone.BackColor = System.Drawing.Color.Transparent
        Me.NotNone.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotNone.FillImage = Nothing
        Me.NotNone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotNone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotNone.Location = New System.Drawing.Point(8, 148)
        Me.NotNone.Name = "NotNone"
        Me.NotNone.Size = New System.Drawing.Size(114, 19)
        Me.NotNone.TabIndex = 10
        Me.NotNone.Text = "No enviar aviso"
        Me.NotNone.UseVisualStyleBackColor = True
        '
        'NotGPRSVoz
        '
        Me.NotGPRSVoz.BackColor = System.Drawing.Color.Transparent
        Me.NotGPRSVoz.Enabled = False
        Me.NotGPRSVoz.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotGPRSVoz.FillImage = Nothing
        Me.NotGPRSVoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotGPRSVoz.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotGPRSVoz.Location = New System.Drawing.Point(8, 92)
        Me.NotGPRSVoz.Name = "NotGPRSVoz"
        Me.NotGPRSVoz.Size = New System.Drawing.Size(148, 19)
        Me.NotGPRSVoz.TabIndex = 9
        Me.NotGPRSVoz.Text = "GPRS, SMS y llamada"
        Me.NotGPRSVoz.UseVisualStyleBackColor = True
        '
        'NotGPRSSMS
        '
        Me.NotGPRSSMS.AutoSize = True
        Me.NotGPRSSMS.BackColor = System.Drawing.Color.Transparent
        Me.NotGPRSSMS.Enabled = False
        Me.NotGPRSSMS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotGPRSSMS.FillImage = Nothing
        Me.NotGPRSSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotGPRSSMS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotGPRSSMS.Location = New System.Drawing.Point(8, 74)
        Me.NotGPRSSMS.Name = "NotGPRSSMS"
        Me.NotGPRSSMS.Size = New System.Drawing.Size(87, 19)
        Me.NotGPRSSMS.TabIndex = 8
        Me.NotGPRSSMS.Text = "GPRS y SMS"
        Me.NotGPRSSMS.UseVisualStyleBackColor = True
        '
        'NotGPRS
        '
        Me.NotGPRS.AutoSize = True
        Me.NotGPRS.BackColor = System.Drawing.Color.Transparent
        Me.NotGPRS.Enabled = False
        Me.NotGPRS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotGPRS.FillImage = Nothing
        Me.NotGPRS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotGPRS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotGPRS.Location = New System.Drawing.Point(8, 55)
        Me.NotGPRS.Name = "NotGPRS"
        Me.NotGPRS.Size = New System.Drawing.Size(52, 19)
        Me.NotGPRS.TabIndex = 7
        Me.NotGPRS.Text = "GPRS"
        Me.NotGPRS.UseVisualStyleBackColor = True
        '
        'NotVoz
        '
        Me.NotVoz.AutoSize = True
        Me.NotVoz.BackColor = System.Drawing.Color.Transparent
        Me.NotVoz.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotVoz.FillImage = Nothing
        Me.NotVoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotVoz.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotVoz.Location = New System.Drawing.Point(8, 37)
        Me.NotVoz.Name = "NotVoz"
        Me.NotVoz.Size = New System.Drawing.Size(101, 19)
        Me.NotVoz.TabIndex = 6
        Me.NotVoz.Text = "SMS y llamada"
        Me.NotVoz.UseVisualStyleBackColor = True
        '
        'NotSMS
        '
        Me.NotSMS.AutoSize = True
        Me.NotSMS.BackColor = System.Drawing.Color.Transparent
        Me.NotSMS.Checked = True
        Me.NotSMS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotSMS.FillImage = Nothing
        Me.NotSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotSMS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotSMS.Location = New System.Drawing.Point(8, 18)
        Me.NotSMS.Name = "NotSMS"
        Me.NotSMS.Size = New System.Drawing.Size(47, 19)
        Me.NotSMS.TabIndex = 5
        Me.NotSMS.TabStop = True
        Me.NotSMS.Text = "SMS"
        Me.NotSMS.UseVisualStyleBackColor = True
        '
        'Config3
        '
        Me.Config3.AutoSize = True
        Me.Config3.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Config3.Enabled = False
        Me.Config3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Config3.FillImage = Nothing
        Me.Config3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Config3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Config3.Location = New System.Drawing.Point(525, 0)
        Me.Config3.Name = "Config3"
        Me.Config3.Size = New System.Drawing.Size(109, 19)
        Me.Config3.TabIndex = 3
        Me.Config3.Text = "Configuración 3"
        Me.Config3.UseVisualStyleBackColor = False
        '
        'Config2
        '
        Me.Config2.AutoSize = True
        Me.Config2.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Config2.Enabled = False
        Me.Config2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Config2.FillImage = Nothing
        Me.Config2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Config2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Config2.Location = New System.Drawing.Point(385, 0)
        Me.Config2.Name = "Config2"
        Me.Config2.Size = New System.Drawing.Size(109, 19)
        Me.Config2.TabIndex = 2
        Me.Config2.Text = "Configuración 2"
        Me.Config2.UseVisualStyleBackColor = False
        '
        'Config1
        '
        Me.Config1.AutoSize = True
        Me.Config1.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Config1.Enabled = False
        Me.Config1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Config1.FillImage = Nothing
        Me.Config1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Config1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Config1.Location = New System.Drawing.Point(245, 0)
        Me.Config1.Name = "Config1"
        Me.Config1.Size = New System.Drawing.Size(109, 19)
        Me.Config1.TabIndex = 1
        Me.Config1.Text = "Configuración 1"
        Me.Config1.UseVisualStyleBackColor = False
        '
        'Config0
        '
        Me.Config0.AutoSize = True
        Me.Config0.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Config0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Config0.FillImage = Nothing
        Me.Config0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Config0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Config0.Location = New System.Drawing.Point(105, 0)
        Me.Config0.Name = "Config0"
        Me.Config0.Size = New System.Drawing.Size(109, 19)
        Me.Config0.TabIndex = 0
        Me.Config0.Text = "Configuración 0"
        Me.Config0.UseVisualStyleBackColor = False
        '
        'SlaveOpt
        '
        Me.SlaveOpt.AutoSize = True
        Me.SlaveOpt.BackColor = System.Drawing.Color.Transparent
        Me.SlaveOpt.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SlaveOpt.FillImage = Nothing
        Me.SlaveOpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SlaveOpt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlaveOpt.Location = New System.Drawing.Point(9, 36)
        Me.SlaveOpt.Name = "SlaveOpt"
        Me.SlaveOpt.Size = New System.Drawing.Size(63, 19)
        Me.SlaveOpt.TabIndex = 1
        Me.SlaveOpt.TabStop = True
        Me.SlaveOpt.Text = "Esclavo"
        Me.SlaveOpt.UseVisualStyleBackColor = True
        '
        'MasterOpt
        '
        Me.MasterOpt.AutoSize = True
        Me.MasterOpt.BackColor = System.Drawing.Color.Transparent
        Me.MasterOpt.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MasterOpt.FillImage = Nothing
        Me.MasterOpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MasterOpt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterOpt.Location = New System.Drawing.Point(9, 15)
        Me.MasterOpt.Name = "MasterOpt"
        Me.MasterOpt.Size = New System.Drawing.Size(67, 19)
        Me.MasterOpt.TabIndex = 0
        Me.MasterOpt.TabStop = True
        Me.MasterOpt.Text = "Maestro"
        Me.MasterOpt.UseVisualStyleBackColor = True
        '
        'mbDisable
        '
        Me.mbDisable.AutoSize = True
        Me.mbDisable.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.mbDisable.Checked = True
        Me.mbDisable.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mbDisable.FillImage = Nothing
        Me.mbDisable.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mbDisable.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mbDisable.Location = New System.Drawing.Point(13, 8)
        Me.mbDisable.Name = "mbDisable"
        Me.mbDisable.Size = New System.Drawing.Size(72, 19)
        Me.mbDisable.TabIndex = 116
        Me.mbDisable.TabStop = True
        Me.mbDisable.Text = "No habil."
        Me.mbDisable.UseVisualStyleBackColor = False
        '
        'mbServTCP
        '
        Me.mbServTCP.AutoSize = True
        Me.mbServTCP.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.mbServTCP.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mbServTCP.FillImage = Nothing
        Me.mbServTCP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mbServTCP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mbServTCP.Location = New System.Drawing.Point(92, 27)
        Me.mbServTCP.Name = "mbServTCP"
        Me.mbServTCP.Size = New System.Drawing.Size(86, 19)
        Me.mbServTCP.TabIndex = 115
        Me.mbServTCP.Text = "TCP SERVER"
        Me.mbServTCP.UseVisualStyleBackColor = False
        '
        'mbTCP
        '
        Me.mbTCP.AutoSize = True
        Me.mbTCP.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.mbTCP.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mbTCP.FillImage = Nothing
        Me.mbTCP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mbTCP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mbTCP.Location = New System.Drawing.Point(92, 8)
        Me.mbTCP.Name = "mbTCP"
        Me.mbTCP.Size = New System.Drawing.Size(85, 19)
        Me.mbTCP.TabIndex = 113
        Me.mbTCP.Text = "TCP CLIENT"
        Me.mbTCP.UseVisualStyleBackColor = False
        '
        'mbRTU
        '
        Me.mbRTU.AutoSize = True
        Me.mbRTU.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.mbRTU.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mbRTU.FillImage = Nothing
        Me.mbRTU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mbRTU.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mbRTU.Location = New System.Drawing.Point(13, 27)
        Me.mbRTU.Name = "mbRTU"
        Me.mbRTU.Size = New System.Drawing.Size(44, 19)
        Me.mbRTU.TabIndex = 112
        Me.mbRTU.Text = "RTU"
        Me.mbRTU.UseVisualStyleBackColor = False
        '
        'OptDigital
        '
        Me.OptDigital.AutoSize = True
        Me.OptDigital.BackColor = System.Drawing.Color.Transparent
        Me.OptDigital.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OptDigital.FillImage = Nothing
        Me.OptDigital.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptDigital.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptDigital.Location = New System.Drawing.Point(76, 43)
        Me.OptDigital.Name = "OptDigital"
        Me.OptDigital.Size = New System.Drawing.Size(58, 19)
        Me.OptDigital.TabIndex = 21
        Me.OptDigital.TabStop = True
        Me.OptDigital.Text = "Digital"
        Me.OptDigital.UseVisualStyleBackColor = True
        '
        'OptAnalog
        '
        Me.OptAnalog.AutoSize = True
        Me.OptAnalog.BackColor = System.Drawing.Color.Transparent
        Me.OptAnalog.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OptAnalog.FillImage = Nothing
        Me.OptAnalog.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptAnalog.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptAnalog.Location = New System.Drawing.Point(76, 17)
        Me.OptAnalog.Name = "OptAnalog"
        Me.OptAnalog.Size = New System.Drawing.Size(77, 19)
        Me.OptAnalog.TabIndex = 20
        Me.OptAnalog.TabStop = True
        Me.OptAnalog.Text = "Analogica"
        Me.OptAnalog.UseVisualStyleBackColor = True
        '
        'E_MODBUS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me.GroupBoxConfigGeneralModbusTcp)
        Me.Controls.Add(Me.Linea2)
        Me.Controls.Add(Me.Linea3)
        Me.Controls.Add(Me.Linea1)
        Me.Controls.Add(Me.FrameConfigGrupoSeleccionado)
        Me.Controls.Add(Me.FrameAlarma)
        Me.Controls.Add(Me.GroupBoxConfigGeneralModbus)
        Me.Controls.Add(Me.FrameInterface)
        Me.Controls.Add(Me.FrameNombre)
        Me.Controls.Add(Me.FrameUnidad)
        Me.Controls.Add(Me.FrameGrupo)
        Me.Controls.Add(Me.FrameConversion)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "E_MODBUS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.FrameInterface.ResumeLayout(False)
        Me.PanelRTU.ResumeLayout(False)
        Me.PanelRTU.PerformLayout()
        Me.FrameNombre.ResumeLayout(False)
        Me.FrameNombre.PerformLayout()
        Me.FrameUnidad.ResumeLayout(False)
        Me.FrameUnidad.PerformLayout()
        Me.FrameGrupo.ResumeLayout(False)
        Me.FrameConversion.ResumeLayout(False)
        Me.FrameConversion.PerformLayout()
        Me.FrameMasterSlave.ResumeLayout(False)
        Me.FrameMasterSlave.PerformLayout()
        Me.FrameVelocidad.ResumeLayout(False)
        Me.FrameVelocidad.PerformLayout()
        Me.GroupBoxConfigGeneralModbus.ResumeLayout(False)
        Me.FrameAlarma.ResumeLayout(False)
        Me.FrameAlarma.PerformLayout()
        Me.FrameFlag.ResumeLayout(False)
        Me.FrameHorario.ResumeLayout(False)
        Me.FrameHorario.PerformLayout()
        CType(Me.ImagenAlarmaConfigurada_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenAlarmaConfigurada_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenAlarmaConfigurada_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenAlarmaConfigurada_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FrameAcciones.ResumeLayout(False)
        Me.FrameConsigna.ResumeLayout(False)
        Me.FrameConsigna.PerformLayout()
        Me.FrameTexto.ResumeLayout(False)
        Me.FrameTexto.PerformLayout()
        Me.FrameNotificacion.ResumeLayout(False)
        Me.FrameNotificacion.PerformLayout()
        Me.FrameConfigGrupoSeleccionado.ResumeLayout(False)
        Me.FrameConfigGrupoSeleccionado.PerformLayout()
        Me.GroupBoxConfigGeneralModbusTcp.ResumeLayout(False)
        Me.GroupBoxConfigGeneralModbusTcp.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
