' Carries the integer error code of a connect attempt in a GATT-thread message whose ID marks it
' as the connected notice.
Imports wclCommon

Namespace UniversalConfigTool
  Public Class GattThreadConnectedMessage
    Inherits GattThreadMessage

    Private FError As Integer

    Public Sub New(ByVal [Error] As Integer)
      MyBase.New(MSG_ID_GATT_THREAD_CONNECTED)
      FError = [Error]
    End Sub

    Public ReadOnly Property [Error]() As Integer
      Get
        Return FError
      End Get
    End Property
  End Class

End Namespace
