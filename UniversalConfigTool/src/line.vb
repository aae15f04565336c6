' Declares an empty public class named line, which has no members.
Namespace UniversalConfigTool
Public Class line
End Class
End Namespace
