' Downloads a device's stored history, from a chosen date and time onward, into a CSV file on a
' background worker. The path button proposes a file name and fills Path. The start button checks
' the connection and path, copies the picked values into fields, locks the inputs and starts the
' worker. DoWork passes those fields and the shared Cancel flag to fComms.DownloadLogToCSV.
' RunWorkerCompleted reads Success and Cancel to choose the result text and unlocks the form.
Option Explicit On
Namespace UniversalConfigTool
Public Class Log
    Private Const TimeOut As Short = 10000
    Private StartFlag As Boolean
    Private Success As Boolean
    ''' <summary>
    ''' Cleared at the start of each DoWork run and read after completion to tell a stop requested
    ''' by the user apart from a failure.
    ''' </summary>
    Private Cancel As Boolean
    ''' <summary>
    ''' True only while DownloadLogToCSV is running, and this is what makes the start button act as
    ''' a stop button.
    ''' </summary>
    Private DownloadInProgress As Boolean
    Private DownloadPath As String
    Private DownloadDate As Date
    ''' <summary>
    ''' Used once by Log_Activated, which then clears it.
    ''' </summary>
    Private ResultShown As Boolean

    Public Sub New()
        InitializeComponent()
        AddHandler StarBut.Click, AddressOf StarBut_Click
    End Sub

    Private Sub Log_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadText()
    End Sub

#Region "CARGAR INFORMACION EN EL FORMULARIO"
    Public Sub LoadText()
        LabelFrom.Text = fLang.Translate("Descargar histórico desde:", -1)
        LabelPath.Text = fLang.Translate("Ruta de descarga:", -1)
        PathBut.Text = fLang.Translate("Buscar", -1)
        StarBut.Text = fLang.Translate("Iniciar", -1)
        Dim ListYN As New List(Of KeyValuePair(Of String, Integer))
        ListYN.Add(New KeyValuePair(Of String, Integer)("No", 0))
        ListYN.Add(New KeyValuePair(Of String, Integer)("Sí", 1))
    End Sub

    Public Sub LockForm(Lock As Boolean)
        ' The start button is left enabled on purpose so that it can serve as the stop control
        ' during a download.
        DatePicker.Enabled = Not (Lock)
        TimePicker.Enabled = Not (Lock)
        Path.Enabled = Not (Lock)
        PathBut.Enabled = Not (Lock)
    End Sub
#End Region

#Region "SOLICITAR RUTA DE ALMACENAMIENTO"

    ''' <summary>
    ''' Starts the download from the picked date and time into Path.Text; a second click while it
    ''' runs asks DownloadLogToCSV to stop.
    ''' </summary>
    Private Sub StarBut_Click(sender As Object, e As EventArgs)
        If DownloadInProgress Then
            Cancel = True
        ElseIf Not fComms.OnLine Then
            MsgBox(fLang.Translate("Debe iniciar la comunicación primero"), MsgBoxStyle.OkOnly, CurrentDevice.ModelName)
        ElseIf Path.Text = "" Then
            MsgBox(fLang.Translate("Debe seleccionar la ruta de descarga"), MsgBoxStyle.OkOnly, CurrentDevice.ModelName)
        Else
            ' Takes the date part of one picker and the time of day of the other, so a picked day
            ' plus a time of 14:30:00 gives that day at 14:30.
            DownloadDate = DatePicker.Value.Date + TimePicker.Value.TimeOfDay
            ' The worker reads these fields rather than the controls, which belong to the UI
            ' thread.
            DownloadPath = Path.Text
            LockForm(True)
            fPrincipal.habilitar_deshabilitar_navegacion(False)
            StarBut.Text = fLang.Translate("Detener", -1)
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            BackgroundWorkerDownload.RunWorkerAsync()
        End If
    End Sub

    ' *****************************************************************
    ' ***** SELECCIÓN RUTA DE DESCARGA
    ' *****************************************************************
    Private Sub LoaderBut_Click(sender As Object, e As EventArgs) Handles PathBut.Click
        ' Builds a name such as name_YYYYMMDD_HHMMSS, where each part is zero-padded, so hour 9
        ' becomes 09 while the year keeps all its digits.
        Dim FileName As String = CurrentDevice.Name & "_" &
                          Now.Year.ToString("00") & Now.Month.ToString("00") & Now.Day.ToString("00") & "_" &
                          Now.Hour.ToString("00") & Now.Minute.ToString("00") & Now.Second.ToString("00")
        CurrentFile = FreeFile()
        SaveFileDialog1.FileName = FileName
        SaveFileDialog1.Filter = fLang.Translate("Archivo CSV (*.csv)|*.csv|Todos los ficheros (*.*)|*.*", -1)
        SaveFileDialog1.FilterIndex = 1
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            ' Anotar la ruta del fichero de salida
            Path.Text = SaveFileDialog1.FileName
        End If
    End Sub

    ' ******************************************************************************
    ' ******************************************************************************
    ' ***** EXPORTACION DE HISTORICO DE MAGNITUDES A FICHERO CSV

    ' ******************************************************************************
    ' * Rutina principal de exportación
    ' ******************************************************************************
    Private Sub BackgroundWorkerDownload_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerDownload.DoWork
        Dim worker As System.ComponentModel.BackgroundWorker = CType(sender, System.ComponentModel.BackgroundWorker)

        Dim ZID As String = ""

        Success = False
        Cancel = False

        ' When CheckZID rejects the device ZID, the device name is used as the identifier instead.
        If CheckZID(CurrentDevice.ZID) Then
            ZID = CurrentDevice.ZID
        Else
            ZID = CurrentDevice.Name
        End If

        DownloadInProgress = True
        ' Blocks this worker thread until the download ends. The worker is passed so that progress
        ' reaches ProgressChanged.
        Success = fComms.DownloadLogToCSV(ZID, CurrentDevice.ModelName, DownloadDate, DownloadPath, worker, Cancel)
        DownloadInProgress = False

    End Sub

    Private Sub BackgroundWorkerDownload_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorkerDownload.ProgressChanged
        ' Mostrar progreso de progressbar
        If PCircle.Percentage <> e.ProgressPercentage Then
            ' The circle is only updated when the percentage has actually changed.
            PCircle.Percentage = e.ProgressPercentage
        End If
        ' UserState is treated as a text key for translation, and an empty state leaves the label
        ' as it was.
        If e.UserState <> "" Then LabelInfo.Text = fLang.Translate(CType(e.UserState, String), -1)
    End Sub

    Private Sub BackgroundWorkerDownload_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerDownload.RunWorkerCompleted
        ' Proceso completado
        If Success Then
            LabelInfo.Text = fLang.Translate("Descarga finalizada con exito", -1)
            PCircle.Percentage = 100
        Else
            If Cancel Then
                LabelInfo.Text = fLang.Translate("Descarga interrumpida por usuario", -1)
            Else
                LabelInfo.Text = fLang.Translate("¡Error!", -1)
            End If
            PCircle.Percentage = 0
        End If

        ' Also cleared here, so the button returns to start mode even if DoWork ended with an
        ' exception before clearing the flag.
        DownloadInProgress = False
        ResultShown = True
        StarBut.Text = fLang.Translate("Iniciar", -1)

        fPrincipal.habilitar_deshabilitar_navegacion(True)
        LockForm(False)
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub Log_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Inicialización del formulario
        If BackgroundWorkerDownload.IsBusy Then Exit Sub
        ' Skipped during a download because LoadText would reset the button text to Iniciar while
        ' it should read Detener.
        LoadText()
        ' Runs on every activation; a completion message is kept for the first one after it.
        If Not ResultShown Then LabelInfo.Text = fLang.Translate("Preparado", -1)
        ResultShown = False
    End Sub


#End Region

End Class
End Namespace
