Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HidroLine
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HidroLine))
        Me.FrameRT = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DataELE = New System.Windows.Forms.Label()
        Me.LabelELE = New System.Windows.Forms.Label()
        Me.UnitELV = New System.Windows.Forms.Label()
        Me.DataELV = New System.Windows.Forms.Label()
        Me.LabelELV = New System.Windows.Forms.Label()
        Me.UnitCheckFouling = New System.Windows.Forms.Label()
        Me.DataCheckFouling = New System.Windows.Forms.Label()
        Me.LabelCheckFouling = New System.Windows.Forms.Label()
        Me.UnitCheckSignal = New System.Windows.Forms.Label()
        Me.DataCheckSignal = New System.Windows.Forms.Label()
        Me.DataCheckError = New System.Windows.Forms.Label()
        Me.UnitCheckDry = New System.Windows.Forms.Label()
        Me.DataCheckDry = New System.Windows.Forms.Label()
        Me.UnitTurbiTemp = New System.Windows.Forms.Label()
        Me.DataTurbiTemp = New System.Windows.Forms.Label()
        Me.UnitTurbi = New System.Windows.Forms.Label()
        Me.DataTurbi = New System.Windows.Forms.Label()
        Me.LabelTurbi = New System.Windows.Forms.Label()
        Me.LabelTurbiTemp = New System.Windows.Forms.Label()
        Me.LabelCheckDry = New System.Windows.Forms.Label()
        Me.LabelCheckError = New System.Windows.Forms.Label()
        Me.LabelCheckSignal = New System.Windows.Forms.Label()
        Me.FrameCl = New System.Windows.Forms.GroupBox()
        Me.DataCalDate = New System.Windows.Forms.Label()
        Me.LabelDate = New System.Windows.Forms.Label()
        Me.DataChlZero = New System.Windows.Forms.Label()
        Me.LabelChlZero = New System.Windows.Forms.Label()
        Me.DataSpan = New System.Windows.Forms.Label()
        Me.LabelSpan = New System.Windows.Forms.Label()
        Me.DataHwVer = New System.Windows.Forms.Label()
        Me.LabelHwVer = New System.Windows.Forms.Label()
        Me.UnitnA = New System.Windows.Forms.Label()
        Me.DatanA = New System.Windows.Forms.Label()
        Me.DataFW = New System.Windows.Forms.Label()
        Me.UnitTemp = New System.Windows.Forms.Label()
        Me.DataTemp = New System.Windows.Forms.Label()
        Me.UnitChlorine = New System.Windows.Forms.Label()
        Me.DataChlorine = New System.Windows.Forms.Label()
        Me.LabelChlorine = New System.Windows.Forms.Label()
        Me.LabelTemp = New System.Windows.Forms.Label()
        Me.LabelFwVer = New System.Windows.Forms.Label()
        Me.LabelnA = New System.Windows.Forms.Label()
        Me.ComStat = New System.Windows.Forms.Label()
        Me.PCircle = New UniversalConfigTool.ProgressCircle()
        Me.ButEncender = New System.Windows.Forms.Button()
        Me.ButApagar = New System.Windows.Forms.Button()
        Me.LedOn = New System.Windows.Forms.Panel()
        Me.LabelOn = New System.Windows.Forms.Label()
        Me.FrameCal = New System.Windows.Forms.GroupBox()
        Me.ButtonRstTurbi = New System.Windows.Forms.Button()
        Me.ButtonRstChl = New System.Windows.Forms.Button()
        Me.ButtonCalTurbi = New System.Windows.Forms.Button()
        Me.ButtonCalChl = New System.Windows.Forms.Button()
        Me.CalVal = New System.Windows.Forms.TextBox()
        Me.LabelCalVal = New System.Windows.Forms.Label()
        Me.PatronLedApagado = New System.Windows.Forms.Panel()
        Me.PatronLedEncendido = New System.Windows.Forms.Panel()
        Me.BackgroundWorkerComms = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerComms = New System.Windows.Forms.Timer(Me.components)
        Me.LabelHidroline = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.FrameRT.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.FrameCl.SuspendLayout()
        Me.FrameCal.SuspendLayout()
        Me.SuspendLayout()
        '
        'FrameRT
        '
        Me.FrameRT.BackColor = System.Drawing.Color.Transparent
        Me.FrameRT.BackgroundImage = CType(resources.GetObject("FrameRT.BackgroundImage"), System.Drawing.Image)
        Me.FrameRT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameRT.Controls.Add(Me.GroupBox1)
        Me.FrameRT.Controls.Add(Me.FrameCl)
        Me.FrameRT.Controls.Add(Me.ComStat)
        Me.FrameRT.Controls.Add(Me.PCircle)
        Me.FrameRT.Controls.Add(Me.ButEncender)
        Me.FrameRT.Controls.Add(Me.ButApagar)
        Me.FrameRT.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameRT.ForeColor = System.Drawing.Color.White
        Me.FrameRT.Location = New System.Drawing.Point(68, 120)
        Me.FrameRT.Name = "FrameRT"
        Me.FrameRT.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameRT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameRT.Size = New System.Drawing.Size(560, 298)
        Me.FrameRT.TabIndex = 105
        Me.FrameRT.TabStop = False
        Me.FrameRT.Text = "Datos instantáneos"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox1.Controls.Add(Me.DataELE)
        Me.GroupBox1.Controls.Add(Me.LabelELE)
        Me.GroupBox1.Controls.Add(Me.UnitELV)
        Me.GroupBox1.Controls.Add(Me.DataELV)
        Me.GroupBox1.Controls.Add(Me.LabelELV)
        Me.GroupBox1.Controls.Add(Me.UnitCheckFouling)
        Me.GroupBox1.Controls.Add(Me.DataCheckFouling)
        Me.GroupBox1.Controls.Add(Me.LabelCheckFouling)
        Me.GroupBox1.Controls.Add(Me.UnitCheckSignal)
        Me.GroupBox1.Controls.Add(Me.DataCheckSignal)
        Me.GroupBox1.Controls.Add(Me.DataCheckError)
        Me.GroupBox1.Controls.Add(Me.UnitCheckDry)
        Me.GroupBox1.Controls.Add(Me.DataCheckDry)
        Me.GroupBox1.Controls.Add(Me.UnitTurbiTemp)
        Me.GroupBox1.Controls.Add(Me.DataTurbiTemp)
        Me.GroupBox1.Controls.Add(Me.UnitTurbi)
        Me.GroupBox1.Controls.Add(Me.DataTurbi)
        Me.GroupBox1.Controls.Add(Me.LabelTurbi)
        Me.GroupBox1.Controls.Add(Me.LabelTurbiTemp)
        Me.GroupBox1.Controls.Add(Me.LabelCheckDry)
        Me.GroupBox1.Controls.Add(Me.LabelCheckError)
        Me.GroupBox1.Controls.Add(Me.LabelCheckSignal)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(287, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(259, 160)
        Me.GroupBox1.TabIndex = 1275
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sonda turbidez"
        '
        'DataELE
        '
        Me.DataELE.BackColor = System.Drawing.Color.Black
        Me.DataELE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataELE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataELE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataELE.Location = New System.Drawing.Point(128, 129)
        Me.DataELE.Name = "DataELE"
        Me.DataELE.Size = New System.Drawing.Size(70, 17)
        Me.DataELE.TabIndex = 1226
        Me.DataELE.Text = "0.0"
        Me.DataELE.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelELE
        '
        Me.LabelELE.BackColor = System.Drawing.Color.Transparent
        Me.LabelELE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelELE.Location = New System.Drawing.Point(8, 129)
        Me.LabelELE.Name = "LabelELE"
        Me.LabelELE.Size = New System.Drawing.Size(120, 17)
        Me.LabelELE.TabIndex = 1225
        Me.LabelELE.Text = "Ext. light err."
        Me.LabelELE.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'UnitELV
        '
        Me.UnitELV.BackColor = System.Drawing.Color.Transparent
        Me.UnitELV.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitELV.ForeColor = System.Drawing.Color.White
        Me.UnitELV.Location = New System.Drawing.Point(199, 113)
        Me.UnitELV.Name = "UnitELV"
        Me.UnitELV.Size = New System.Drawing.Size(41, 17)
        Me.UnitELV.TabIndex = 1224
        Me.UnitELV.Text = "%"
        '
        'DataELV
        '
        Me.DataELV.BackColor = System.Drawing.Color.Black
        Me.DataELV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataELV.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataELV.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataELV.Location = New System.Drawing.Point(128, 113)
        Me.DataELV.Name = "DataELV"
        Me.DataELV.Size = New System.Drawing.Size(70, 17)
        Me.DataELV.TabIndex = 1223
        Me.DataELV.Text = "0.0"
        Me.DataELV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelELV
        '
        Me.LabelELV.BackColor = System.Drawing.Color.Transparent
        Me.LabelELV.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelELV.Location = New System.Drawing.Point(8, 113)
        Me.LabelELV.Name = "LabelELV"
        Me.LabelELV.Size = New System.Drawing.Size(120, 17)
        Me.LabelELV.TabIndex = 1222
        Me.LabelELV.Text = "Ext. light val."
        Me.LabelELV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'UnitCheckFouling
        '
        Me.UnitCheckFouling.BackColor = System.Drawing.Color.Transparent
        Me.UnitCheckFouling.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitCheckFouling.ForeColor = System.Drawing.Color.White
        Me.UnitCheckFouling.Location = New System.Drawing.Point(199, 65)
        Me.UnitCheckFouling.Name = "UnitCheckFouling"
        Me.UnitCheckFouling.Size = New System.Drawing.Size(41, 17)
        Me.UnitCheckFouling.TabIndex = 1221
        Me.UnitCheckFouling.Text = "%"
        '
        'DataCheckFouling
        '
        Me.DataCheckFouling.BackColor = System.Drawing.Color.Black
        Me.DataCheckFouling.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataCheckFouling.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataCheckFouling.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataCheckFouling.Location = New System.Drawing.Point(128, 65)
        Me.DataCheckFouling.Name = "DataCheckFouling"
        Me.DataCheckFouling.Size = New System.Drawing.Size(70, 17)
        Me.DataCheckFouling.TabIndex = 1220
        Me.DataCheckFouling.Text = "0.0"
        Me.DataCheckFouling.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCheckFouling
        '
        Me.LabelCheckFouling.BackColor = System.Drawing.Color.Transparent
        Me.LabelCheckFouling.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCheckFouling.Location = New System.Drawing.Point(8, 65)
        Me.LabelCheckFouling.Name = "LabelCheckFouling"
        Me.LabelCheckFouling.Size = New System.Drawing.Size(120, 17)
        Me.LabelCheckFouling.TabIndex = 1219
        Me.LabelCheckFouling.Text = "Check fouling"
        Me.LabelCheckFouling.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'UnitCheckSignal
        '
        Me.UnitCheckSignal.BackColor = System.Drawing.Color.Transparent
        Me.UnitCheckSignal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitCheckSignal.ForeColor = System.Drawing.Color.White
        Me.UnitCheckSignal.Location = New System.Drawing.Point(199, 49)
        Me.UnitCheckSignal.Name = "UnitCheckSignal"
        Me.UnitCheckSignal.Size = New System.Drawing.Size(41, 17)
        Me.UnitCheckSignal.TabIndex = 1218
        Me.UnitCheckSignal.Text = "%"
        '
        'DataCheckSignal
        '
        Me.DataCheckSignal.BackColor = System.Drawing.Color.Black
        Me.DataCheckSignal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataCheckSignal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataCheckSignal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataCheckSignal.Location = New System.Drawing.Point(128, 49)
        Me.DataCheckSignal.Name = "DataCheckSignal"
        Me.DataCheckSignal.Size = New System.Drawing.Size(70, 17)
        Me.DataCheckSignal.TabIndex = 1216
        Me.DataCheckSignal.Text = "0.0"
        Me.DataCheckSignal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DataCheckError
        '
        Me.DataCheckError.BackColor = System.Drawing.Color.Black
        Me.DataCheckError.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataCheckError.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataCheckError.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataCheckError.Location = New System.Drawing.Point(128, 97)
        Me.DataCheckError.Name = "DataCheckError"
        Me.DataCheckError.Size = New System.Drawing.Size(70, 17)
        Me.DataCheckError.TabIndex = 1215
        Me.DataCheckError.Text = "0.0"
        Me.DataCheckError.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'UnitCheckDry
        '
        Me.UnitCheckDry.BackColor = System.Drawing.Color.Transparent
        Me.UnitCheckDry.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitCheckDry.ForeColor = System.Drawing.Color.White
        Me.UnitCheckDry.Location = New System.Drawing.Point(199, 81)
        Me.UnitCheckDry.Name = "UnitCheckDry"
        Me.UnitCheckDry.Size = New System.Drawing.Size(41, 17)
        Me.UnitCheckDry.TabIndex = 1214
        Me.UnitCheckDry.Text = "%"
        '
        'DataCheckDry
        '
        Me.DataCheckDry.BackColor = System.Drawing.Color.Black
        Me.DataCheckDry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataCheckDry.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataCheckDry.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataCheckDry.Location = New System.Drawing.Point(128, 81)
        Me.DataCheckDry.Name = "DataCheckDry"
        Me.DataCheckDry.Size = New System.Drawing.Size(70, 17)
        Me.DataCheckDry.TabIndex = 1213
        Me.DataCheckDry.Text = "0.0"
        Me.DataCheckDry.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'UnitTurbiTemp
        '
        Me.UnitTurbiTemp.BackColor = System.Drawing.Color.Transparent
        Me.UnitTurbiTemp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTurbiTemp.ForeColor = System.Drawing.Color.White
        Me.UnitTurbiTemp.Location = New System.Drawing.Point(199, 33)
        Me.UnitTurbiTemp.Name = "UnitTurbiTemp"
        Me.UnitTurbiTemp.Size = New System.Drawing.Size(41, 17)
        Me.UnitTurbiTemp.TabIndex = 1212
        Me.UnitTurbiTemp.Text = "⁰C"
        '
        'DataTurbiTemp
        '
        Me.DataTurbiTemp.BackColor = System.Drawing.Color.Black
        Me.DataTurbiTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataTurbiTemp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataTurbiTemp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataTurbiTemp.Location = New System.Drawing.Point(128, 33)
        Me.DataTurbiTemp.Name = "DataTurbiTemp"
        Me.DataTurbiTemp.Size = New System.Drawing.Size(70, 17)
        Me.DataTurbiTemp.TabIndex = 1211
        Me.DataTurbiTemp.Text = "0.0"
        Me.DataTurbiTemp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'UnitTurbi
        '
        Me.UnitTurbi.BackColor = System.Drawing.Color.Transparent
        Me.UnitTurbi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTurbi.ForeColor = System.Drawing.Color.White
        Me.UnitTurbi.Location = New System.Drawing.Point(199, 17)
        Me.UnitTurbi.Name = "UnitTurbi"
        Me.UnitTurbi.Size = New System.Drawing.Size(41, 17)
        Me.UnitTurbi.TabIndex = 1210
        Me.UnitTurbi.Text = "NTU"
        '
        'DataTurbi
        '
        Me.DataTurbi.BackColor = System.Drawing.Color.Black
        Me.DataTurbi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataTurbi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataTurbi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataTurbi.Location = New System.Drawing.Point(128, 17)
        Me.DataTurbi.Name = "DataTurbi"
        Me.DataTurbi.Size = New System.Drawing.Size(70, 17)
        Me.DataTurbi.TabIndex = 1209
        Me.DataTurbi.Text = "0.0"
        Me.DataTurbi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelTurbi
        '
        Me.LabelTurbi.BackColor = System.Drawing.Color.Transparent
        Me.LabelTurbi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTurbi.Location = New System.Drawing.Point(8, 17)
        Me.LabelTurbi.Name = "LabelTurbi"
        Me.LabelTurbi.Size = New System.Drawing.Size(120, 17)
        Me.LabelTurbi.TabIndex = 1204
        Me.LabelTurbi.Text = "Turbidity"
        Me.LabelTurbi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelTurbiTemp
        '
        Me.LabelTurbiTemp.BackColor = System.Drawing.Color.Transparent
        Me.LabelTurbiTemp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTurbiTemp.Location = New System.Drawing.Point(8, 33)
        Me.LabelTurbiTemp.Name = "LabelTurbiTemp"
        Me.LabelTurbiTemp.Size = New System.Drawing.Size(120, 17)
        Me.LabelTurbiTemp.TabIndex = 1205
        Me.LabelTurbiTemp.Text = "Temperature"
        Me.LabelTurbiTemp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCheckDry
        '
        Me.LabelCheckDry.BackColor = System.Drawing.Color.Transparent
        Me.LabelCheckDry.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCheckDry.Location = New System.Drawing.Point(8, 81)
        Me.LabelCheckDry.Name = "LabelCheckDry"
        Me.LabelCheckDry.Size = New System.Drawing.Size(120, 17)
        Me.LabelCheckDry.TabIndex = 1206
        Me.LabelCheckDry.Text = "Check dry"
        Me.LabelCheckDry.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCheckError
        '
        Me.LabelCheckError.BackColor = System.Drawing.Color.Transparent
        Me.LabelCheckError.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCheckError.Location = New System.Drawing.Point(8, 97)
        Me.LabelCheckError.Name = "LabelCheckError"
        Me.LabelCheckError.Size = New System.Drawing.Size(120, 17)
        Me.LabelCheckError.TabIndex = 1207
        Me.LabelCheckError.Text = "Check error"
        Me.LabelCheckError.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCheckSignal
        '
        Me.LabelCheckSignal.BackColor = System.Drawing.Color.Transparent
        Me.LabelCheckSignal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCheckSignal.Location = New System.Drawing.Point(8, 49)
        Me.LabelCheckSignal.Name = "LabelCheckSignal"
        Me.LabelCheckSignal.Size = New System.Drawing.Size(120, 17)
        Me.LabelCheckSignal.TabIndex = 1208
        Me.LabelCheckSignal.Text = "Check signal"
        Me.LabelCheckSignal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FrameCl
        '
        Me.FrameCl.BackColor = System.Drawing.Color.Transparent
        Me.FrameCl.BackgroundImage = CType(resources.GetObject("FrameCl.BackgroundImage"), System.Drawing.Image)
        Me.FrameCl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameCl.Controls.Add(Me.DataCalDate)
        Me.FrameCl.Controls.Add(Me.LabelDate)
        Me.FrameCl.Controls.Add(Me.DataChlZero)
        Me.FrameCl.Controls.Add(Me.LabelChlZero)
        Me.FrameCl.Controls.Add(Me.DataSpan)
        Me.FrameCl.Controls.Add(Me.LabelSpan)
        Me.FrameCl.Controls.Add(Me.DataHwVer)
        Me.FrameCl.Controls.Add(Me.LabelHwVer)
        Me.FrameCl.Controls.Add(Me.UnitnA)
        Me.FrameCl.Controls.Add(Me.DatanA)
        Me.FrameCl.Controls.Add(Me.DataFW)
        Me.FrameCl.Controls.Add(Me.UnitTemp)
        Me.FrameCl.Controls.Add(Me.DataTemp)
        Me.FrameCl.Controls.Add(Me.UnitChlorine)
        Me.FrameCl.Controls.Add(Me.DataChlorine)
        Me.FrameCl.Controls.Add(Me.LabelChlorine)
        Me.FrameCl.Controls.Add(Me.LabelTemp)
        Me.FrameCl.Controls.Add(Me.LabelFwVer)
        Me.FrameCl.Controls.Add(Me.LabelnA)
        Me.FrameCl.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameCl.ForeColor = System.Drawing.Color.White
        Me.FrameCl.Location = New System.Drawing.Point(13, 19)
        Me.FrameCl.Name = "FrameCl"
        Me.FrameCl.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameCl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameCl.Size = New System.Drawing.Size(259, 160)
        Me.FrameCl.TabIndex = 1182
        Me.FrameCl.TabStop = False
        Me.FrameCl.Text = "Sonda cloro"
        '
        'DataCalDate
        '
        Me.DataCalDate.BackColor = System.Drawing.Color.Black
        Me.DataCalDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataCalDate.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataCalDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataCalDate.Location = New System.Drawing.Point(128, 97)
        Me.DataCalDate.Name = "DataCalDate"
        Me.DataCalDate.Size = New System.Drawing.Size(70, 17)
        Me.DataCalDate.TabIndex = 1226
        Me.DataCalDate.Text = "0.0"
        Me.DataCalDate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelDate
        '
        Me.LabelDate.BackColor = System.Drawing.Color.Transparent
        Me.LabelDate.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDate.Location = New System.Drawing.Point(8, 97)
        Me.LabelDate.Name = "LabelDate"
        Me.LabelDate.Size = New System.Drawing.Size(120, 17)
        Me.LabelDate.TabIndex = 1225
        Me.LabelDate.Text = "Cal. Date"
        Me.LabelDate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DataChlZero
        '
        Me.DataChlZero.BackColor = System.Drawing.Color.Black
        Me.DataChlZero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataChlZero.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataChlZero.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataChlZero.Location = New System.Drawing.Point(128, 65)
        Me.DataChlZero.Name = "DataChlZero"
        Me.DataChlZero.Size = New System.Drawing.Size(70, 17)
        Me.DataChlZero.TabIndex = 1224
        Me.DataChlZero.Text = "0.0"
        Me.DataChlZero.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelChlZero
        '
        Me.LabelChlZero.BackColor = System.Drawing.Color.Transparent
        Me.LabelChlZero.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelChlZero.Location = New System.Drawing.Point(8, 65)
        Me.LabelChlZero.Name = "LabelChlZero"
        Me.LabelChlZero.Size = New System.Drawing.Size(120, 17)
        Me.LabelChlZero.TabIndex = 1223
        Me.LabelChlZero.Text = "Zero"
        Me.LabelChlZero.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DataSpan
        '
        Me.DataSpan.BackColor = System.Drawing.Color.Black
        Me.DataSpan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataSpan.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataSpan.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataSpan.Location = New System.Drawing.Point(128, 81)
        Me.DataSpan.Name = "DataSpan"
        Me.DataSpan.Size = New System.Drawing.Size(70, 17)
        Me.DataSpan.TabIndex = 1222
        Me.DataSpan.Text = "0.0"
        Me.DataSpan.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelSpan
        '
        Me.LabelSpan.BackColor = System.Drawing.Color.Transparent
        Me.LabelSpan.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSpan.Location = New System.Drawing.Point(8, 81)
        Me.LabelSpan.Name = "LabelSpan"
        Me.LabelSpan.Size = New System.Drawing.Size(120, 17)
        Me.LabelSpan.TabIndex = 1221
        Me.LabelSpan.Text = "Span"
        Me.LabelSpan.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DataHwVer
        '
        Me.DataHwVer.BackColor = System.Drawing.Color.Black
        Me.DataHwVer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataHwVer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataHwVer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataHwVer.Location = New System.Drawing.Point(128, 113)
        Me.DataHwVer.Name = "DataHwVer"
        Me.DataHwVer.Size = New System.Drawing.Size(70, 17)
        Me.DataHwVer.TabIndex = 1220
        Me.DataHwVer.Text = "0.0"
        Me.DataHwVer.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelHwVer
        '
        Me.LabelHwVer.BackColor = System.Drawing.Color.Transparent
        Me.LabelHwVer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHwVer.Location = New System.Drawing.Point(8, 113)
        Me.LabelHwVer.Name = "LabelHwVer"
        Me.LabelHwVer.Size = New System.Drawing.Size(120, 17)
        Me.LabelHwVer.TabIndex = 1219
        Me.LabelHwVer.Text = "Hardw. Version"
        Me.LabelHwVer.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'UnitnA
        '
        Me.UnitnA.BackColor = System.Drawing.Color.Transparent
        Me.UnitnA.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitnA.ForeColor = System.Drawing.Color.White
        Me.UnitnA.Location = New System.Drawing.Point(199, 49)
        Me.UnitnA.Name = "UnitnA"
        Me.UnitnA.Size = New System.Drawing.Size(41, 17)
        Me.UnitnA.TabIndex = 1218
        Me.UnitnA.Text = "nA"
        '
        'DatanA
        '
        Me.DatanA.BackColor = System.Drawing.Color.Black
        Me.DatanA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DatanA.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatanA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DatanA.Location = New System.Drawing.Point(128, 49)
        Me.DatanA.Name = "DatanA"
        Me.DatanA.Size = New System.Drawing.Size(70, 17)
        Me.DatanA.TabIndex = 1216
        Me.DatanA.Text = "0.0"
        Me.DatanA.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DataFW
        '
        Me.DataFW.BackColor = System.Drawing.Color.Black
        Me.DataFW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataFW.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataFW.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataFW.Location = New System.Drawing.Point(128, 129)
        Me.DataFW.Name = "DataFW"
        Me.DataFW.Size = New System.Drawing.Size(70, 17)
        Me.DataFW.TabIndex = 1213
        Me.DataFW.Text = "0.0"
        Me.DataFW.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'UnitTemp
        '
        Me.UnitTemp.BackColor = System.Drawing.Color.Transparent
        Me.UnitTemp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemp.ForeColor = System.Drawing.Color.White
        Me.UnitTemp.Location = New System.Drawing.Point(199, 33)
        Me.UnitTemp.Name = "UnitTemp"
        Me.UnitTemp.Size = New System.Drawing.Size(41, 17)
        Me.UnitTemp.TabIndex = 1212
        Me.UnitTemp.Text = "⁰C"
        '
        'DataTemp
        '
        Me.DataTemp.BackColor = System.Drawing.Color.Black
        Me.DataTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataTemp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataTemp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataTemp.Location = New System.Drawing.Point(128, 33)
        Me.DataTemp.Name = "DataTemp"
        Me.DataTemp.Size = New System.Drawing.Size(70, 17)
        Me.DataTemp.TabIndex = 1211
        Me.DataTemp.Text = "0.0"
        Me.DataTemp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'UnitChlorine
        '
        Me.UnitChlorine.BackColor = System.Drawing.Color.Transparent
        Me.UnitChlorine.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitChlorine.ForeColor = System.Drawing.Color.White
        Me.UnitChlorine.Location = New System.Drawing.Point(199, 17)
        Me.UnitChlorine.Name = "UnitChlorine"
        Me.UnitChlorine.Size = New System.Drawing.Size(41, 17)
        Me.UnitChlorine.TabIndex = 1210
        Me.UnitChlorine.Text = "ppm"
        '
        'DataChlorine
        '
        Me.DataChlorine.BackColor = System.Drawing.Color.Black
        Me.DataChlorine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataChlorine.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataChlorine.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataChlorine.Location = New System.Drawing.Point(128, 17)
        Me.DataChlorine.Name = "DataChlorine"
        Me.DataChlorine.Size = New System.Drawing.Size(70, 17)
        Me.DataChlorine.TabIndex = 1209
        Me.DataChlorine.Text = "0.0"
        Me.DataChlorine.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelChlorine
        '
        Me.LabelChlorine.BackColor = System.Drawing.Color.Transparent
        Me.LabelChlorine.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelChlorine.Location = New System.Drawing.Point(8, 17)
        Me.LabelChlorine.Name = "LabelChlorine"
        Me.LabelChlorine.Size = New System.Drawing.Size(120, 17)
        Me.LabelChlorine.TabIndex = 1204
        Me.LabelChlorine.Text = "Chlorine"
        Me.LabelChlorine.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelTemp
        '
        Me.LabelTemp.BackColor = System.Drawing.Color.Transparent
        Me.LabelTemp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTemp.Location = New System.Drawing.Point(8, 33)
        Me.LabelTemp.Name = "LabelTemp"
        Me.LabelTemp.Size = New System.Drawing.Size(120, 17)
        Me.LabelTemp.TabIndex = 1205
        Me.LabelTemp.Text = "Temperature"
        Me.LabelTemp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelFwVer
        '
        Me.LabelFwVer.BackColor = System.Drawing.Color.Transparent
        Me.LabelFwVer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFwVer.Location = New System.Drawing.Point(8, 129)
        Me.LabelFwVer.Name = "LabelFwVer"
        Me.LabelFwVer.Size = New System.Drawing.Size(120, 17)
        Me.LabelFwVer.TabIndex = 1206
        Me.LabelFwVer.Text = "Firm. Version"
        Me.LabelFwVer.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelnA
        '
        Me.LabelnA.BackColor = System.Drawing.Color.Transparent
        Me.LabelnA.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelnA.Location = New System.Drawing.Point(8, 49)
        Me.LabelnA.Name = "LabelnA"
        Me.LabelnA.Size = New System.Drawing.Size(120, 17)
        Me.LabelnA.TabIndex = 1208
        Me.LabelnA.Text = "Cell current"
        Me.LabelnA.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComStat
        '
        Me.ComStat.BackColor = System.Drawing.Color.Transparent
        Me.ComStat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComStat.ForeColor = System.Drawing.Color.White
        Me.ComStat.Location = New System.Drawing.Point(229, 209)
        Me.ComStat.Name = "ComStat"
        Me.ComStat.Size = New System.Drawing.Size(167, 31)
        Me.ComStat.TabIndex = 109
        '
        'PCircle
        '
        Me.PCircle.BackColor = System.Drawing.Color.Transparent
        Me.PCircle.CircleWeight = 5
        Me.PCircle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCircle.Location = New System.Drawing.Point(167, 190)
        Me.PCircle.Name = "PCircle"
        Me.PCircle.Percentage = 0
        Me.PCircle.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PCircle.RemainderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.PCircle.Size = New System.Drawing.Size(50, 50)
        Me.PCircle.TabIndex = 110
        '
        'ButEncender
        '
        Me.ButEncender.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ButEncender.BackgroundImage = CType(resources.GetObject("ButEncender.BackgroundImage"), System.Drawing.Image)
        Me.ButEncender.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButEncender.FlatAppearance.BorderSize = 0
        Me.ButEncender.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButEncender.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButEncender.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButEncender.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButEncender.Location = New System.Drawing.Point(166, 246)
        Me.ButEncender.Name = "ButEncender"
        Me.ButEncender.Size = New System.Drawing.Size(112, 40)
        Me.ButEncender.TabIndex = 1273
        Me.ButEncender.Text = "ON"
        Me.ButEncender.UseVisualStyleBackColor = False
        '
        'ButApagar
        '
        Me.ButApagar.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ButApagar.BackgroundImage = CType(resources.GetObject("ButApagar.BackgroundImage"), System.Drawing.Image)
        Me.ButApagar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButApagar.FlatAppearance.BorderSize = 0
        Me.ButApagar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButApagar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButApagar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButApagar.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButApagar.Location = New System.Drawing.Point(284, 246)
        Me.ButApagar.Name = "ButApagar"
        Me.ButApagar.Size = New System.Drawing.Size(112, 40)
        Me.ButApagar.TabIndex = 1274
        Me.ButApagar.Text = "OFF"
        Me.ButApagar.UseVisualStyleBackColor = False
        '
        'LedOn
        '
        Me.LedOn.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LedOn.Location = New System.Drawing.Point(603, 66)
        Me.LedOn.Name = "LedOn"
        Me.LedOn.Size = New System.Drawing.Size(20, 8)
        Me.LedOn.TabIndex = 1272
        '
        'LabelOn
        '
        Me.LabelOn.AutoSize = True
        Me.LabelOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelOn.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOn.Location = New System.Drawing.Point(573, 60)
        Me.LabelOn.Name = "LabelOn"
        Me.LabelOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelOn.Size = New System.Drawing.Size(28, 17)
        Me.LabelOn.TabIndex = 1271
        Me.LabelOn.Text = "ON"
        '
        'FrameCal
        '
        Me.FrameCal.BackColor = System.Drawing.Color.Transparent
        Me.FrameCal.BackgroundImage = CType(resources.GetObject("FrameCal.BackgroundImage"), System.Drawing.Image)
        Me.FrameCal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameCal.Controls.Add(Me.Button4)
        Me.FrameCal.Controls.Add(Me.Button3)
        Me.FrameCal.Controls.Add(Me.Button2)
        Me.FrameCal.Controls.Add(Me.Button1)
        Me.FrameCal.Controls.Add(Me.ButtonRstTurbi)
        Me.FrameCal.Controls.Add(Me.ButtonRstChl)
        Me.FrameCal.Controls.Add(Me.ButtonCalTurbi)
        Me.FrameCal.Controls.Add(Me.ButtonCalChl)
        Me.FrameCal.Controls.Add(Me.CalVal)
        Me.FrameCal.Controls.Add(Me.LabelCalVal)
        Me.FrameCal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameCal.ForeColor = System.Drawing.Color.White
        Me.FrameCal.Location = New System.Drawing.Point(634, 120)
        Me.FrameCal.Name = "FrameCal"
        Me.FrameCal.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameCal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameCal.Size = New System.Drawing.Size(513, 298)
        Me.FrameCal.TabIndex = 106
        Me.FrameCal.TabStop = False
        Me.FrameCal.Text = "Calibracion"
        '
        'ButtonRstTurbi
        '
        Me.ButtonRstTurbi.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ButtonRstTurbi.BackgroundImage = CType(resources.GetObject("ButtonRstTurbi.BackgroundImage"), System.Drawing.Image)
        Me.ButtonRstTurbi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonRstTurbi.FlatAppearance.BorderSize = 0
        Me.ButtonRstTurbi.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonRstTurbi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonRstTurbi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonRstTurbi.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRstTurbi.Location = New System.Drawing.Point(141, 246)
        Me.ButtonRstTurbi.Name = "ButtonRstTurbi"
        Me.ButtonRstTurbi.Size = New System.Drawing.Size(112, 40)
        Me.ButtonRstTurbi.TabIndex = 1283
        Me.ButtonRstTurbi.Text = "Reset Turbi."
        Me.ButtonRstTurbi.UseVisualStyleBackColor = False
        '
        'ButtonRstChl
        '
        Me.ButtonRstChl.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ButtonRstChl.BackgroundImage = CType(resources.GetObject("ButtonRstChl.BackgroundImage"), System.Drawing.Image)
        Me.ButtonRstChl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonRstChl.FlatAppearance.BorderSize = 0
        Me.ButtonRstChl.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonRstChl.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonRstChl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonRstChl.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRstChl.Location = New System.Drawing.Point(23, 246)
        Me.ButtonRstChl.Name = "ButtonRstChl"
        Me.ButtonRstChl.Size = New System.Drawing.Size(112, 40)
        Me.ButtonRstChl.TabIndex = 1282
        Me.ButtonRstChl.Text = "Reset Cloro"
        Me.ButtonRstChl.UseVisualStyleBackColor = False
        '
        'ButtonCalTurbi
        '
        Me.ButtonCalTurbi.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ButtonCalTurbi.BackgroundImage = CType(resources.GetObject("ButtonCalTurbi.BackgroundImage"), System.Drawing.Image)
        Me.ButtonCalTurbi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonCalTurbi.FlatAppearance.BorderSize = 0
        Me.ButtonCalTurbi.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonCalTurbi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonCalTurbi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCalTurbi.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCalTurbi.Location = New System.Drawing.Point(141, 200)
        Me.ButtonCalTurbi.Name = "ButtonCalTurbi"
        Me.ButtonCalTurbi.Size = New System.Drawing.Size(112, 40)
        Me.ButtonCalTurbi.TabIndex = 1281
        Me.ButtonCalTurbi.Text = "Cal. Turbidez"
        Me.ButtonCalTurbi.UseVisualStyleBackColor = False
        '
        'ButtonCalChl
        '
        Me.ButtonCalChl.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ButtonCalChl.BackgroundImage = CType(resources.GetObject("ButtonCalChl.BackgroundImage"), System.Drawing.Image)
        Me.ButtonCalChl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonCalChl.FlatAppearance.BorderSize = 0
        Me.ButtonCalChl.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonCalChl.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonCalChl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCalChl.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCalChl.Location = New System.Drawing.Point(23, 200)
        Me.ButtonCalChl.Name = "ButtonCalChl"
        Me.ButtonCalChl.Size = New System.Drawing.Size(112, 40)
        Me.ButtonCalChl.TabIndex = 1280
        Me.ButtonCalChl.Text = "Cal. Cloro"
        Me.ButtonCalChl.UseVisualStyleBackColor = False
        '
        'CalVal
        '
        Me.CalVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.CalVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CalVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalVal.ForeColor = System.Drawing.Color.White
        Me.CalVal.Location = New System.Drawing.Point(244, 130)
        Me.CalVal.MaxLength = 10
        Me.CalVal.Name = "CalVal"
        Me.CalVal.Size = New System.Drawing.Size(47, 23)
        Me.CalVal.TabIndex = 1278
        '
        'LabelCalVal
        '
        Me.LabelCalVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalVal.Location = New System.Drawing.Point(70, 134)
        Me.LabelCalVal.Name = "LabelCalVal"
        Me.LabelCalVal.Size = New System.Drawing.Size(173, 15)
        Me.LabelCalVal.TabIndex = 1279
        Me.LabelCalVal.Text = "Calibration value:"
        Me.LabelCalVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PatronLedApagado
        '
        Me.PatronLedApagado.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.PatronLedApagado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronLedApagado.Location = New System.Drawing.Point(720, 45)
        Me.PatronLedApagado.Name = "PatronLedApagado"
        Me.PatronLedApagado.Size = New System.Drawing.Size(20, 15)
        Me.PatronLedApagado.TabIndex = 108
        Me.PatronLedApagado.Visible = False
        '
        'PatronLedEncendido
        '
        Me.PatronLedEncendido.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.PatronLedEncendido.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronLedEncendido.Location = New System.Drawing.Point(720, 36)
        Me.PatronLedEncendido.Name = "PatronLedEncendido"
        Me.PatronLedEncendido.Size = New System.Drawing.Size(20, 15)
        Me.PatronLedEncendido.TabIndex = 107
        Me.PatronLedEncendido.Visible = False
        '
        'BackgroundWorkerComms
        '
        Me.BackgroundWorkerComms.WorkerReportsProgress = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'TimerComms
        '
        Me.TimerComms.Enabled = True
        '
        'LabelHidroline
        '
        Me.LabelHidroline.AutoEllipsis = True
        Me.LabelHidroline.BackColor = System.Drawing.Color.Transparent
        Me.LabelHidroline.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHidroline.ForeColor = System.Drawing.Color.White
        Me.LabelHidroline.Location = New System.Drawing.Point(2, 28)
        Me.LabelHidroline.Name = "LabelHidroline"
        Me.LabelHidroline.Size = New System.Drawing.Size(1199, 32)
        Me.LabelHidroline.TabIndex = 1203
        Me.LabelHidroline.Text = "HidroLine"
        Me.LabelHidroline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(259, 200)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 40)
        Me.Button1.TabIndex = 1284
        Me.Button1.Text = "Cal. pH"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(259, 246)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 40)
        Me.Button2.TabIndex = 1285
        Me.Button2.Text = "Reset pH"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(377, 200)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(112, 40)
        Me.Button3.TabIndex = 1286
        Me.Button3.Text = "Cal. Cond."
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(377, 246)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(112, 40)
        Me.Button4.TabIndex = 1287
        Me.Button4.Text = "Reset Cond."
        Me.Button4.UseVisualStyleBackColor = False
        '
        'HidroLine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 530)
        Me.Controls.Add(Me.LabelHidroline)
        Me.Controls.Add(Me.PatronLedApagado)
        Me.Controls.Add(Me.PatronLedEncendido)
        Me.Controls.Add(Me.FrameCal)
        Me.Controls.Add(Me.FrameRT)
        Me.Controls.Add(Me.LedOn)
        Me.Controls.Add(Me.LabelOn)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "HidroLine"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.FrameRT.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.FrameCl.ResumeLayout(False)
        Me.FrameCal.ResumeLayout(False)
        Me.FrameCal.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents FrameRT As System.Windows.Forms.GroupBox
    Public WithEvents FrameCal As System.Windows.Forms.GroupBox
    Friend WithEvents PatronLedApagado As System.Windows.Forms.Panel
    Friend WithEvents PatronLedEncendido As System.Windows.Forms.Panel
    Friend WithEvents LedOn As System.Windows.Forms.Panel
    Public WithEvents LabelOn As System.Windows.Forms.Label
    Friend WithEvents ButEncender As System.Windows.Forms.Button
    Friend WithEvents ButApagar As System.Windows.Forms.Button
    Friend WithEvents BackgroundWorkerComms As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TimerComms As System.Windows.Forms.Timer
    Friend WithEvents CalVal As System.Windows.Forms.TextBox
    Friend WithEvents LabelCalVal As System.Windows.Forms.Label
    Friend WithEvents ComStat As System.Windows.Forms.Label
    Friend WithEvents PCircle As UniversalConfigTool.ProgressCircle
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents UnitCheckFouling As System.Windows.Forms.Label
    Friend WithEvents DataCheckFouling As System.Windows.Forms.Label
    Friend WithEvents LabelCheckFouling As System.Windows.Forms.Label
    Friend WithEvents UnitCheckSignal As System.Windows.Forms.Label
    Friend WithEvents DataCheckSignal As System.Windows.Forms.Label
    Friend WithEvents DataCheckError As System.Windows.Forms.Label
    Friend WithEvents UnitCheckDry As System.Windows.Forms.Label
    Friend WithEvents DataCheckDry As System.Windows.Forms.Label
    Friend WithEvents UnitTurbiTemp As System.Windows.Forms.Label
    Friend WithEvents DataTurbiTemp As System.Windows.Forms.Label
    Friend WithEvents UnitTurbi As System.Windows.Forms.Label
    Friend WithEvents DataTurbi As System.Windows.Forms.Label
    Friend WithEvents LabelTurbi As System.Windows.Forms.Label
    Friend WithEvents LabelTurbiTemp As System.Windows.Forms.Label
    Friend WithEvents LabelCheckDry As System.Windows.Forms.Label
    Friend WithEvents LabelCheckError As System.Windows.Forms.Label
    Friend WithEvents LabelCheckSignal As System.Windows.Forms.Label
    Public WithEvents FrameCl As System.Windows.Forms.GroupBox
    Friend WithEvents DataHwVer As System.Windows.Forms.Label
    Friend WithEvents LabelHwVer As System.Windows.Forms.Label
    Friend WithEvents UnitnA As System.Windows.Forms.Label
    Friend WithEvents DatanA As System.Windows.Forms.Label
    Friend WithEvents DataFW As System.Windows.Forms.Label
    Friend WithEvents UnitTemp As System.Windows.Forms.Label
    Friend WithEvents DataTemp As System.Windows.Forms.Label
    Friend WithEvents UnitChlorine As System.Windows.Forms.Label
    Friend WithEvents DataChlorine As System.Windows.Forms.Label
    Friend WithEvents LabelChlorine As System.Windows.Forms.Label
    Friend WithEvents LabelTemp As System.Windows.Forms.Label
    Friend WithEvents LabelFwVer As System.Windows.Forms.Label
    Friend WithEvents LabelnA As System.Windows.Forms.Label
    Friend WithEvents DataELE As System.Windows.Forms.Label
    Friend WithEvents LabelELE As System.Windows.Forms.Label
    Friend WithEvents UnitELV As System.Windows.Forms.Label
    Friend WithEvents DataELV As System.Windows.Forms.Label
    Friend WithEvents LabelELV As System.Windows.Forms.Label
    Friend WithEvents LabelHidroline As System.Windows.Forms.Label
    Friend WithEvents DataSpan As System.Windows.Forms.Label
    Friend WithEvents LabelSpan As System.Windows.Forms.Label
    Friend WithEvents ButtonRstTurbi As System.Windows.Forms.Button
    Friend WithEvents ButtonRstChl As System.Windows.Forms.Button
    Friend WithEvents ButtonCalTurbi As System.Windows.Forms.Button
    Friend WithEvents ButtonCalChl As System.Windows.Forms.Button
    Friend WithEvents DataChlZero As System.Windows.Forms.Label
    Friend WithEvents LabelChlZero As System.Windows.Forms.Label
    Friend WithEvents DataCalDate As System.Windows.Forms.Label
    Friend WithEvents LabelDate As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button


End Class
End Namespace
