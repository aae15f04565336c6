' Exports a station's downloaded history log to a CSV file. DownloadLogToCSV fetches the records
' under the CommsSem lock and pivots them with generarDataSetHistorico_a_partir_bloque_historicos
' into a table with one row per timestamp and one column per channel. It then renames the channel
' columns to display labels and streams the table through DataTableToCSV. The file is written in
' ISO-8859-1 with the current culture's list separator. After writing, the last row's timestamp is
' stored per station with SaveSetting.
Imports System.IO
Imports System.Globalization
Namespace UniversalConfigTool
Partial Public Class Comms
    Inherits System.Windows.Forms.Form

#Region "Variables"
#End Region

    ''' <summary>
    ''' Downloads ALL register logs and stores them in a CSV file.
    ''' </summary>
    Public Function DownloadLogToCSV(ByRef Estacion As String, ByRef Modelo As String, ByRef Fecha As Date, RutaDondeGuardarCSV As String, W As System.ComponentModel.BackgroundWorker, ByRef Cancel As Boolean) As Boolean
        Dim no_se_escribieron_historicos As Boolean = False
        Dim bloque_historicos As List(Of TPHistor)
        Dim retorno As DataSet

        ' CommsSem is waited on and released as a mutex so only one thread talks to the device
        ' during the download; Cancel is checked only after the lock is released.
        CommsSem.WaitOne()
        bloque_historicos = DownloadLog2G(Estacion, Modelo, Fecha, no_se_escribieron_historicos, "", Nothing, Nothing, W, Cancel)
        CommsSem.ReleaseMutex()

        If Cancel Then Return False

        Dim RutaArchivoCSV As String = RutaDondeGuardarCSV

        retorno = generarDataSetHistorico_a_partir_bloque_historicos(bloque_historicos)

        '==========================================================
        Dim ArrayTemp4Historic_labels As New List(Of Short)
        ' Columns 0 and 1 hold the timestamp and reason, so channel columns start at 2. Their
        ' names are channel codes that CShort parses. The list is taken before the columns are
        ' renamed below, so the raw codes are still available for the first file line.
        For I = 2 To retorno.Tables("Historicos").Columns.Count - 1
            ArrayTemp4Historic_labels.Add(CShort(retorno.Tables("Historicos").Columns(I).ColumnName))
        Next


        Dim writer As StreamWriter = New StreamWriter(RutaArchivoCSV, False, System.Text.Encoding.GetEncoding("iso-8859-1"))

        ' The list separator follows the user's culture, for example ';' where ',' is the decimal
        ' mark, matching the culture-formatted numbers DataTableToCSV writes.
        Dim Sep As String = CultureInfo.CurrentCulture.TextInfo.ListSeparator
        Dim RCHR_Q As String = """"

        Dim lista_cabeceras As New List(Of String)


        ' CAMBIAMOS LA CABECERA (NOMBRES DE COLUMNAS) QUE VIENEN EN FORMATO 
        ' "S1" POR LOS TEXTOS DE LOS CANALES DE NUESTRO IDIOMA. 
        '==================================
        For Each code As Short In ArrayTemp4Historic_labels
            Try
                ' IndexOf takes a column name, so the Short code is converted to its text. If the
                ' label lookup or the rename throws, for example because another column already
                ' uses that label, the exception is swallowed and the column keeps its numeric
                ' code.
                retorno.Tables("Historicos").Columns(retorno.Tables("Historicos").Columns.IndexOf(code)).ColumnName = ChanelIdToLabel(code)
            Catch ex As Exception

            End Try

        Next
        ' The last-date step reads this column by its position, so it finds it whatever text
        ' the translation gives.
        retorno.Tables("Historicos").Columns(0).ColumnName = fLang.Translate("Fecha/Hora")
        retorno.Tables("Historicos").Columns(1).ColumnName = fLang.Translate("Motivo")
        ' The first file line holds the quoted station and a quoted "0", then the raw channel
        ' codes joined with commas regardless of Sep; with ';' as separator it reads like
        ' "ST1";"0";3,7,12.
        writer.WriteLine(RCHR_Q & Estacion & RCHR_Q & Sep & RCHR_Q & "0" & RCHR_Q & Sep & String.Join(",", ArrayTemp4Historic_labels.Select(Function(x) x.ToString).ToArray))
        '==================================

        If retorno.Tables.Count > 0 Then
            Call DataTableToCSV(retorno.Tables("Historicos"), writer)


            ' GUARDAMOS CON EL NOMBRE DE ESTACIÓN EN EL REGISTRO DEL SISTEMA LA FECHA DEL 
            ' ÚLTIMO DATO DESCARGADO
            '================================================================
            Try
                Dim fecha_ultimo_historico As Date
                ' The last row is the last timestamp in record order; with an empty table Rows(-1)
                ' throws and the catch leaves the stored date unchanged.
                fecha_ultimo_historico = retorno.Tables("Historicos").Rows(retorno.Tables("Historicos").Rows.Count - 1)(0)
                ' The date is stored without milliseconds, and the escaped separators keep '/' and
                ' ':' literal whatever the culture.
                SaveSetting("Raltefen", "USB2Zenrilin", "FechaUltimoHistorico" & Estacion, fecha_ultimo_historico.ToString("dd\/MM\/yyyy HH\:mm\:ss"))
            Catch ex As Exception

            End Try
            '================================================================
        End If

        writer.Flush()

        writer.Close()

        ' Returns the flag handed to DownloadLog2G, which starts False; the CSV writing does not
        ' change it.
        Return no_se_escribieron_historicos

    End Function


    ''' <summary>
    ''' Pivots the flat record list into the Historicos table. Consecutive records sharing a RegTime
    ''' fill one row, each new Channel adds a Single column named after it, and a change of RegTime
    ''' starts a new row. For example, (t1,ch3),(t1,ch7),(t2,ch3) gives row 0 = t1 with ch3 and ch7,
    ''' and row 1 = t2 with ch3. Any exception is swallowed and the partly filled DataSet is
    ''' returned.
    ''' </summary>
    Private Function generarDataSetHistorico_a_partir_bloque_historicos(ByRef bloque_historicos As List(Of TPHistor), Optional DataSetCSV_anterior As DataSet = Nothing) As DataSet

        '' UtilizandO TABLAS EN DATASET
        ''==================================================================

        Dim DataSetCSV As New DataSet
        Try
            Dim rowOffset As Integer
            Dim mismo_registro_id As Boolean


            rowOffset = 0

            mismo_registro_id = False


            If DataSetCSV_anterior Is Nothing Then
                DataSetCSV.Tables.Add("Historicos")
                DataSetCSV.Tables("Historicos").Columns.Add("Fecha/Hora", System.Type.GetType("System.DateTime"))
                DataSetCSV.Tables("Historicos").Columns.Add("Motivo", System.Type.GetType("System.String"))
            Else

                ' Passing an earlier DataSet appends to it: rowOffset points at its last row and
                ' the flag is set so the next record opens a new row.
                DataSetCSV = DataSetCSV_anterior
                rowOffset = DataSetCSV.Tables("Historicos").Rows.Count - 1
                mismo_registro_id = True


            End If

            DataSetCSV.Tables("Historicos").BeginLoadData()

            For yy = 0 To bloque_historicos.Count - 1

                If Not (DataSetCSV.Tables("Historicos").Columns.Contains(bloque_historicos(yy).Channel)) Then
                    DataSetCSV.Tables("Historicos").Columns.Add(bloque_historicos(yy).Channel, System.Type.GetType("System.Single"))
                End If


                ' For a new DataSet, HasChanges is False only until the first row is added, so the
                ' first record creates row 0. After that, each record's RegTime is compared with
                ' the current row's timestamp.
                If DataSetCSV.HasChanges Then

                    If DataSetCSV.Tables("Historicos").Rows(rowOffset)(0) <> bloque_historicos(yy).RegTime Then

                        mismo_registro_id = True
                    End If

                Else

                    DataSetCSV.Tables("Historicos").Rows.Add(New Object() {bloque_historicos(yy).RegTime, MotivoToString(bloque_historicos(yy).Reason)})
                End If


                If mismo_registro_id Then
                    rowOffset += 1
                    DataSetCSV.Tables("Historicos").Rows.Add(New Object() {bloque_historicos(yy).RegTime, MotivoToString(bloque_historicos(yy).Reason)})

                    mismo_registro_id = False
                End If



                ' Data is stored as text and the Single column converts it. The cell belongs to
                ' the current timestamp's row, so a repeated channel at the same time overwrites
                ' the earlier value.
                DataSetCSV.Tables("Historicos").Rows(rowOffset).Item(DataSetCSV.Tables("Historicos").Columns.IndexOf(bloque_historicos(yy).Channel)) = CStr(bloque_historicos(yy).Data)

            Next

            DataSetCSV.Tables("Historicos").EndLoadData()

        Catch ex As Exception

        End Try

        Return DataSetCSV

    End Function


    ''' <summary>
    ''' Writes a header line of quoted column names, then one line per row, with every field quoted
    ''' and separated by the culture's list separator. Any exception stops writing silently, keeping
    ''' the lines already written.
    ''' </summary>
    Public Sub DataTableToCSV(ByVal table As DataTable, ByRef writer As TextWriter)

        Dim Sep As String = CultureInfo.CurrentCulture.TextInfo.ListSeparator
        Dim RCHR_Q As String = """"


        Try

            ' first write a line with the columns name
            Dim sep_writer As String = ""
            Dim builder As New Text.StringBuilder
            For Each col As DataColumn In table.Columns
                builder.Append(sep_writer).Append(RCHR_Q).Append(col.ColumnName).Append(RCHR_Q)
                sep_writer = Sep
            Next
            writer.WriteLine(builder.ToString())
            Dim tipo_datetime As Type = Now.GetType()
            Dim tipo_float As Type = New Single().GetType()
            Dim rowValue As Single

            ' then write all the rows
            For Each row As DataRow In table.Rows
                sep_writer = ""
                builder = New Text.StringBuilder
                For Each col As DataColumn In table.Columns
                    ' Non-null Singles use '0.###' in the current culture, so 12.3456 becomes
                    ' "12.346" and 5 becomes "5". A null Single falls through to the last branch
                    ' and writes an empty quoted field.
                    If col.DataType Is tipo_float And IsDBNull(row(col.ColumnName)) = False Then
                        rowValue = row(col.ColumnName)

                        builder.Append(sep_writer).Append(RCHR_Q).Append(rowValue.ToString("0.###")).Append(RCHR_Q)
                    ElseIf col.DataType Is tipo_datetime Then
                        ' FFF prints milliseconds without trailing zeros, so .500 prints as .5.
                        builder.Append(sep_writer).Append(RCHR_Q).Append(CDate(row(col.ColumnName)).ToString("dd\/MM\/yyyy HH\:mm\:ss.FFF")).Append(RCHR_Q)
                    Else
                        ' A CR-LF inside text, such as the reason, is replaced by '. ' so each
                        ' record stays on one CSV line.
                        builder.Append(sep_writer).Append(RCHR_Q).Append(row(col.ColumnName).ToString.Replace(vbCrLf, ". ")).Append(RCHR_Q)
                    End If
                    sep_writer = Sep
                Next
                writer.WriteLine(builder.ToString())

            Next

        Catch ex As Exception

        End Try

    End Sub

End Class

End Namespace
