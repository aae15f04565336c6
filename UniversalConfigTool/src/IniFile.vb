Namespace UniversalConfigTool
    ''' <summary>
    ''' Reads and writes the .hcf configuration files: INI text of "[SECTION]" headers and
    ''' "KEY=value" lines. Section and key names are matched without regard to case ("General" and
    ''' "GENERAL" are one section), and sections and keys keep the order in which they were added.
    ''' </summary>
    Public Class IniFile
        Private ReadOnly Sections As New List(Of KeyValuePair(Of String, List(Of String())))

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Reads FileName. Unless Merge is True, the keys held before are dropped first.
        ''' </summary>
        Public Sub Load(ByVal FileName As String, ByVal Merge As Boolean)
            If Not Merge Then Sections.Clear()
            Dim Section As String = ""
            For Each Line As String In IO.File.ReadAllLines(FileName)
                Dim t As String = Line.Trim()
                If t.StartsWith("[") AndAlso t.EndsWith("]") Then
                    Section = t.Substring(1, t.Length - 2)
                    FindSection(Section, True)
                ElseIf t <> "" AndAlso Not t.StartsWith(";") AndAlso t.Contains("=") Then
                    Dim p As Integer = Line.IndexOf("="c)
                    SetKeyValue(Line.Substring(p + 1), Section, Line.Substring(0, p).Trim())
                End If
            Next
        End Sub

        ''' <summary>
        ''' Writes every section and key to FileName, replacing the file.
        ''' </summary>
        Public Sub Save(ByVal FileName As String)
            Dim Lines As New List(Of String)
            For Each s In Sections
                Lines.Add("[" & s.Key & "]")
                For Each kv In s.Value
                    Lines.Add(kv(0) & "=" & kv(1))
                Next
                Lines.Add("")
            Next
            IO.File.WriteAllLines(FileName, Lines)
        End Sub

        ''' <summary>
        ''' The text stored under Section/Key, or "" when there is none.
        ''' </summary>
        Public Function GetKeyValue(ByVal Section As String, ByVal Key As String) As String
            Dim kv As String() = FindKey(FindSection(Section, False), Key, False)
            If kv Is Nothing Then Return ""
            Return kv(1)
        End Function

        ''' <summary>
        ''' Stores Value under Section/Key, adding either when missing. Numbers are written with "."
        ''' as the decimal point and in full, so that Val reads back the same value.
        ''' </summary>
        Public Sub SetKeyValue(ByVal Value As Object, ByVal Section As String, ByVal Key As String)
            Dim Text As String
            If TypeOf Value Is Single Then
                Text = CSng(Value).ToString("R", Globalization.CultureInfo.InvariantCulture)
            ElseIf TypeOf Value Is Double Then
                Text = CDbl(Value).ToString("R", Globalization.CultureInfo.InvariantCulture)
            ElseIf TypeOf Value Is IFormattable Then
                Text = CType(Value, IFormattable).ToString(Nothing, Globalization.CultureInfo.InvariantCulture)
            Else
                Text = If(Value Is Nothing, "", Value.ToString())
            End If
            FindKey(FindSection(Section, True), Key, True)(1) = Text
        End Sub

        Private Function FindSection(ByVal Section As String, ByVal Add As Boolean) As List(Of String())
            For Each s In Sections
                If String.Equals(s.Key, Section, StringComparison.OrdinalIgnoreCase) Then Return s.Value
            Next
            If Not Add Then Return Nothing
            Dim Keys As New List(Of String())
            Sections.Add(New KeyValuePair(Of String, List(Of String()))(Section, Keys))
            Return Keys
        End Function

        Private Function FindKey(ByVal Keys As List(Of String()), ByVal Key As String, ByVal Add As Boolean) As String()
            If Keys Is Nothing Then Return Nothing
            For Each kv In Keys
                If String.Equals(kv(0), Key, StringComparison.OrdinalIgnoreCase) Then Return kv
            Next
            If Not Add Then Return Nothing
            Dim NewKey As String() = {Key, ""}
            Keys.Add(NewKey)
            Return NewKey
        End Function
    End Class
End Namespace
