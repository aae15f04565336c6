' Shows estimated monthly data use, battery life and two pie charts (energy and data split), all
' read from the values in ResourceUse. Loading selects the first alarm count, translates the fixed
' texts and builds the charts. Picking another alarm count stores that estimate, reruns
' CalcConfResourceUse and redraws, so GenerateChart can run many times on the same form. The
' caption bar and title label start a native window drag.
Namespace UniversalConfigTool
Public Class ResUsePieChart
    Private Sub ResUsePieChart_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When this changes the selection, Alarmas_SelectedIndexChanged runs here, recalculating
        ' and drawing before the GenerateChart call below, which draws again.
        Alarmas.SelectedIndex = 0
        LoadText()
        GenerateChart()
    End Sub
    Public Sub LoadText()
        'Codigo para traduccion de textos visibles
        Me.Text = fLang.Translate("Consumo Energía / Datos", -1)
        TituloVentana.Text = fLang.Translate("Consumo Energía / Datos", -1)
        LabelSetAlm.Text = fLang.Translate("Para una estimación mas completa añada el numero de alarmas por mes previsible:", -1)
        LabelDisclaimer.Text = fLang.Translate("La precisión de estas estimaciones es limitada, no se garantiza su resultado.", -1)
    End Sub
    Public Sub GenerateChart()
        ' The "0.0" format keeps one decimal, so 12.36 shows as "12.3" only if rounding gives it;
        ' 12.36 gives "12.4".
        LabelDataUse.Text = fLang.Translate("Consumo mensual de datos estimado:", -1) & " " & ResourceUse.TotalData.ToString("0.0") & " MB"
        ' The device ID decides how many battery figures appear: two labelled lines, one line with
        ' the second label blanked, or none at all.
        Select Case CurrentDevice.ID
            Case 10, 14
                LabelBL1.Text = fLang.Translate("Autonomía estimada pack simple:", -1) & " " & ResourceUse.BattLife1.ToString & fLang.Translate(" días", -1)
                LabelBL2.Text = fLang.Translate("Autonomía estimada pack doble:", -1) & " " & ResourceUse.BattLife2.ToString & fLang.Translate(" días", -1)
            Case 13, 18, 16
                LabelBL1.Text = fLang.Translate("Autonomía estimada:", -1) & " " & ResourceUse.BattLife1.ToString & fLang.Translate(" días", -1)
                LabelBL2.Text = ""
            Case 1 : ' Litio - BL
                LabelBL1.Text = fLang.Translate("Autonomía estimada pack litio:", -1) & " " & ResourceUse.BattLife1.ToString & fLang.Translate(" días", -1)
                LabelBL2.Text = fLang.Translate("Autonomía estimada pack alcalino:", -1) & " " & ResourceUse.BattLife2.ToString & fLang.Translate(" días", -1)
            Case 5
                LabelBL1.Text = fLang.Translate("Autonomía estimada:", -1) & " " & ResourceUse.BattLife1.ToString & fLang.Translate(" días", -1)
                LabelBL2.Text = ""
            Case Else
                LabelBL1.Text = ""
                LabelBL2.Text = ""
        End Select


        ' Codigo para las graficas de distribucion de energia

        PowerChart.Series.Clear()
        PowerChart.Titles.Clear()
        PowerChart.ChartAreas(0).BackColor = Color.Transparent
        PowerChart.Legends(0).BackColor = Color.Transparent
        PowerChart.Legends(0).Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        PowerChart.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True

        ' Non-battery devices get no power series or title, so after the clearing above this chart
        ' is left empty.
        If CurrentDevice.BatteryPowered Then

            With PowerChart.Titles.Add(fLang.Translate("Distribución consumo energético", -1))
                .ForeColor = Color.FromArgb(255, 255, 255)
                .BackColor = Color.FromArgb(45, 45, 45)
                .Font = New Font("Segoe UI", 11, FontStyle.Regular)
                .BorderColor = Color.Black
            End With

            PowerChart.Series.Add("Power")
            ' Only positive components are added, so zero parts leave no slice and no legend
            ' entry; if all are zero the pie has no points.
            If ResourceUse.CommsPower > 0 Then PowerChart.Series("Power").Points.AddXY(fLang.Translate("Comunicación", -1), ResourceUse.CommsPower)
            If ResourceUse.PresTranPower > 0 Then PowerChart.Series("Power").Points.AddXY(fLang.Translate("Registro transitorios", -1), ResourceUse.PresTranPower)
            If ResourceUse.AnalogPower > 0 Then PowerChart.Series("Power").Points.AddXY(fLang.Translate("Lectura E. Analógicas", -1), ResourceUse.AnalogPower)
            If ResourceUse.MODBUSPower > 0 Then PowerChart.Series("Power").Points.AddXY(fLang.Translate("Lectura E. MODBUS", -1), ResourceUse.MODBUSPower)
            If ResourceUse.OWPower > 0 Then PowerChart.Series("Power").Points.AddXY(fLang.Translate("Lectura sondas", -1), ResourceUse.OWPower)
            If ResourceUse.AlarmPower > 0 Then PowerChart.Series("Power").Points.AddXY(fLang.Translate("Trans. Alarmas", -1), ResourceUse.AlarmPower)
            If ResourceUse.OtherPower > 0 Then PowerChart.Series("Power").Points.AddXY(fLang.Translate("Otros", -1), ResourceUse.OtherPower)

            PowerChart.Series("Power").ChartType = DataVisualization.Charting.SeriesChartType.Pie
            ' #PERCENT shows each slice's share of the series total, so values 30 and 10 are
            ' labelled 75.00 % and 25.00 %; #VALX puts the translated X label in the legend.
            PowerChart.Series("Power").Label = "#PERCENT{0.00 %}"
            PowerChart.Series("Power").LegendText = "#VALX"
        End If
        ' Codigo para las graficas de distribucion de datos

        DataChart.Series.Clear()
        DataChart.Titles.Clear()

        ' The data chart is always built, whatever the power source, with the same look as the
        ' power chart.
        With DataChart.Titles.Add(fLang.Translate("Distribución consumo datos", -1))
            .ForeColor = Color.FromArgb(255, 255, 255)
            .BackColor = Color.FromArgb(45, 45, 45)
            .Font = New Font("Segoe UI", 11, FontStyle.Regular)
            .BorderColor = Color.Black
        End With

        DataChart.ChartAreas(0).BackColor = Color.Transparent
        DataChart.Legends(0).BackColor = Color.Transparent
        DataChart.Legends(0).Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        DataChart.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True

        DataChart.Series.Add("Data")
        ' As with power, only positive data components become slices.
        If ResourceUse.ZenrilinData > 0 Then DataChart.Series("Data").Points.AddXY(fLang.Translate("Conexiones a Zenrilin", -1), ResourceUse.ZenrilinData)
        If ResourceUse.LogData > 0 Then DataChart.Series("Data").Points.AddXY(fLang.Translate("Históricos", -1), ResourceUse.LogData)
        If ResourceUse.AlarmData > 0 Then DataChart.Series("Data").Points.AddXY(fLang.Translate("Alarmas", -1), ResourceUse.AlarmData)

        DataChart.Series("Data").ChartType = DataVisualization.Charting.SeriesChartType.Pie
        DataChart.Series("Data").Label = "#PERCENT{0.00 %}"
        DataChart.Series("Data").LegendText = "#VALX"

    End Sub


    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub Alarmas_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Alarmas.SelectedIndexChanged
        ' Val reads the leading number of the selected item's text and CInt converts it, so an
        ' item "5" gives 5 and text with no leading digits gives 0; the order matters because the
        ' calculation needs the new alarm estimate first.
        Call SetAlarmNumEstimation(CInt(Val(Alarmas.SelectedItem)))
        Call CalcConfResourceUse()
        GenerateChart()
    End Sub
    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs) Handles BtnCerrar.Click
        Me.Close()
    End Sub
    Private Sub BarraTituloVentana_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BarraTituloVentana.MouseDown
        ' Only a single left press starts a drag, so double clicks and other buttons are ignored.
        If e.Clicks = 1 AndAlso e.Button = Windows.Forms.MouseButtons.Left Then
            ' Releasing the mouse capture lets the window, not the control, take the next mouse
            ' input.
            BarraTituloVentana.Capture = False
            ' Sending a non-client left-button-down with the caption hit code makes Windows handle
            ' the press as if it were on a title bar and begin moving the form.
            Dim msgc As Message = Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
            Me.DefWndProc(msgc)
        End If
    End Sub

    ''' <summary>
    ''' Same drag handling as the caption bar, so pressing on the title text also moves the window.
    ''' </summary>
    Private Sub TituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles TituloVentana.MouseDown
        If e.Clicks = 1 AndAlso e.Button = Windows.Forms.MouseButtons.Left Then
            TituloVentana.Capture = False
            Dim msgc As Message = Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
            Me.DefWndProc(msgc)
        End If
    End Sub

End Class
End Namespace
