' Copies each Modbus entry's name into the subtitle of its matching navigation button, for indices
' zero up to the device's configured count.
Namespace UniversalConfigTool
Partial Public Class E_MODBUS
    Inherits System.Windows.Forms.Form

    Public Enum ComboMode
        MB_INT16
        MB_UINT16
        MB_INT32
        MB_UINT32
        MB_INT64
        MB_UINT64
        MB_FLOAT
        MB_DOUBLE
        MB_MAG8000_TOTAL
        MB_MAG8000_DATE
    End Enum



    Public Sub UpdateNavigationIndexName()
        Dim I As Int16
        ' With MaxMB of zero the loop runs no iterations.
        For I = 0 To CurrentDevice.MaxMB - 1
            ActualizarSubtituloBotonSubnavegacion(I)
        Next
    End Sub

    Private Sub ActualizarSubtituloBotonSubnavegacion(ByRef Index As Int16)
        Dim text As String = ""

        If MODBUSConf(Index).Nombre <> "" Then
            text = MODBUSConf(Index).Nombre
        Else
            text = ""
        End If

        ' The key is built from the index, so index 3 gives MODBUS_3subtitulo; an empty name sets
        ' an empty subtitle.
        Principal.cambiar_subtitulo_boton_subnavegacion("MODBUS_" & Index & "subtitulo", text)

    End Sub

End Class
End Namespace
