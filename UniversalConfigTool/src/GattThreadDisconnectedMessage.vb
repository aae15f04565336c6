' Wraps the integer disconnect reason in a GATT-thread message tagged with the disconnected ID,
' and exposes it through the read-only Reason property.
Imports wclCommon

Namespace UniversalConfigTool
  Public Class GattThreadDisconnectedMessage
    Inherits GattThreadMessage

    Private FReason As Integer

    Public Sub New(ByVal Reason As Integer)
      MyBase.New(MSG_ID_GATT_THREAD_DISCONNECTED)
      FReason = Reason
    End Sub

    Public ReadOnly Property Reason() As Integer
      Get
        Return FReason
      End Get
    End Property
  End Class

End Namespace
