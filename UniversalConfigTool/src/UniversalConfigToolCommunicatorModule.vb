' Declares a delegate signature for handlers receiving the sender and an integer reason.
Namespace UniversalConfigTool

Public Delegate Sub DisconnectedEvent(ByVal Sender As Object, ByVal Reason As Integer)
End Namespace
