Namespace UniversalConfigTool
Partial Class General
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(General))
        Me.GroupBoxNombre = New System.Windows.Forms.GroupBox()
        Me.NameBox = New System.Windows.Forms.TextBox()
        Me.CallNum = New System.Windows.Forms.TextBox()
        Me.SearchBut = New System.Windows.Forms.Button()
        Me.Puerto = New System.Windows.Forms.ComboBox()
        Me.GroupBoxGeo = New System.Windows.Forms.GroupBox()
        Me.TextLon = New System.Windows.Forms.TextBox()
        Me.LabelLon = New System.Windows.Forms.Label()
        Me.TextLat = New System.Windows.Forms.TextBox()
        Me.LabelLat = New System.Windows.Forms.Label()
        Me.LabelGeoDec = New System.Windows.Forms.Label()
        Me.GroupBoxTelefonos = New System.Windows.Forms.GroupBox()
        Me.ListaTlf = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Frame8 = New System.Windows.Forms.GroupBox()
        Me.MaskExclude = New UniversalConfigTool.CustomRadioButton()
        Me.MaskInclude = New UniversalConfigTool.CustomRadioButton()
        Me.MaskSelection = New System.Windows.Forms.ListBox()
        Me.CheckMask = New UniversalConfigTool.CustomCheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Privilegios = New System.Windows.Forms.ComboBox()
        Me.PrioBox = New System.Windows.Forms.ComboBox()
        Me.Borrar = New System.Windows.Forms.Button()
        Me.Anadir = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.NewTlf = New System.Windows.Forms.TextBox()
        Me.IniCom = New System.Windows.Forms.Button()
        Me.Leer = New System.Windows.Forms.Button()
        Me.Escribir = New System.Windows.Forms.Button()
        Me.ComStat = New System.Windows.Forms.Label()
        Me.TimerComms = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBoxInfo = New System.Windows.Forms.GroupBox()
        Me.ButtonBatRst = New System.Windows.Forms.Button()
        Me.ButtonUnlock = New System.Windows.Forms.Button()
        Me.LabelStop = New System.Windows.Forms.Label()
        Me.LabelRun = New System.Windows.Forms.Label()
        Me.LabelZenrilin = New System.Windows.Forms.Label()
        Me.ImagenBateriaAgotada = New System.Windows.Forms.PictureBox()
        Me.SerialText = New System.Windows.Forms.Label()
        Me.LabelSerialNum = New System.Windows.Forms.Label()
        Me.LabelOper = New System.Windows.Forms.Label()
        Me.RTCText = New System.Windows.Forms.Label()
        Me.LabelRTC = New System.Windows.Forms.Label()
        Me.ImagenBateriaRojo = New System.Windows.Forms.PictureBox()
        Me.ImagenBateriaVerde = New System.Windows.Forms.PictureBox()
        Me.ImagenBateriaNaranja = New System.Windows.Forms.PictureBox()
        Me.PatronBarraGSMEncendidaAmarillo = New System.Windows.Forms.Panel()
        Me.ModemStatusText = New System.Windows.Forms.Label()
        Me.LabelModemStatus = New System.Windows.Forms.Label()
        Me.ImagenGSM = New System.Windows.Forms.PictureBox()
        Me.ImagenBateriaBlanco = New System.Windows.Forms.PictureBox()
        Me.LabelRSSI = New System.Windows.Forms.Label()
        Me.PatronBarraGSMApagada = New System.Windows.Forms.Panel()
        Me.PatronBarraGSMEncendidaRojo = New System.Windows.Forms.Panel()
        Me.PatronBarraGSMEncendida = New System.Windows.Forms.Panel()
        Me.BarraCobertura_4 = New System.Windows.Forms.Panel()
        Me.BarraCobertura_3 = New System.Windows.Forms.Panel()
        Me.BarraCobertura_2 = New System.Windows.Forms.Panel()
        Me.BarraCobertura_1 = New System.Windows.Forms.Panel()
        Me.BarraCobertura_0 = New System.Windows.Forms.Panel()
        Me.UsedHText = New System.Windows.Forms.Label()
        Me.LabelRecords = New System.Windows.Forms.Label()
        Me.VBatText = New System.Windows.Forms.Label()
        Me.FirmText = New System.Windows.Forms.Label()
        Me.LabelFirmV = New System.Windows.Forms.Label()
        Me.LabelGPRS = New System.Windows.Forms.Label()
        Me.LabelDenied = New System.Windows.Forms.Label()
        Me.LabelWifi = New System.Windows.Forms.Label()
        Me.ImagenWifi3 = New System.Windows.Forms.PictureBox()
        Me.ImagenWifi1 = New System.Windows.Forms.PictureBox()
        Me.ImagenWifi2 = New System.Windows.Forms.PictureBox()
        Me.ImagenWifi0 = New System.Windows.Forms.PictureBox()
        Me.FrameAPN = New System.Windows.Forms.GroupBox()
        Me.ShowZenrilin = New UniversalConfigTool.CustomRadioButton()
        Me.ShowFTP = New UniversalConfigTool.CustomRadioButton()
        Me.PanelZenrilin = New System.Windows.Forms.Panel()
        Me.LabelPort = New System.Windows.Forms.Label()
        Me.TextPort = New System.Windows.Forms.TextBox()
        Me.ZID = New System.Windows.Forms.TextBox()
        Me.ZenrilinLink = New System.Windows.Forms.LinkLabel()
        Me.LabelIP = New System.Windows.Forms.Label()
        Me.TextIP = New System.Windows.Forms.TextBox()
        Me.LabelServerInfo = New System.Windows.Forms.Label()
        Me.ButtonAlta = New System.Windows.Forms.Button()
        Me.LabelCustomID = New System.Windows.Forms.Label()
        Me.CheckTLS = New UniversalConfigTool.CustomCheckBox()
        Me.CheckMantener = New UniversalConfigTool.CustomCheckBox()
        Me.BtnLoadRaltefenServerParams = New System.Windows.Forms.Button()
        Me.PanelFTP = New System.Windows.Forms.Panel()
        Me.CheckFTPS = New UniversalConfigTool.CustomCheckBox()
        Me.TextFTPUser = New System.Windows.Forms.TextBox()
        Me.LabelFTPUser = New System.Windows.Forms.Label()
        Me.TextFTPPass = New System.Windows.Forms.TextBox()
        Me.LabelRuta = New System.Windows.Forms.Label()
        Me.FtpPort = New System.Windows.Forms.TextBox()
        Me.TextRuta = New System.Windows.Forms.TextBox()
        Me.LabelPort_FTP = New System.Windows.Forms.Label()
        Me.LabelFTPPass = New System.Windows.Forms.Label()
        Me.MaskedTextBoxIpFTP = New System.Windows.Forms.MaskedTextBox()
        Me.LabelIP_FTP = New System.Windows.Forms.Label()
        Me.LabelFTPInfo = New System.Windows.Forms.Label()
        Me.Ayuda = New System.Windows.Forms.GroupBox()
        Me.LinkFW9 = New System.Windows.Forms.LinkLabel()
        Me.LinkComandos = New System.Windows.Forms.LinkLabel()
        Me.LinkManual = New System.Windows.Forms.LinkLabel()
        Me.LinkYT = New System.Windows.Forms.LinkLabel()
        Me.LinkNS = New System.Windows.Forms.LinkLabel()
        Me.Help = New System.Windows.Forms.TextBox()
        Me.Comms = New System.Windows.Forms.GroupBox()
        Me.ShowModem = New UniversalConfigTool.CustomRadioButton()
        Me.ShowLocal = New UniversalConfigTool.CustomRadioButton()
        Me.PCircle = New UniversalConfigTool.ProgressCircle()
        Me.SearchBtButton = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBoxResUse = New System.Windows.Forms.GroupBox()
        Me.LabelDataUse = New System.Windows.Forms.Label()
        Me.ButtonInfoResUse = New System.Windows.Forms.Button()
        Me.LabelPowerUse = New System.Windows.Forms.Label()
        Me.DataUseText = New System.Windows.Forms.Label()
        Me.PowerUseText = New System.Windows.Forms.Label()
        Me.GroupBoxMobileOperator = New System.Windows.Forms.GroupBox()
        Me.ShowPrio = New UniversalConfigTool.CustomRadioButton()
        Me.ShowLan = New UniversalConfigTool.CustomRadioButton()
        Me.ShowGsm = New UniversalConfigTool.CustomRadioButton()
        Me.PanelLan = New System.Windows.Forms.Panel()
        Me.imgShowPass = New System.Windows.Forms.PictureBox()
        Me.BoxDNS2 = New System.Windows.Forms.MaskedTextBox()
        Me.BoxDNS1 = New System.Windows.Forms.MaskedTextBox()
        Me.BoxGateway = New System.Windows.Forms.MaskedTextBox()
        Me.BoxLanMask = New System.Windows.Forms.MaskedTextBox()
        Me.BoxLanIp = New System.Windows.Forms.MaskedTextBox()
        Me.CheckHabilDNS = New UniversalConfigTool.CustomCheckBox()
        Me.CheckHabilDHCP = New UniversalConfigTool.CustomCheckBox()
        Me.CheckHabilWifi = New UniversalConfigTool.CustomCheckBox()
        Me.LabelNetMask = New System.Windows.Forms.Label()
        Me.LabelSSID = New System.Windows.Forms.Label()
        Me.BoxWifiPass = New System.Windows.Forms.TextBox()
        Me.LabelIpAddr = New System.Windows.Forms.Label()
        Me.BoxWifiSSID = New System.Windows.Forms.TextBox()
        Me.LabelWifiPass = New System.Windows.Forms.Label()
        Me.LabelGateway = New System.Windows.Forms.Label()
        Me.LabelDNS1 = New System.Windows.Forms.Label()
        Me.LabelDNS2 = New System.Windows.Forms.Label()
        Me.PanelPrio = New System.Windows.Forms.Panel()
        Me.LabelPrio = New System.Windows.Forms.Label()
        Me.LabelHandover = New System.Windows.Forms.Label()
        Me.OnlyLAN = New UniversalConfigTool.CustomRadioButton()
        Me.ComboHandover = New System.Windows.Forms.ComboBox()
        Me.OnlyGSM = New UniversalConfigTool.CustomRadioButton()
        Me.PrioLAN = New UniversalConfigTool.CustomRadioButton()
        Me.PrioGSM = New UniversalConfigTool.CustomRadioButton()
        Me.PanelGsm = New System.Windows.Forms.Panel()
        Me.GsmProfileStatus2 = New System.Windows.Forms.TextBox()
        Me.PanelRedes = New System.Windows.Forms.Panel()
        Me.Label4G = New System.Windows.Forms.Label()
        Me.Label3G = New System.Windows.Forms.Label()
        Me.LabelNB = New System.Windows.Forms.Label()
        Me.LabelM1 = New System.Windows.Forms.Label()
        Me.Label2G = New System.Windows.Forms.Label()
        Me.LabelProfile = New System.Windows.Forms.Label()
        Me.LabelNetworks = New System.Windows.Forms.Label()
        Me.ButtonGsmSettings = New System.Windows.Forms.Button()
        Me.CheckHabilGPRS = New UniversalConfigTool.CustomCheckBox()
        Me.LabelCountryAndOperator = New System.Windows.Forms.Label()
        Me.PTLF = New System.Windows.Forms.TextBox()
        Me.LabelCSM = New System.Windows.Forms.Label()
        Me.SMSCBox = New System.Windows.Forms.TextBox()
        Me.ComboBoxOperators = New System.Windows.Forms.ComboBox()
        Me.LabelAPNServer = New System.Windows.Forms.Label()
        Me.ComboBoxCountryOperators = New System.Windows.Forms.ComboBox()
        Me.TextAPNUserName = New System.Windows.Forms.TextBox()
        Me.TextAPNServer = New System.Windows.Forms.TextBox()
        Me.TextAPNPassword = New System.Windows.Forms.TextBox()
        Me.LabelAPNPassword = New System.Windows.Forms.Label()
        Me.LabelAPNUserName = New System.Windows.Forms.Label()
        Me.LabelOwn = New System.Windows.Forms.Label()
        Me.GroupBoxInfoNoCon = New System.Windows.Forms.GroupBox()
        Me.LabelOperNoCon = New System.Windows.Forms.Label()
        Me.GroupBoxNombre.SuspendLayout()
        Me.GroupBoxGeo.SuspendLayout()
        Me.GroupBoxTelefonos.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.GroupBoxInfo.SuspendLayout()
        CType(Me.ImagenBateriaAgotada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenBateriaRojo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenBateriaVerde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenBateriaNaranja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenGSM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenBateriaBlanco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenWifi3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenWifi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenWifi2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenWifi0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FrameAPN.SuspendLayout()
        Me.PanelZenrilin.SuspendLayout()
        Me.PanelFTP.SuspendLayout()
        Me.Ayuda.SuspendLayout()
        Me.Comms.SuspendLayout()
        Me.GroupBoxResUse.SuspendLayout()
        Me.GroupBoxMobileOperator.SuspendLayout()
        Me.PanelLan.SuspendLayout()
        CType(Me.imgShowPass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPrio.SuspendLayout()
        Me.PanelGsm.SuspendLayout()
        Me.PanelRedes.SuspendLayout()
        Me.GroupBoxInfoNoCon.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxNombre
        '
        Me.GroupBoxNombre.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxNombre.BackgroundImage = CType(resources.GetObject("GroupBoxNombre.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxNombre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxNombre.Controls.Add(Me.NameBox)
        Me.GroupBoxNombre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxNombre.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxNombre.ForeColor = System.Drawing.Color.White
        Me.GroupBoxNombre.Location = New System.Drawing.Point(12, 15)
        Me.GroupBoxNombre.Name = "GroupBoxNombre"
        Me.GroupBoxNombre.Size = New System.Drawing.Size(394, 60)
        Me.GroupBoxNombre.TabIndex = 100
        Me.GroupBoxNombre.TabStop = False
        Me.GroupBoxNombre.Text = "Nombre del equipo"
        '
        'NameBox
        '
        Me.NameBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.NameBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameBox.ForeColor = System.Drawing.Color.White
        Me.NameBox.Location = New System.Drawing.Point(18, 22)
        Me.NameBox.MaxLength = 49
        Me.NameBox.Name = "NameBox"
        Me.NameBox.Size = New System.Drawing.Size(360, 23)
        Me.NameBox.TabIndex = 0
        '
        'CallNum
        '
        Me.CallNum.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.CallNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CallNum.Enabled = False
        Me.CallNum.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CallNum.ForeColor = System.Drawing.Color.White
        Me.CallNum.Location = New System.Drawing.Point(134, 22)
        Me.CallNum.MaxLength = 16
        Me.CallNum.Name = "CallNum"
        Me.CallNum.Size = New System.Drawing.Size(111, 23)
        Me.CallNum.TabIndex = 37
        '
        'SearchBut
        '
        Me.SearchBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.SearchBut.BackgroundImage = CType(resources.GetObject("SearchBut.BackgroundImage"), System.Drawing.Image)
        Me.SearchBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchBut.FlatAppearance.BorderSize = 0
        Me.SearchBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.SearchBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.SearchBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchBut.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchBut.Location = New System.Drawing.Point(19, 21)
        Me.SearchBut.Name = "SearchBut"
        Me.SearchBut.Size = New System.Drawing.Size(110, 40)
        Me.SearchBut.TabIndex = 33
        Me.SearchBut.Text = "Buscar puertos"
        Me.SearchBut.UseVisualStyleBackColor = False
        '
        'Puerto
        '
        Me.Puerto.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Puerto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Puerto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Puerto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Puerto.ForeColor = System.Drawing.Color.White
        Me.Puerto.FormattingEnabled = True
        Me.Puerto.Location = New System.Drawing.Point(251, 22)
        Me.Puerto.Name = "Puerto"
        Me.Puerto.Size = New System.Drawing.Size(111, 23)
        Me.Puerto.TabIndex = 35
        '
        'GroupBoxGeo
        '
        Me.GroupBoxGeo.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxGeo.BackgroundImage = CType(resources.GetObject("GroupBoxGeo.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxGeo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxGeo.Controls.Add(Me.TextLon)
        Me.GroupBoxGeo.Controls.Add(Me.LabelLon)
        Me.GroupBoxGeo.Controls.Add(Me.TextLat)
        Me.GroupBoxGeo.Controls.Add(Me.LabelLat)
        Me.GroupBoxGeo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxGeo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxGeo.ForeColor = System.Drawing.Color.White
        Me.GroupBoxGeo.Location = New System.Drawing.Point(418, 15)
        Me.GroupBoxGeo.Name = "GroupBoxGeo"
        Me.GroupBoxGeo.Size = New System.Drawing.Size(377, 60)
        Me.GroupBoxGeo.TabIndex = 101
        Me.GroupBoxGeo.TabStop = False
        Me.GroupBoxGeo.Text = "Coordenadas geográficas"
        '
        'TextLon
        '
        Me.TextLon.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextLon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextLon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextLon.ForeColor = System.Drawing.Color.White
        Me.TextLon.Location = New System.Drawing.Point(263, 22)
        Me.TextLon.MaxLength = 10
        Me.TextLon.Name = "TextLon"
        Me.TextLon.Size = New System.Drawing.Size(100, 23)
        Me.TextLon.TabIndex = 2
        Me.TextLon.Text = "0.0"
        Me.TextLon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelLon
        '
        Me.LabelLon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLon.ForeColor = System.Drawing.Color.White
        Me.LabelLon.Location = New System.Drawing.Point(187, 26)
        Me.LabelLon.Name = "LabelLon"
        Me.LabelLon.Size = New System.Drawing.Size(75, 20)
        Me.LabelLon.TabIndex = 14
        Me.LabelLon.Text = "Longitud:"
        Me.LabelLon.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextLat
        '
        Me.TextLat.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextLat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextLat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextLat.ForeColor = System.Drawing.Color.White
        Me.TextLat.Location = New System.Drawing.Point(69, 22)
        Me.TextLat.MaxLength = 10
        Me.TextLat.Name = "TextLat"
        Me.TextLat.Size = New System.Drawing.Size(100, 23)
        Me.TextLat.TabIndex = 1
        Me.TextLat.Text = "0.0"
        Me.TextLat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelLat
        '
        Me.LabelLat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLat.ForeColor = System.Drawing.Color.White
        Me.LabelLat.Location = New System.Drawing.Point(4, 26)
        Me.LabelLat.Name = "LabelLat"
        Me.LabelLat.Size = New System.Drawing.Size(64, 20)
        Me.LabelLat.TabIndex = 11
        Me.LabelLat.Text = "Latitud:"
        Me.LabelLat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelGeoDec
        '
        Me.LabelGeoDec.Font = New System.Drawing.Font("Segoe UI Semibold", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGeoDec.Location = New System.Drawing.Point(195, -63)
        Me.LabelGeoDec.Name = "LabelGeoDec"
        Me.LabelGeoDec.Size = New System.Drawing.Size(120, 19)
        Me.LabelGeoDec.TabIndex = 10
        Me.LabelGeoDec.Text = "Nota: usar formato decimal."
        '
        'GroupBoxTelefonos
        '
        Me.GroupBoxTelefonos.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxTelefonos.BackgroundImage = CType(resources.GetObject("GroupBoxTelefonos.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxTelefonos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxTelefonos.Controls.Add(Me.ListaTlf)
        Me.GroupBoxTelefonos.Controls.Add(Me.LabelGeoDec)
        Me.GroupBoxTelefonos.Controls.Add(Me.Label13)
        Me.GroupBoxTelefonos.Controls.Add(Me.Label10)
        Me.GroupBoxTelefonos.Controls.Add(Me.Frame8)
        Me.GroupBoxTelefonos.Controls.Add(Me.Label8)
        Me.GroupBoxTelefonos.Controls.Add(Me.Privilegios)
        Me.GroupBoxTelefonos.Controls.Add(Me.PrioBox)
        Me.GroupBoxTelefonos.Controls.Add(Me.Borrar)
        Me.GroupBoxTelefonos.Controls.Add(Me.Anadir)
        Me.GroupBoxTelefonos.Controls.Add(Me.Label11)
        Me.GroupBoxTelefonos.Controls.Add(Me.NewTlf)
        Me.GroupBoxTelefonos.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxTelefonos.ForeColor = System.Drawing.Color.White
        Me.GroupBoxTelefonos.Location = New System.Drawing.Point(12, 325)
        Me.GroupBoxTelefonos.Name = "GroupBoxTelefonos"
        Me.GroupBoxTelefonos.Size = New System.Drawing.Size(783, 230)
        Me.GroupBoxTelefonos.TabIndex = 105
        Me.GroupBoxTelefonos.TabStop = False
        Me.GroupBoxTelefonos.Text = "Lista telefonos autorizados"
        '
        'ListaTlf
        '
        Me.ListaTlf.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ListaTlf.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.ListaTlf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListaTlf.ForeColor = System.Drawing.Color.White
        Me.ListaTlf.FullRowSelect = True
        Me.ListaTlf.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListaTlf.Location = New System.Drawing.Point(380, 35)
        Me.ListaTlf.MultiSelect = False
        Me.ListaTlf.Name = "ListaTlf"
        Me.ListaTlf.Size = New System.Drawing.Size(389, 178)
        Me.ListaTlf.TabIndex = 31
        Me.ListaTlf.UseCompatibleStateImageBehavior = False
        Me.ListaTlf.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Telefono"
        Me.ColumnHeader1.Width = 95
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Prioridad"
        Me.ColumnHeader2.Width = 62
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Privilegios"
        Me.ColumnHeader3.Width = 88
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Mascara"
        Me.ColumnHeader4.Width = 70
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Filtro"
        Me.ColumnHeader5.Width = 69
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(18, 119)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 15)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Privilegios:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(18, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 15)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Prioridad:"
        '
        'Frame8
        '
        Me.Frame8.Controls.Add(Me.MaskExclude)
        Me.Frame8.Controls.Add(Me.MaskInclude)
        Me.Frame8.Controls.Add(Me.MaskSelection)
        Me.Frame8.Controls.Add(Me.CheckMask)
        Me.Frame8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Frame8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Frame8.Location = New System.Drawing.Point(223, 16)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.Size = New System.Drawing.Size(141, 197)
        Me.Frame8.TabIndex = 106
        Me.Frame8.TabStop = False
        '
        'MaskExclude
        '
        Me.MaskExclude.AutoSize = True
        Me.MaskExclude.BackColor = System.Drawing.Color.Transparent
        Me.MaskExclude.Enabled = False
        Me.MaskExclude.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaskExclude.FillImage = Nothing
        Me.MaskExclude.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MaskExclude.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskExclude.ForeColor = System.Drawing.Color.White
        Me.MaskExclude.Location = New System.Drawing.Point(73, 22)
        Me.MaskExclude.Name = "MaskExclude"
        Me.MaskExclude.Size = New System.Drawing.Size(59, 19)
        Me.MaskExclude.TabIndex = 29
        Me.MaskExclude.TabStop = True
        Me.MaskExclude.Text = "Excluir"
        Me.MaskExclude.UseVisualStyleBackColor = True
        '
        'MaskInclude
        '
        Me.MaskInclude.AutoSize = True
        Me.MaskInclude.BackColor = System.Drawing.Color.Transparent
        Me.MaskInclude.Enabled = False
        Me.MaskInclude.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaskInclude.FillImage = Nothing
        Me.MaskInclude.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MaskInclude.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskInclude.ForeColor = System.Drawing.Color.White
        Me.MaskInclude.Location = New System.Drawing.Point(12, 22)
        Me.MaskInclude.Name = "MaskInclude"
        Me.MaskInclude.Size = New System.Drawing.Size(57, 19)
        Me.MaskInclude.TabIndex = 28
        Me.MaskInclude.TabStop = True
        Me.MaskInclude.Text = "Incluir"
        Me.MaskInclude.UseVisualStyleBackColor = True
        '
        'MaskSelection
        '
        Me.MaskSelection.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.MaskSelection.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskSelection.Enabled = False
        Me.MaskSelection.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskSelection.ForeColor = System.Drawing.Color.White
        Me.MaskSelection.FormattingEnabled = True
        Me.MaskSelection.ItemHeight = 15
        Me.MaskSelection.Location = New System.Drawing.Point(1, 45)
        Me.MaskSelection.Name = "MaskSelection"
        Me.MaskSelection.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.MaskSelection.Size = New System.Drawing.Size(139, 150)
        Me.MaskSelection.TabIndex = 30
        '
        'CheckMask
        '
        Me.CheckMask.AutoSize = True
        Me.CheckMask.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.CheckMask.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckMask.FillImage = Nothing
        Me.CheckMask.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckMask.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMask.ForeColor = System.Drawing.Color.White
        Me.CheckMask.Location = New System.Drawing.Point(12, 0)
        Me.CheckMask.Name = "CheckMask"
        Me.CheckMask.Size = New System.Drawing.Size(115, 19)
        Me.CheckMask.TabIndex = 27
        Me.CheckMask.Text = "Habilitar mascara"
        Me.CheckMask.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(383, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(127, 15)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Doble click para editar:"
        '
        'Privilegios
        '
        Me.Privilegios.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Privilegios.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Privilegios.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Privilegios.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Privilegios.ForeColor = System.Drawing.Color.White
        Me.Privilegios.FormattingEnabled = True
        Me.Privilegios.Location = New System.Drawing.Point(18, 137)
        Me.Privilegios.Name = "Privilegios"
        Me.Privilegios.Size = New System.Drawing.Size(103, 23)
        Me.Privilegios.TabIndex = 24
        '
        'PrioBox
        '
        Me.PrioBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.PrioBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrioBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrioBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrioBox.ForeColor = System.Drawing.Color.White
        Me.PrioBox.FormattingEnabled = True
        Me.PrioBox.Items.AddRange(New Object() {"Prio. 1", "Prio. 2", "Prio. 3", "Prio. 4", "Prio. 5", "Prio. 6", "Prio. 7", "Prio. 8", "No Prio."})
        Me.PrioBox.Location = New System.Drawing.Point(18, 82)
        Me.PrioBox.Name = "PrioBox"
        Me.PrioBox.Size = New System.Drawing.Size(94, 23)
        Me.PrioBox.TabIndex = 23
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
        Me.Borrar.Location = New System.Drawing.Point(130, 81)
        Me.Borrar.Name = "Borrar"
        Me.Borrar.Size = New System.Drawing.Size(76, 29)
        Me.Borrar.TabIndex = 26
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
        Me.Anadir.Location = New System.Drawing.Point(130, 35)
        Me.Anadir.Name = "Anadir"
        Me.Anadir.Size = New System.Drawing.Size(76, 29)
        Me.Anadir.TabIndex = 25
        Me.Anadir.Text = "Añadir"
        Me.Anadir.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(18, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 15)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Telefono:"
        '
        'NewTlf
        '
        Me.NewTlf.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.NewTlf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewTlf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewTlf.ForeColor = System.Drawing.Color.White
        Me.NewTlf.Location = New System.Drawing.Point(18, 36)
        Me.NewTlf.MaxLength = 16
        Me.NewTlf.Name = "NewTlf"
        Me.NewTlf.Size = New System.Drawing.Size(94, 23)
        Me.NewTlf.TabIndex = 22
        '
        'IniCom
        '
        Me.IniCom.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.IniCom.BackgroundImage = CType(resources.GetObject("IniCom.BackgroundImage"), System.Drawing.Image)
        Me.IniCom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.IniCom.FlatAppearance.BorderSize = 0
        Me.IniCom.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.IniCom.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.IniCom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IniCom.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IniCom.Location = New System.Drawing.Point(19, 70)
        Me.IniCom.Name = "IniCom"
        Me.IniCom.Size = New System.Drawing.Size(110, 40)
        Me.IniCom.TabIndex = 38
        Me.IniCom.Text = "Conectar"
        Me.IniCom.UseVisualStyleBackColor = False
        '
        'Leer
        '
        Me.Leer.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Leer.BackgroundImage = CType(resources.GetObject("Leer.BackgroundImage"), System.Drawing.Image)
        Me.Leer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Leer.Enabled = False
        Me.Leer.FlatAppearance.BorderSize = 0
        Me.Leer.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Leer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Leer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Leer.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Leer.Location = New System.Drawing.Point(135, 70)
        Me.Leer.Name = "Leer"
        Me.Leer.Size = New System.Drawing.Size(110, 40)
        Me.Leer.TabIndex = 39
        Me.Leer.Text = "Leer"
        Me.Leer.UseVisualStyleBackColor = False
        '
        'Escribir
        '
        Me.Escribir.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Escribir.BackgroundImage = CType(resources.GetObject("Escribir.BackgroundImage"), System.Drawing.Image)
        Me.Escribir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Escribir.Enabled = False
        Me.Escribir.FlatAppearance.BorderSize = 0
        Me.Escribir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Escribir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Escribir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Escribir.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Escribir.Location = New System.Drawing.Point(251, 70)
        Me.Escribir.Name = "Escribir"
        Me.Escribir.Size = New System.Drawing.Size(110, 40)
        Me.Escribir.TabIndex = 40
        Me.Escribir.Text = "Escribir"
        Me.Escribir.UseVisualStyleBackColor = False
        '
        'ComStat
        '
        Me.ComStat.BackColor = System.Drawing.Color.Transparent
        Me.ComStat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComStat.ForeColor = System.Drawing.Color.White
        Me.ComStat.Location = New System.Drawing.Point(81, 137)
        Me.ComStat.Name = "ComStat"
        Me.ComStat.Size = New System.Drawing.Size(277, 20)
        Me.ComStat.TabIndex = 31
        '
        'GroupBoxInfo
        '
        Me.GroupBoxInfo.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxInfo.BackgroundImage = CType(resources.GetObject("GroupBoxInfo.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxInfo.Controls.Add(Me.ButtonBatRst)
        Me.GroupBoxInfo.Controls.Add(Me.ButtonUnlock)
        Me.GroupBoxInfo.Controls.Add(Me.LabelStop)
        Me.GroupBoxInfo.Controls.Add(Me.LabelRun)
        Me.GroupBoxInfo.Controls.Add(Me.LabelZenrilin)
        Me.GroupBoxInfo.Controls.Add(Me.ImagenBateriaAgotada)
        Me.GroupBoxInfo.Controls.Add(Me.SerialText)
        Me.GroupBoxInfo.Controls.Add(Me.LabelSerialNum)
        Me.GroupBoxInfo.Controls.Add(Me.LabelOper)
        Me.GroupBoxInfo.Controls.Add(Me.RTCText)
        Me.GroupBoxInfo.Controls.Add(Me.LabelRTC)
        Me.GroupBoxInfo.Controls.Add(Me.ImagenBateriaRojo)
        Me.GroupBoxInfo.Controls.Add(Me.ImagenBateriaVerde)
        Me.GroupBoxInfo.Controls.Add(Me.ImagenBateriaNaranja)
        Me.GroupBoxInfo.Controls.Add(Me.PatronBarraGSMEncendidaAmarillo)
        Me.GroupBoxInfo.Controls.Add(Me.ModemStatusText)
        Me.GroupBoxInfo.Controls.Add(Me.LabelModemStatus)
        Me.GroupBoxInfo.Controls.Add(Me.ImagenGSM)
        Me.GroupBoxInfo.Controls.Add(Me.ImagenBateriaBlanco)
        Me.GroupBoxInfo.Controls.Add(Me.LabelRSSI)
        Me.GroupBoxInfo.Controls.Add(Me.PatronBarraGSMApagada)
        Me.GroupBoxInfo.Controls.Add(Me.PatronBarraGSMEncendidaRojo)
        Me.GroupBoxInfo.Controls.Add(Me.PatronBarraGSMEncendida)
        Me.GroupBoxInfo.Controls.Add(Me.BarraCobertura_4)
        Me.GroupBoxInfo.Controls.Add(Me.BarraCobertura_3)
        Me.GroupBoxInfo.Controls.Add(Me.BarraCobertura_2)
        Me.GroupBoxInfo.Controls.Add(Me.BarraCobertura_1)
        Me.GroupBoxInfo.Controls.Add(Me.BarraCobertura_0)
        Me.GroupBoxInfo.Controls.Add(Me.UsedHText)
        Me.GroupBoxInfo.Controls.Add(Me.LabelRecords)
        Me.GroupBoxInfo.Controls.Add(Me.VBatText)
        Me.GroupBoxInfo.Controls.Add(Me.FirmText)
        Me.GroupBoxInfo.Controls.Add(Me.LabelFirmV)
        Me.GroupBoxInfo.Controls.Add(Me.LabelGPRS)
        Me.GroupBoxInfo.Controls.Add(Me.LabelDenied)
        Me.GroupBoxInfo.Controls.Add(Me.LabelWifi)
        Me.GroupBoxInfo.Controls.Add(Me.ImagenWifi3)
        Me.GroupBoxInfo.Controls.Add(Me.ImagenWifi1)
        Me.GroupBoxInfo.Controls.Add(Me.ImagenWifi2)
        Me.GroupBoxInfo.Controls.Add(Me.ImagenWifi0)
        Me.GroupBoxInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxInfo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxInfo.ForeColor = System.Drawing.Color.White
        Me.GroupBoxInfo.Location = New System.Drawing.Point(809, 15)
        Me.GroupBoxInfo.Name = "GroupBoxInfo"
        Me.GroupBoxInfo.Size = New System.Drawing.Size(379, 120)
        Me.GroupBoxInfo.TabIndex = 107
        Me.GroupBoxInfo.TabStop = False
        Me.GroupBoxInfo.Text = "Informacion del dispositivo"
        '
        'ButtonBatRst
        '
        Me.ButtonBatRst.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ButtonBatRst.BackgroundImage = CType(resources.GetObject("ButtonBatRst.BackgroundImage"), System.Drawing.Image)
        Me.ButtonBatRst.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonBatRst.FlatAppearance.BorderSize = 0
        Me.ButtonBatRst.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonBatRst.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonBatRst.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBatRst.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBatRst.Image = CType(resources.GetObject("ButtonBatRst.Image"), System.Drawing.Image)
        Me.ButtonBatRst.Location = New System.Drawing.Point(9, 36)
        Me.ButtonBatRst.Name = "ButtonBatRst"
        Me.ButtonBatRst.Size = New System.Drawing.Size(47, 47)
        Me.ButtonBatRst.TabIndex = 78
        Me.ButtonBatRst.UseVisualStyleBackColor = False
        Me.ButtonBatRst.Visible = False
        '
        'ButtonUnlock
        '
        Me.ButtonUnlock.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ButtonUnlock.BackgroundImage = CType(resources.GetObject("ButtonUnlock.BackgroundImage"), System.Drawing.Image)
        Me.ButtonUnlock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonUnlock.FlatAppearance.BorderSize = 0
        Me.ButtonUnlock.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonUnlock.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonUnlock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonUnlock.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUnlock.Location = New System.Drawing.Point(9, 87)
        Me.ButtonUnlock.Name = "ButtonUnlock"
        Me.ButtonUnlock.Size = New System.Drawing.Size(85, 22)
        Me.ButtonUnlock.TabIndex = 72
        Me.ButtonUnlock.Text = "Desbloquear"
        Me.ButtonUnlock.UseVisualStyleBackColor = False
        Me.ButtonUnlock.Visible = False
        '
        'LabelStop
        '
        Me.LabelStop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelStop.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStop.Location = New System.Drawing.Point(337, 89)
        Me.LabelStop.Name = "LabelStop"
        Me.LabelStop.Size = New System.Drawing.Size(36, 16)
        Me.LabelStop.TabIndex = 71
        Me.LabelStop.Text = "STOP"
        Me.LabelStop.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelStop.Visible = False
        '
        'LabelRun
        '
        Me.LabelRun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRun.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRun.Location = New System.Drawing.Point(337, 72)
        Me.LabelRun.Name = "LabelRun"
        Me.LabelRun.Size = New System.Drawing.Size(36, 16)
        Me.LabelRun.TabIndex = 70
        Me.LabelRun.Text = "RUN"
        Me.LabelRun.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelRun.Visible = False
        '
        'LabelZenrilin
        '
        Me.LabelZenrilin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelZenrilin.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelZenrilin.Location = New System.Drawing.Point(337, 55)
        Me.LabelZenrilin.Name = "LabelZenrilin"
        Me.LabelZenrilin.Size = New System.Drawing.Size(36, 16)
        Me.LabelZenrilin.TabIndex = 69
        Me.LabelZenrilin.Text = "ZENRILIN"
        Me.LabelZenrilin.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelZenrilin.Visible = False
        '
        'ImagenBateriaAgotada
        '
        Me.ImagenBateriaAgotada.BackColor = System.Drawing.Color.Transparent
        Me.ImagenBateriaAgotada.Image = CType(resources.GetObject("ImagenBateriaAgotada.Image"), System.Drawing.Image)
        Me.ImagenBateriaAgotada.Location = New System.Drawing.Point(9, 20)
        Me.ImagenBateriaAgotada.Name = "ImagenBateriaAgotada"
        Me.ImagenBateriaAgotada.Size = New System.Drawing.Size(22, 11)
        Me.ImagenBateriaAgotada.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagenBateriaAgotada.TabIndex = 68
        Me.ImagenBateriaAgotada.TabStop = False
        Me.ImagenBateriaAgotada.Visible = False
        '
        'SerialText
        '
        Me.SerialText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerialText.Location = New System.Drawing.Point(189, 51)
        Me.SerialText.Name = "SerialText"
        Me.SerialText.Size = New System.Drawing.Size(135, 15)
        Me.SerialText.TabIndex = 67
        '
        'LabelSerialNum
        '
        Me.LabelSerialNum.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSerialNum.Location = New System.Drawing.Point(84, 51)
        Me.LabelSerialNum.Name = "LabelSerialNum"
        Me.LabelSerialNum.Size = New System.Drawing.Size(104, 15)
        Me.LabelSerialNum.TabIndex = 66
        Me.LabelSerialNum.Text = "Serial number:"
        Me.LabelSerialNum.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelOper
        '
        Me.LabelOper.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelOper.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOper.Location = New System.Drawing.Point(97, 15)
        Me.LabelOper.Name = "LabelOper"
        Me.LabelOper.Size = New System.Drawing.Size(184, 17)
        Me.LabelOper.TabIndex = 65
        Me.LabelOper.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RTCText
        '
        Me.RTCText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTCText.Location = New System.Drawing.Point(189, 81)
        Me.RTCText.Name = "RTCText"
        Me.RTCText.Size = New System.Drawing.Size(135, 15)
        Me.RTCText.TabIndex = 64
        '
        'LabelRTC
        '
        Me.LabelRTC.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRTC.Location = New System.Drawing.Point(84, 81)
        Me.LabelRTC.Name = "LabelRTC"
        Me.LabelRTC.Size = New System.Drawing.Size(104, 15)
        Me.LabelRTC.TabIndex = 63
        Me.LabelRTC.Text = "Hora interna:"
        Me.LabelRTC.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ImagenBateriaRojo
        '
        Me.ImagenBateriaRojo.BackColor = System.Drawing.Color.Transparent
        Me.ImagenBateriaRojo.Image = CType(resources.GetObject("ImagenBateriaRojo.Image"), System.Drawing.Image)
        Me.ImagenBateriaRojo.Location = New System.Drawing.Point(9, 20)
        Me.ImagenBateriaRojo.Name = "ImagenBateriaRojo"
        Me.ImagenBateriaRojo.Size = New System.Drawing.Size(22, 11)
        Me.ImagenBateriaRojo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagenBateriaRojo.TabIndex = 62
        Me.ImagenBateriaRojo.TabStop = False
        Me.ImagenBateriaRojo.Visible = False
        '
        'ImagenBateriaVerde
        '
        Me.ImagenBateriaVerde.BackColor = System.Drawing.Color.Transparent
        Me.ImagenBateriaVerde.Image = CType(resources.GetObject("ImagenBateriaVerde.Image"), System.Drawing.Image)
        Me.ImagenBateriaVerde.Location = New System.Drawing.Point(9, 20)
        Me.ImagenBateriaVerde.Name = "ImagenBateriaVerde"
        Me.ImagenBateriaVerde.Size = New System.Drawing.Size(22, 11)
        Me.ImagenBateriaVerde.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagenBateriaVerde.TabIndex = 61
        Me.ImagenBateriaVerde.TabStop = False
        Me.ImagenBateriaVerde.Visible = False
        '
        'ImagenBateriaNaranja
        '
        Me.ImagenBateriaNaranja.BackColor = System.Drawing.Color.Transparent
        Me.ImagenBateriaNaranja.Image = CType(resources.GetObject("ImagenBateriaNaranja.Image"), System.Drawing.Image)
        Me.ImagenBateriaNaranja.Location = New System.Drawing.Point(9, 20)
        Me.ImagenBateriaNaranja.Name = "ImagenBateriaNaranja"
        Me.ImagenBateriaNaranja.Size = New System.Drawing.Size(22, 11)
        Me.ImagenBateriaNaranja.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagenBateriaNaranja.TabIndex = 60
        Me.ImagenBateriaNaranja.TabStop = False
        Me.ImagenBateriaNaranja.Visible = False
        '
        'PatronBarraGSMEncendidaAmarillo
        '
        Me.PatronBarraGSMEncendidaAmarillo.BackColor = System.Drawing.Color.Yellow
        Me.PatronBarraGSMEncendidaAmarillo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronBarraGSMEncendidaAmarillo.Location = New System.Drawing.Point(340, 118)
        Me.PatronBarraGSMEncendidaAmarillo.Name = "PatronBarraGSMEncendidaAmarillo"
        Me.PatronBarraGSMEncendidaAmarillo.Size = New System.Drawing.Size(10, 10)
        Me.PatronBarraGSMEncendidaAmarillo.TabIndex = 57
        Me.PatronBarraGSMEncendidaAmarillo.Visible = False
        '
        'ModemStatusText
        '
        Me.ModemStatusText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModemStatusText.Location = New System.Drawing.Point(189, 66)
        Me.ModemStatusText.Name = "ModemStatusText"
        Me.ModemStatusText.Size = New System.Drawing.Size(135, 15)
        Me.ModemStatusText.TabIndex = 56
        '
        'LabelModemStatus
        '
        Me.LabelModemStatus.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelModemStatus.Location = New System.Drawing.Point(84, 66)
        Me.LabelModemStatus.Name = "LabelModemStatus"
        Me.LabelModemStatus.Size = New System.Drawing.Size(104, 15)
        Me.LabelModemStatus.TabIndex = 55
        Me.LabelModemStatus.Text = "Estado módem:"
        Me.LabelModemStatus.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ImagenGSM
        '
        Me.ImagenGSM.BackColor = System.Drawing.Color.Transparent
        Me.ImagenGSM.Image = CType(resources.GetObject("ImagenGSM.Image"), System.Drawing.Image)
        Me.ImagenGSM.Location = New System.Drawing.Point(332, 15)
        Me.ImagenGSM.Name = "ImagenGSM"
        Me.ImagenGSM.Size = New System.Drawing.Size(12, 20)
        Me.ImagenGSM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ImagenGSM.TabIndex = 54
        Me.ImagenGSM.TabStop = False
        Me.ImagenGSM.Visible = False
        '
        'ImagenBateriaBlanco
        '
        Me.ImagenBateriaBlanco.BackColor = System.Drawing.Color.Transparent
        Me.ImagenBateriaBlanco.Image = CType(resources.GetObject("ImagenBateriaBlanco.Image"), System.Drawing.Image)
        Me.ImagenBateriaBlanco.Location = New System.Drawing.Point(9, 20)
        Me.ImagenBateriaBlanco.Name = "ImagenBateriaBlanco"
        Me.ImagenBateriaBlanco.Size = New System.Drawing.Size(22, 11)
        Me.ImagenBateriaBlanco.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagenBateriaBlanco.TabIndex = 53
        Me.ImagenBateriaBlanco.TabStop = False
        Me.ImagenBateriaBlanco.Visible = False
        '
        'LabelRSSI
        '
        Me.LabelRSSI.AutoSize = True
        Me.LabelRSSI.Font = New System.Drawing.Font("Segoe UI Semilight", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRSSI.Location = New System.Drawing.Point(346, 12)
        Me.LabelRSSI.Name = "LabelRSSI"
        Me.LabelRSSI.Size = New System.Drawing.Size(0, 12)
        Me.LabelRSSI.TabIndex = 40
        Me.LabelRSSI.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PatronBarraGSMApagada
        '
        Me.PatronBarraGSMApagada.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.PatronBarraGSMApagada.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronBarraGSMApagada.Location = New System.Drawing.Point(340, 106)
        Me.PatronBarraGSMApagada.Name = "PatronBarraGSMApagada"
        Me.PatronBarraGSMApagada.Size = New System.Drawing.Size(10, 10)
        Me.PatronBarraGSMApagada.TabIndex = 39
        Me.PatronBarraGSMApagada.Visible = False
        '
        'PatronBarraGSMEncendidaRojo
        '
        Me.PatronBarraGSMEncendidaRojo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PatronBarraGSMEncendidaRojo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronBarraGSMEncendidaRojo.Location = New System.Drawing.Point(327, 118)
        Me.PatronBarraGSMEncendidaRojo.Name = "PatronBarraGSMEncendidaRojo"
        Me.PatronBarraGSMEncendidaRojo.Size = New System.Drawing.Size(10, 10)
        Me.PatronBarraGSMEncendidaRojo.TabIndex = 38
        Me.PatronBarraGSMEncendidaRojo.Visible = False
        '
        'PatronBarraGSMEncendida
        '
        Me.PatronBarraGSMEncendida.BackColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.PatronBarraGSMEncendida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronBarraGSMEncendida.Location = New System.Drawing.Point(327, 106)
        Me.PatronBarraGSMEncendida.Name = "PatronBarraGSMEncendida"
        Me.PatronBarraGSMEncendida.Size = New System.Drawing.Size(10, 10)
        Me.PatronBarraGSMEncendida.TabIndex = 37
        Me.PatronBarraGSMEncendida.Visible = False
        '
        'BarraCobertura_4
        '
        Me.BarraCobertura_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BarraCobertura_4.Location = New System.Drawing.Point(368, 15)
        Me.BarraCobertura_4.Name = "BarraCobertura_4"
        Me.BarraCobertura_4.Size = New System.Drawing.Size(5, 20)
        Me.BarraCobertura_4.TabIndex = 36
        '
        'BarraCobertura_3
        '
        Me.BarraCobertura_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BarraCobertura_3.Location = New System.Drawing.Point(362, 21)
        Me.BarraCobertura_3.Name = "BarraCobertura_3"
        Me.BarraCobertura_3.Size = New System.Drawing.Size(5, 14)
        Me.BarraCobertura_3.TabIndex = 35
        '
        'BarraCobertura_2
        '
        Me.BarraCobertura_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BarraCobertura_2.Location = New System.Drawing.Point(356, 26)
        Me.BarraCobertura_2.Name = "BarraCobertura_2"
        Me.BarraCobertura_2.Size = New System.Drawing.Size(5, 9)
        Me.BarraCobertura_2.TabIndex = 34
        '
        'BarraCobertura_1
        '
        Me.BarraCobertura_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BarraCobertura_1.Location = New System.Drawing.Point(350, 30)
        Me.BarraCobertura_1.Name = "BarraCobertura_1"
        Me.BarraCobertura_1.Size = New System.Drawing.Size(5, 5)
        Me.BarraCobertura_1.TabIndex = 33
        '
        'BarraCobertura_0
        '
        Me.BarraCobertura_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BarraCobertura_0.Location = New System.Drawing.Point(344, 33)
        Me.BarraCobertura_0.Name = "BarraCobertura_0"
        Me.BarraCobertura_0.Size = New System.Drawing.Size(5, 2)
        Me.BarraCobertura_0.TabIndex = 32
        '
        'UsedHText
        '
        Me.UsedHText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UsedHText.Location = New System.Drawing.Point(189, 96)
        Me.UsedHText.Name = "UsedHText"
        Me.UsedHText.Size = New System.Drawing.Size(135, 15)
        Me.UsedHText.TabIndex = 30
        '
        'LabelRecords
        '
        Me.LabelRecords.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRecords.Location = New System.Drawing.Point(84, 96)
        Me.LabelRecords.Name = "LabelRecords"
        Me.LabelRecords.Size = New System.Drawing.Size(104, 15)
        Me.LabelRecords.TabIndex = 29
        Me.LabelRecords.Text = "Registros:"
        Me.LabelRecords.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'VBatText
        '
        Me.VBatText.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VBatText.Location = New System.Drawing.Point(34, 16)
        Me.VBatText.Name = "VBatText"
        Me.VBatText.Size = New System.Drawing.Size(57, 20)
        Me.VBatText.TabIndex = 26
        '
        'FirmText
        '
        Me.FirmText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirmText.Location = New System.Drawing.Point(189, 36)
        Me.FirmText.Name = "FirmText"
        Me.FirmText.Size = New System.Drawing.Size(135, 15)
        Me.FirmText.TabIndex = 22
        '
        'LabelFirmV
        '
        Me.LabelFirmV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelFirmV.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFirmV.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFirmV.Location = New System.Drawing.Point(84, 36)
        Me.LabelFirmV.Name = "LabelFirmV"
        Me.LabelFirmV.Size = New System.Drawing.Size(104, 15)
        Me.LabelFirmV.TabIndex = 21
        Me.LabelFirmV.Text = "Firm. Version:"
        Me.LabelFirmV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelGPRS
        '
        Me.LabelGPRS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGPRS.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGPRS.Location = New System.Drawing.Point(337, 38)
        Me.LabelGPRS.Name = "LabelGPRS"
        Me.LabelGPRS.Size = New System.Drawing.Size(36, 16)
        Me.LabelGPRS.TabIndex = 58
        Me.LabelGPRS.Text = "GPRS"
        Me.LabelGPRS.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelGPRS.Visible = False
        '
        'LabelDenied
        '
        Me.LabelDenied.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDenied.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Strikeout), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDenied.Location = New System.Drawing.Point(337, 38)
        Me.LabelDenied.Name = "LabelDenied"
        Me.LabelDenied.Size = New System.Drawing.Size(36, 16)
        Me.LabelDenied.TabIndex = 59
        Me.LabelDenied.Text = "GPRS"
        Me.LabelDenied.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelDenied.Visible = False
        '
        'LabelWifi
        '
        Me.LabelWifi.AutoSize = True
        Me.LabelWifi.Font = New System.Drawing.Font("Segoe UI Semilight", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWifi.Location = New System.Drawing.Point(32, 42)
        Me.LabelWifi.Name = "LabelWifi"
        Me.LabelWifi.Size = New System.Drawing.Size(15, 12)
        Me.LabelWifi.TabIndex = 76
        Me.LabelWifi.Text = "99"
        Me.LabelWifi.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LabelWifi.Visible = False
        '
        'ImagenWifi3
        '
        Me.ImagenWifi3.BackColor = System.Drawing.Color.Transparent
        Me.ImagenWifi3.Image = CType(resources.GetObject("ImagenWifi3.Image"), System.Drawing.Image)
        Me.ImagenWifi3.Location = New System.Drawing.Point(8, 35)
        Me.ImagenWifi3.Name = "ImagenWifi3"
        Me.ImagenWifi3.Size = New System.Drawing.Size(22, 22)
        Me.ImagenWifi3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagenWifi3.TabIndex = 73
        Me.ImagenWifi3.TabStop = False
        Me.ImagenWifi3.Visible = False
        '
        'ImagenWifi1
        '
        Me.ImagenWifi1.BackColor = System.Drawing.Color.Transparent
        Me.ImagenWifi1.Image = CType(resources.GetObject("ImagenWifi1.Image"), System.Drawing.Image)
        Me.ImagenWifi1.Location = New System.Drawing.Point(8, 35)
        Me.ImagenWifi1.Name = "ImagenWifi1"
        Me.ImagenWifi1.Size = New System.Drawing.Size(22, 22)
        Me.ImagenWifi1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagenWifi1.TabIndex = 75
        Me.ImagenWifi1.TabStop = False
        Me.ImagenWifi1.Visible = False
        '
        'ImagenWifi2
        '
        Me.ImagenWifi2.BackColor = System.Drawing.Color.Transparent
        Me.ImagenWifi2.Image = CType(resources.GetObject("ImagenWifi2.Image"), System.Drawing.Image)
        Me.ImagenWifi2.Location = New System.Drawing.Point(8, 35)
        Me.ImagenWifi2.Name = "ImagenWifi2"
        Me.ImagenWifi2.Size = New System.Drawing.Size(22, 22)
        Me.ImagenWifi2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagenWifi2.TabIndex = 74
        Me.ImagenWifi2.TabStop = False
        Me.ImagenWifi2.Visible = False
        '
        'ImagenWifi0
        '
        Me.ImagenWifi0.BackColor = System.Drawing.Color.Transparent
        Me.ImagenWifi0.Image = CType(resources.GetObject("ImagenWifi0.Image"), System.Drawing.Image)
        Me.ImagenWifi0.Location = New System.Drawing.Point(8, 35)
        Me.ImagenWifi0.Name = "ImagenWifi0"
        Me.ImagenWifi0.Size = New System.Drawing.Size(22, 22)
        Me.ImagenWifi0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagenWifi0.TabIndex = 77
        Me.ImagenWifi0.TabStop = False
        Me.ImagenWifi0.Visible = False
        '
        'FrameAPN
        '
        Me.FrameAPN.BackColor = System.Drawing.Color.Transparent
        Me.FrameAPN.BackgroundImage = CType(resources.GetObject("FrameAPN.BackgroundImage"), System.Drawing.Image)
        Me.FrameAPN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameAPN.Controls.Add(Me.ShowZenrilin)
        Me.FrameAPN.Controls.Add(Me.ShowFTP)
        Me.FrameAPN.Controls.Add(Me.PanelZenrilin)
        Me.FrameAPN.Controls.Add(Me.PanelFTP)
        Me.FrameAPN.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameAPN.ForeColor = System.Drawing.Color.White
        Me.FrameAPN.Location = New System.Drawing.Point(12, 203)
        Me.FrameAPN.Name = "FrameAPN"
        Me.FrameAPN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameAPN.Size = New System.Drawing.Size(783, 117)
        Me.FrameAPN.TabIndex = 103
        Me.FrameAPN.TabStop = False
        Me.FrameAPN.Text = "Servidor"
        '
        'ShowZenrilin
        '
        Me.ShowZenrilin.AutoSize = True
        Me.ShowZenrilin.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.ShowZenrilin.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ShowZenrilin.FillImage = Nothing
        Me.ShowZenrilin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowZenrilin.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowZenrilin.Location = New System.Drawing.Point(61, -1)
        Me.ShowZenrilin.Name = "ShowZenrilin"
        Me.ShowZenrilin.Size = New System.Drawing.Size(49, 19)
        Me.ShowZenrilin.TabIndex = 107
        Me.ShowZenrilin.Text = "Zenrilin"
        Me.ShowZenrilin.UseVisualStyleBackColor = False
        '
        'ShowFTP
        '
        Me.ShowFTP.AutoSize = True
        Me.ShowFTP.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.ShowFTP.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ShowFTP.FillImage = Nothing
        Me.ShowFTP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowFTP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowFTP.Location = New System.Drawing.Point(118, -1)
        Me.ShowFTP.Name = "ShowFTP"
        Me.ShowFTP.Size = New System.Drawing.Size(43, 19)
        Me.ShowFTP.TabIndex = 109
        Me.ShowFTP.Text = "FTP"
        Me.ShowFTP.UseVisualStyleBackColor = False
        '
        'PanelZenrilin
        '
        Me.PanelZenrilin.Controls.Add(Me.LabelPort)
        Me.PanelZenrilin.Controls.Add(Me.TextPort)
        Me.PanelZenrilin.Controls.Add(Me.ZID)
        Me.PanelZenrilin.Controls.Add(Me.ZenrilinLink)
        Me.PanelZenrilin.Controls.Add(Me.LabelIP)
        Me.PanelZenrilin.Controls.Add(Me.TextIP)
        Me.PanelZenrilin.Controls.Add(Me.LabelServerInfo)
        Me.PanelZenrilin.Controls.Add(Me.ButtonAlta)
        Me.PanelZenrilin.Controls.Add(Me.LabelCustomID)
        Me.PanelZenrilin.Controls.Add(Me.CheckTLS)
        Me.PanelZenrilin.Controls.Add(Me.CheckMantener)
        Me.PanelZenrilin.Controls.Add(Me.BtnLoadRaltefenServerParams)
        Me.PanelZenrilin.ForeColor = System.Drawing.Color.White
        Me.PanelZenrilin.Location = New System.Drawing.Point(7, 12)
        Me.PanelZenrilin.Name = "PanelZenrilin"
        Me.PanelZenrilin.Size = New System.Drawing.Size(768, 100)
        Me.PanelZenrilin.TabIndex = 145
        Me.PanelZenrilin.Visible = False
        '
        'LabelPort
        '
        Me.LabelPort.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPort.Location = New System.Drawing.Point(568, 31)
        Me.LabelPort.Name = "LabelPort"
        Me.LabelPort.Size = New System.Drawing.Size(52, 15)
        Me.LabelPort.TabIndex = 142
        Me.LabelPort.Text = "Puerto:"
        Me.LabelPort.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextPort
        '
        Me.TextPort.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextPort.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextPort.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextPort.ForeColor = System.Drawing.Color.White
        Me.TextPort.Location = New System.Drawing.Point(620, 28)
        Me.TextPort.MaxLength = 5
        Me.TextPort.Name = "TextPort"
        Me.TextPort.Size = New System.Drawing.Size(141, 23)
        Me.TextPort.TabIndex = 143
        Me.TextPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ZID
        '
        Me.ZID.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ZID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZID.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZID.ForeColor = System.Drawing.Color.White
        Me.ZID.Location = New System.Drawing.Point(653, 71)
        Me.ZID.MaxLength = 10
        Me.ZID.Name = "ZID"
        Me.ZID.ReadOnly = True
        Me.ZID.Size = New System.Drawing.Size(108, 23)
        Me.ZID.TabIndex = 130
        Me.ZID.TabStop = False
        Me.ZID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ZenrilinLink
        '
        Me.ZenrilinLink.AutoSize = True
        Me.ZenrilinLink.BackColor = System.Drawing.Color.Transparent
        Me.ZenrilinLink.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZenrilinLink.LinkColor = System.Drawing.Color.White
        Me.ZenrilinLink.Location = New System.Drawing.Point(13, 76)
        Me.ZenrilinLink.Name = "ZenrilinLink"
        Me.ZenrilinLink.Size = New System.Drawing.Size(129, 13)
        Me.ZenrilinLink.TabIndex = 141
        Me.ZenrilinLink.TabStop = True
        Me.ZenrilinLink.Text = "http://zenrilin.raltefen.es"
        '
        'LabelIP
        '
        Me.LabelIP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIP.Location = New System.Drawing.Point(515, 9)
        Me.LabelIP.Name = "LabelIP"
        Me.LabelIP.Size = New System.Drawing.Size(104, 15)
        Me.LabelIP.TabIndex = 121
        Me.LabelIP.Text = "Dirección Zenrilin:"
        Me.LabelIP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextIP
        '
        Me.TextIP.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextIP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextIP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextIP.ForeColor = System.Drawing.Color.White
        Me.TextIP.Location = New System.Drawing.Point(620, 6)
        Me.TextIP.MaxLength = 64
        Me.TextIP.Name = "TextIP"
        Me.TextIP.Size = New System.Drawing.Size(141, 23)
        Me.TextIP.TabIndex = 128
        Me.TextIP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelServerInfo
        '
        Me.LabelServerInfo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelServerInfo.Location = New System.Drawing.Point(13, 11)
        Me.LabelServerInfo.Name = "LabelServerInfo"
        Me.LabelServerInfo.Size = New System.Drawing.Size(221, 70)
        Me.LabelServerInfo.TabIndex = 140
        Me.LabelServerInfo.Text = "Configure aquí los parámetros de conexión al SCADA Online Zenrilin."
        '
        'ButtonAlta
        '
        Me.ButtonAlta.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ButtonAlta.BackgroundImage = CType(resources.GetObject("ButtonAlta.BackgroundImage"), System.Drawing.Image)
        Me.ButtonAlta.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonAlta.FlatAppearance.BorderSize = 0
        Me.ButtonAlta.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonAlta.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonAlta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAlta.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAlta.Location = New System.Drawing.Point(245, 6)
        Me.ButtonAlta.Name = "ButtonAlta"
        Me.ButtonAlta.Size = New System.Drawing.Size(109, 89)
        Me.ButtonAlta.TabIndex = 126
        Me.ButtonAlta.Text = "Alta en Zenrilin"
        Me.ButtonAlta.UseVisualStyleBackColor = False
        '
        'LabelCustomID
        '
        Me.LabelCustomID.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCustomID.Location = New System.Drawing.Point(598, 75)
        Me.LabelCustomID.Name = "LabelCustomID"
        Me.LabelCustomID.Size = New System.Drawing.Size(54, 15)
        Me.LabelCustomID.TabIndex = 137
        Me.LabelCustomID.Text = "Zenrilin ID:"
        Me.LabelCustomID.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CheckTLS
        '
        Me.CheckTLS.BackColor = System.Drawing.Color.Transparent
        Me.CheckTLS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckTLS.FillImage = Nothing
        Me.CheckTLS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckTLS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckTLS.Location = New System.Drawing.Point(364, 32)
        Me.CheckTLS.Name = "CheckTLS"
        Me.CheckTLS.Size = New System.Drawing.Size(41, 20)
        Me.CheckTLS.TabIndex = 125
        Me.CheckTLS.Text = "TLS"
        Me.CheckTLS.UseVisualStyleBackColor = True
        '
        'CheckMantener
        '
        Me.CheckMantener.BackColor = System.Drawing.Color.Transparent
        Me.CheckMantener.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckMantener.FillImage = Nothing
        Me.CheckMantener.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckMantener.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMantener.Location = New System.Drawing.Point(364, 10)
        Me.CheckMantener.Name = "CheckMantener"
        Me.CheckMantener.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckMantener.Size = New System.Drawing.Size(167, 20)
        Me.CheckMantener.TabIndex = 124
        Me.CheckMantener.Text = "Conexion permanente"
        Me.CheckMantener.UseVisualStyleBackColor = True
        '
        'BtnLoadRaltefenServerParams
        '
        Me.BtnLoadRaltefenServerParams.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BtnLoadRaltefenServerParams.BackgroundImage = CType(resources.GetObject("BtnLoadRaltefenServerParams.BackgroundImage"), System.Drawing.Image)
        Me.BtnLoadRaltefenServerParams.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLoadRaltefenServerParams.FlatAppearance.BorderSize = 0
        Me.BtnLoadRaltefenServerParams.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BtnLoadRaltefenServerParams.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BtnLoadRaltefenServerParams.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLoadRaltefenServerParams.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoadRaltefenServerParams.Location = New System.Drawing.Point(364, 63)
        Me.BtnLoadRaltefenServerParams.Name = "BtnLoadRaltefenServerParams"
        Me.BtnLoadRaltefenServerParams.Size = New System.Drawing.Size(145, 32)
        Me.BtnLoadRaltefenServerParams.TabIndex = 127
        Me.BtnLoadRaltefenServerParams.Text = "Cargar datos Zenrilin Web"
        Me.BtnLoadRaltefenServerParams.UseVisualStyleBackColor = False
        '
        'PanelFTP
        '
        Me.PanelFTP.Controls.Add(Me.CheckFTPS)
        Me.PanelFTP.Controls.Add(Me.TextFTPUser)
        Me.PanelFTP.Controls.Add(Me.LabelFTPUser)
        Me.PanelFTP.Controls.Add(Me.TextFTPPass)
        Me.PanelFTP.Controls.Add(Me.LabelRuta)
        Me.PanelFTP.Controls.Add(Me.FtpPort)
        Me.PanelFTP.Controls.Add(Me.TextRuta)
        Me.PanelFTP.Controls.Add(Me.LabelPort_FTP)
        Me.PanelFTP.Controls.Add(Me.LabelFTPPass)
        Me.PanelFTP.Controls.Add(Me.MaskedTextBoxIpFTP)
        Me.PanelFTP.Controls.Add(Me.LabelIP_FTP)
        Me.PanelFTP.Controls.Add(Me.LabelFTPInfo)
        Me.PanelFTP.ForeColor = System.Drawing.Color.White
        Me.PanelFTP.Location = New System.Drawing.Point(7, 12)
        Me.PanelFTP.Name = "PanelFTP"
        Me.PanelFTP.Size = New System.Drawing.Size(768, 100)
        Me.PanelFTP.TabIndex = 146
        Me.PanelFTP.Visible = False
        '
        'CheckFTPS
        '
        Me.CheckFTPS.BackColor = System.Drawing.Color.Transparent
        Me.CheckFTPS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckFTPS.FillImage = Nothing
        Me.CheckFTPS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckFTPS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckFTPS.ForeColor = System.Drawing.Color.White
        Me.CheckFTPS.Location = New System.Drawing.Point(426, 8)
        Me.CheckFTPS.Name = "CheckFTPS"
        Me.CheckFTPS.Size = New System.Drawing.Size(59, 17)
        Me.CheckFTPS.TabIndex = 145
        Me.CheckFTPS.Text = "FTPS"
        Me.CheckFTPS.UseVisualStyleBackColor = True
        '
        'TextFTPUser
        '
        Me.TextFTPUser.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextFTPUser.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextFTPUser.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextFTPUser.ForeColor = System.Drawing.Color.White
        Me.TextFTPUser.Location = New System.Drawing.Point(581, 27)
        Me.TextFTPUser.MaxLength = 63
        Me.TextFTPUser.Name = "TextFTPUser"
        Me.TextFTPUser.Size = New System.Drawing.Size(180, 23)
        Me.TextFTPUser.TabIndex = 144
        '
        'LabelFTPUser
        '
        Me.LabelFTPUser.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFTPUser.Location = New System.Drawing.Point(502, 31)
        Me.LabelFTPUser.Name = "LabelFTPUser"
        Me.LabelFTPUser.Size = New System.Drawing.Size(78, 15)
        Me.LabelFTPUser.TabIndex = 143
        Me.LabelFTPUser.Text = "Usuario:"
        Me.LabelFTPUser.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextFTPPass
        '
        Me.TextFTPPass.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextFTPPass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextFTPPass.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextFTPPass.ForeColor = System.Drawing.Color.White
        Me.TextFTPPass.Location = New System.Drawing.Point(581, 49)
        Me.TextFTPPass.MaxLength = 63
        Me.TextFTPPass.Name = "TextFTPPass"
        Me.TextFTPPass.Size = New System.Drawing.Size(180, 23)
        Me.TextFTPPass.TabIndex = 133
        '
        'LabelRuta
        '
        Me.LabelRuta.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRuta.Location = New System.Drawing.Point(508, 75)
        Me.LabelRuta.Name = "LabelRuta"
        Me.LabelRuta.Size = New System.Drawing.Size(72, 15)
        Me.LabelRuta.TabIndex = 122
        Me.LabelRuta.Text = "Ruta:"
        Me.LabelRuta.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FtpPort
        '
        Me.FtpPort.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.FtpPort.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FtpPort.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FtpPort.ForeColor = System.Drawing.Color.White
        Me.FtpPort.Location = New System.Drawing.Point(718, 5)
        Me.FtpPort.MaxLength = 5
        Me.FtpPort.Name = "FtpPort"
        Me.FtpPort.Size = New System.Drawing.Size(43, 23)
        Me.FtpPort.TabIndex = 136
        Me.FtpPort.Text = "21"
        Me.FtpPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextRuta
        '
        Me.TextRuta.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextRuta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextRuta.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextRuta.ForeColor = System.Drawing.Color.White
        Me.TextRuta.Location = New System.Drawing.Point(581, 71)
        Me.TextRuta.MaxLength = 127
        Me.TextRuta.Name = "TextRuta"
        Me.TextRuta.Size = New System.Drawing.Size(180, 23)
        Me.TextRuta.TabIndex = 134
        '
        'LabelPort_FTP
        '
        Me.LabelPort_FTP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPort_FTP.Location = New System.Drawing.Point(670, 9)
        Me.LabelPort_FTP.Name = "LabelPort_FTP"
        Me.LabelPort_FTP.Size = New System.Drawing.Size(47, 15)
        Me.LabelPort_FTP.TabIndex = 135
        Me.LabelPort_FTP.Text = "Puerto:"
        Me.LabelPort_FTP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelFTPPass
        '
        Me.LabelFTPPass.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFTPPass.Location = New System.Drawing.Point(506, 53)
        Me.LabelFTPPass.Name = "LabelFTPPass"
        Me.LabelFTPPass.Size = New System.Drawing.Size(78, 15)
        Me.LabelFTPPass.TabIndex = 119
        Me.LabelFTPPass.Text = "Contraseña:"
        Me.LabelFTPPass.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'MaskedTextBoxIpFTP
        '
        Me.MaskedTextBoxIpFTP.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.MaskedTextBoxIpFTP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBoxIpFTP.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        Me.MaskedTextBoxIpFTP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBoxIpFTP.ForeColor = System.Drawing.Color.White
        Me.MaskedTextBoxIpFTP.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.MaskedTextBoxIpFTP.Location = New System.Drawing.Point(581, 5)
        Me.MaskedTextBoxIpFTP.Mask = "000\.000\.000\.000"
        Me.MaskedTextBoxIpFTP.Name = "MaskedTextBoxIpFTP"
        Me.MaskedTextBoxIpFTP.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.MaskedTextBoxIpFTP.ResetOnPrompt = False
        Me.MaskedTextBoxIpFTP.ResetOnSpace = False
        Me.MaskedTextBoxIpFTP.Size = New System.Drawing.Size(88, 23)
        Me.MaskedTextBoxIpFTP.TabIndex = 131
        Me.MaskedTextBoxIpFTP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBoxIpFTP.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'LabelIP_FTP
        '
        Me.LabelIP_FTP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIP_FTP.Location = New System.Drawing.Point(479, 9)
        Me.LabelIP_FTP.Name = "LabelIP_FTP"
        Me.LabelIP_FTP.Size = New System.Drawing.Size(101, 15)
        Me.LabelIP_FTP.TabIndex = 120
        Me.LabelIP_FTP.Text = "IP servidor ftp:"
        Me.LabelIP_FTP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelFTPInfo
        '
        Me.LabelFTPInfo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFTPInfo.Location = New System.Drawing.Point(13, 11)
        Me.LabelFTPInfo.Name = "LabelFTPInfo"
        Me.LabelFTPInfo.Size = New System.Drawing.Size(335, 84)
        Me.LabelFTPInfo.TabIndex = 142
        Me.LabelFTPInfo.Text = "Configure aquí los parámetros de conexión al SCADA Online Zenrilin."
        '
        'Ayuda
        '
        Me.Ayuda.BackColor = System.Drawing.Color.Transparent
        Me.Ayuda.BackgroundImage = CType(resources.GetObject("Ayuda.BackgroundImage"), System.Drawing.Image)
        Me.Ayuda.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ayuda.Controls.Add(Me.LinkFW9)
        Me.Ayuda.Controls.Add(Me.LinkComandos)
        Me.Ayuda.Controls.Add(Me.LinkManual)
        Me.Ayuda.Controls.Add(Me.LinkYT)
        Me.Ayuda.Controls.Add(Me.LinkNS)
        Me.Ayuda.Controls.Add(Me.Help)
        Me.Ayuda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ayuda.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ayuda.ForeColor = System.Drawing.Color.White
        Me.Ayuda.Location = New System.Drawing.Point(809, 396)
        Me.Ayuda.Name = "Ayuda"
        Me.Ayuda.Size = New System.Drawing.Size(379, 159)
        Me.Ayuda.TabIndex = 110
        Me.Ayuda.TabStop = False
        Me.Ayuda.Text = "Ayuda"
        '
        'LinkFW9
        '
        Me.LinkFW9.AutoSize = True
        Me.LinkFW9.BackColor = System.Drawing.Color.Transparent
        Me.LinkFW9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkFW9.LinkColor = System.Drawing.SystemColors.ButtonFace
        Me.LinkFW9.Location = New System.Drawing.Point(12, 104)
        Me.LinkFW9.Name = "LinkFW9"
        Me.LinkFW9.Size = New System.Drawing.Size(261, 15)
        Me.LinkFW9.TabIndex = 124
        Me.LinkFW9.TabStop = True
        Me.LinkFW9.Text = "Descubre las novedades en el firmware version 9"
        '
        'LinkComandos
        '
        Me.LinkComandos.AutoSize = True
        Me.LinkComandos.BackColor = System.Drawing.Color.Transparent
        Me.LinkComandos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkComandos.LinkColor = System.Drawing.SystemColors.ButtonFace
        Me.LinkComandos.Location = New System.Drawing.Point(12, 134)
        Me.LinkComandos.Name = "LinkComandos"
        Me.LinkComandos.Size = New System.Drawing.Size(122, 15)
        Me.LinkComandos.TabIndex = 123
        Me.LinkComandos.TabStop = True
        Me.LinkComandos.Text = "Manual de comandos"
        '
        'LinkManual
        '
        Me.LinkManual.AutoSize = True
        Me.LinkManual.BackColor = System.Drawing.Color.Transparent
        Me.LinkManual.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkManual.LinkColor = System.Drawing.SystemColors.ButtonFace
        Me.LinkManual.Location = New System.Drawing.Point(12, 119)
        Me.LinkManual.Name = "LinkManual"
        Me.LinkManual.Size = New System.Drawing.Size(140, 15)
        Me.LinkManual.TabIndex = 122
        Me.LinkManual.TabStop = True
        Me.LinkManual.Text = "Manual de configuración"
        '
        'LinkYT
        '
        Me.LinkYT.BackColor = System.Drawing.Color.Transparent
        Me.LinkYT.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkYT.LinkColor = System.Drawing.SystemColors.ButtonFace
        Me.LinkYT.Location = New System.Drawing.Point(229, 119)
        Me.LinkYT.Name = "LinkYT"
        Me.LinkYT.Size = New System.Drawing.Size(132, 15)
        Me.LinkYT.TabIndex = 121
        Me.LinkYT.TabStop = True
        Me.LinkYT.Text = "Videotutoriales"
        Me.LinkYT.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LinkNS
        '
        Me.LinkNS.BackColor = System.Drawing.Color.Transparent
        Me.LinkNS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkNS.LinkColor = System.Drawing.SystemColors.ButtonFace
        Me.LinkNS.Location = New System.Drawing.Point(169, 134)
        Me.LinkNS.Name = "LinkNS"
        Me.LinkNS.Size = New System.Drawing.Size(192, 15)
        Me.LinkNS.TabIndex = 120
        Me.LinkNS.TabStop = True
        Me.LinkNS.Text = "Suscríbete a nuestra Newsletter"
        Me.LinkNS.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Help
        '
        Me.Help.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Help.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Help.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Help.ForeColor = System.Drawing.Color.White
        Me.Help.Location = New System.Drawing.Point(15, 22)
        Me.Help.Multiline = True
        Me.Help.Name = "Help"
        Me.Help.ReadOnly = True
        Me.Help.Size = New System.Drawing.Size(347, 77)
        Me.Help.TabIndex = 20
        Me.Help.TabStop = False
        '
        'Comms
        '
        Me.Comms.BackColor = System.Drawing.Color.Transparent
        Me.Comms.BackgroundImage = CType(resources.GetObject("Comms.BackgroundImage"), System.Drawing.Image)
        Me.Comms.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Comms.Controls.Add(Me.ShowModem)
        Me.Comms.Controls.Add(Me.ShowLocal)
        Me.Comms.Controls.Add(Me.Puerto)
        Me.Comms.Controls.Add(Me.IniCom)
        Me.Comms.Controls.Add(Me.Leer)
        Me.Comms.Controls.Add(Me.Escribir)
        Me.Comms.Controls.Add(Me.ComStat)
        Me.Comms.Controls.Add(Me.PCircle)
        Me.Comms.Controls.Add(Me.SearchBut)
        Me.Comms.Controls.Add(Me.SearchBtButton)
        Me.Comms.Controls.Add(Me.CallNum)
        Me.Comms.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Comms.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Comms.ForeColor = System.Drawing.Color.White
        Me.Comms.Location = New System.Drawing.Point(809, 213)
        Me.Comms.Name = "Comms"
        Me.Comms.Size = New System.Drawing.Size(379, 177)
        Me.Comms.TabIndex = 109
        Me.Comms.TabStop = False
        Me.Comms.Text = "Comunicaciones"
        '
        'ShowModem
        '
        Me.ShowModem.AutoSize = True
        Me.ShowModem.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.ShowModem.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ShowModem.FillImage = Nothing
        Me.ShowModem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowModem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowModem.Location = New System.Drawing.Point(169, -1)
        Me.ShowModem.Name = "ShowModem"
        Me.ShowModem.Size = New System.Drawing.Size(66, 19)
        Me.ShowModem.TabIndex = 109
        Me.ShowModem.Text = "Módem"
        Me.ShowModem.UseVisualStyleBackColor = False
        '
        'ShowLocal
        '
        Me.ShowLocal.AutoSize = True
        Me.ShowLocal.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.ShowLocal.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ShowLocal.FillImage = Nothing
        Me.ShowLocal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowLocal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowLocal.Location = New System.Drawing.Point(107, -1)
        Me.ShowLocal.Name = "ShowLocal"
        Me.ShowLocal.Size = New System.Drawing.Size(52, 19)
        Me.ShowLocal.TabIndex = 108
        Me.ShowLocal.Text = "Local"
        Me.ShowLocal.UseVisualStyleBackColor = False
        '
        'PCircle
        '
        Me.PCircle.BackColor = System.Drawing.Color.Transparent
        Me.PCircle.CircleWeight = 5
        Me.PCircle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCircle.Location = New System.Drawing.Point(19, 118)
        Me.PCircle.Name = "PCircle"
        Me.PCircle.Percentage = 0
        Me.PCircle.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PCircle.RemainderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.PCircle.Size = New System.Drawing.Size(50, 50)
        Me.PCircle.TabIndex = 37
        '
        'SearchBtButton
        '
        Me.SearchBtButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.SearchBtButton.BackgroundImage = CType(resources.GetObject("SearchBtButton.BackgroundImage"), System.Drawing.Image)
        Me.SearchBtButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchBtButton.FlatAppearance.BorderSize = 0
        Me.SearchBtButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.SearchBtButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.SearchBtButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchBtButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchBtButton.Location = New System.Drawing.Point(135, 21)
        Me.SearchBtButton.Name = "SearchBtButton"
        Me.SearchBtButton.Size = New System.Drawing.Size(110, 40)
        Me.SearchBtButton.TabIndex = 34
        Me.SearchBtButton.Text = "Buscar disp. Bluetooth"
        Me.SearchBtButton.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'GroupBoxResUse
        '
        Me.GroupBoxResUse.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxResUse.BackgroundImage = CType(resources.GetObject("GroupBoxResUse.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxResUse.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxResUse.Controls.Add(Me.LabelDataUse)
        Me.GroupBoxResUse.Controls.Add(Me.ButtonInfoResUse)
        Me.GroupBoxResUse.Controls.Add(Me.LabelPowerUse)
        Me.GroupBoxResUse.Controls.Add(Me.DataUseText)
        Me.GroupBoxResUse.Controls.Add(Me.PowerUseText)
        Me.GroupBoxResUse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxResUse.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxResUse.ForeColor = System.Drawing.Color.White
        Me.GroupBoxResUse.Location = New System.Drawing.Point(809, 141)
        Me.GroupBoxResUse.Name = "GroupBoxResUse"
        Me.GroupBoxResUse.Size = New System.Drawing.Size(379, 66)
        Me.GroupBoxResUse.TabIndex = 108
        Me.GroupBoxResUse.TabStop = False
        Me.GroupBoxResUse.Text = "ResourceUse"
        '
        'LabelDataUse
        '
        Me.LabelDataUse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDataUse.Location = New System.Drawing.Point(6, 19)
        Me.LabelDataUse.Name = "LabelDataUse"
        Me.LabelDataUse.Size = New System.Drawing.Size(182, 17)
        Me.LabelDataUse.TabIndex = 130
        Me.LabelDataUse.Text = "DataUse:"
        Me.LabelDataUse.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonInfoResUse
        '
        Me.ButtonInfoResUse.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ButtonInfoResUse.BackgroundImage = CType(resources.GetObject("ButtonInfoResUse.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInfoResUse.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonInfoResUse.FlatAppearance.BorderSize = 0
        Me.ButtonInfoResUse.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonInfoResUse.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonInfoResUse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonInfoResUse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInfoResUse.Location = New System.Drawing.Point(268, 20)
        Me.ButtonInfoResUse.Name = "ButtonInfoResUse"
        Me.ButtonInfoResUse.Size = New System.Drawing.Size(94, 32)
        Me.ButtonInfoResUse.TabIndex = 32
        Me.ButtonInfoResUse.Text = "+ Info"
        Me.ButtonInfoResUse.UseVisualStyleBackColor = False
        '
        'LabelPowerUse
        '
        Me.LabelPowerUse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPowerUse.Location = New System.Drawing.Point(6, 36)
        Me.LabelPowerUse.Name = "LabelPowerUse"
        Me.LabelPowerUse.Size = New System.Drawing.Size(182, 17)
        Me.LabelPowerUse.TabIndex = 131
        Me.LabelPowerUse.Text = "PowerUse:"
        Me.LabelPowerUse.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DataUseText
        '
        Me.DataUseText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataUseText.Location = New System.Drawing.Point(190, 19)
        Me.DataUseText.Name = "DataUseText"
        Me.DataUseText.Size = New System.Drawing.Size(75, 17)
        Me.DataUseText.TabIndex = 128
        '
        'PowerUseText
        '
        Me.PowerUseText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerUseText.Location = New System.Drawing.Point(190, 36)
        Me.PowerUseText.Name = "PowerUseText"
        Me.PowerUseText.Size = New System.Drawing.Size(75, 17)
        Me.PowerUseText.TabIndex = 129
        '
        'GroupBoxMobileOperator
        '
        Me.GroupBoxMobileOperator.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxMobileOperator.BackgroundImage = CType(resources.GetObject("GroupBoxMobileOperator.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxMobileOperator.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxMobileOperator.Controls.Add(Me.ShowPrio)
        Me.GroupBoxMobileOperator.Controls.Add(Me.ShowLan)
        Me.GroupBoxMobileOperator.Controls.Add(Me.ShowGsm)
        Me.GroupBoxMobileOperator.Controls.Add(Me.PanelLan)
        Me.GroupBoxMobileOperator.Controls.Add(Me.PanelPrio)
        Me.GroupBoxMobileOperator.Controls.Add(Me.PanelGsm)
        Me.GroupBoxMobileOperator.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxMobileOperator.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxMobileOperator.ForeColor = System.Drawing.Color.White
        Me.GroupBoxMobileOperator.Location = New System.Drawing.Point(12, 81)
        Me.GroupBoxMobileOperator.Name = "GroupBoxMobileOperator"
        Me.GroupBoxMobileOperator.Size = New System.Drawing.Size(783, 116)
        Me.GroupBoxMobileOperator.TabIndex = 111
        Me.GroupBoxMobileOperator.TabStop = False
        Me.GroupBoxMobileOperator.Text = "Configuración de red"
        '
        'ShowPrio
        '
        Me.ShowPrio.AutoSize = True
        Me.ShowPrio.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.ShowPrio.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ShowPrio.FillImage = Nothing
        Me.ShowPrio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowPrio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowPrio.Location = New System.Drawing.Point(256, -1)
        Me.ShowPrio.Name = "ShowPrio"
        Me.ShowPrio.Size = New System.Drawing.Size(72, 19)
        Me.ShowPrio.TabIndex = 112
        Me.ShowPrio.Text = "Prioridad"
        Me.ShowPrio.UseVisualStyleBackColor = False
        '
        'ShowLan
        '
        Me.ShowLan.AutoSize = True
        Me.ShowLan.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.ShowLan.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ShowLan.FillImage = Nothing
        Me.ShowLan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowLan.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowLan.Location = New System.Drawing.Point(199, -1)
        Me.ShowLan.Name = "ShowLan"
        Me.ShowLan.Size = New System.Drawing.Size(47, 19)
        Me.ShowLan.TabIndex = 111
        Me.ShowLan.Text = "LAN"
        Me.ShowLan.UseVisualStyleBackColor = False
        '
        'ShowGsm
        '
        Me.ShowGsm.AutoSize = True
        Me.ShowGsm.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.ShowGsm.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ShowGsm.FillImage = Nothing
        Me.ShowGsm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowGsm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowGsm.Location = New System.Drawing.Point(140, -1)
        Me.ShowGsm.Name = "ShowGsm"
        Me.ShowGsm.Size = New System.Drawing.Size(49, 19)
        Me.ShowGsm.TabIndex = 110
        Me.ShowGsm.Text = "GSM"
        Me.ShowGsm.UseVisualStyleBackColor = False
        '
        'PanelLan
        '
        Me.PanelLan.Controls.Add(Me.imgShowPass)
        Me.PanelLan.Controls.Add(Me.BoxDNS2)
        Me.PanelLan.Controls.Add(Me.BoxDNS1)
        Me.PanelLan.Controls.Add(Me.BoxGateway)
        Me.PanelLan.Controls.Add(Me.BoxLanMask)
        Me.PanelLan.Controls.Add(Me.BoxLanIp)
        Me.PanelLan.Controls.Add(Me.CheckHabilDNS)
        Me.PanelLan.Controls.Add(Me.CheckHabilDHCP)
        Me.PanelLan.Controls.Add(Me.CheckHabilWifi)
        Me.PanelLan.Controls.Add(Me.LabelNetMask)
        Me.PanelLan.Controls.Add(Me.LabelSSID)
        Me.PanelLan.Controls.Add(Me.BoxWifiPass)
        Me.PanelLan.Controls.Add(Me.LabelIpAddr)
        Me.PanelLan.Controls.Add(Me.BoxWifiSSID)
        Me.PanelLan.Controls.Add(Me.LabelWifiPass)
        Me.PanelLan.Controls.Add(Me.LabelGateway)
        Me.PanelLan.Controls.Add(Me.LabelDNS1)
        Me.PanelLan.Controls.Add(Me.LabelDNS2)
        Me.PanelLan.ForeColor = System.Drawing.Color.White
        Me.PanelLan.Location = New System.Drawing.Point(9, 13)
        Me.PanelLan.Name = "PanelLan"
        Me.PanelLan.Size = New System.Drawing.Size(768, 94)
        Me.PanelLan.TabIndex = 124
        Me.PanelLan.Visible = False
        '
        'imgShowPass
        '
        Me.imgShowPass.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.imgShowPass.Image = My.Resources.Resources.show_password
        Me.imgShowPass.Location = New System.Drawing.Point(738, 49)
        Me.imgShowPass.Name = "imgShowPass"
        Me.imgShowPass.Size = New System.Drawing.Size(20, 20)
        Me.imgShowPass.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgShowPass.TabIndex = 130
        Me.imgShowPass.TabStop = False
        '
        'BoxDNS2
        '
        Me.BoxDNS2.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BoxDNS2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BoxDNS2.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        Me.BoxDNS2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxDNS2.ForeColor = System.Drawing.Color.White
        Me.BoxDNS2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.BoxDNS2.Location = New System.Drawing.Point(371, 47)
        Me.BoxDNS2.Mask = "000\.000\.000\.000"
        Me.BoxDNS2.Name = "BoxDNS2"
        Me.BoxDNS2.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.BoxDNS2.ResetOnPrompt = False
        Me.BoxDNS2.ResetOnSpace = False
        Me.BoxDNS2.Size = New System.Drawing.Size(88, 23)
        Me.BoxDNS2.TabIndex = 129
        Me.BoxDNS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxDNS2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'BoxDNS1
        '
        Me.BoxDNS1.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BoxDNS1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BoxDNS1.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        Me.BoxDNS1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxDNS1.ForeColor = System.Drawing.Color.White
        Me.BoxDNS1.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.BoxDNS1.Location = New System.Drawing.Point(371, 25)
        Me.BoxDNS1.Mask = "000\.000\.000\.000"
        Me.BoxDNS1.Name = "BoxDNS1"
        Me.BoxDNS1.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.BoxDNS1.ResetOnPrompt = False
        Me.BoxDNS1.ResetOnSpace = False
        Me.BoxDNS1.Size = New System.Drawing.Size(88, 23)
        Me.BoxDNS1.TabIndex = 128
        Me.BoxDNS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxDNS1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'BoxGateway
        '
        Me.BoxGateway.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BoxGateway.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BoxGateway.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        Me.BoxGateway.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxGateway.ForeColor = System.Drawing.Color.White
        Me.BoxGateway.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.BoxGateway.Location = New System.Drawing.Point(131, 69)
        Me.BoxGateway.Mask = "000\.000\.000\.000"
        Me.BoxGateway.Name = "BoxGateway"
        Me.BoxGateway.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.BoxGateway.ResetOnPrompt = False
        Me.BoxGateway.ResetOnSpace = False
        Me.BoxGateway.Size = New System.Drawing.Size(88, 23)
        Me.BoxGateway.TabIndex = 127
        Me.BoxGateway.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxGateway.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'BoxLanMask
        '
        Me.BoxLanMask.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BoxLanMask.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BoxLanMask.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        Me.BoxLanMask.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxLanMask.ForeColor = System.Drawing.Color.White
        Me.BoxLanMask.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.BoxLanMask.Location = New System.Drawing.Point(131, 47)
        Me.BoxLanMask.Mask = "000\.000\.000\.000"
        Me.BoxLanMask.Name = "BoxLanMask"
        Me.BoxLanMask.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.BoxLanMask.ResetOnPrompt = False
        Me.BoxLanMask.ResetOnSpace = False
        Me.BoxLanMask.Size = New System.Drawing.Size(88, 23)
        Me.BoxLanMask.TabIndex = 126
        Me.BoxLanMask.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxLanMask.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'BoxLanIp
        '
        Me.BoxLanIp.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BoxLanIp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BoxLanIp.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        Me.BoxLanIp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxLanIp.ForeColor = System.Drawing.Color.White
        Me.BoxLanIp.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.BoxLanIp.Location = New System.Drawing.Point(131, 25)
        Me.BoxLanIp.Mask = "000\.000\.000\.000"
        Me.BoxLanIp.Name = "BoxLanIp"
        Me.BoxLanIp.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.BoxLanIp.ResetOnPrompt = False
        Me.BoxLanIp.ResetOnSpace = False
        Me.BoxLanIp.Size = New System.Drawing.Size(88, 23)
        Me.BoxLanIp.TabIndex = 125
        Me.BoxLanIp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxLanIp.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'CheckHabilDNS
        '
        Me.CheckHabilDNS.AutoSize = True
        Me.CheckHabilDNS.BackColor = System.Drawing.Color.Transparent
        Me.CheckHabilDNS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckHabilDNS.FillImage = Nothing
        Me.CheckHabilDNS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckHabilDNS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckHabilDNS.ForeColor = System.Drawing.Color.White
        Me.CheckHabilDNS.Location = New System.Drawing.Point(278, 6)
        Me.CheckHabilDNS.Name = "CheckHabilDNS"
        Me.CheckHabilDNS.Size = New System.Drawing.Size(189, 19)
        Me.CheckHabilDNS.TabIndex = 124
        Me.CheckHabilDNS.Text = "Obtener DNS automáticamente"
        Me.CheckHabilDNS.UseVisualStyleBackColor = True
        '
        'CheckHabilDHCP
        '
        Me.CheckHabilDHCP.AutoSize = True
        Me.CheckHabilDHCP.BackColor = System.Drawing.Color.Transparent
        Me.CheckHabilDHCP.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckHabilDHCP.FillImage = Nothing
        Me.CheckHabilDHCP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckHabilDHCP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckHabilDHCP.ForeColor = System.Drawing.Color.White
        Me.CheckHabilDHCP.Location = New System.Drawing.Point(40, 6)
        Me.CheckHabilDHCP.Name = "CheckHabilDHCP"
        Me.CheckHabilDHCP.Size = New System.Drawing.Size(176, 19)
        Me.CheckHabilDHCP.TabIndex = 114
        Me.CheckHabilDHCP.Text = "Obtener IP automáticamente"
        Me.CheckHabilDHCP.UseVisualStyleBackColor = True
        '
        'CheckHabilWifi
        '
        Me.CheckHabilWifi.AutoSize = True
        Me.CheckHabilWifi.BackColor = System.Drawing.Color.Transparent
        Me.CheckHabilWifi.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckHabilWifi.FillImage = Nothing
        Me.CheckHabilWifi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckHabilWifi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckHabilWifi.ForeColor = System.Drawing.Color.White
        Me.CheckHabilWifi.Location = New System.Drawing.Point(618, 6)
        Me.CheckHabilWifi.Name = "CheckHabilWifi"
        Me.CheckHabilWifi.Size = New System.Drawing.Size(84, 19)
        Me.CheckHabilWifi.TabIndex = 120
        Me.CheckHabilWifi.Text = "Activar Wifi"
        Me.CheckHabilWifi.UseVisualStyleBackColor = True
        '
        'LabelNetMask
        '
        Me.LabelNetMask.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNetMask.ForeColor = System.Drawing.Color.White
        Me.LabelNetMask.Location = New System.Drawing.Point(3, 50)
        Me.LabelNetMask.Name = "LabelNetMask"
        Me.LabelNetMask.Size = New System.Drawing.Size(127, 15)
        Me.LabelNetMask.TabIndex = 13
        Me.LabelNetMask.Text = "Máscara de subred:"
        Me.LabelNetMask.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelSSID
        '
        Me.LabelSSID.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSSID.ForeColor = System.Drawing.Color.White
        Me.LabelSSID.Location = New System.Drawing.Point(528, 28)
        Me.LabelSSID.Name = "LabelSSID"
        Me.LabelSSID.Size = New System.Drawing.Size(90, 15)
        Me.LabelSSID.TabIndex = 119
        Me.LabelSSID.Text = "SSID:"
        Me.LabelSSID.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BoxWifiPass
        '
        Me.BoxWifiPass.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BoxWifiPass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BoxWifiPass.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxWifiPass.ForeColor = System.Drawing.Color.White
        Me.BoxWifiPass.Location = New System.Drawing.Point(619, 47)
        Me.BoxWifiPass.MaxLength = 63
        Me.BoxWifiPass.Name = "BoxWifiPass"
        Me.BoxWifiPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.BoxWifiPass.Size = New System.Drawing.Size(140, 23)
        Me.BoxWifiPass.TabIndex = 123
        '
        'LabelIpAddr
        '
        Me.LabelIpAddr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIpAddr.ForeColor = System.Drawing.Color.White
        Me.LabelIpAddr.Location = New System.Drawing.Point(3, 28)
        Me.LabelIpAddr.Name = "LabelIpAddr"
        Me.LabelIpAddr.Size = New System.Drawing.Size(127, 15)
        Me.LabelIpAddr.TabIndex = 12
        Me.LabelIpAddr.Text = "Dirección IP:"
        Me.LabelIpAddr.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BoxWifiSSID
        '
        Me.BoxWifiSSID.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BoxWifiSSID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BoxWifiSSID.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxWifiSSID.ForeColor = System.Drawing.Color.White
        Me.BoxWifiSSID.Location = New System.Drawing.Point(619, 25)
        Me.BoxWifiSSID.MaxLength = 63
        Me.BoxWifiSSID.Name = "BoxWifiSSID"
        Me.BoxWifiSSID.Size = New System.Drawing.Size(140, 23)
        Me.BoxWifiSSID.TabIndex = 122
        '
        'LabelWifiPass
        '
        Me.LabelWifiPass.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWifiPass.ForeColor = System.Drawing.Color.White
        Me.LabelWifiPass.Location = New System.Drawing.Point(528, 50)
        Me.LabelWifiPass.Name = "LabelWifiPass"
        Me.LabelWifiPass.Size = New System.Drawing.Size(90, 15)
        Me.LabelWifiPass.TabIndex = 121
        Me.LabelWifiPass.Text = "Contraseña:"
        Me.LabelWifiPass.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelGateway
        '
        Me.LabelGateway.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGateway.ForeColor = System.Drawing.Color.White
        Me.LabelGateway.Location = New System.Drawing.Point(3, 71)
        Me.LabelGateway.Name = "LabelGateway"
        Me.LabelGateway.Size = New System.Drawing.Size(127, 15)
        Me.LabelGateway.TabIndex = 15
        Me.LabelGateway.Text = "Puerta de enlace:"
        Me.LabelGateway.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelDNS1
        '
        Me.LabelDNS1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDNS1.ForeColor = System.Drawing.Color.White
        Me.LabelDNS1.Location = New System.Drawing.Point(273, 28)
        Me.LabelDNS1.Name = "LabelDNS1"
        Me.LabelDNS1.Size = New System.Drawing.Size(97, 15)
        Me.LabelDNS1.TabIndex = 117
        Me.LabelDNS1.Text = "DNS primario:"
        Me.LabelDNS1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelDNS2
        '
        Me.LabelDNS2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDNS2.ForeColor = System.Drawing.Color.White
        Me.LabelDNS2.Location = New System.Drawing.Point(270, 50)
        Me.LabelDNS2.Name = "LabelDNS2"
        Me.LabelDNS2.Size = New System.Drawing.Size(100, 15)
        Me.LabelDNS2.TabIndex = 118
        Me.LabelDNS2.Text = "DNS secundario:"
        Me.LabelDNS2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelPrio
        '
        Me.PanelPrio.Controls.Add(Me.LabelPrio)
        Me.PanelPrio.Controls.Add(Me.LabelHandover)
        Me.PanelPrio.Controls.Add(Me.OnlyLAN)
        Me.PanelPrio.Controls.Add(Me.ComboHandover)
        Me.PanelPrio.Controls.Add(Me.OnlyGSM)
        Me.PanelPrio.Controls.Add(Me.PrioLAN)
        Me.PanelPrio.Controls.Add(Me.PrioGSM)
        Me.PanelPrio.ForeColor = System.Drawing.Color.White
        Me.PanelPrio.Location = New System.Drawing.Point(9, 13)
        Me.PanelPrio.Name = "PanelPrio"
        Me.PanelPrio.Size = New System.Drawing.Size(768, 94)
        Me.PanelPrio.TabIndex = 126
        Me.PanelPrio.Visible = False
        '
        'LabelPrio
        '
        Me.LabelPrio.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPrio.Location = New System.Drawing.Point(67, 12)
        Me.LabelPrio.Name = "LabelPrio"
        Me.LabelPrio.Size = New System.Drawing.Size(134, 15)
        Me.LabelPrio.TabIndex = 122
        Me.LabelPrio.Text = "Acceso a Internet:"
        '
        'LabelHandover
        '
        Me.LabelHandover.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHandover.ForeColor = System.Drawing.Color.White
        Me.LabelHandover.Location = New System.Drawing.Point(312, 12)
        Me.LabelHandover.Name = "LabelHandover"
        Me.LabelHandover.Size = New System.Drawing.Size(187, 15)
        Me.LabelHandover.TabIndex = 115
        Me.LabelHandover.Text = "Conmutar a canal secundario:"
        Me.LabelHandover.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OnlyLAN
        '
        Me.OnlyLAN.AutoSize = True
        Me.OnlyLAN.BackColor = System.Drawing.Color.Transparent
        Me.OnlyLAN.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OnlyLAN.FillImage = Nothing
        Me.OnlyLAN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OnlyLAN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnlyLAN.Location = New System.Drawing.Point(173, 55)
        Me.OnlyLAN.Name = "OnlyLAN"
        Me.OnlyLAN.Size = New System.Drawing.Size(73, 19)
        Me.OnlyLAN.TabIndex = 114
        Me.OnlyLAN.Text = "Solo LAN"
        Me.OnlyLAN.UseVisualStyleBackColor = False
        '
        'ComboHandover
        '
        Me.ComboHandover.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboHandover.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboHandover.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboHandover.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboHandover.ForeColor = System.Drawing.Color.White
        Me.ComboHandover.FormattingEnabled = True
        Me.ComboHandover.Location = New System.Drawing.Point(313, 29)
        Me.ComboHandover.Name = "ComboHandover"
        Me.ComboHandover.Size = New System.Drawing.Size(360, 23)
        Me.ComboHandover.TabIndex = 121
        '
        'OnlyGSM
        '
        Me.OnlyGSM.AutoSize = True
        Me.OnlyGSM.BackColor = System.Drawing.Color.Transparent
        Me.OnlyGSM.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OnlyGSM.FillImage = Nothing
        Me.OnlyGSM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OnlyGSM.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnlyGSM.Location = New System.Drawing.Point(173, 31)
        Me.OnlyGSM.Name = "OnlyGSM"
        Me.OnlyGSM.Size = New System.Drawing.Size(75, 19)
        Me.OnlyGSM.TabIndex = 113
        Me.OnlyGSM.Text = "Solo GSM"
        Me.OnlyGSM.UseVisualStyleBackColor = False
        '
        'PrioLAN
        '
        Me.PrioLAN.AutoSize = True
        Me.PrioLAN.BackColor = System.Drawing.Color.Transparent
        Me.PrioLAN.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PrioLAN.FillImage = Nothing
        Me.PrioLAN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrioLAN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrioLAN.Location = New System.Drawing.Point(67, 55)
        Me.PrioLAN.Name = "PrioLAN"
        Me.PrioLAN.Size = New System.Drawing.Size(98, 19)
        Me.PrioLAN.TabIndex = 112
        Me.PrioLAN.Text = "Prioridad LAN"
        Me.PrioLAN.UseVisualStyleBackColor = False
        '
        'PrioGSM
        '
        Me.PrioGSM.AutoSize = True
        Me.PrioGSM.BackColor = System.Drawing.Color.Transparent
        Me.PrioGSM.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PrioGSM.FillImage = Nothing
        Me.PrioGSM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrioGSM.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrioGSM.Location = New System.Drawing.Point(67, 31)
        Me.PrioGSM.Name = "PrioGSM"
        Me.PrioGSM.Size = New System.Drawing.Size(100, 19)
        Me.PrioGSM.TabIndex = 111
        Me.PrioGSM.Text = "Prioridad GSM"
        Me.PrioGSM.UseVisualStyleBackColor = False
        '
        'PanelGsm
        '
        Me.PanelGsm.Controls.Add(Me.GsmProfileStatus2)
        Me.PanelGsm.Controls.Add(Me.PanelRedes)
        Me.PanelGsm.Controls.Add(Me.LabelProfile)
        Me.PanelGsm.Controls.Add(Me.LabelNetworks)
        Me.PanelGsm.Controls.Add(Me.ButtonGsmSettings)
        Me.PanelGsm.Controls.Add(Me.CheckHabilGPRS)
        Me.PanelGsm.Controls.Add(Me.LabelCountryAndOperator)
        Me.PanelGsm.Controls.Add(Me.PTLF)
        Me.PanelGsm.Controls.Add(Me.LabelCSM)
        Me.PanelGsm.Controls.Add(Me.SMSCBox)
        Me.PanelGsm.Controls.Add(Me.ComboBoxOperators)
        Me.PanelGsm.Controls.Add(Me.LabelAPNServer)
        Me.PanelGsm.Controls.Add(Me.ComboBoxCountryOperators)
        Me.PanelGsm.Controls.Add(Me.TextAPNUserName)
        Me.PanelGsm.Controls.Add(Me.TextAPNServer)
        Me.PanelGsm.Controls.Add(Me.TextAPNPassword)
        Me.PanelGsm.Controls.Add(Me.LabelAPNPassword)
        Me.PanelGsm.Controls.Add(Me.LabelAPNUserName)
        Me.PanelGsm.Controls.Add(Me.LabelOwn)
        Me.PanelGsm.Location = New System.Drawing.Point(9, 13)
        Me.PanelGsm.Name = "PanelGsm"
        Me.PanelGsm.Size = New System.Drawing.Size(768, 94)
        Me.PanelGsm.TabIndex = 126
        '
        'GsmProfileStatus2
        '
        Me.GsmProfileStatus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.GsmProfileStatus2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GsmProfileStatus2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GsmProfileStatus2.ForeColor = System.Drawing.Color.White
        Me.GsmProfileStatus2.Location = New System.Drawing.Point(418, 67)
        Me.GsmProfileStatus2.MaxLength = 63
        Me.GsmProfileStatus2.Name = "GsmProfileStatus2"
        Me.GsmProfileStatus2.ReadOnly = True
        Me.GsmProfileStatus2.Size = New System.Drawing.Size(89, 23)
        Me.GsmProfileStatus2.TabIndex = 89
        Me.GsmProfileStatus2.TabStop = False
        '
        'PanelRedes
        '
        Me.PanelRedes.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.PanelRedes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelRedes.Controls.Add(Me.Label4G)
        Me.PanelRedes.Controls.Add(Me.Label3G)
        Me.PanelRedes.Controls.Add(Me.LabelNB)
        Me.PanelRedes.Controls.Add(Me.LabelM1)
        Me.PanelRedes.Controls.Add(Me.Label2G)
        Me.PanelRedes.Location = New System.Drawing.Point(418, 15)
        Me.PanelRedes.Name = "PanelRedes"
        Me.PanelRedes.Size = New System.Drawing.Size(89, 33)
        Me.PanelRedes.TabIndex = 88
        '
        'Label4G
        '
        Me.Label4G.AutoSize = True
        Me.Label4G.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4G.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4G.ForeColor = System.Drawing.Color.White
        Me.Label4G.Location = New System.Drawing.Point(38, -1)
        Me.Label4G.Name = "Label4G"
        Me.Label4G.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4G.Size = New System.Drawing.Size(23, 17)
        Me.Label4G.TabIndex = 56
        Me.Label4G.Text = "4G"
        '
        'Label3G
        '
        Me.Label3G.AutoSize = True
        Me.Label3G.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3G.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3G.ForeColor = System.Drawing.Color.White
        Me.Label3G.Location = New System.Drawing.Point(18, -1)
        Me.Label3G.Name = "Label3G"
        Me.Label3G.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3G.Size = New System.Drawing.Size(23, 17)
        Me.Label3G.TabIndex = 55
        Me.Label3G.Text = "3G"
        '
        'LabelNB
        '
        Me.LabelNB.AutoSize = True
        Me.LabelNB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelNB.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNB.ForeColor = System.Drawing.Color.White
        Me.LabelNB.Location = New System.Drawing.Point(42, 15)
        Me.LabelNB.Name = "LabelNB"
        Me.LabelNB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelNB.Size = New System.Drawing.Size(46, 17)
        Me.LabelNB.TabIndex = 58
        Me.LabelNB.Text = "NB-IoT"
        '
        'LabelM1
        '
        Me.LabelM1.AutoSize = True
        Me.LabelM1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelM1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelM1.ForeColor = System.Drawing.Color.White
        Me.LabelM1.Location = New System.Drawing.Point(-2, 15)
        Me.LabelM1.Name = "LabelM1"
        Me.LabelM1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelM1.Size = New System.Drawing.Size(47, 17)
        Me.LabelM1.TabIndex = 57
        Me.LabelM1.Text = "Cat.M1"
        '
        'Label2G
        '
        Me.Label2G.AutoSize = True
        Me.Label2G.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2G.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2G.ForeColor = System.Drawing.Color.White
        Me.Label2G.Location = New System.Drawing.Point(-2, -1)
        Me.Label2G.Name = "Label2G"
        Me.Label2G.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2G.Size = New System.Drawing.Size(23, 17)
        Me.Label2G.TabIndex = 53
        Me.Label2G.Text = "2G"
        '
        'LabelProfile
        '
        Me.LabelProfile.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProfile.ForeColor = System.Drawing.Color.White
        Me.LabelProfile.Location = New System.Drawing.Point(415, 52)
        Me.LabelProfile.Name = "LabelProfile"
        Me.LabelProfile.Size = New System.Drawing.Size(78, 15)
        Me.LabelProfile.TabIndex = 87
        Me.LabelProfile.Text = "Perfil:"
        '
        'LabelNetworks
        '
        Me.LabelNetworks.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNetworks.ForeColor = System.Drawing.Color.White
        Me.LabelNetworks.Location = New System.Drawing.Point(415, 0)
        Me.LabelNetworks.Name = "LabelNetworks"
        Me.LabelNetworks.Size = New System.Drawing.Size(81, 15)
        Me.LabelNetworks.TabIndex = 86
        Me.LabelNetworks.Text = "Redes:"
        '
        'ButtonGsmSettings
        '
        Me.ButtonGsmSettings.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ButtonGsmSettings.BackgroundImage = CType(resources.GetObject("ButtonGsmSettings.BackgroundImage"), System.Drawing.Image)
        Me.ButtonGsmSettings.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonGsmSettings.Enabled = False
        Me.ButtonGsmSettings.FlatAppearance.BorderSize = 0
        Me.ButtonGsmSettings.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonGsmSettings.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonGsmSettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonGsmSettings.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGsmSettings.ForeColor = System.Drawing.Color.White
        Me.ButtonGsmSettings.Location = New System.Drawing.Point(274, 46)
        Me.ButtonGsmSettings.Name = "ButtonGsmSettings"
        Me.ButtonGsmSettings.Size = New System.Drawing.Size(130, 45)
        Me.ButtonGsmSettings.TabIndex = 85
        Me.ButtonGsmSettings.Text = "Bandas GSM"
        Me.ButtonGsmSettings.UseVisualStyleBackColor = False
        '
        'CheckHabilGPRS
        '
        Me.CheckHabilGPRS.BackColor = System.Drawing.Color.Transparent
        Me.CheckHabilGPRS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckHabilGPRS.FillImage = Nothing
        Me.CheckHabilGPRS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckHabilGPRS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckHabilGPRS.ForeColor = System.Drawing.Color.White
        Me.CheckHabilGPRS.Location = New System.Drawing.Point(618, 5)
        Me.CheckHabilGPRS.Name = "CheckHabilGPRS"
        Me.CheckHabilGPRS.Size = New System.Drawing.Size(141, 17)
        Me.CheckHabilGPRS.TabIndex = 77
        Me.CheckHabilGPRS.Text = "Habilitar uso de datos"
        Me.CheckHabilGPRS.UseVisualStyleBackColor = True
        '
        'LabelCountryAndOperator
        '
        Me.LabelCountryAndOperator.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCountryAndOperator.ForeColor = System.Drawing.Color.White
        Me.LabelCountryAndOperator.Location = New System.Drawing.Point(11, 19)
        Me.LabelCountryAndOperator.Name = "LabelCountryAndOperator"
        Me.LabelCountryAndOperator.Size = New System.Drawing.Size(95, 15)
        Me.LabelCountryAndOperator.TabIndex = 84
        Me.LabelCountryAndOperator.Text = "País y operador:"
        Me.LabelCountryAndOperator.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PTLF
        '
        Me.PTLF.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.PTLF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PTLF.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PTLF.ForeColor = System.Drawing.Color.White
        Me.PTLF.Location = New System.Drawing.Point(107, 68)
        Me.PTLF.MaxLength = 16
        Me.PTLF.Name = "PTLF"
        Me.PTLF.Size = New System.Drawing.Size(120, 23)
        Me.PTLF.TabIndex = 74
        '
        'LabelCSM
        '
        Me.LabelCSM.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCSM.ForeColor = System.Drawing.Color.White
        Me.LabelCSM.Location = New System.Drawing.Point(3, 49)
        Me.LabelCSM.Name = "LabelCSM"
        Me.LabelCSM.Size = New System.Drawing.Size(103, 15)
        Me.LabelCSM.TabIndex = 78
        Me.LabelCSM.Text = "Centro serv. SMS:"
        Me.LabelCSM.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SMSCBox
        '
        Me.SMSCBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.SMSCBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SMSCBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SMSCBox.ForeColor = System.Drawing.Color.White
        Me.SMSCBox.Location = New System.Drawing.Point(107, 46)
        Me.SMSCBox.MaxLength = 16
        Me.SMSCBox.Name = "SMSCBox"
        Me.SMSCBox.Size = New System.Drawing.Size(120, 23)
        Me.SMSCBox.TabIndex = 75
        '
        'ComboBoxOperators
        '
        Me.ComboBoxOperators.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboBoxOperators.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOperators.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxOperators.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxOperators.ForeColor = System.Drawing.Color.White
        Me.ComboBoxOperators.FormattingEnabled = True
        Me.ComboBoxOperators.Location = New System.Drawing.Point(274, 15)
        Me.ComboBoxOperators.Name = "ComboBoxOperators"
        Me.ComboBoxOperators.Size = New System.Drawing.Size(130, 23)
        Me.ComboBoxOperators.TabIndex = 72
        '
        'LabelAPNServer
        '
        Me.LabelAPNServer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAPNServer.ForeColor = System.Drawing.Color.White
        Me.LabelAPNServer.Location = New System.Drawing.Point(528, 27)
        Me.LabelAPNServer.Name = "LabelAPNServer"
        Me.LabelAPNServer.Size = New System.Drawing.Size(90, 15)
        Me.LabelAPNServer.TabIndex = 73
        Me.LabelAPNServer.Text = "APN Server:"
        Me.LabelAPNServer.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboBoxCountryOperators
        '
        Me.ComboBoxCountryOperators.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboBoxCountryOperators.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCountryOperators.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxCountryOperators.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxCountryOperators.ForeColor = System.Drawing.Color.White
        Me.ComboBoxCountryOperators.FormattingEnabled = True
        Me.ComboBoxCountryOperators.Location = New System.Drawing.Point(107, 15)
        Me.ComboBoxCountryOperators.Name = "ComboBoxCountryOperators"
        Me.ComboBoxCountryOperators.Size = New System.Drawing.Size(160, 23)
        Me.ComboBoxCountryOperators.TabIndex = 71
        '
        'TextAPNUserName
        '
        Me.TextAPNUserName.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextAPNUserName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextAPNUserName.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAPNUserName.ForeColor = System.Drawing.Color.White
        Me.TextAPNUserName.Location = New System.Drawing.Point(619, 46)
        Me.TextAPNUserName.MaxLength = 63
        Me.TextAPNUserName.Name = "TextAPNUserName"
        Me.TextAPNUserName.Size = New System.Drawing.Size(140, 23)
        Me.TextAPNUserName.TabIndex = 81
        '
        'TextAPNServer
        '
        Me.TextAPNServer.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextAPNServer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextAPNServer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAPNServer.ForeColor = System.Drawing.Color.White
        Me.TextAPNServer.Location = New System.Drawing.Point(619, 24)
        Me.TextAPNServer.MaxLength = 63
        Me.TextAPNServer.Name = "TextAPNServer"
        Me.TextAPNServer.Size = New System.Drawing.Size(140, 23)
        Me.TextAPNServer.TabIndex = 80
        '
        'TextAPNPassword
        '
        Me.TextAPNPassword.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextAPNPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextAPNPassword.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAPNPassword.ForeColor = System.Drawing.Color.White
        Me.TextAPNPassword.Location = New System.Drawing.Point(619, 68)
        Me.TextAPNPassword.MaxLength = 63
        Me.TextAPNPassword.Name = "TextAPNPassword"
        Me.TextAPNPassword.Size = New System.Drawing.Size(140, 23)
        Me.TextAPNPassword.TabIndex = 83
        '
        'LabelAPNPassword
        '
        Me.LabelAPNPassword.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAPNPassword.ForeColor = System.Drawing.Color.White
        Me.LabelAPNPassword.Location = New System.Drawing.Point(528, 71)
        Me.LabelAPNPassword.Name = "LabelAPNPassword"
        Me.LabelAPNPassword.Size = New System.Drawing.Size(90, 15)
        Me.LabelAPNPassword.TabIndex = 76
        Me.LabelAPNPassword.Text = "APN Password:"
        Me.LabelAPNPassword.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelAPNUserName
        '
        Me.LabelAPNUserName.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAPNUserName.ForeColor = System.Drawing.Color.White
        Me.LabelAPNUserName.Location = New System.Drawing.Point(528, 49)
        Me.LabelAPNUserName.Name = "LabelAPNUserName"
        Me.LabelAPNUserName.Size = New System.Drawing.Size(90, 15)
        Me.LabelAPNUserName.TabIndex = 79
        Me.LabelAPNUserName.Text = "APN User:"
        Me.LabelAPNUserName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelOwn
        '
        Me.LabelOwn.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOwn.ForeColor = System.Drawing.Color.White
        Me.LabelOwn.Location = New System.Drawing.Point(6, 71)
        Me.LabelOwn.Name = "LabelOwn"
        Me.LabelOwn.Size = New System.Drawing.Size(100, 15)
        Me.LabelOwn.TabIndex = 82
        Me.LabelOwn.Text = "Numero propio:"
        Me.LabelOwn.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBoxInfoNoCon
        '
        Me.GroupBoxInfoNoCon.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxInfoNoCon.BackgroundImage = CType(resources.GetObject("GroupBoxInfoNoCon.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxInfoNoCon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxInfoNoCon.Controls.Add(Me.LabelOperNoCon)
        Me.GroupBoxInfoNoCon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxInfoNoCon.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxInfoNoCon.ForeColor = System.Drawing.Color.White
        Me.GroupBoxInfoNoCon.Location = New System.Drawing.Point(809, 15)
        Me.GroupBoxInfoNoCon.Name = "GroupBoxInfoNoCon"
        Me.GroupBoxInfoNoCon.Size = New System.Drawing.Size(379, 120)
        Me.GroupBoxInfoNoCon.TabIndex = 112
        Me.GroupBoxInfoNoCon.TabStop = False
        Me.GroupBoxInfoNoCon.Text = "Informacion del dispositivo"
        '
        'LabelOperNoCon
        '
        Me.LabelOperNoCon.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelOperNoCon.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOperNoCon.Location = New System.Drawing.Point(97, 15)
        Me.LabelOperNoCon.Name = "LabelOperNoCon"
        Me.LabelOperNoCon.Size = New System.Drawing.Size(184, 17)
        Me.LabelOperNoCon.TabIndex = 66
        Me.LabelOperNoCon.Text = "Not connected"
        Me.LabelOperNoCon.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me.FrameAPN)
        Me.Controls.Add(Me.GroupBoxMobileOperator)
        Me.Controls.Add(Me.GroupBoxResUse)
        Me.Controls.Add(Me.Comms)
        Me.Controls.Add(Me.Ayuda)
        Me.Controls.Add(Me.GroupBoxNombre)
        Me.Controls.Add(Me.GroupBoxGeo)
        Me.Controls.Add(Me.GroupBoxTelefonos)
        Me.Controls.Add(Me.GroupBoxInfo)
        Me.Controls.Add(Me.GroupBoxInfoNoCon)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "General"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "General"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBoxNombre.ResumeLayout(False)
        Me.GroupBoxNombre.PerformLayout()
        Me.GroupBoxGeo.ResumeLayout(False)
        Me.GroupBoxGeo.PerformLayout()
        Me.GroupBoxTelefonos.ResumeLayout(False)
        Me.GroupBoxTelefonos.PerformLayout()
        Me.Frame8.ResumeLayout(False)
        Me.Frame8.PerformLayout()
        Me.GroupBoxInfo.ResumeLayout(False)
        Me.GroupBoxInfo.PerformLayout()
        CType(Me.ImagenBateriaAgotada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenBateriaRojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenBateriaVerde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenBateriaNaranja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenGSM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenBateriaBlanco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenWifi3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenWifi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenWifi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenWifi0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FrameAPN.ResumeLayout(False)
        Me.FrameAPN.PerformLayout()
        Me.PanelZenrilin.ResumeLayout(False)
        Me.PanelZenrilin.PerformLayout()
        Me.PanelFTP.ResumeLayout(False)
        Me.PanelFTP.PerformLayout()
        Me.Ayuda.ResumeLayout(False)
        Me.Ayuda.PerformLayout()
        Me.Comms.ResumeLayout(False)
        Me.Comms.PerformLayout()
        Me.GroupBoxResUse.ResumeLayout(False)
        Me.GroupBoxMobileOperator.ResumeLayout(False)
        Me.GroupBoxMobileOperator.PerformLayout()
        Me.PanelLan.ResumeLayout(False)
        Me.PanelLan.PerformLayout()
        CType(Me.imgShowPass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPrio.ResumeLayout(False)
        Me.PanelPrio.PerformLayout()
        Me.PanelGsm.ResumeLayout(False)
        Me.PanelGsm.PerformLayout()
        Me.PanelRedes.ResumeLayout(False)
        Me.PanelRedes.PerformLayout()
        Me.GroupBoxInfoNoCon.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
