' Stand-in of the controller: the device state and the request table. The state lives in the
' profile file (sections of "key=value" or plain lines); the file is read again when someone edits
' it and written back when the program changes the device (name, clock, password, configuration).
' Request handlers are methods of this partial class marked <Request("prefix")> (framed payloads)
' or <RawLine("prefix")> (unframed lines); any file of the project can add more.
Imports System.IO
Imports System.Reflection

Namespace DeviceStandIn
    <AttributeUsage(AttributeTargets.Method, AllowMultiple:=True)>
    Public Class RequestAttribute
        Inherits Attribute
        Public ReadOnly Prefix As String
        Public Sub New(prefix As String)
            Me.Prefix = prefix
        End Sub
    End Class

    <AttributeUsage(AttributeTargets.Method, AllowMultiple:=True)>
    Public Class RawLineAttribute
        Inherits Attribute
        Public ReadOnly Prefix As String
        Public Sub New(prefix As String)
            Me.Prefix = prefix
        End Sub
    End Class

    Public Delegate Sub Handler(ln As Link, p As String)

    Partial Public Class Device
        Public ReadOnly ProfilePath As String
        Public ReadOnly ScriptPath As String
        Private profileLines As New List(Of String)
        Private loadedStamp As DateTime
        Private ReadOnly framed As New Dictionary(Of String, Handler)
        Private ReadOnly raw As New Dictionary(Of String, Handler)
        Private ReadOnly gate As New Object

        Public Sub New(profilePath As String, scriptPath As String)
            Me.ProfilePath = profilePath
            Me.ScriptPath = scriptPath
            For Each m In GetType(Device).GetMethods(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
                For Each a As RequestAttribute In m.GetCustomAttributes(GetType(RequestAttribute), False)
                    framed.Add(a.Prefix, CType([Delegate].CreateDelegate(GetType(Handler), Me, m), Handler))
                Next
                For Each a As RawLineAttribute In m.GetCustomAttributes(GetType(RawLineAttribute), False)
                    raw.Add(a.Prefix, CType([Delegate].CreateDelegate(GetType(Handler), Me, m), Handler))
                Next
            Next
            Load()
        End Sub

        ''' <summary>Longest registered prefix of the payload, or Nothing.</summary>
        Private Shared Function Find(table As Dictionary(Of String, Handler), p As String) As Handler
            Dim best As String = Nothing
            For Each k In table.Keys
                If p.StartsWith(k, StringComparison.Ordinal) AndAlso (best Is Nothing OrElse k.Length > best.Length) Then best = k
            Next
            Return If(best Is Nothing, Nothing, table(best))
        End Function

        Public Sub Dispatch(ln As Link, p As String)
            SyncLock gate
                ReloadIfEdited()
                Dim h = Find(framed, p)
                If h IsNot Nothing Then
                    h(ln, p)
                ElseIf p = "FF" Then
                    ' A new connection starts with FF; the access password is asked again.
                    StartSession(ln)
                ElseIf p.Length >= 2 Then
                    ' Unknown request: the bare complement opcode, so that a batch keeps its order.
                    Dim op As Integer
                    If Integer.TryParse(p.Substring(0, 2), Globalization.NumberStyles.HexNumber, Nothing, op) Then ln.Reply((255 - op).ToString("X2"))
                End If
            End SyncLock
        End Sub

        Public Sub DispatchRaw(ln As Link, text As String)
            SyncLock gate
                ReloadIfEdited()
                Dim t = text.TrimStart("+"c, " "c)
                Dim h = Find(raw, t.ToUpperInvariant())
                If h IsNot Nothing Then h(ln, t)
            End SyncLock
        End Sub

        Public Sub StartSession(ln As Link)
            ln.Unlocked = False
        End Sub

#Region "Profile"
        Private Sub Load()
            profileLines = New List(Of String)(File.ReadAllLines(ProfilePath))
            loadedStamp = File.GetLastWriteTimeUtc(ProfilePath)
        End Sub

        Private Sub ReloadIfEdited()
            If File.GetLastWriteTimeUtc(ProfilePath) <> loadedStamp Then
                Console.WriteLine("stand-in: profile edited, reloading")
                Load()
            End If
        End Sub

        Public Sub Save()
            File.WriteAllLines(ProfilePath, profileLines)
            loadedStamp = File.GetLastWriteTimeUtc(ProfilePath)
        End Sub

        ' Index range [first, last) of the content lines of a section; first = -1 if it is missing.
        Private Sub SectionRange(section As String, ByRef first As Integer, ByRef last As Integer)
            first = -1
            last = profileLines.Count
            For k = 0 To profileLines.Count - 1
                Dim t = profileLines(k).Trim()
                If t.StartsWith("[") Then
                    If first >= 0 Then last = k : Return
                    If String.Equals(t, "[" & section & "]", StringComparison.OrdinalIgnoreCase) Then first = k + 1
                End If
            Next
        End Sub

        ''' <summary>Content lines of a section, without comments (";") and blank lines.</summary>
        Public Function Lines(section As String) As List(Of String)
            Dim res As New List(Of String)
            Dim first, last As Integer
            SectionRange(section, first, last)
            If first < 0 Then Return res
            For k = first To last - 1
                Dim t = profileLines(k).Trim()
                If t <> "" AndAlso Not t.StartsWith(";") Then res.Add(t)
            Next
            Return res
        End Function

        ''' <summary>Replaces the content lines of a section (comments and blank lines stay).</summary>
        Public Sub SetLines(section As String, newLines As IEnumerable(Of String))
            Dim first, last As Integer
            SectionRange(section, first, last)
            If first < 0 Then
                profileLines.Add("[" & section & "]")
                profileLines.AddRange(newLines)
            Else
                For k = last - 1 To first Step -1
                    Dim t = profileLines(k).Trim()
                    If t <> "" AndAlso Not t.StartsWith(";") Then profileLines.RemoveAt(k)
                Next
                SectionRange(section, first, last)
                Dim at = last
                While at > first AndAlso profileLines(at - 1).Trim() = ""
                    at -= 1
                End While
                profileLines.InsertRange(at, newLines)
            End If
            Save()
        End Sub

        ''' <summary>Value of "key=value" in a section (text after the first "="), or def.</summary>
        Public Function GetValue(section As String, key As String, Optional def As String = "") As String
            For Each t In Lines(section)
                Dim eq = t.IndexOf("="c)
                If eq > 0 AndAlso String.Equals(t.Substring(0, eq).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return t.Substring(eq + 1).Trim()
            Next
            Return def
        End Function

        Public Sub SetValue(section As String, key As String, value As String)
            Dim first, last As Integer
            SectionRange(section, first, last)
            If first >= 0 Then
                For k = first To last - 1
                    Dim t = profileLines(k).Trim()
                    Dim eq = t.IndexOf("="c)
                    If eq > 0 AndAlso Not t.StartsWith(";") AndAlso String.Equals(t.Substring(0, eq).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                        profileLines(k) = key & "=" & value
                        Save()
                        Return
                    End If
                Next
            End If
            Dim l = Lines(section)
            l.Add(key & "=" & value)
            SetLines(section, l)
        End Sub
#End Region
    End Class
End Namespace
