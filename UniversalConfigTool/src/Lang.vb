' Loads translations from lang_pack.txt beside the executable and translates strings by a language
' code. Init must run first: until it sets DictLoaded, Translate returns its input unchanged. Any
' text Translate does not find is added to the dictionary and appended to the file, so later runs
' will find it.
Namespace UniversalConfigTool
Public Class Lang
    Public LangSel As Short
    Public Const SPANISH As Short = 1
    Public Const ENGLISH As Short = 2
    Dim Idiom As New List(Of String)
    Dim Diccionario_traducciones As New Dictionary(Of String, String())
    Dim DictLoaded As Boolean
    Public Function Init() As Boolean
        Dim Lines() As String = System.IO.File.ReadAllLines(My.Application.Info.DirectoryPath & "\lang_pack.txt", System.Text.Encoding.UTF8)
        For Each Line As String In Lines
            If Line.StartsWith("{") Then
                Try
                    ' For "{Hola}{Hello}", the last "}" is cut and every "{" is removed, leaving
                    ' "Hola}Hello", which splits into {"Hola","Hello"}. Segment 0 is the key.
                    Dim Sentences() As String = Line.Remove(Line.LastIndexOf("}")).Replace("{", "").Split("}"c)

                    ' A duplicate key or a malformed line throws here, and the empty Catch skips
                    ' that line.
                    Diccionario_traducciones.Add(Sentences(0), Sentences)
                Catch ex As Exception

                End Try
            End If
        Next
        DictLoaded = True
        If Diccionario_traducciones.Count > 0 Then
        With Diccionario_traducciones.First
            If .Value.Count > 0 Then
                With Diccionario_traducciones.First
                    For Each Opciones As String In .Value
                        Idiom.Add(Opciones)
                    Next
                End With
            End If
        End With
        End If

        Return True
    End Function
    Public Function Translate(ByRef Text As String, Optional CodigoIdioma As Short = -1) As String
        On Error GoTo falla
        If CodigoIdioma = -1 Then
            CodigoIdioma = LangSel
        End If

        ' Language codes are 1-based positions in the segment array, so SPANISH (1) picks the key
        ' itself and ENGLISH (2) picks segment 1.
        If DictLoaded AndAlso CodigoIdioma > 0 Then
            If Diccionario_traducciones.ContainsKey(Text) Then
                If Diccionario_traducciones(Text).Count() >= CodigoIdioma Then
                    Translate = Diccionario_traducciones(Text)(CodigoIdioma - 1)
                    If Translate = "" Then Translate = Diccionario_traducciones(Text)(1)
                    If Translate = "" Then Translate = Text
                Else
                    ' If an entry has only its key, index 1 throws, and falla returns Text
                    ' unchanged.
                    Translate = Diccionario_traducciones(Text)(1)
                    If Translate = "" Then Translate = Text
                End If
            Else
                Translate = Text
                AddNewEntry(Text)
            End If
        Else
            Translate = Text
        End If
        ' The file stores line breaks as literal \r and \n, as AddNewEntry writes them, so they
        ' are turned back into control characters here.
        Translate = Translate.Replace("\r", vbCr)
        Return Translate.Replace("\n", vbLf)
falla:
        Return Text
    End Function

    Private Sub AddNewEntry(ByRef Text As String)
        Diccionario_traducciones.Add(Text, {Text})
        Try
            Using writer As New System.IO.StreamWriter(My.Application.Info.DirectoryPath & "\lang_pack.txt", True, System.Text.Encoding.UTF8)
                writer.WriteLine("{" & Text.Replace(vbCr, "\r").Replace(vbLf, "\n") & "}")
                writer.Flush()
                writer.Close()
            End Using
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
