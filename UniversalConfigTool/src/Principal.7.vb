Imports System.Xml
Imports System.IO
Imports System.IO.Ports
Imports System.Net
Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging
Imports Microsoft.Win32


Namespace UniversalConfigTool
Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only a single left press is forwarded, so double-clicks and other buttons on the header keep
    ''' their normal handling.
    ''' </summary>
    Private Sub PanelCabecera_MouseDown(sender As Object, e As MouseEventArgs) Handles PanelCabecera.MouseDown
        'esta función se pone para que el usuario pueda mover la ventana Principal por la pantalla cogiendo la cabecera y arrastrándola encima de una zona libre de la pantalla
        If e.Clicks = 1 AndAlso e.Button = Windows.Forms.MouseButtons.Left Then
            ' Capture is released first so that the system can take the mouse for its own move
            ' loop; otherwise the window does not follow the drag.
            PanelCabecera.Capture = False
            Const WM_NCLBUTTONDOWN As Integer = &HA1
            Const HTCAPTION As Integer = 2
            ' WM_NCLBUTTONDOWN with HTCAPTION makes Windows treat the press as a press on a title
            ' bar, which starts a normal window move.
            Dim msgBuffer As Message = Message.Create(Handle, WM_NCLBUTTONDOWN, New System.IntPtr(HTCAPTION), System.IntPtr.Zero)
            DefWndProc(msgBuffer)
        End If
    End Sub

    ''' <summary>
    ''' The title label sits on top of the header and would swallow the press, so it repeats the
    ''' header's drag logic.
    ''' </summary>
    Private Sub LabelTituloEstacion_MouseDown(sender As Object, e As MouseEventArgs) Handles LabelTituloEstacion.MouseDown
        'esta función se pone para que el usuario pueda mover la ventana Principal por la pantalla cogiendo la cabecera y arrastrándola encima de una zona libre de la pantalla
        If e.Clicks = 1 AndAlso e.Button = Windows.Forms.MouseButtons.Left Then
            LabelTituloEstacion.Capture = False
            Const WM_NCLBUTTONDOWN As Integer = &HA1
            Const HTCAPTION As Integer = 2
            Dim msgBuffer As Message = Message.Create(Handle, WM_NCLBUTTONDOWN, New System.IntPtr(HTCAPTION), System.IntPtr.Zero)
            DefWndProc(msgBuffer)
        End If
    End Sub

    Private Sub BtnMinimizar_Click(sender As System.Object, e As System.EventArgs) Handles BtnMinimizar.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub BtnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles BtnCerrar.Click
        ' Disabling the button stops a second click from running the shutdown again while it is
        ' still in progress.
        BtnCerrar.Enabled = False
        Cursor = Cursors.WaitCursor
        ' Communications are closed and the delay runs before bt and the form are closed; keep
        ' this order.
        fComms.CloseComs()
        fComms.Delay(1000)
        bt.Close()
        Me.Close()
    End Sub

    Private Sub Principal_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        'recolocamos los botones, las selecciones de modelo y idioma y los logos en caso de que se redimensione el formulario
        BtnCerrar.Left = PanelCabecera.Width - 36
        BtnMinimizar.Left = PanelCabecera.Width - 36 - 23
        LogoFocus.Left = PanelCabecera.Width - 114
        ' Both logos share the same left edge, so the version label always ends up 45 px left of
        ' whichever logo is shown.
        LabelVersion.Left = LogoFocus.Left - 45
        LogoNoFocus.Left = PanelCabecera.Width - 114
        LabelVersion.Left = LogoNoFocus.Left - 45
        BtnSeleccionModelo.Left = BtnMinimizar.Left - BtnSeleccionIdioma.Width - BtnSeleccionModelo.Width + 8
        ' Each drop-down panel is aligned to its selector button so it opens directly beneath it.
        PanelModelo.Left = BtnSeleccionModelo.Left
        BtnSeleccionIdioma.Left = BtnMinimizar.Left - BtnSeleccionIdioma.Width - 8
        PanelIdioma.Left = BtnSeleccionIdioma.Left
    End Sub

