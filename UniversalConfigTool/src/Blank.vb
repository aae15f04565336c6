' Declares a public class with no members, fields or behavior.
Namespace UniversalConfigTool
Public Class Blank

End Class
End Namespace
