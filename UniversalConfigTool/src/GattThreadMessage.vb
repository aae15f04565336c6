' Base for the messages in the GATT-thread category: subclasses pass only their ID, and the
' constructor adds category 201 when it hands both to the wclCommon message base.
Imports wclCommon

Namespace UniversalConfigTool
  Public MustInherit Class GattThreadMessage
    Inherits wclMessage

    Public Const MSG_CAT_GATT_THREAD As Integer = 201

    Public Const MSG_ID_GATT_THREAD_BASE As Integer = 1
    Public Const MSG_ID_GATT_THREAD_CONNECTED As Integer = 2
    Public Const MSG_ID_GATT_THREAD_DISCONNECTED As Integer = 3
    Public Const MSG_ID_GATT_THREAD_VALUE_CHANGED As Integer = 4
    Public Const MSG_ID_GATT_THREAD_WRITE_COMPLETED As Integer = 5

    Public Sub New(ByVal Id As Byte)
      MyBase.New(Id, MSG_CAT_GATT_THREAD)
    End Sub
  End Class

End Namespace