#Region "PROTOCOLO URI PARA EL NAVEGADOR"
    ''' <summary>
    ''' Writing under HKEY_CLASSES_ROOT needs administrator rights; without them SetValue throws,
    ''' and nothing here catches it. SetValue creates any missing keys.
    ''' </summary>
    Private Sub registrar_protocolo_URI_navegador()
        'creamos clave en el registro para poder llamar a la aplicación desde el navegador
        My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\HCFX", "", "URL:HCFX")
        ' The empty "URL Protocol" value is what marks HCFX as a URL scheme, so browser links of
        ' the form HCFX:... launch this executable.
        My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\HCFX", "URL Protocol", "")
        'las teclas siguientes sirven para poder pasar el fichero HCFX en la línea de comandos
        My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\HCFX\DefaultIcon", "", Chr(34) & Reflection.Assembly.GetEntryAssembly.Location & ",1" & Chr(34))
        ' The whole link is passed as one quoted argument, so links containing spaces still arrive
        ' as a single argument.
        My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\HCFX\shell\open\command", "", Chr(34) & Reflection.Assembly.GetEntryAssembly.Location & Chr(34) & " " & Chr(34) & "%1" & Chr(34))  '%1 es el protocolo url
    End Sub

    ''' <summary>
    ''' Returns True only when the server body is exactly OK_HCFX_SAVED. Every failure shows a
    ''' message box and returns False. url_servidor must end with "/", because the page name is
    ''' appended directly.
    ''' </summary>
    Public Function enviar_archivo_hcfx_a_ZenrilinWeb(archivo_hcfx As String, url_servidor As String, nombre_estacion As String, usuario As String, pass_md5 As String) As Boolean
        ' The tick count in hex gives a boundary that is very unlikely to occur inside the file
        ' content.
        Dim sep_boundary As String = "---------------------------" & DateTime.Now.Ticks.ToString("x")
        Dim separator As String = System.Environment.NewLine
        ' This delimiter starts with a newline, so the same bytes can sit between parts and also
        ' before the first one.
        Dim boundary As Byte() = System.Text.Encoding.GetEncoding("iso-8859-1").GetBytes(separator + "--" + sep_boundary + separator)
        Dim result As Boolean = False
        Try
            Dim request As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create(url_servidor + "subir_HCFX.html")
            Dim cookieRequest As System.Net.CookieContainer = New System.Net.CookieContainer()
            request.CookieContainer = cookieRequest
            Dim cookieHost As Uri = New Uri(url_servidor)
            Dim cookieUsuario As System.Net.Cookie = New System.Net.Cookie("usrzeus", usuario)
            cookieUsuario.Domain = cookieHost.Host
            ' Credentials travel as the usrzeus and p cookies, scoped to the server host only.
            cookieRequest.Add(cookieUsuario)
            Dim cookieClave As System.Net.Cookie = New System.Net.Cookie("p", pass_md5)
            cookieClave.Domain = cookieHost.Host
            cookieRequest.Add(cookieClave)
            request.ContentType = "multipart/form-data; boundary=" & sep_boundary
            request.Method = "POST"
            request.KeepAlive = True
            request.Credentials = System.Net.CredentialCache.DefaultCredentials
            Using requestStream As System.IO.Stream = request.GetRequestStream()
                requestStream.Write(boundary, 0, boundary.Length)
                Dim header As String = String.Format("Content-Disposition: form-data; name=""{0}""; filename=""{1}""{2}Content-Type: {3}{2}{2}", "archivohcfx", nombre_estacion + ".hcfx", separator, "text/plain")
                Dim header_bytes As Byte() = System.Text.Encoding.GetEncoding("iso-8859-1").GetBytes(header)
                requestStream.Write(header_bytes, 0, header_bytes.Length)
                ' The file body uses the system ANSI code page, while the part headers use
                ' ISO-8859-1.
                Dim archivo_bytes As Byte() = System.Text.Encoding.Default.GetBytes(archivo_hcfx)
                requestStream.Write(archivo_bytes, 0, archivo_bytes.Length)
                Dim header_tipo As String = "Content-Disposition: form-data; name=""{0}""{1}{1}{2}"
                'ponemos ahora el nombre de estacion (a escribir el archivo con ese nombre en el servidor)
                Dim n_values As New System.Collections.Specialized.NameValueCollection()
                Dim n_estac As String = nombre_estacion.Trim() 'quitamos espacios al principio y al final del nombre del archivo si los hay
                Dim key As String = "estacion"
                ' A name with leading or trailing spaces is sent wrapped in five dollar signs so
                ' the server can see them. For example, " A1 " is sent as "$$$$$ A1 $$$$$", while
                ' "A1" is sent unchanged.
                If n_estac <> nombre_estacion Then n_estac = "$$$$$" & nombre_estacion & "$$$$$"
                n_values.Add(key, n_estac) 'así os llegará siempre en el php, bien sin espacios por delante o por detrás o bien entre cinco dólares partiendo la cadena para quitar a la izquierda y a la derecha los espacios (para poder saber qué es lo que os pasan)
                ' key is reused as the loop variable.
                For Each key In n_values.Keys
                    requestStream.Write(boundary, 0, boundary.Length)
                    Dim formitem As String = String.Format(header_tipo, key, separator, n_values(key))
                    Dim formitembytes As Byte() = System.Text.Encoding.GetEncoding("iso-8859-1").GetBytes(formitem)
                    requestStream.Write(formitembytes, 0, formitembytes.Length)
                Next key
                ' The closing delimiter ends in "--"; without it the form body is incomplete.
                Dim trailer As Byte() = System.Text.Encoding.GetEncoding("iso-8859-1").GetBytes(separator & "--" + sep_boundary + "--" & separator)
                requestStream.Write(trailer, 0, trailer.Length)
            End Using
            Dim respuesta As System.Net.WebResponse = Nothing
            Try
                respuesta = request.GetResponse()
                Using responseStream As System.IO.Stream = respuesta.GetResponseStream()
                    Using responseReader As System.IO.StreamReader = New System.IO.StreamReader(responseStream)
                        Dim respue As String = responseReader.ReadToEnd()
                        ' Exact comparison with no trimming, so a trailing newline in the reply
                        ' counts as a failure.
                        If respue = "OK_HCFX_SAVED" Then
                            result = True
                        End If
                    End Using
                End Using
            Catch err As WebException
                MessageBox.Show(String.Format("GetResponse Error: {0}", err.Message))
                ' The body of an error response is read and then discarded; only the message box
                ' reports the error.
                respuesta = err.Response
                If respuesta IsNot Nothing Then
                    Using sr As New StreamReader(respuesta.GetResponseStream())
                        Dim reply As String = sr.ReadToEnd()
                    End Using
                    respuesta.Close()
                End If
            Finally
                request = Nothing
            End Try
        Catch sEx As Exception
            MessageBox.Show(String.Format("Error: {0}", sEx.Message))
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Returns the file text, or an empty string after a message box on any failure. The body is
    ''' decoded with the same ANSI code page used for uploads.
    ''' </summary>
    Private Function obtener_archivo_hcfx_desde_ZenrilinWeb(url_servidor As String, nombre_estacion As String, usuario As String, pass_md5 As String)
        Dim result As Object = ""
        Dim request As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create(url_servidor + "descargar_HCFX.html?estacion=" + nombre_estacion)
        Dim cookieRequest As New System.Net.CookieContainer
        request.CookieContainer = cookieRequest
        Dim cookieHost As New Uri(url_servidor) 'para poder obtener el Host a partir de la URL configurada en el UniversalConfig.xml
        Dim cookieUsuario As New System.Net.Cookie("usrzeus", usuario)
        cookieUsuario.Domain = cookieHost.Host
        cookieRequest.Add(cookieUsuario)
        Dim cookieClave As New System.Net.Cookie("p", pass_md5)
        cookieClave.Domain = cookieHost.Host
        cookieRequest.Add(cookieClave)
        Try
            Using respuesta As System.Net.WebResponse = request.GetResponse()
                Using lector As New IO.StreamReader(respuesta.GetResponseStream(), System.Text.Encoding.Default)
                    result = lector.ReadToEnd()
                End Using
            End Using
        Catch ex As Exception
            MsgBox(fLang.Translate("La aplicación no tiene permiso de acceso a red", -1))
        End Try
        Return result
    End Function

#End Region

    ''' <summary>
    ''' Field order and sizes must match the Win32 BLENDFUNCTION layout of four single bytes;
    ''' reordering the fields breaks marshalling.
    ''' </summary>
    Private Structure BLENDFUNCTION
        Public BlendOp As Byte
        Public BlendFlags As Byte
        Public SourceConstantAlpha As Byte
        Public AlphaFormat As Byte
    End Structure

End Class
End Namespace
