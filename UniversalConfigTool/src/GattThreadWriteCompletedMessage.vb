' Wraps the integer result of a finished write in a GATT-thread message tagged with the
' write-completed ID, read back through Result.
Imports wclCommon

Namespace UniversalConfigTool
  Public Class GattThreadWriteCompletedMessage
    Inherits GattThreadMessage

    Private FResult As Integer

    Public Sub New(ByVal Result As Integer)
      MyBase.New(MSG_ID_GATT_THREAD_WRITE_COMPLETED)
      FResult = Result
    End Sub

    Public ReadOnly Property Result() As Integer
      Get
        Return FResult
      End Get
    End Property
  End Class

End Namespace
