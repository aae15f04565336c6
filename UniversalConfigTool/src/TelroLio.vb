' Edits the cathodic protection settings held in DQAConf: OFF time, sample rate and the
' shunt-voltage-to-amps coefficient. Load fills both combos with fixed choices, and LoadData then
' maps the DQAConf values onto combo positions and the ratio text. SaveData copies the controls
' back into DQAConf, and SaveConf writes DQAConf to the DQA section of an IniFile. RestoreConf
' reads that section from CurrentInifile and redisplays it. While the form is active, a timer
' keeps passing the ratio box to BoxError.
Namespace UniversalConfigTool
Public Class TelroLio

    Private Sub TelroLio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The item order must match the Select Case in LoadData, where index 0..2 stands for 1..3.
        ComboT_OFF.Items.Clear()
        ComboT_OFF.Items.Add("1")
        ComboT_OFF.Items.Add("2")
        ComboT_OFF.Items.Add("3")
        ComboT_OFF.SelectedIndex = 0

        ComboSamples.Items.Clear()
        ' The positions 0..4 are the 3, 5, 10, 20 and 30 cases in LoadData, so both places must
        ' change together.
        ComboSamples.Items.Add("3")
        ComboSamples.Items.Add("5")
        ComboSamples.Items.Add("10")
        ComboSamples.Items.Add("20")
        ComboSamples.Items.Add("30")
        ComboSamples.SelectedIndex = 0

        LoadText()
    End Sub

    Public Sub LoadText()
        Titulo.Text = fLang.Translate("Proteccion catodica", -1)
        FrameOff.Text = fLang.Translate("Configuración medidas OFF", -1)
        LabelOff.Text = "T_OFF:"
        LabelFreq.Text = fLang.Translate("Frecuencia de muestreo:", -1)
        FrameRatio.Text = fLang.Translate("Conversion voltaje shunt / amperios", -1)
        LabelRatio.Text = fLang.Translate("Coeficiente:", -1)
    End Sub

    Public Sub Clear()
        ComboT_OFF.SelectedIndex = 0
        ComboSamples.SelectedIndex = 0
        LoadData()
    End Sub

    Public Sub LoadData()
        Select Case DQAConf.OffTime
            Case 1
                ComboT_OFF.SelectedIndex = 0
            Case 2
                ComboT_OFF.SelectedIndex = 1
            Case 3
                ComboT_OFF.SelectedIndex = 2
            ' Any other value, such as 0 from Val on a missing key, shows "1" and rewrites DQAConf
            ' so the stored value matches the display.
            Case Else
                ComboT_OFF.SelectedIndex = 0
                DQAConf.OffTime = 1
        End Select

        Select Case DQAConf.SampleRate
            Case 3
                ComboSamples.SelectedIndex = 0
            Case 5
                ComboSamples.SelectedIndex = 1
            Case 10
                ComboSamples.SelectedIndex = 2
            Case 20
                ComboSamples.SelectedIndex = 3
            Case 30
                ComboSamples.SelectedIndex = 4
            Case Else
                ComboSamples.SelectedIndex = 0
                DQAConf.SampleRate = 3
        End Select

        TextRatio.Text = MyStr(DQAConf.Aux1Ratio)
    End Sub

    Public Sub SaveData()
        On Error Resume Next
        ' SelectedItem is a string such as "2" that is converted implicitly; with Resume Next, a
        ' failed assignment keeps the previous value.
        DQAConf.OffTime = ComboT_OFF.SelectedItem
        DQAConf.SampleRate = ComboSamples.SelectedItem
        ' Val always reads a dot as the decimal point and stops at the first character it cannot
        ' parse, so "1.5x" gives 1.5.
        DQAConf.Aux1Ratio = Val(TextRatio.Text)
    End Sub

    Public Sub SaveConf(ByRef ini As IniFile)
        ini.SetKeyValue(DQAConf.OffTime, "DQA", "OFFTIME")
        ini.SetKeyValue(DQAConf.SampleRate, "DQA", "SAMPLERATE")
        ' The comma is turned into a dot so that Val in RestoreConf can read the value back; for
        ' example "0,25" is saved as "0.25".
        ini.SetKeyValue(DQAConf.Aux1Ratio.ToString.Replace(",", "."), "DQA", "AUX1RATIO")
    End Sub

    Public Sub RestoreConf()
        Clear()
        DQAConf.OffTime = Val(CurrentInifile.GetKeyValue("DQA", "OFFTIME"))
        DQAConf.SampleRate = Val(CurrentInifile.GetKeyValue("DQA", "SAMPLERATE"))
        DQAConf.Aux1Ratio = Val(CurrentInifile.GetKeyValue("DQA", "AUX1RATIO"))
        LoadData()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        BoxError(TextRatio, "float") 'comprobar errores
        Timer1.Enabled = True
    End Sub

    Private Sub TelroLio_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Checking runs only while the form is active and stops on Deactivate.
        Timer1.Enabled = True
    End Sub

    Private Sub TelroLio_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Timer1.Enabled = False
    End Sub

End Class
End Namespace
