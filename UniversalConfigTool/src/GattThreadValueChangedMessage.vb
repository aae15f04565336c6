' Carries a value-changed notice: a 16-bit handle and its byte payload, both read back through
' read-only properties.
Imports wclCommon

Namespace UniversalConfigTool
  Public Class GattThreadValueChangedMessage
    Inherits GattThreadMessage

    Private FHandle As UShort
    Private FValue() As Byte

    Public Sub New(ByVal Handle As UShort, ByVal Value() As Byte)
      MyBase.New(MSG_ID_GATT_THREAD_VALUE_CHANGED)
      FHandle = Handle
      ' Only the array reference is stored, so later changes the sender makes to the same array
      ' show through Value.
      FValue = Value
    End Sub

    Public ReadOnly Property Handle() As UShort
      Get
        Return FHandle
      End Get
    End Property

    Public ReadOnly Property Value() As Byte()
      Get
        Return FValue
      End Get
    End Property

  End Class

End Namespace
