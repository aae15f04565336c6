Namespace UniversalConfigTool
''' <summary>
''' Builds the complete HTML page for the station map as one string and handles the form events that
''' show or hide the map panel on fGeneral. It also receives the coordinates that the page sends
''' back in editable mode, and holds the nested data classes that describe each station.
''' DevolverPaginaMaps reads Nemos for each station's model, coordinates and last-value date, so the
''' two must describe the same set of station names.
''' </summary>
Public NotInheritable Class ConfigurarPosicionGeografica

    Public GoogleMapsAPIKey As String = ""
    ''' <summary>
    ''' Station records keyed by station name, compared without regard to case. DevolverPaginaMaps
    ''' looks up every key of its diccionario_num_alarmas argument here, in both of its marker loops
    ''' and in the refresh script, so each station passed to it must have an entry in this
    ''' dictionary.
    ''' </summary>
    Public Nemos As New Dictionary(Of String, TPNemos)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>
    ''' Read only by DevolverCabecera, which puts the fixed product title in the page's title
    ''' element when this is True and leaves the title empty when it is False.
    ''' </summary>
    Public mostrar_copyright As Boolean = True ' Mostrar© ZenrilinWeb en la pestaña del navegador, no tiene que ver nada con el copyright que sale en la pestaña Global de las opciones
    ''' <summary>
    ''' Appended verbatim as script text inside the page's load routine, after every station marker
    ''' has been created and before clustering and centring. Script placed here can therefore use
    ''' map, bounds and the per-station punto_ variables.
    ''' </summary>
    Public cache_polygons_txt As String = ""
    Public mapa_no_clustered As Boolean
  
    ''' <summary>
    ''' Reached from the generated page through window.external, which the WebBrowser control routes
    ''' to its ObjectForScripting. Both the map click handler and the place search box call it with
    ''' longitude first and latitude second, matching this parameter order. The parameters are
    ''' untyped, so ToString uses the current culture, and a culture with a decimal comma gives
    ''' "40,41"; the Replace turns that into "40.41" so the text boxes always hold dot decimals.
    ''' </summary>
    Sub coordenadas_nueva_estacion(ByVal longitud, ByVal latitud)
        fGeneral.TextLon.Text = longitud.ToString.Replace(",", ".")
        fGeneral.TextLat.Text = latitud.ToString.Replace(",", ".")

        ' Focus goes to the latitude box after both boxes are filled, so the user lands on the
        ' edited fields when control returns from the map.
        fGeneral.TextLat.Focus()
    End Sub

    Private Sub BtnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles BtnCerrar.Click
        ' Hides the map container; it becomes visible again only when the navigator finishes
        ' loading a document, through the handler below.
        fGeneral.PanelContenedorMapa.Visible = False
    End Sub

    Private Sub Navegador_DocumentCompleted(sender As System.Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles Navegador.DocumentCompleted
        ' The panel is shown only once the navigator reports that the document has finished
        ' loading, so a newly generated page appears only after it is complete.
        fGeneral.PanelContenedorMapa.Visible = True
    End Sub

    ''' <summary>
    ''' Builds the whole map page in one pass and returns it. The head comes from DevolverCabecera,
    ''' then come the libraries and styles, a script with helper functions, one set of global
    ''' variables per drawable station, and an init routine that creates the map and markers. The
    ''' body follows last. modoZenrilinWeb adds a splitter, alarm table, station tree and periodic
    ''' refresh, and the init routine runs on the jQuery Mobile pageinit event; otherwise it runs as
    ''' load() from body onload. editable draws one movable marker whose new position goes back
    ''' through window.external. diccionario_num_alarmas maps station name to alarm count and is
    ''' only read here.
    ''' </summary>
    Public Function DevolverPaginaMaps(ByVal estacion_seleccionada As String, ByRef diccionario_num_alarmas As Dictionary(Of String, Integer), ByVal longitud_geografica_editar_estacion As String, ByVal latitud_geografica_editar_estacion As String, ByVal nombre_usuario As String, ByVal modoZenrilinWeb As Boolean, ByVal editable As Boolean, ByVal HistorEn As Boolean, ByVal GraphEn As Boolean, ByVal RealTEn As Boolean, ByVal SendSMSEn As Boolean, ByVal parametro_get_vista_movil As String, ByVal porcentaje_visibilidad_mapa As Integer, ByVal idioma As Short, ByVal tipo_mapa As Short, ByVal app_dispositivos_moviles As String, ByVal ssl As Boolean, ByVal usar_clustered As Boolean) As String
        ' With this in effect, any exception while building skips to the next statement instead of
        ' leaving the method. A failed lookup or call therefore drops part of the output, and the
        ' method still returns the text built so far.
        On Error Resume Next
        Dim txt_resultado As New System.Text.StringBuilder

        Dim lat_centro_mapa As String
        Dim lng_centro_mapa As String
        ' Counted in the declaration loop below and used near the end to choose the framing of the
        ' map: zoom 14 on one station, fitBounds on several, or a message marker when there are
        ' none.
        Dim num_estaciones_a_dibujar As Integer = 0

        ' The header opens the head element and, in web mode, already loads jQuery and jQuery
        ' Mobile. The plugin scripts appended next depend on jQuery, so they must come after this
        ' line.
        txt_resultado.AppendLine(DevolverCabecera(False, modoZenrilinWeb))
        If modoZenrilinWeb Then
            txt_resultado.AppendLine("		<script language=""javascript"" src=""js/jqxcore_2.6.1.js"" type=""text/javascript""></script>")
            txt_resultado.AppendLine("		<script language=""javascript"" src=""js/jqxbuttons_2.6.1.js"" type=""text/javascript""></script>")
            txt_resultado.AppendLine("		<script language=""javascript"" src=""js/jqxsplitter_2.6.1.js"" type=""text/javascript""></script>")
            txt_resultado.AppendLine("		<script language=""javascript"" src=""js/jquery.dataTables_1.9.4.min.js"" type=""text/javascript""></script>")
            txt_resultado.AppendLine("		<script language=""javascript"" src=""js/TableTools_2.1.5.min.js"" type=""text/javascript""></script>")
            txt_resultado.AppendLine("		<script language=""javascript"" src=""js/jquery.dataTables.scroller_1.1.0.min.js"" type=""text/javascript""></script>")
            txt_resultado.AppendLine("		<script language=""javascript"" src=""js/jstree.min.js"" type=""text/javascript""></script>")
            txt_resultado.AppendLine("		<script language=""javascript"" src=""js/jquery-ui_1.10.0.custom.min.js"" type=""text/javascript""></script>")
            txt_resultado.AppendLine("		<script language=""javascript"" src=""js/jquery-ui-timepicker-addon_1.2.min.js"" type=""text/javascript""></script>")
        End If
        txt_resultado.AppendLine("		<script language=""javascript"" src=""http" & If(ssl, "s", "") & "://maps.googleapis.com/maps/api/js" & If(Not editable AndAlso Me.GoogleMapsAPIKey <> "", "?key=" & Me.GoogleMapsAPIKey, "") & If(editable, "?libraries=places", "") & """ type=""text/javascript""></script>")
        ' MarkerWithLabel is always loaded because read-only markers and the "no stations" message
        ' use it. The clusterer is loaded only for read-only pages with clustering on, which are
        ' the only pages that build a MarkerClusterer.
        txt_resultado.AppendLine("		<script type=""text/javascript"" src=""maps/markerwithlabel_1.1.9.min.js""></script>")
        If Not editable Then
            If usar_clustered Then
                txt_resultado.AppendLine("		<script type=""text/javascript"" src=""maps/markerclusterer.min.js""></script>")
            End If
        End If
        If modoZenrilinWeb Then
            txt_resultado.AppendLine("		<link rel=""stylesheet"" type=""text/css"" href=""css/tree/arbol.css"" />")
            txt_resultado.AppendLine("		<link rel=""stylesheet"" type=""text/css"" href=""css/jqx.base.css"" />")
            txt_resultado.AppendLine("		<link rel=""stylesheet"" type=""text/css"" href=""css/jqx.black.css"" />")
            txt_resultado.AppendLine("		<link rel=""stylesheet"" type=""text/css"" href=""css/datatables.css"" />")
            txt_resultado.AppendLine("		<link rel=""stylesheet"" type=""text/css"" href=""css/TableTools.css"" />")
            txt_resultado.AppendLine("		<link rel=""stylesheet"" type=""text/css"" href=""css/ui-darkness/jquery-ui-1.10.0.custom.css"" />")
            txt_resultado.AppendLine("		<link rel=""stylesheet"" type=""text/css"" href=""css/jquery-ui-timepicker-addon.css"" />")
        End If

        txt_resultado.AppendLine("		<style type=""text/css"">")
        If modoZenrilinWeb Then
            txt_resultado.AppendLine("		.ui-datepicker {")
            ' The existing note refers to the month and year selects that jQuery UI builds inside
            ' the datepicker header.
            txt_resultado.AppendLine("			font-size: 12px;") 'esto afecta en los dos selects que se generan cuando se pulsa los botones < o >
            txt_resultado.AppendLine("		}")
            txt_resultado.AppendLine("		#contenedor_arbol_estaciones { height:400px; padding-left: 10px; overflow-y:auto; overflow-x:auto; background-color: black; -webkit-overflow-scrolling: touch; }")
        End If
        txt_resultado.AppendLine("		.style1 {width:160px; font-weight:bold; font-size: 12px; color: #ffffff; font-family: verdana, arial, helvetica, sans-serif;}")
        txt_resultado.AppendLine("		.styleMensajeNoEstaciones {width:500px; font-weight:bold; border:1px #C0C0C0 solid; background-color: white; padding: 10px; font-size: 20px; color: #404040; font-family: verdana, arial, helvetica, sans-serif;}")
        txt_resultado.AppendLine("		a { color: #000000; text-decoration: none; }")
        txt_resultado.AppendLine("		a:visited { color: #000000; text-decoration: none; }")
        txt_resultado.AppendLine("		a:hover { color: #000000; text-decoration: none; }")
        ' Styles for a reload link whose image switches from reload.gif to reload2.gif while the
        ' link is being pressed (the :active state).
        txt_resultado.AppendLine("		a.enlaceRecargarMedienteSMS { border:0px solid black; background-image: url(maps/imagenes_puntos/reload.gif); height:36px; width:36px; display: inline-block; position:relative; }")
        txt_resultado.AppendLine("		a.enlaceRecargarMedienteSMS:link { border:0px solid black; background-image: url(maps/imagenes_puntos/reload.gif); height:36px; width:36px; display: inline-block; position:relative; }")
        txt_resultado.AppendLine("		a.enlaceRecargarMedienteSMS:hover { border:0px solid black; background-image: url(maps/imagenes_puntos/reload.gif); height:36px; width:36px; display: inline-block; position:relative; }")
        txt_resultado.AppendLine("		a.enlaceRecargarMedienteSMS:active { border:0px solid black; background-image: url(maps/imagenes_puntos/reload2.gif); height:36px; width:36px; display: inline-block; position:relative; }")
        txt_resultado.AppendLine("		.iconGlobe{")
        txt_resultado.AppendLine("			background: url(maps/imagenes_puntos/alarms.png) no-repeat;")
        txt_resultado.AppendLine("			width: 52px;")
        txt_resultado.AppendLine("			height: 36px;")
        txt_resultado.AppendLine("			border:0px solid black;")
        txt_resultado.AppendLine("			display:inline-block;")
        txt_resultado.AppendLine("			position:relative;")
        txt_resultado.AppendLine("			text-decoration:none;")
        txt_resultado.AppendLine("			margin-right:2px;")
        txt_resultado.AppendLine("		}")
        txt_resultado.AppendLine("		.notification-count {")
        txt_resultado.AppendLine("			position:absolute;")
        txt_resultado.AppendLine("			top:-4px;")
        txt_resultado.AppendLine("			right:0px;")
        txt_resultado.AppendLine("			background-color:#FF0000;")
        txt_resultado.AppendLine("			color:#fff;")
        txt_resultado.AppendLine("			padding:2px;")
        txt_resultado.AppendLine("			font-family:tahoma, arial, 'sans-serif';")
        txt_resultado.AppendLine("			font-size:9px;")
        txt_resultado.AppendLine("			font-weight:bold;")
        txt_resultado.AppendLine("		}")
        txt_resultado.AppendLine("		h3 {font-family: Verdana, Geneva, Arial, Helvetica, sans-serif;font-size: 14pt;color: #007CA7;padding-top: 1px;padding-bottom: 1px;margin-bottom:0px;}")


        ' The table uses two pairs of classes. alarmasrojas and alarmasverdes colour unread alarm
        ' rows. eraRoja and eraVerde keep only the bold weight and replace them while a row is
        ' selected, so the selection highlight shows. fnRowSelected and fnRowDeselected in the
        ' table setup swap between the pairs.
        txt_resultado.AppendLine("		.eraRoja /* filas de alarma */")
        txt_resultado.AppendLine("		{")
        txt_resultado.AppendLine("			font-weight:bold;")
        txt_resultado.AppendLine("		}")
        'sale mal texto blanco y fondo verde
        txt_resultado.AppendLine("		.eraVerde /* filas de alarma */")
        txt_resultado.AppendLine("		{")
        txt_resultado.AppendLine("			font-weight:bold;")
        txt_resultado.AppendLine("		}")
        txt_resultado.AppendLine("		.alarmasrojas /* filas de alarma */")
        txt_resultado.AppendLine("		{")
        txt_resultado.AppendLine("			background-color: #FB9139;")
        txt_resultado.AppendLine("			font-weight:bold;")
        txt_resultado.AppendLine("		}")
        txt_resultado.AppendLine("		.alarmasverdes /* filas de info o restauracion */")
        txt_resultado.AppendLine("		{")
        txt_resultado.AppendLine("			background-color: #B3C695;")
        txt_resultado.AppendLine("			font-weight:bold;")
        txt_resultado.AppendLine("		}")
        txt_resultado.AppendLine("		.scrollFixInfoWindowMap{")
        txt_resultado.AppendLine("			line-height: 1.35;")
        ' Info windows scroll horizontally when app_dispositivos_moviles is set and clip
        ' horizontally otherwise. white-space nowrap keeps each value on one line in both cases.
        txt_resultado.AppendLine("			overflow-x:" & If(app_dispositivos_moviles = "", "hidden", "scroll") & "; overflow-y:hidden;")
        txt_resultado.AppendLine("			white-space: nowrap;")
        txt_resultado.AppendLine("		}")
        txt_resultado.AppendLine("		</style>")
        txt_resultado.AppendLine("")

        txt_resultado.AppendLine("		<script language=""JavaScript"" type=""text/JavaScript"">")
        ' Every station marker is pushed here as it is created; when clustering is on, the whole
        ' array is handed to MarkerClusterer.
        txt_resultado.AppendLine("     var markers = [];")
        txt_resultado.AppendLine("")
        If usar_clustered Then
            ' Cluster calculator that MarkerClusterer calls with the markers of one cluster. Each
            ' marker's value property holds its alarm count, or -1 for a station without
            ' connection (set when markers are created and in cambiar_alarmas_en_punto). Counts
            ' are summed and -1 entries only raise a flag. The index picks the 1-based entry of
            ' styles_cluster: 3 is red, 2 is yellow, 1 is green. Values [2,-1,0] give text "2" and
            ' index 3; [0,-1] give a blank text and index 2; [0,0] give index 1.
            txt_resultado.AppendLine("     function calculadorClusterPuntos(markers) {")
            txt_resultado.AppendLine("       var total = 0;")
            txt_resultado.AppendLine("       var hay_alarmas_no_conexion=false;")
            txt_resultado.AppendLine("       for (var i = 0;i < markers.length; i++) {")
            txt_resultado.AppendLine("         var valor_marcador = parseInt(markers[i].value);")
            txt_resultado.AppendLine("         if (valor_marcador == -1){")
            txt_resultado.AppendLine("           hay_alarmas_no_conexion = true;")
            txt_resultado.AppendLine("         } else {")
            txt_resultado.AppendLine("           total = total + valor_marcador;")
            txt_resultado.AppendLine("         }")
            txt_resultado.AppendLine("       }")
            txt_resultado.AppendLine("       return {")
            txt_resultado.AppendLine("         text: ((total > 0) ? total : ''),")
            txt_resultado.AppendLine("         index: ((total > 0) ? 3 : ((hay_alarmas_no_conexion) ? 2 : 1))")
            txt_resultado.AppendLine("       };")
            txt_resultado.AppendLine("     };")
            txt_resultado.AppendLine("")
        End If
        ' Stores the request in the global xmlhttp, not a local variable, so the callback passed
        ' in reads its state from xmlhttp. This is why the refrescarMap callback ignores its own
        ' parameters and reads xmlhttp.readyState and responseXML.
        txt_resultado.AppendLine("		function loadXMLDoc(url,funcion_a_ejecutar) {")
        txt_resultado.AppendLine("			if (window.XMLHttpRequest) { xmlhttp=new XMLHttpRequest(); } // para IE7+, Firefox, Chrome, Opera, Safari")
        txt_resultado.AppendLine("			else{ xmlhttp=new ActiveXObject(""Microsoft.XMLHTTP""); } //para IE6, IE5")
        txt_resultado.AppendLine("")
        txt_resultado.AppendLine("			xmlhttp.onreadystatechange=funcion_a_ejecutar;")
        txt_resultado.AppendLine("			xmlhttp.open(""GET"",url,true);")
        txt_resultado.AppendLine("			xmlhttp.send();")
        txt_resultado.AppendLine("		}")
        ' The expiry is exdays days from now. A null exdays leaves out expires and makes a session
        ' cookie. The page calls it with 365 for the splitter percentage and the map type.
        txt_resultado.AppendLine("		function setCookie(c_name,value,exdays) {")
        txt_resultado.AppendLine("			var exdate=new Date();")
        txt_resultado.AppendLine("			exdate.setDate(exdate.getDate() + exdays);")
        txt_resultado.AppendLine("			var c_value=escape(value) + ((exdays==null) ? """" : ""; expires=""+exdate.toUTCString());")
        txt_resultado.AppendLine("			document.cookie=c_name + ""="" + c_value;")
        txt_resultado.AppendLine("		}")
        ' Navigates in the same window and returns false, so an onclick that returns this value
        ' cancels the link's default action.
        txt_resultado.AppendLine("		function abrirEnlaceSinAjax(enlace) {")
        txt_resultado.AppendLine("			window.location=enlace;")
        txt_resultado.AppendLine("			return false;")
        txt_resultado.AppendLine("		}")
        txt_resultado.AppendLine("")
        If modoZenrilinWeb Then
            'http://jqueryui.com/datepicker/
            txt_resultado.AppendLine("		$.datepicker.regional['es'] = {")
            ' Defines the datepicker texts under the 'es' key whatever idioma is and makes them
            ' the defaults. Button texts, month and day names, and the initial status are
            ' translated through fLang.Translate. The status tooltips, short month names and
            ' currentText stay in fixed Spanish.
            txt_resultado.AppendLine("			clearText: '" & fLang.Translate("Limpiar", idioma) & "', clearStatus: '',")
            txt_resultado.AppendLine("			closeText: '" & fLang.Translate("Aplicar", idioma) & "', closeStatus: 'Cerrar sin modificar',")
            txt_resultado.AppendLine("			prevText: '" & fLang.Translate("Anterior", idioma) & "', prevStatus: 'Ver el mes anterior',")
            txt_resultado.AppendLine("			nextText: '" & fLang.Translate("Siguiente", idioma) & "', nextStatus: 'Ver el mes siguiente',")
            txt_resultado.AppendLine("			currentText: 'Actual', currentStatus: 'Ver el mes actual',")
            txt_resultado.AppendLine("			monthNames: ['" & fLang.Translate("Enero", idioma) & "','" & fLang.Translate("Febrero", idioma) & "','" & fLang.Translate("Marzo", idioma) & "','" & fLang.Translate("Abril", idioma) & "','" & fLang.Translate("Mayo", idioma) & "','" & fLang.Translate("Junio", idioma) & "','" & fLang.Translate("Julio", idioma) & "','" & fLang.Translate("Agosto", idioma) & "','" & fLang.Translate("Septiembre", idioma) & "','" & fLang.Translate("Octubre", idioma) & "','" & fLang.Translate("Noviembre", idioma) & "','" & fLang.Translate("Diciembre", idioma) & "'],")
            txt_resultado.AppendLine("			monthNamesShort: ['Ene','Feb','Mar','Abr','May','Jun','Jul','Ago','Sep','Oct','Nov','Dic'],")
            txt_resultado.AppendLine("			monthStatus: 'Ver otro mes', yearStatus: 'Ver otro año',")
            txt_resultado.AppendLine("			weekHeader: 'Sm', weekStatus: '',")
            txt_resultado.AppendLine("			dayNames: ['" & fLang.Translate("Domingo", idioma) & "','" & fLang.Translate("Lunes", idioma) & "','" & fLang.Translate("Martes", idioma) & "','" & fLang.Translate("Miercoles", idioma) & "','" & fLang.Translate("Jueves", idioma) & "','" & fLang.Translate("Viernes", idioma) & "','" & fLang.Translate("Sabado", idioma) & "'],")
            txt_resultado.AppendLine("			dayNamesShort: ['" & fLang.Translate("Dom", idioma) & "','" & fLang.Translate("Lun", idioma) & "','" & fLang.Translate("Mar", idioma) & "','" & fLang.Translate("Mie", idioma) & "','" & fLang.Translate("Jue", idioma) & "','" & fLang.Translate("Vie", idioma) & "','" & fLang.Translate("Sab", idioma) & "'],")
            txt_resultado.AppendLine("			dayNamesMin: ['" & fLang.Translate("Do", idioma) & "','" & fLang.Translate("Lu", idioma) & "','" & fLang.Translate("Ma", idioma) & "','" & fLang.Translate("Mi", idioma) & "','" & fLang.Translate("Ju", idioma) & "','" & fLang.Translate("Vi", idioma) & "','" & fLang.Translate("Sa", idioma) & "'],")
            txt_resultado.AppendLine("			dayStatus: 'Usar domingo como primer dia de la semana', dateStatus: 'Elegir el DD, MM d',")
            ' Dates are written day/month/four-digit year, and the week starts on Monday (firstDay
            ' 1).
            txt_resultado.AppendLine("			dateFormat: 'dd/mm/yy', firstDay: 1,")
            txt_resultado.AppendLine("			initStatus: '" & fLang.Translate("Fecha", idioma) & "', isRTL: false")
            txt_resultado.AppendLine("		};")
            txt_resultado.AppendLine("		$.datepicker.setDefaults($.datepicker.regional['es']);")
            txt_resultado.AppendLine("")
            ' The time picker texts are built the same way. timeFormat HH:mm means the picker
            ' shows hours and minutes in 24-hour form.
            txt_resultado.AppendLine("		$.timepicker.regional['es'] = {")
            txt_resultado.AppendLine("			timeOnlyTitle: '" & fLang.Translate("Hora", idioma) & "',")
            txt_resultado.AppendLine("			timeText: '&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & fLang.Translate("a las", idioma) & "',")
            txt_resultado.AppendLine("			hourText: '&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & fLang.Translate("Hora", idioma) & ":',")
            txt_resultado.AppendLine("			minuteText: '&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & fLang.Translate("Minuto", idioma) & ":',")
            txt_resultado.AppendLine("			secondText: '&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & fLang.Translate("Segundo", idioma) & ":',")
            txt_resultado.AppendLine("			millisecText: '&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & fLang.Translate("Milisegundo", idioma) & ":',")
            txt_resultado.AppendLine("			timezoneText: 'Huso español',")
            txt_resultado.AppendLine("			currentText: '" & fLang.Translate("Ahora", idioma) & "',")
            txt_resultado.AppendLine("			closeText: '" & fLang.Translate("Aplicar", idioma) & "',")
            txt_resultado.AppendLine("			timeFormat: 'HH:mm',")
            txt_resultado.AppendLine("			amNames: ['AM', 'A'],")
            txt_resultado.AppendLine("			pmNames: ['PM', 'P'],")
            txt_resultado.AppendLine("			isRTL: false")
            txt_resultado.AppendLine("		};")
            txt_resultado.AppendLine("		$.timepicker.setDefaults($.timepicker.regional['es']);")
            txt_resultado.AppendLine("")
            ' Shows the date and time selectors only when the #periodo select holds PERIOD and
            ' slides them away for any other value. It runs once at ready so the initial state
            ' matches the select.
            txt_resultado.AppendLine("		function seleccionarPeriodo(){")
            txt_resultado.AppendLine("			if ($(""#periodo"").val() == ""PERIOD""){")
            txt_resultado.AppendLine("				$('#selectores_fecha_hora').slideDown('slow');")
            txt_resultado.AppendLine("			} else {")
            txt_resultado.AppendLine("				$('#selectores_fecha_hora').slideUp('slow');")
            txt_resultado.AppendLine("			}")
            txt_resultado.AppendLine("		}")
            txt_resultado.AppendLine("")
            ' Set to the alarms DataTable in the ready handler. It is used by fixgeometry, the two
            ' TableTools buttons and refrescarMap, so all of these expect the ready handler to
            ' have run first.
            txt_resultado.AppendLine("		var oTable;")
            txt_resultado.AppendLine("")
            ' Makes DataTables throw its errors as exceptions instead of showing alert boxes; the
            ' resize handler's try/catch then absorbs any that occur during layout changes.
            txt_resultado.AppendLine("$.fn.dataTableExt.sErrMode = 'throw';")
            ' DataTables API extension that fetches the table's Ajax source again and replaces all
            ' rows. A new source URL replaces the old one when one is given. A true
            ' bStandingRedraw keeps the current scroll or page start, and any callback runs after
            ' the redraw. refrescarMap calls it with no arguments, which gives the same source and
            ' a full redraw.
            txt_resultado.AppendLine("$.fn.dataTableExt.oApi.fnReloadAjax = function ( oSettings, sNewSource, fnCallback, bStandingRedraw )")
            txt_resultado.AppendLine("{")
            txt_resultado.AppendLine("    if ( typeof sNewSource != 'undefined' && sNewSource != null ) {")
            txt_resultado.AppendLine("        oSettings.sAjaxSource = sNewSource;")
            txt_resultado.AppendLine("    }")
            txt_resultado.AppendLine(" ")
            txt_resultado.AppendLine("    // Server-side processing should just call fnDraw")
            txt_resultado.AppendLine("    if ( oSettings.oCurrentDevice.Features.bServerSide ) {")
            txt_resultado.AppendLine("        this.fnDraw();")
            txt_resultado.AppendLine("        return;")
            txt_resultado.AppendLine("    }")
            txt_resultado.AppendLine("")
            ' The processing indicator is shown before the request and hidden only after the new
            ' rows have been drawn.
            txt_resultado.AppendLine("    this.oApi._fnProcessingDisplay( oSettings, true );")
            txt_resultado.AppendLine("    var that = this;")
            txt_resultado.AppendLine("    var iStart = oSettings._iDisplayStart;")
            txt_resultado.AppendLine("    var aData = [];")
            txt_resultado.AppendLine("")
            txt_resultado.AppendLine("    this.oApi._fnServerParams( oSettings, aData );")
            txt_resultado.AppendLine("")
            txt_resultado.AppendLine("    oSettings.fnServerData.call( oSettings.oInstance, oSettings.sAjaxSource, aData, function(json) {")
            txt_resultado.AppendLine("        /* Clear the old information from the table */")
            txt_resultado.AppendLine("        that.oApi._fnClearTable( oSettings );")
            txt_resultado.AppendLine("          ")
            txt_resultado.AppendLine("        /* Got the data - add it to the table */")
            ' An empty sAjaxDataProp means the JSON is itself the row array; otherwise the rows
            ' are read from that property of the JSON.
            txt_resultado.AppendLine("        var aData =  (oSettings.sAjaxDataProp !== """") ?")
            txt_resultado.AppendLine("            that.oApi._fnGetObjectDataFn( oSettings.sAjaxDataProp )( json ) : json;")
            txt_resultado.AppendLine("          ")
            txt_resultado.AppendLine("        for ( var i=0 ; i<aData.length ; i++ )")
            txt_resultado.AppendLine("        {")
            txt_resultado.AppendLine("            that.oApi._fnAddData( oSettings, aData[i] );")
            txt_resultado.AppendLine("        }")
            txt_resultado.AppendLine("          ")
            ' The display list is rebuilt as a copy of the master list so that every loaded row is
            ' shown; filtering is off for this table.
            txt_resultado.AppendLine("        oSettings.aiDisplay = oSettings.aiDisplayMaster.slice();")
            txt_resultado.AppendLine("          ")
            txt_resultado.AppendLine("        if ( typeof bStandingRedraw != 'undefined' && bStandingRedraw === true )")
            txt_resultado.AppendLine("        {")
            ' Restoring the saved start and drawing with false keeps the user at the same position
            ' after a standing redraw.
            txt_resultado.AppendLine("            oSettings._iDisplayStart = iStart;")
            txt_resultado.AppendLine("            that.fnDraw( false );")
            txt_resultado.AppendLine("        }")
            txt_resultado.AppendLine("        else")
            txt_resultado.AppendLine("        {")
            txt_resultado.AppendLine("            that.fnDraw();")
            txt_resultado.AppendLine("        }")
            txt_resultado.AppendLine("          ")
            txt_resultado.AppendLine("        that.oApi._fnProcessingDisplay( oSettings, false );")
            txt_resultado.AppendLine("          ")
            txt_resultado.AppendLine("        /* Callback user function - for event handlers etc */")
            txt_resultado.AppendLine("        if ( typeof fnCallback == 'function' && fnCallback != null )")
            txt_resultado.AppendLine("        {")
            txt_resultado.AppendLine("            fnCallback( oSettings );")
            txt_resultado.AppendLine("        }")
            txt_resultado.AppendLine("    }, oSettings );")
            txt_resultado.AppendLine("};")

            ' Declared here but assigned inside the map init routine. The table buttons call it
            ' through a 2-second timeout, which runs after that routine has set it.
            txt_resultado.AppendLine("		var refrescarMap;")
            txt_resultado.AppendLine("		var map;")
            If usar_clustered Then
                txt_resultado.AppendLine("		var markerCluster;")
            End If
            txt_resultado.AppendLine("")

            'que se adapte la altura del contenido a la capacidad del dispositivo moviL
            txt_resultado.AppendLine("		var calcContentHeight = function() {")
            ' Usable height is the window height minus the header. In the mobile apps the header
            ' children are hidden, so the whole window height is used.
            txt_resultado.AppendLine("			return $(window).outerHeight()" & If(app_dispositivos_moviles = "", " -  $('#hdr').outerHeight(true)", "") & ";")
            txt_resultado.AppendLine("		};")
            txt_resultado.AppendLine("")
            txt_resultado.AppendLine("		var calcAlarmsContainerHeight = function() {")
            ' The alarm table's scroll body gets the container height minus 36 px, the space left
            ' for the table's own header and button bar.
            txt_resultado.AppendLine("			return $(""#contenedor_alarmas"").height() - 36;")

            txt_resultado.AppendLine("		};")
            txt_resultado.AppendLine("")

            ' Resizes the station tree and the alarm table to the current window. The tree gets
            ' the usable height minus 195 px (245 px in the apps), but never less than 150 px. For
            ' example, with a usable height of 500 the tree gets 305; with 300 the result would be
            ' 105, so 150 is used. The table's scroll height is then recomputed and the table
            ' redrawn, so oTable must already exist.
            txt_resultado.AppendLine("		var fixgeometry = function() {")
            txt_resultado.AppendLine("			var alto = calcContentHeight();")
            txt_resultado.AppendLine("			if ((alto - " & If(app_dispositivos_moviles = "", "195", "245") & ") > 150){")
            txt_resultado.AppendLine("				$(""#contenedor_arbol_estaciones"").height(alto - " & If(app_dispositivos_moviles = "", "195", "245") & ");")

            txt_resultado.AppendLine("			}else{")
            txt_resultado.AppendLine("				$(""#contenedor_arbol_estaciones"").height(150);")
            txt_resultado.AppendLine("			}")
            txt_resultado.AppendLine("			var oSettings = oTable.fnSettings();")
            txt_resultado.AppendLine("			oSettings.oScroll.sY = calcAlarmsContainerHeight();")
            txt_resultado.AppendLine("			oTable.fnDraw();")

            txt_resultado.AppendLine("		};")
            txt_resultado.AppendLine("")

            ' Ready handler for the web page: it sets up the splitter, the alarm table, the
            ' geometry hooks and the station tree. The map itself is created separately in the
            ' pageinit handler below.
            txt_resultado.AppendLine("		$(document).ready(function(){")
            If app_dispositivos_moviles = "appIOS" Then
                ' Only in the iOS app, sends the user name and the URL-encoded result of
                ' generarMD5 on the stored contraseña to the native message handler, each preceded
                ' by the __$$__ marker. The try/catch keeps ordinary browsers, which have no
                ' webkit message handlers, from failing here.
                txt_resultado.AppendLine("			try {window.webkit.messageHandlers.iosFunction.postMessage('__$$__" & nombre_usuario & "__$$__" & System.Web.HttpUtility.UrlEncode(CStr(generarMD5(DatosUsuarios(nombre_usuario).contraseña)), System.Text.Encoding.UTF8) & "');} catch(err) {}")
            End If
            txt_resultado.AppendLine("			seleccionarPeriodo();")
            ' Panel 0 holds the map and gets porcentaje_visibilidad_mapa percent; panel 1 holds
            ' the alarms and gets the rest. For example, 60 gives '60%' and '40%'. When any mobile
            ' view parameter is present, the split bar has zero size so it cannot be dragged.
            txt_resultado.AppendLine("			$(""#jqxSplitter"").jqxSplitter({ " & If(parametro_get_vista_movil <> "", "splitBarSize: '0', touchSplitBarSize: '0'", "splitBarSize: '20px', touchSplitBarSize: '20px'") & ", width: '100%', height: '99.5%', orientation: 'horizontal', theme: 'black', panels: [{ size: '" & porcentaje_visibilidad_mapa & "%', min: 40 }, { size: '" & (100 - porcentaje_visibilidad_mapa) & "%', min: 150 }] });")
            txt_resultado.AppendLine("			$('#jqxSplitter').jqxSplitter('hideCollapseButtonAt', 0);")

            ' The "estaciones" view collapses panel 1 and leaves the map alone; the "alarmas" view
            ' collapses panel 0 and leaves only the alarm table. Any other value keeps both
            ' panels.
            If parametro_get_vista_movil = "estaciones" Then
                txt_resultado.AppendLine("			$('#jqxSplitter').jqxSplitter('collapseAt', 1);")
            Else
                If parametro_get_vista_movil = "alarmas" Then
                    txt_resultado.AppendLine("			$('#jqxSplitter').jqxSplitter('collapseAt', 0);")
                End If
            End If
            txt_resultado.AppendLine("")
            txt_resultado.AppendLine("			$('#jqxSplitter').bind('resize', function (event) {")
            txt_resultado.AppendLine("				try {")
            ' Converts the new panel sizes back to a rounded map percentage, stores it in a cookie
            ' for a year, and refits the tree and table. For example, a first panel of 300 and a
            ' second of 200 give round(30000/500) = 60. The try/catch covers resize events that
            ' fire before oTable exists.
            txt_resultado.AppendLine("					var porcentaje_visibilidad_mapa = Math.round((event.args.firstPanel.size * 100) / (event.args.firstPanel.size + event.args.secondPanel.size));")
            txt_resultado.AppendLine("					setCookie(""map_height_percentaje"",porcentaje_visibilidad_mapa,365);")
            txt_resultado.AppendLine("					fixgeometry();")
            txt_resultado.AppendLine("				} catch(err) {")
            txt_resultado.AppendLine("				}")
            txt_resultado.AppendLine(" 		});")
            txt_resultado.AppendLine("")
            ' Alarm grid loaded from datos_alarmas.html with six columns: date, station, alarm,
            ' then three hidden columns. Index 3 is the Dato value, index 4 is the CSS class to
            ' colour the row with, and index 5 is the read flag 'si' or 'no'. The row callback and
            ' both buttons read these columns by index, so their order must match the header built
            ' in the body.
            txt_resultado.AppendLine("			oTable = $('#tabla_alarmas').dataTable( {")
            txt_resultado.AppendLine("				""sAjaxSource"": 'datos_alarmas.html',")
            txt_resultado.AppendLine("				""bScrollCollapse"": false,")
            txt_resultado.AppendLine("				""bFilter"": false,")
            txt_resultado.AppendLine("				""bInfo"": false,")
            ' The sDom letters place the TableTools buttons (T), filter (f), processing indicator
            ' (r), table (t), info (i) and the Scroller extension (S).
            txt_resultado.AppendLine("				""sDom"": 'TfrtiS',")
            txt_resultado.AppendLine("				""sScrollX"": ""100%"",")
            txt_resultado.AppendLine("				""sScrollY"": calcAlarmsContainerHeight(),")
            txt_resultado.AppendLine("				""bSort"": false,")
            txt_resultado.AppendLine("				""oLanguage"": {")
            txt_resultado.AppendLine("					""sLengthMenu"": """ & fLang.Translate("Mostrar", idioma) & " _MENU_ " & fLang.Translate("registros por pagina", idioma) & """,")
            txt_resultado.AppendLine("					""sZeroRecords"": """ & fLang.Translate("No hay registros", idioma) & """,")
            txt_resultado.AppendLine("					""sLoadingRecords"": """ & fLang.Translate("Cargando", idioma) & "..."",")
            txt_resultado.AppendLine("					""sInfo"": """ & fLang.Translate("Mostrando del", idioma) & " _START_ " & fLang.Translate("al", idioma) & " _END_ " & fLang.Translate("de", idioma) & " _TOTAL_"",")
            txt_resultado.AppendLine("					""sInfoEmpty"": """ & fLang.Translate("No hay alarmas", idioma) & """,")
            txt_resultado.AppendLine("					""sEmptyTable"": """",")
            txt_resultado.AppendLine("					""sInfoFiltered"": ""(" & fLang.Translate("filtrado de un total de", idioma) & " _MAX_ " & fLang.Translate("registros", idioma) & ")""")
            txt_resultado.AppendLine("				},")
            txt_resultado.AppendLine("				""aaSorting"": [],")
            txt_resultado.AppendLine("				""aoColumns"": [ ")
            ' Only for idioma 5, the date cell is shown year first. The rendered value takes
            ' characters 6–9 (year), a slash, 3–4 (month), a slash, 0–1 (day), then everything
            ' from position 10 on, turning day/month/year time into year/month/day time.
            ' DataTables 1.9 keeps this rendered form in the row data, which is why the buttons
            ' below convert it back.
            txt_resultado.AppendLine("					/* Fecha */ { ""sWidth"": ""110px"" " & If(idioma = 5, ", ""fnRender"": function ( oObj ) { return oObj.aData[0].substring(6, 10) +""/""+ oObj.aData[0].substring(3, 5) +""/""+ oObj.aData[0].substring(0, 2) + oObj.aData[0].substring(10); }", "") & "},")
            txt_resultado.AppendLine("					/* Estacion */ { ""sWidth"": ""110px"" },")
            txt_resultado.AppendLine("					/* Alarma */ null,")
            txt_resultado.AppendLine("					/* Dato */ { ""bVisible"": false },")
            txt_resultado.AppendLine("					/* Tipo */ { ""bVisible"": false },")
            txt_resultado.AppendLine("					/* Leida */ { ""bVisible"": false }")
            txt_resultado.AppendLine("				],")
            'esto sirve para que se pondre del color de fondo y negrita la seccion correspondiente a si la falta esta leida o no en la tabla alarmas
            txt_resultado.AppendLine("				""fnRowCallback"": function( nRow, aData, iDisplayIndex, iDisplayIndexFull ) {")
            ' Unread rows ('no' in column 5) get the class named in column 4 on every cell, such
            ' as alarmasrojas or alarmasverdes. Read rows have all cell classes removed, so they
            ' show with no colour.
            txt_resultado.AppendLine("					if ( aData[5] == ""no"" )")
            txt_resultado.AppendLine("					{")
            txt_resultado.AppendLine("						$('td', nRow).addClass(aData[4]);")
            txt_resultado.AppendLine("					}else{")
            txt_resultado.AppendLine("						$('td', nRow).removeClass();")
            txt_resultado.AppendLine("					}")
            txt_resultado.AppendLine("				},")

            txt_resultado.AppendLine("				""oTableTools"": {")
            txt_resultado.AppendLine("					""aButtons"": [")
            txt_resultado.AppendLine("						{")
            txt_resultado.AppendLine("							""sExtends"":    ""text"",")
            txt_resultado.AppendLine("							""sButtonText"": """ & fLang.Translate("Marcar como no leidas", idioma) & """,")
            ' Marks the selected rows unread. Each row contributes '{Dato}{date}' followed by nine
            ' '$' characters. The date is returned to day/month/year order for idioma 5 by taking
            ' characters 8–9, 5–6 and 0–3 of the year-first form. Each row's column 5 is set to
            ' 'no' locally. The last nine characters are cut before posting and every '=' becomes
            ' 'signoigual'. Two rows A and B post {A}{d1}$$$$$$$$${B}{d2}; an empty selection
            ' posts an empty string, because substring treats a negative end as 0.
            txt_resultado.AppendLine("							""fnClick"": function ( nButton, oConfig, oFlash ) {")
            txt_resultado.AppendLine("								var aSelectedTrs = this.fnGetSelected();")
            txt_resultado.AppendLine("								var length = aSelectedTrs.length, dato = null, fecha = null, index = null, data = null, data_alarmas = '';")
            txt_resultado.AppendLine("								for (var i = 0; i < length; i++) {")
            txt_resultado.AppendLine("									index = oTable.fnGetPosition( aSelectedTrs[i] );")
            txt_resultado.AppendLine("									data = oTable.fnGetData( aSelectedTrs[i] );")
            txt_resultado.AppendLine("									dato = data[3];")
            If idioma = 5 Then
                txt_resultado.AppendLine("									fecha = data[0].substring(8, 10) +""/""+ data[0].substring(5, 7) +""/""+ data[0].substring(0, 4) + data[0].substring(10);")
            Else
                txt_resultado.AppendLine("									fecha = data[0];")
            End If
            txt_resultado.AppendLine("									data_alarmas=data_alarmas + '{' + dato + '}' + '{' + fecha + '}' + '$$$$$$$$$';")
            txt_resultado.AppendLine("									oTable.fnUpdate( 'no', index, 5 );")
            txt_resultado.AppendLine("								}")
            txt_resultado.AppendLine("								$.ajax({")
            txt_resultado.AppendLine("									type: 'POST',")
            txt_resultado.AppendLine("									url: 'marcar_alarmas.html',")
            txt_resultado.AppendLine("									data: { DataAlarmas: data_alarmas.substring(0,data_alarmas.length - 9).replace(/=/g, 'signoigual'), TipoMarca: 'NoLeida' }")
            txt_resultado.AppendLine("								});")
            txt_resultado.AppendLine("								this.fnSelectNone();")
            ' The map is refreshed 2 seconds later, without reloading the grid because the rows
            ' were already updated locally, so the marker counts catch up with the change just
            ' posted.
            txt_resultado.AppendLine("								setTimeout(function() { refrescarMap(false); }, 2000);")
            txt_resultado.AppendLine("							}")
            txt_resultado.AppendLine("						},")
            txt_resultado.AppendLine("						{")
            txt_resultado.AppendLine("							""sExtends"":    ""text"",")
            txt_resultado.AppendLine("							""sButtonText"": """ & fLang.Translate("Marcar como leidas", idioma) & """,")
            ' Same steps as the button above, but each row's column 5 is set to 'si' and TipoMarca
            ' is sent as Leida.
            txt_resultado.AppendLine("							""fnClick"": function ( nButton, oConfig, oFlash ) {")
            txt_resultado.AppendLine("								var aSelectedTrs = this.fnGetSelected();")
            txt_resultado.AppendLine("								var length = aSelectedTrs.length, dato = null, fecha = null, index = null, data = null, data_alarmas = '';")
            txt_resultado.AppendLine("								for (var i = 0; i < length; i++) {")
            txt_resultado.AppendLine("									index = oTable.fnGetPosition( aSelectedTrs[i] );")
            txt_resultado.AppendLine("									data = oTable.fnGetData( aSelectedTrs[i] );")
            txt_resultado.AppendLine("									dato = data[3];")
            If idioma = 5 Then
                txt_resultado.AppendLine("									fecha = data[0].substring(8, 10) +""/""+ data[0].substring(5, 7) +""/""+ data[0].substring(0, 4) + data[0].substring(10);")
            Else
                txt_resultado.AppendLine("									fecha = data[0];")
            End If
            txt_resultado.AppendLine("									data_alarmas=data_alarmas + '{' + dato + '}' + '{' + fecha + '}' + '$$$$$$$$$';")
            txt_resultado.AppendLine("									oTable.fnUpdate( 'si', index, 5 );")
            txt_resultado.AppendLine("								}")
            txt_resultado.AppendLine("								$.ajax({")
            txt_resultado.AppendLine("									type: 'POST',")
            txt_resultado.AppendLine("									url: 'marcar_alarmas.html',")
            txt_resultado.AppendLine("									data: { DataAlarmas: data_alarmas.substring(0,data_alarmas.length - 9).replace(/=/g, 'signoigual'), TipoMarca: 'Leida' }")
            txt_resultado.AppendLine("								});")
            txt_resultado.AppendLine("								this.fnSelectNone();")
            txt_resultado.AppendLine("								setTimeout(function() { refrescarMap(false); }, 2000);")
            txt_resultado.AppendLine("							}")
            txt_resultado.AppendLine("						}")
            txt_resultado.AppendLine("					],")
            ' Several rows can be selected at once, so one button press can mark several alarms.
            txt_resultado.AppendLine("					""sRowSelect"": ""multi"",")
            ' While a row is selected, its first three cells (the visible columns) switch from the
            ' coloured class to the bold-only class of the same colour; deselection switches them
            ' back. Only the first node passed in is changed, and rows without a coloured class
            ' are left alone.
            txt_resultado.AppendLine("					""fnRowSelected"": function ( nodes ) {")
            txt_resultado.AppendLine("						if (nodes[0].childNodes[0].className == ""alarmasrojas""){")
            txt_resultado.AppendLine("							nodes[0].childNodes[0].className=""eraRoja"";")
            txt_resultado.AppendLine("							nodes[0].childNodes[1].className=""eraRoja"";")
            txt_resultado.AppendLine("							nodes[0].childNodes[2].className=""eraRoja"";")
            txt_resultado.AppendLine("						} else if (nodes[0].childNodes[0].className == ""alarmasverdes""){")
            txt_resultado.AppendLine("							nodes[0].childNodes[0].className=""eraVerde"";")
            txt_resultado.AppendLine("							nodes[0].childNodes[1].className=""eraVerde"";")
            txt_resultado.AppendLine("							nodes[0].childNodes[2].className=""eraVerde"";")
            txt_resultado.AppendLine("						}")
            txt_resultado.AppendLine("					},")
            txt_resultado.AppendLine("					""fnRowDeselected"": function ( nodes ) {")
            txt_resultado.AppendLine("						if (nodes[0].childNodes[0].className == ""eraRoja""){")
            txt_resultado.AppendLine("							nodes[0].childNodes[0].className = ""alarmasrojas"";")
            txt_resultado.AppendLine("							nodes[0].childNodes[1].className = ""alarmasrojas"";")
            txt_resultado.AppendLine("							nodes[0].childNodes[2].className = ""alarmasrojas"";")
            txt_resultado.AppendLine("						} else if (nodes[0].childNodes[0].className == ""eraVerde""){")
            txt_resultado.AppendLine("							nodes[0].childNodes[0].className = ""alarmasverdes"";")
            txt_resultado.AppendLine("							nodes[0].childNodes[1].className = ""alarmasverdes"";")
            txt_resultado.AppendLine("							nodes[0].childNodes[2].className = ""alarmasverdes"";")
            txt_resultado.AppendLine("						}")
            txt_resultado.AppendLine("					}")
            txt_resultado.AppendLine("				}")
            txt_resultado.AppendLine("			} );")
            txt_resultado.AppendLine("")
            ' Orientation changes, window resizes and pageshow all run fixgeometry, which resizes
            ' the tree and the alarm table.
            txt_resultado.AppendLine("			$(window).bind(""orientationchange resize pageshow"", fixgeometry);")
            txt_resultado.AppendLine("")
            ' The station tree loads its nodes lazily from tree_estaciones.html, sending the id of
            ' the node being expanded. Multiple selection is off, so at most one station is
            ' selected.
            txt_resultado.AppendLine("			$('#contenedor_arbol_estaciones').jstree({")
            txt_resultado.AppendLine("			    'core' : {")
            txt_resultado.AppendLine("			        'multiple' : false,")
            txt_resultado.AppendLine("			        'data' : {")
            txt_resultado.AppendLine("			            'url' : 'tree_estaciones.html',")
            txt_resultado.AppendLine("						'dataType' : 'text',")
            txt_resultado.AppendLine("			            'data' : function (node) {")
            txt_resultado.AppendLine("			                return { 'id' : node.id };")
            txt_resultado.AppendLine("			            }")
            txt_resultado.AppendLine("			        },")
            txt_resultado.AppendLine("				""themes"" : {")
            txt_resultado.AppendLine("					""icons"" : false,")
            txt_resultado.AppendLine("					""responsive"" : true")
            txt_resultado.AppendLine("				}")
            txt_resultado.AppendLine("			    }")
            txt_resultado.AppendLine("			    });")
            txt_resultado.AppendLine("")
            txt_resultado.AppendLine("     $('#contenedor_arbol_estaciones')")
            ' On selection, the selected node's text is copied into the estacion field of
            ' formulario_opciones. With single selection the loop runs at most once.
            txt_resultado.AppendLine("       .on('changed.jstree', function (e, data) {")
            txt_resultado.AppendLine("         var i, j, r = [];")
            txt_resultado.AppendLine("         for(i = 0, j = data.selected.length; i < j; i++) {")
            txt_resultado.AppendLine("           document.formulario_opciones.estacion.value = data.instance.get_node(data.selected[i]).text;")
            txt_resultado.AppendLine("         }")
            txt_resultado.AppendLine("       })")
            txt_resultado.AppendLine("       .jstree();")
            txt_resultado.AppendLine("		} );")
            txt_resultado.AppendLine("")
        End If


        ' Rebuilds one station's info window from its current cabecera_ and valores_ globals. eval
        ' reaches the per-station variables by name, and a station whose variables were never
        ' assigned (for example, one without valid coordinates) just hits the empty catch.
        txt_resultado.AppendLine("function desplegar_informacion_punto(id_estacion){")
        txt_resultado.AppendLine("  try")
        txt_resultado.AppendLine("    {")
        txt_resultado.AppendLine("  eval('infoWin_' + id_estacion + '.setContent(""<div class=scrollFixInfoWindowMap>"" + cabecera_' + id_estacion + ' + valores_' + id_estacion + ' + ""</div>"")');")
        txt_resultado.AppendLine("    }")
        txt_resultado.AppendLine("  catch(err)")
        txt_resultado.AppendLine("    {")
        txt_resultado.AppendLine("    }")
        txt_resultado.AppendLine("}")
        txt_resultado.AppendLine("")
        ' Parses a UTC timestamp in ISO form with a trailing Z and formats it in the browser's
        ' local time as day/month/year time, or year/month/day for idioma 5. Each
        ' ('0'+n).slice(-2) pads to two digits: 7 becomes '07' and 12 becomes '12'.
        txt_resultado.AppendLine("function fecha_UTC_a_string_local(fecha_UTC){")
        txt_resultado.AppendLine("  var valor = new Date(fecha_UTC);")
        If idioma <> 5 Then
            txt_resultado.AppendLine("    return (('0'+valor.getDate()).slice(-2) + '/' + ('0'+(valor.getMonth()+1)).slice(-2) + '/' + valor.getFullYear() + ' ' + ('0'+valor.getHours()).slice(-2) + ':' + ('0'+valor.getMinutes()).slice(-2) + ':' + ('0'+valor.getSeconds()).slice(-2));")
        Else
            txt_resultado.AppendLine("    return (valor.getFullYear() + '/' + ('0'+(valor.getMonth()+1)).slice(-2) + '/' + ('0'+valor.getDate()).slice(-2) + ' ' + ('0'+valor.getHours()).slice(-2) + ':' + ('0'+valor.getMinutes()).slice(-2) + ':' + ('0'+valor.getSeconds()).slice(-2));")
        End If
        txt_resultado.AppendLine("}")
        txt_resultado.AppendLine("")
        txt_resultado.AppendLine("function cambiar_valores_en_punto(id_estacion, html){")
        ' Replaces the station's values_ HTML; desplegar_informacion_punto must run afterwards for
        ' the open info window to show it.
        txt_resultado.AppendLine("  eval('valores_' + id_estacion + '=html');")
        txt_resultado.AppendLine("}")
        txt_resultado.AppendLine("")
        ' Applies a fresh alarm count to a marker using the same rules as the server side of this
        ' page: -1 gives the yellow icon and no number, 0 gives green, 1 to 10 give red with the
        ' count, and more than 10 give red with '10+'. The raw count is also stored in value, so
        ' the next cluster repaint sums the true figure, and the label is redrawn so its text
        ' updates.
        txt_resultado.AppendLine("function cambiar_alarmas_en_punto(id_estacion, nombre_estacion, numero_alarmas){")
        txt_resultado.AppendLine("  var nombre_imagen;")
        txt_resultado.AppendLine("  var string_numero_alarmas = '';")
        txt_resultado.AppendLine("  if (numero_alarmas == -1) {")
        txt_resultado.AppendLine("    nombre_imagen = 'amarillo.png';")
        txt_resultado.AppendLine("  }")
        txt_resultado.AppendLine("  else if (numero_alarmas == 0) {")
        txt_resultado.AppendLine("    nombre_imagen = 'verde.png';")
        txt_resultado.AppendLine("  }")
        txt_resultado.AppendLine("  else {")
        txt_resultado.AppendLine("    nombre_imagen = 'rojo.png';")
        txt_resultado.AppendLine("    if (numero_alarmas > 10) {")
        txt_resultado.AppendLine("      string_numero_alarmas = '10+';")
        txt_resultado.AppendLine("    }")
        txt_resultado.AppendLine("    else {")
        txt_resultado.AppendLine("      string_numero_alarmas = '' + numero_alarmas + '';")
        txt_resultado.AppendLine("    }")
        txt_resultado.AppendLine("  }")
        txt_resultado.AppendLine("  try {")
        txt_resultado.AppendLine("  eval('punto_' + id_estacion + '.setIcon(""maps/imagenes_puntos/"" + nombre_imagen)');")
        txt_resultado.AppendLine("  eval('punto_' + id_estacion).labelContent = string_numero_alarmas + ""<br><br><br><span style='background-color:#404040; padding:1px 3px 2px 3px; border:1px #000000 solid;font-size: 10px;'>"" + nombre_estacion + ""</span>"";")
        txt_resultado.AppendLine("  eval('punto_' + id_estacion + '.value = numero_alarmas');")
        txt_resultado.AppendLine("  eval('punto_' + id_estacion + '.label.draw()');")
        txt_resultado.AppendLine("  }catch(err) {")
        txt_resultado.AppendLine("  }")
        txt_resultado.AppendLine("}")

        ' First pass over the stations: each one that is not of model "Sumas" and has a non-empty
        ' latitude within -90..90 and longitude within -180..180 gets four global script variables
        ' and is counted. Val reads the leading number with a dot decimal in any culture, so
        ' "40,5" reads as 40 and a longitude of "-200" fails the range check.
        For Each par In diccionario_num_alarmas
            If Nemos(par.Key).Model <> "Sumas" AndAlso Nemos(par.Key).GEO_LAT <> "" AndAlso Val(Nemos(par.Key).GEO_LAT) >= -90 AndAlso Val(Nemos(par.Key).GEO_LAT) <= 90 AndAlso Nemos(par.Key).GEO_LNG <> "" AndAlso Val(Nemos(par.Key).GEO_LNG) >= -180 AndAlso Val(Nemos(par.Key).GEO_LNG) <= 180 Then
                ' The variable suffix is built in two steps:
                ' Maps_obtener_id_estacion_a_partir_de_nombre_original turns listed punctuation
                ' into $ codes, and IdentificadorJs escapes anything else. The same composition is
                ' used for the editable marker, the drawing loop and the refresh calls, so all of
                ' them name the same variables.
                Dim ID_estacion As String = IdentificadorJs(Maps_obtener_id_estacion_a_partir_de_nombre_original(par.Key))
                Dim Nombre_original As String = Replace(par.Key, " ", "&nbsp;")
                txt_resultado.AppendLine("var punto_" & ID_estacion & ";")
                txt_resultado.AppendLine("var cabecera_" & ID_estacion & ";")
                txt_resultado.AppendLine("var valores_" & ID_estacion & ";")
                txt_resultado.AppendLine("var infoWin_" & ID_estacion & ";")
                txt_resultado.AppendLine("")

                num_estaciones_a_dibujar += 1
            End If
        Next

        ' In web mode the map is built when jQuery Mobile initialises the page with id "general";
        ' otherwise it is wrapped in load(), which body onload calls. The matching closing text is
        ' appended after the refresh script.
        If modoZenrilinWeb Then
            txt_resultado.AppendLine("		$(document).on('pageinit', '#general', function(){")
        Else
            txt_resultado.AppendLine("		function load() {")
        End If
        txt_resultado.AppendLine("			try {")
        txt_resultado.AppendLine("			_mPreferMetric=true;")
        ' The map is created on contenedor_mapa. The try/catch keeps a failed map script from
        ' stopping the markers and the rest of the routine.
        txt_resultado.AppendLine("			map = new google.maps.Map(document.getElementById(""contenedor_mapa""));")
        txt_resultado.AppendLine("			var bounds = new google.maps.LatLngBounds();")
        ' Editable pages work on the first station of the dictionary only. A place search moves
        ' that station's marker to the first result, frames the map on it, and sends its longitude
        ' and latitude to coordenadas_nueva_estacion through window.external. The search box
        ' depends on the places library, which the script URL requests only when editable.
        If editable Then
            Dim id_estacion As String = IdentificadorJs(Maps_obtener_id_estacion_a_partir_de_nombre_original(diccionario_num_alarmas.Keys(0)))
            txt_resultado.AppendLine("       var searchBox = new google.maps.places.SearchBox(document.getElementById('input_buscador_lugares'));")
            txt_resultado.AppendLine("       map.controls[google.maps.ControlPosition.TOP_CENTER].push(document.getElementById('input_buscador_lugares'));")
            txt_resultado.AppendLine("       google.maps.event.addListener(searchBox, 'places_changed', function() {")
            txt_resultado.AppendLine("         searchBox.set('map', null);")
            txt_resultado.AppendLine("         var places = searchBox.getPlaces();")
            txt_resultado.AppendLine("         var bounds = new google.maps.LatLngBounds();")
            txt_resultado.AppendLine("         if (places.length > 0) {")
            txt_resultado.AppendLine("           punto_" & id_estacion & ".setMap(null);")
            txt_resultado.AppendLine("           punto_" & id_estacion & ".setPosition(places[0].geometry.location);")
            txt_resultado.AppendLine("           punto_" & id_estacion & ".setMap(map);")
            txt_resultado.AppendLine("           punto_" & id_estacion & ".setIcon(""maps/imagenes_puntos/editable.png"");")
            txt_resultado.AppendLine("           bounds.extend(places[0].geometry.location);")
            txt_resultado.AppendLine("           window.external.coordenadas_nueva_estacion(places[0].geometry.location.lng(), places[0].geometry.location.lat());")
            txt_resultado.AppendLine("         }")
            txt_resultado.AppendLine("         map.fitBounds(bounds);")
            txt_resultado.AppendLine("         searchBox.set('map', map);")
            txt_resultado.AppendLine("       });")
        End If
        txt_resultado.AppendLine("			map.setOptions({")
        txt_resultado.AppendLine("				navigationControl: true,")
        txt_resultado.AppendLine("				navigationControlOptions: { style: google.maps.NavigationControlStyle.SMALL}")
        txt_resultado.AppendLine("			});")
        ' tipo_mapa 1, 2 and 3 select satellite, hybrid and terrain; any other value gives a road
        ' map. The maptypeid_changed handler writes the same numbers to the map_type cookie.
        Select Case tipo_mapa
            Case 1
                txt_resultado.AppendLine("			map.setMapTypeId(google.maps.MapTypeId.SATELLITE);")
            Case 2
                txt_resultado.AppendLine("			map.setMapTypeId(google.maps.MapTypeId.HYBRID);")
            Case 3
                txt_resultado.AppendLine("			map.setMapTypeId(google.maps.MapTypeId.TERRAIN);")
            Case Else
                txt_resultado.AppendLine("			map.setMapTypeId(google.maps.MapTypeId.ROADMAP);")
        End Select
        ' Fixed starting view, used until the markers are framed further down or the editable
        ' position is applied.
        txt_resultado.AppendLine("			map.setCenter(new google.maps.LatLng(39.8085360414459,-3.8671875));")
        txt_resultado.AppendLine("			map.setZoom(6);")
        txt_resultado.AppendLine("			}catch(err) {")
        txt_resultado.AppendLine("			}")
        txt_resultado.AppendLine("")
        ' Second pass, which draws the markers. In editable mode every station takes the
        ' coordinates passed in for editing and gets no values HTML. Otherwise each station's own
        ' GEO_LAT and GEO_LNG are used, and its info HTML comes from Maps_ObtenerValoresHtml.
        lat_centro_mapa = ""
        lng_centro_mapa = ""
        For Each par In diccionario_num_alarmas
            Dim html_valores As String
            If editable Then
                lat_centro_mapa = latitud_geografica_editar_estacion
                lng_centro_mapa = longitud_geografica_editar_estacion
                html_valores = ""
            Else
                lat_centro_mapa = Nemos(par.Key).GEO_LAT
                lng_centro_mapa = Nemos(par.Key).GEO_LNG
                html_valores = Maps_ObtenerValoresHtml(par.Key, diccionario_num_alarmas, modoZenrilinWeb, HistorEn, GraphEn, RealTEn, SendSMSEn, idioma)
            End If

            If Nemos(par.Key).Model <> "Sumas" Then
                ' A station with valid coordinates is drawn. In editable mode it is drawn anyway,
                ' with an empty coordinate replaced by "0.0". Otherwise the station is skipped,
                ' which matches the check in the declaration pass.
                If lat_centro_mapa <> "" AndAlso Val(lat_centro_mapa) >= -90 AndAlso Val(lat_centro_mapa) <= 90 AndAlso lng_centro_mapa <> "" AndAlso Val(lng_centro_mapa) >= -180 AndAlso Val(lng_centro_mapa) <= 180 Then
                ElseIf editable Then
                Else
                    Continue For
                End If
                If lng_centro_mapa = "" Then lng_centro_mapa = "0.0"
                If lat_centro_mapa = "" Then lat_centro_mapa = "0.0"

                Dim ID_estacion As String = IdentificadorJs(Maps_obtener_id_estacion_a_partir_de_nombre_original(par.Key))
                ' The name is HTML-encoded and its spaces become &nbsp;, so the info window
                ' heading shows on one line and cannot inject markup. It is then
                ' JavaScript-encoded when written into the cabecera_ string.
                Dim Nombre_original As String = Replace(System.Web.HttpUtility.HtmlEncode(par.Key), " ", "&nbsp;")

                txt_resultado.AppendLine("")
                txt_resultado.AppendLine("")
                ' The name is JavaScript-encoded even in this script comment, so a line break in a
                ' station name cannot end the comment and spill into the code.
                txt_resultado.AppendLine("//--------------------- Dibujamos el punto " & System.Web.HttpUtility.JavaScriptStringEncode(par.Key) & " en el mapa")
                txt_resultado.AppendLine("")
                Dim valor_alarmas As String = ""
                If editable Then
                    ' The editable marker is a plain marker with the editable icon. Every click on
                    ' the map moves it to the clicked point and reports the new longitude and
                    ' latitude through window.external, in the same order that
                    ' coordenadas_nueva_estacion expects.
                    txt_resultado.AppendLine("  punto_" & ID_estacion & " = new google.maps.Marker({ position: new google.maps.LatLng(" & CoordenadaJs(lat_centro_mapa) & ", " & CoordenadaJs(lng_centro_mapa) & "), map: map, icon: 'maps/imagenes_puntos/editable.png', title: '" & System.Web.HttpUtility.JavaScriptStringEncode(par.Key) & "'});")
                    txt_resultado.AppendLine("  google.maps.event.addListener(map, ""click"", function (event){")
                    txt_resultado.AppendLine("  punto_" & ID_estacion & ".setMap(null);")
                    txt_resultado.AppendLine("  punto_" & ID_estacion & ".setPosition(event.latLng);")
                    txt_resultado.AppendLine("  punto_" & ID_estacion & ".setMap(map);")
                    txt_resultado.AppendLine("  punto_" & ID_estacion & ".setIcon(""maps/imagenes_puntos/editable.png"");")
                    txt_resultado.AppendLine("  window.external.coordenadas_nueva_estacion(event.latLng.lng(), event.latLng.lat());")
                    txt_resultado.AppendLine("  });")
                Else
                    txt_resultado.AppendLine("			try {")
                    ' A station over its hours-without-connection limit gets the yellow icon and
                    ' value -1, the same code that calculadorClusterPuntos and
                    ' cambiar_alarmas_en_punto treat as no connection. The name in labelContent is
                    ' HTML-encoded first, because the label is rendered as HTML, and then
                    ' JavaScript-encoded for the string literal.
                    If estacion_ha_pasado_limite_horas_sin_conectarse(par.Key) Then
                        txt_resultado.AppendLine("  punto_" & ID_estacion & " = new MarkerWithLabel({ position: new google.maps.LatLng(" & CoordenadaJs(lat_centro_mapa) & ", " & CoordenadaJs(lng_centro_mapa) & "), map: map, icon: 'maps/imagenes_puntos/amarillo.png', title: '" & System.Web.HttpUtility.JavaScriptStringEncode(par.Key) & "', labelContent: """ & valor_alarmas & "<br><br><br><span style='background-color:#404040; padding:1px 3px 2px 3px; border:1px #000000 solid;font-size: 10px;'>" & System.Web.HttpUtility.JavaScriptStringEncode(System.Web.HttpUtility.HtmlEncode(par.Key)) & "</span>"", labelAnchor: new google.maps.Point(80, 37), labelClass: 'style1', labelInBackground: false});")
                        txt_resultado.AppendLine("			punto_" & ID_estacion & ".value = -1;")
                    Else
                        ' No alarms gives the green icon with an empty number in the label.
                        If par.Value = 0 Then
                            txt_resultado.AppendLine("  punto_" & ID_estacion & " = new MarkerWithLabel({ position: new google.maps.LatLng(" & CoordenadaJs(lat_centro_mapa) & ", " & CoordenadaJs(lng_centro_mapa) & "), map: map, icon: 'maps/imagenes_puntos/verde.png', title: '" & System.Web.HttpUtility.JavaScriptStringEncode(par.Key) & "', labelContent: """ & valor_alarmas & "<br><br><br><span style='background-color:#404040; padding:1px 3px 2px 3px; border:1px #000000 solid;font-size: 10px;'>" & System.Web.HttpUtility.JavaScriptStringEncode(System.Web.HttpUtility.HtmlEncode(par.Key)) & "</span>"", labelAnchor: new google.maps.Point(80, 37), labelClass: 'style1', labelInBackground: false});")
                        Else
                            ' Counts from 1 to 10 show as the number and anything larger as "10+".
                            ' The exact count is still written to value below, so a cluster
                            ' holding stations with 12 and 3 alarms shows 15.
                            If par.Value <= 10 Then
                                valor_alarmas = CStr(par.Value)
                            Else
                                valor_alarmas = "10+"
                            End If

                            txt_resultado.AppendLine("  punto_" & ID_estacion & " = new MarkerWithLabel({ position: new google.maps.LatLng(" & CoordenadaJs(lat_centro_mapa) & ", " & CoordenadaJs(lng_centro_mapa) & "), map: map, icon: 'maps/imagenes_puntos/rojo.png', title: '" & System.Web.HttpUtility.JavaScriptStringEncode(par.Key) & "', labelContent: """ & valor_alarmas & "<br><br><br><span style='background-color:#404040; padding:1px 3px 2px 3px; border:1px #000000 solid;font-size: 10px;'>" & System.Web.HttpUtility.JavaScriptStringEncode(System.Web.HttpUtility.HtmlEncode(par.Key)) & "</span>"", labelAnchor: new google.maps.Point(80, 37), labelClass: 'style1', labelInBackground: false});")
                        End If
                        txt_resultado.AppendLine("			punto_" & ID_estacion & ".value = " & par.Value & ";")
                    End If
                    txt_resultado.AppendLine("			}catch(err) {")
                    txt_resultado.AppendLine("			}")
                    ' Heading of the info window; desplegar_informacion_punto rebuilds the window
                    ' from this variable and valores_.
                    txt_resultado.AppendLine("  cabecera_" & ID_estacion & "=""<h3>" & System.Web.HttpUtility.JavaScriptStringEncode(Nombre_original) & "</h3>"";")
                    ' The values HTML has its fecha_ultimos_valores_en_local placeholder replaced
                    ' in the browser. DateOfValues is written in ISO form ending in a literal Z,
                    ' so new Date() parses it as UTC and fecha_UTC_a_string_local shows it in the
                    ' viewer's local time. The refresh script applies the same replacement to the
                    ' XML data.
                    txt_resultado.AppendLine("  valores_" & ID_estacion & "=""" & html_valores & """.replace(""fecha_ultimos_valores_en_local"",fecha_UTC_a_string_local(""" & Nemos(par.Key).Channels_last_known_values.DateOfValues.ToString("yyyy-MM-ddTHH\:mm\:ssZ") & """));")
                    txt_resultado.AppendLine("			try {")
                    ' The content is wrapped in the scrollFixInfoWindowMap div, the same structure
                    ' that desplegar_informacion_punto rebuilds later. Clicking the marker opens
                    ' this window on it.
                    txt_resultado.AppendLine("  infoWin_" & ID_estacion & " = new google.maps.InfoWindow({")
                    txt_resultado.AppendLine("      content: ""<div class='scrollFixInfoWindowMap'>"" + cabecera_" & ID_estacion & " + valores_" & ID_estacion & "+""</div>""")
                    txt_resultado.AppendLine("  });")
                    txt_resultado.AppendLine("")
                    txt_resultado.AppendLine("  google.maps.event.addListener(punto_" & ID_estacion & ", ""click"", function (){")
                    txt_resultado.AppendLine("  infoWin_" & ID_estacion & ".open(map, punto_" & ID_estacion & ");")
                    txt_resultado.AppendLine("  });")
                    txt_resultado.AppendLine("			}catch(err) {")
                    txt_resultado.AppendLine("			}")
                End If
                txt_resultado.AppendLine("")
                txt_resultado.AppendLine("			try {")
                ' Each drawn marker extends the bounds used for the final framing; the try/catch
                ' covers a marker whose creation failed.
                txt_resultado.AppendLine("  bounds.extend(new google.maps.LatLng(punto_" & ID_estacion & ".getPosition().lat(),punto_" & ID_estacion & ".getPosition().lng()));")
                txt_resultado.AppendLine("			}catch(err) {")
                txt_resultado.AppendLine("			}")
                txt_resultado.AppendLine("			markers.push(punto_" & ID_estacion & ");")
            End If
        Next
        txt_resultado.AppendLine(cache_polygons_txt)
        txt_resultado.AppendLine("			try {")

        If Not editable Then
            If usar_clustered Then
                ' The order of the styles is significant: the calculator's index 1, 2 and 3 select
                ' the green, yellow and red images here.
                txt_resultado.AppendLine("        var styles_cluster = [{")
                txt_resultado.AppendLine("          url: 'maps/imagenes_puntos/cluster-verde.png',")
                txt_resultado.AppendLine("          width: 55,")
                txt_resultado.AppendLine("          height: 55,")
                txt_resultado.AppendLine("          textColor: '#ffffff',")
                txt_resultado.AppendLine("          textSize: 12")
                txt_resultado.AppendLine("        }, {")
                txt_resultado.AppendLine("          url: 'maps/imagenes_puntos/cluster-amarillo.png',")
                txt_resultado.AppendLine("          width: 55,")
                txt_resultado.AppendLine("          height: 55,")
                txt_resultado.AppendLine("          textColor: '#ffffff',")
                txt_resultado.AppendLine("          textSize: 12")
                txt_resultado.AppendLine("        }, {")
                txt_resultado.AppendLine("          url: 'maps/imagenes_puntos/cluster-rojo.png',")
                txt_resultado.AppendLine("          width: 55,")
                txt_resultado.AppendLine("          height: 55,")
                txt_resultado.AppendLine("          textColor: '#ffffff',")
                txt_resultado.AppendLine("          textSize: 12")
                txt_resultado.AppendLine("        }];")
                txt_resultado.AppendLine("  markerCluster = new MarkerClusterer(map, markers, {'calculator': calculadorClusterPuntos, styles: styles_cluster});")
                ' Above zoom 14 the clusterer stops grouping, so markers appear individually once
                ' the user zooms in past that level.
                txt_resultado.AppendLine("  markerCluster.setMaxZoom(14);")
            End If
            ' Remembers the user's map type: web pages store the number in the map_type cookie for
            ' a year, and desktop pages pass the type id string to guardar_preferencia_mapa
            ' through window.external.
            txt_resultado.AppendLine("  google.maps.event.addListener( map, 'maptypeid_changed', function() { ")
            If modoZenrilinWeb Then
                txt_resultado.AppendLine("    switch(map.getMapTypeId()) {")
                txt_resultado.AppendLine("      case 'satellite':")
                txt_resultado.AppendLine("        setCookie(""map_type"",1,365);")
                txt_resultado.AppendLine("        break;")
                txt_resultado.AppendLine("      case 'hybrid':")
                txt_resultado.AppendLine("        setCookie(""map_type"",2,365);")
                txt_resultado.AppendLine("        break;")
                txt_resultado.AppendLine("      case 'terrain':")
                txt_resultado.AppendLine("        setCookie(""map_type"",3,365);")
                txt_resultado.AppendLine("        break;")
                txt_resultado.AppendLine("      default:")
                txt_resultado.AppendLine("        setCookie(""map_type"",0,365);")
                txt_resultado.AppendLine("    }")
            Else
                txt_resultado.AppendLine("    window.external.guardar_preferencia_mapa(map.getMapTypeId());")
            End If
            txt_resultado.AppendLine("  });")
        End If

        ' On read-only pages with one drawable station, the map centres on it at zoom 14; with
        ' several, it fits all of them. The count comes from the declaration pass, whose
        ' coordinate check matches the drawing pass.
        If num_estaciones_a_dibujar > 0 And Not editable Then 'si hay alguna estacion mostrada en el mapa
            If num_estaciones_a_dibujar = 1 Then
                txt_resultado.AppendLine("  map.setCenter(bounds.getCenter());")
                txt_resultado.AppendLine("  map.setZoom(14);")
            Else
                txt_resultado.AppendLine("  map.fitBounds(bounds);")
            End If
        Else
            If Not editable Then
                ' With no drawable stations, a single labelled marker at the fixed starting point
                ' shows the message that no station has a configured position.
                txt_resultado.AppendLine("  var punto_mensaje_no_estaciones = new MarkerWithLabel({ position: new google.maps.LatLng(39.8085360414459,-3.8671875), map: map, icon: 'maps/imagenes_puntos/verde.png', title: 'Raltefen', labelContent: 'No tiene estaciones con la posicion geografica configurada', labelAnchor: new google.maps.Point(300, 50), labelClass: 'styleMensajeNoEstaciones', labelInBackground: false});")
            Else
                ' Editable pages centre on the coordinates being edited. If either is empty, both
                ' come from the registry values DefaultGeoLat and DefaultGeoLng under MANUFACTURER
                ' and the current device name, which default to the fixed starting point.
                ' CoordenadaJs makes sure the numbers are written with a dot decimal.
                lat_centro_mapa = latitud_geografica_editar_estacion
                lng_centro_mapa = longitud_geografica_editar_estacion
                If lat_centro_mapa = "" Or lng_centro_mapa = "" Then
                    lat_centro_mapa = GetSetting(MANUFACTURER, CurrentDevice.Name, "DefaultGeoLat", "39.8085360414459")
                    lng_centro_mapa = GetSetting(MANUFACTURER, CurrentDevice.Name, "DefaultGeoLng", "-3.8671875")
                End If
                txt_resultado.AppendLine("  map.setCenter(new google.maps.LatLng(" & CoordenadaJs(lat_centro_mapa) & "," & CoordenadaJs(lng_centro_mapa) & "));")
                txt_resultado.AppendLine("  map.setZoom(6);")
            End If
        End If

        txt_resultado.AppendLine("			}catch(err) {")
        txt_resultado.AppendLine("			}")
        If modoZenrilinWeb Then
            ' Fetches valores_mapa.xml and pairs the ID_ESTACION, NUM_ALARMAS, HTML_VALORES and
            ' FECHA_VALORES_UTC elements by position, so the i-th element of each list belongs to
            ' the same station. It then updates every station known when the page was built, using
            ' the $-coded station id as the key. A true argument also reloads the alarm grid.
            txt_resultado.AppendLine("refrescarMap = function(recargar_grid_alarmas) {")
            txt_resultado.AppendLine("  loadXMLDoc(""valores_mapa.xml"", function(alarmas_estaciones, html_estaciones)")
            txt_resultado.AppendLine("    {")
            txt_resultado.AppendLine("    if (xmlhttp.readyState==4 && xmlhttp.status==200) {")
            txt_resultado.AppendLine("      xmlDoc=xmlhttp.responseXML;")
            txt_resultado.AppendLine("      if (xmlDoc != null){")
            txt_resultado.AppendLine("        x=xmlDoc.getElementsByTagName(""ID_ESTACION"");")
            txt_resultado.AppendLine("        y=xmlDoc.getElementsByTagName(""NUM_ALARMAS"");")
            txt_resultado.AppendLine("        z=xmlDoc.getElementsByTagName(""HTML_VALORES"");")
            txt_resultado.AppendLine("        w=xmlDoc.getElementsByTagName(""FECHA_VALORES_UTC"");")
            txt_resultado.AppendLine("")
            txt_resultado.AppendLine("        var alarmas_estaciones = new Array();")
            txt_resultado.AppendLine("        var html_estaciones = new Array();")
            txt_resultado.AppendLine("        for (i=0;i<x.length;i++){")
            txt_resultado.AppendLine("          alarmas_estaciones[x[i].childNodes[0].nodeValue] = y[i].childNodes[0].nodeValue;")
            txt_resultado.AppendLine("          html_estaciones[x[i].childNodes[0].nodeValue] = z[i].childNodes[0].nodeValue.replace('fecha_ultimos_valores_en_local',fecha_UTC_a_string_local(w[i].childNodes[0].nodeValue));")
            txt_resultado.AppendLine("        }")

            For Each par In diccionario_num_alarmas
                Dim ID_estacion As String = Maps_obtener_id_estacion_a_partir_de_nombre_original(par.Key)
                Dim Variable_estacion As String = IdentificadorJs(ID_estacion)
                ' Each station is looked up by its $-coded id, the form the XML uses, while the
                ' function calls receive the IdentificadorJs form that names the script variables.
                ' The name is HTML- and then JavaScript-encoded, as in the marker labels.
                txt_resultado.AppendLine("        cambiar_alarmas_en_punto('" & Variable_estacion & "', '" & System.Web.HttpUtility.JavaScriptStringEncode(System.Web.HttpUtility.HtmlEncode(par.Key)) & "', parseInt(alarmas_estaciones[""" & System.Web.HttpUtility.JavaScriptStringEncode(ID_estacion) & """]));")
                txt_resultado.AppendLine("        cambiar_valores_en_punto('" & Variable_estacion & "', html_estaciones[""" & System.Web.HttpUtility.JavaScriptStringEncode(ID_estacion) & """]);")
                txt_resultado.AppendLine("        desplegar_informacion_punto('" & Variable_estacion & "');")
            Next
            If usar_clustered Then
                ' Repainting makes the clusters recompute their totals from the value properties
                ' just updated.
                txt_resultado.AppendLine("      markerCluster.repaint();")
            End If
            txt_resultado.AppendLine("      if (recargar_grid_alarmas){ oTable.fnReloadAjax() };")
            txt_resultado.AppendLine("      }")
            txt_resultado.AppendLine("    }")
            txt_resultado.AppendLine("  });")
            txt_resultado.AppendLine("};")
            ' The map and grid refresh every 60 seconds; the table buttons trigger extra refreshes
            ' that leave the grid alone.
            txt_resultado.AppendLine("setInterval(function() { refrescarMap(true); }, 60000);")
            txt_resultado.AppendLine("")
            ' Browsers that do not support the datetime-local input type fall back to type text;
            ' only then are the jQuery UI date-time pickers attached to the start and end fields.
            txt_resultado.AppendLine("			var elem = document.createElement('input');")
            txt_resultado.AppendLine("			elem.setAttribute('type', 'datetime-local');")
            txt_resultado.AppendLine("			if ( elem.type === 'text' ) {")
            txt_resultado.AppendLine("				$('#fecha_inicio').datetimepicker();")
            txt_resultado.AppendLine("				$('#fecha_fin').datetimepicker();")
            txt_resultado.AppendLine("			}")
            txt_resultado.AppendLine("")
            txt_resultado.AppendLine("			// para prevenir la apertura de enlaces en safari si se usa webapp")
            ' Only links that exist when this routine runs get the handler; links added later keep
            ' their default behaviour.
            txt_resultado.AppendLine("			var a=document.getElementsByTagName(""a"");")
            txt_resultado.AppendLine("			for(var i=0;i<a.length;i++){")
            txt_resultado.AppendLine("				a[i].onclick=function(){")
            txt_resultado.AppendLine("					window.location=this.getAttribute(""href"");")
            txt_resultado.AppendLine("					return false;")
            txt_resultado.AppendLine("				}")
            txt_resultado.AppendLine("			}")
        End If

        If modoZenrilinWeb Then
            txt_resultado.AppendLine("		});")
        Else
            txt_resultado.AppendLine("		}")
        End If
        txt_resultado.AppendLine("		</script>")
        txt_resultado.AppendLine("	</head>")
        'para que se llame a la funcion load cuando se carga la pagina y no se llame a esa funcion cuando se carga todo incluidas las imagenes y demas
        If modoZenrilinWeb Then
            txt_resultado.AppendLine("	<body>")
        Else
            ' Desktop pages start the map from body onload; web pages need no onload because the
            ' pageinit handler starts it.
            txt_resultado.AppendLine("	<body onload=""load()"">")
        End If
        'Empieza el body

        If modoZenrilinWeb Then
            ' The page id "general" is what the pageinit handler listens for, and the header id
            ' "hdr" is what calcContentHeight subtracts. In the mobile apps the menu link, title
            ' and options link are hidden, which is why the height calculation skips the header
            ' there.
            txt_resultado.AppendLine("		<div data-role=""page"" id=""general"" data-theme=""a"">")
            txt_resultado.AppendLine(DevolverMenu(nombre_usuario, estacion_seleccionada, parametro_get_vista_movil <> "", idioma, "informe_alarmas.html"))
            txt_resultado.AppendLine("			<div data-theme=""a"" data-role=""header""" & If(app_dispositivos_moviles = "", " data-position=""fixed""", "") & " id=""hdr"">")
            txt_resultado.AppendLine("				<a" & If(app_dispositivos_moviles = "", "", " style=""display:none""") & " href=""#panel_menu"" data-rel=""panel"" data-theme=""b"" data-icon=""icono-menu""" & If(parametro_get_vista_movil <> "", " data-iconpos=""notext""", "") & ">" & fLang.Translate("Menu", idioma) & "</a>")
            ' The title follows the mobile view parameter: "Estaciones", "Alarmas", or "General"
            ' when no view is given.
            txt_resultado.AppendLine("				<h1" & If(app_dispositivos_moviles = "", "", " style=""display:none""") & ">" & If(parametro_get_vista_movil = "estaciones", fLang.Translate("Estaciones", idioma), "") & If(parametro_get_vista_movil = "alarmas", fLang.Translate("Alarmas", idioma), "") & If(parametro_get_vista_movil = "", fLang.Translate("General", idioma), "") & "</h1>")
            ' The options panel link is left out of the stations view, where the alarm panel is
            ' collapsed.
            If parametro_get_vista_movil <> "estaciones" Then
                txt_resultado.AppendLine("				<a" & If(app_dispositivos_moviles = "", "", " style=""display:none""") & " href=""#panel_opciones"" data-rel=""panel"" data-theme=""b"" data-icon=""icono-opciones""" & If(parametro_get_vista_movil <> "", " data-iconpos=""notext""", "") & ">" & fLang.Translate("Opciones", idioma) & "</a>")
            End If
            txt_resultado.AppendLine("			</div>")
            txt_resultado.AppendLine("			<div data-role=""content"" id=""contenido_general"" style=""position:absolute;top:0;right:0;bottom:0;left:0;padding:0;"">")
            ' The splitter's first child element becomes panel 0 and its second panel 1. The map
            ' container and the alarm container must stay in that order for the sizes and
            ' collapseAt indices set at ready to apply to the right panels.
            txt_resultado.AppendLine("				<div id=""jqxSplitter"">")
        End If
        If editable Then
            ' Text box for the place search; the init routine moves it into the map's top-centre
            ' controls, so it shows over the map and not in the page flow.
            txt_resultado.AppendLine("					<input id=""input_buscador_lugares"" style=""height:25px;"" type=""text"" placeholder=""" & fLang.Translate("Buscar lugar", idioma) & """>")
        End If
        ' Desktop pages give the map container the full size directly, relying on the 100% html
        ' and body height set in DevolverCabecera; in web mode the splitter sizes it.
        txt_resultado.AppendLine("					<div id=""contenedor_mapa"" align=""center"" style=""background-color: white; color:black; " & If(Not modoZenrilinWeb, "height:100%; width:100%;", "") & """></div>")
        If modoZenrilinWeb Then
            txt_resultado.AppendLine("					<div id=""contenedor_alarmas"" style=""background-color: #23262A"">")
            ' The six header cells must match the six aoColumns entries in the DataTable setup,
            ' including the three hidden ones.
            txt_resultado.AppendLine("						<table id=""tabla_alarmas"" class=""display"" cellpadding=""0"" cellspacing=""0"" border=""0"" style=""font-size: 90%; color: black; white-space:nowrap;"">")
            txt_resultado.AppendLine("							<thead align=""left"">")
            txt_resultado.AppendLine("								<tr>")
            txt_resultado.AppendLine("									<th style=""color: white; background-color:#23262A;"">" & fLang.Translate("Fecha", idioma) & "</th>")
            txt_resultado.AppendLine("									<th style=""color: white; background-color:#23262A;"">" & fLang.Translate("Estacion", idioma) & "</th>")
            txt_resultado.AppendLine("									<th style=""color: white; background-color:#23262A;"">" & fLang.Translate("Alarma", idioma) & "</th>")
            txt_resultado.AppendLine("									<th style=""color: white; background-color:#23262A;"">" & fLang.Translate("Dato", idioma) & "</th>")
            txt_resultado.AppendLine("									<th style=""color: white; background-color:#23262A;"">" & fLang.Translate("Tipo", idioma) & "</th>")
            txt_resultado.AppendLine("									<th style=""color: white; background-color:#23262A;"">" & fLang.Translate("Leida", idioma) & "</th>")
            txt_resultado.AppendLine("								</tr>")
            txt_resultado.AppendLine("							</thead>")
            txt_resultado.AppendLine("						</table>")
            txt_resultado.AppendLine("					</div>")
            txt_resultado.AppendLine("				</div>")
            txt_resultado.AppendLine("			</div>")
            txt_resultado.AppendLine("		</div>")
        End If
        txt_resultado.AppendLine("	</body>")
        txt_resultado.AppendLine("</html>")

        Return txt_resultado.ToString
    End Function

    Private Function estacion_ha_pasado_limite_horas_sin_conectarse(ByVal nombre_estacion As String) As Boolean
        Dim resultado = False
        Return resultado
    End Function

    ''' <summary>
    ''' Turns any text into a string safe to append to a JavaScript variable name. ASCII letters,
    ''' digits and '$' are kept; every other character, including '_', becomes '_' followed by its
    ''' four-digit hexadecimal UTF-16 code. For example, "Río" becomes "R_00EDo". Because a literal
    ''' '_' is also escaped, each '_' in the result starts an escape, and two different inputs never
    ''' give the same output.
    ''' </summary>
    Private Function IdentificadorJs(ByVal id As String) As String
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In id
            If (c >= "a"c AndAlso c <= "z"c) OrElse (c >= "A"c AndAlso c <= "Z"c) OrElse (c >= "0"c AndAlso c <= "9"c) OrElse c = "$"c Then
                sb.Append(c)
            Else
                sb.Append("_"c).Append(AscW(c).ToString("X4"))
            End If
        Next
        Return sb.ToString()
    End Function

    Private Function CoordenadaJs(ByVal valor As String) As String
        ' Val reads the leading number with a dot decimal in any culture, and the invariant
        ' culture writes it back with a dot, so the text is always a valid JavaScript number. For
        ' example, "40.5abc" gives 40.5, "40,5" gives 40, and empty text gives 0.
        Return Val(valor).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function
   

    Public Function Maps_ObtenerValoresHtml(ByRef Estacion As String, ByRef diccionario_num_alarmas As Dictionary(Of String, Integer), ByVal ModoZenrilinWeb As Boolean, ByVal HistorEn As Boolean, ByVal GraphEn As Boolean, ByVal RealTEn As Boolean, ByVal SendSMSEn As Boolean, ByVal idioma As Short) As String
        Return ""
    End Function

    ''' <summary>
    ''' Returns the doctype, the opening html and head tags, and the head content shared by the
    ''' pages; the caller adds its own scripts and closes head. In web mode it loads jQuery before
    ''' jQuery Mobile and adds mobile meta tags, icons and styles, leaving out global-1.0.2.css when
    ''' ModoLogin is set. Desktop pages get the IE9 document mode request and a full-height body
    ''' instead.
    ''' </summary>
    Private Function DevolverCabecera(Optional ByVal ModoLogin As Boolean = False, Optional ByVal modoZenrilinWeb As Boolean = True, Optional ByVal permitir_escalado As Boolean = False) As String
        Dim txt_resultado As New System.Text.StringBuilder
        txt_resultado.AppendLine("<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">")
        txt_resultado.AppendLine("<html xmlns=""http://www.w3.org/1999/xhtml"" xml:lang=""es-es"" lang=""es-es"" >")
        txt_resultado.AppendLine("	<head>")
        txt_resultado.AppendLine("		<meta http-equiv=""Content-Language"" content=""es"" />")
        txt_resultado.AppendLine("		<meta http-equiv=""content-type"" content=""text/html; charset=utf-8"" />")
        If modoZenrilinWeb Then
            ' permitir_escalado switches pinch zoom on or off; DevolverPaginaMaps leaves it at the
            ' default, which disables zooming.
            txt_resultado.AppendLine("		<meta name=""viewport"" content=""user-scalable=" & If(permitir_escalado, "1", "0") & ", initial-scale=1.0, width=320.1"" />")
            'agrego banner-ios
            txt_resultado.AppendLine("		<meta name=""apple-itunes-app"" content=""app-id=YOUR_APP_ID"">")
            txt_resultado.AppendLine("		<meta name=""apple-mobile-web-app-capable"" content=""yes"" />")
            txt_resultado.AppendLine("		<meta name=""apple-mobile-web-app-title"" content=""ZenrilinWeb"" />")
            txt_resultado.AppendLine("		<meta name=""apple-mobile-web-app-status-bar-style"" content=""black"" />")
            txt_resultado.AppendLine("		<link rel=""apple-touch-icon-precomposed"" href=""images/apple/apple-touch-icon.png"" />")

            txt_resultado.AppendLine("		<!-- iPhone -->")
            txt_resultado.AppendLine("		<link href=""images/apple/apple-touch-startup-image-320x460.png"" media=""(device-width: 320px) and (device-height: 480px) and (-webkit-device-pixel-ratio: 1)"" rel=""apple-touch-startup-image"" />")
            txt_resultado.AppendLine("		<!-- iPhone (Retina) -->")
            txt_resultado.AppendLine("		<link href=""images/apple/apple-touch-startup-image-640x920.png"" media=""(device-width: 320px) and (device-height: 480px) and (-webkit-device-pixel-ratio: 2)"" rel=""apple-touch-startup-image"" />")
            txt_resultado.AppendLine("		<!-- iPhone 5 -->")
            txt_resultado.AppendLine("		<link href=""images/apple/apple-touch-startup-image-640x1096.png"" media=""(device-width: 320px) and (device-height: 568px) and (-webkit-device-pixel-ratio: 2)"" rel=""apple-touch-startup-image"" />")
            txt_resultado.AppendLine("		<!-- iPad -->")
            txt_resultado.AppendLine("		<link href=""images/apple/apple-touch-startup-image-768x1004.png"" media=""(device-width: 768px) and (device-height: 1024px) and (orientation: portrait) and (-webkit-device-pixel-ratio: 1)"" rel=""apple-touch-startup-image"" />")
            txt_resultado.AppendLine("		<link href=""images/apple/apple-touch-startup-image-748x1024.png"" media=""(device-width: 768px) and (device-height: 1024px) and (orientation: landscape) and (-webkit-device-pixel-ratio: 1)"" rel=""apple-touch-startup-image"" />")
            txt_resultado.AppendLine("		<!-- iPad (Retina) -->")
            txt_resultado.AppendLine("		<link href=""images/apple/apple-touch-startup-image-1536x2008.png"" media=""(device-width: 768px) and (device-height: 1024px) and (orientation: portrait) and (-webkit-device-pixel-ratio: 2)"" rel=""apple-touch-startup-image"" />")
            txt_resultado.AppendLine("		<link href=""images/apple/apple-touch-startup-image-1496x2048.png"" media=""(device-width: 768px) and (device-height: 1024px) and (orientation: landscape) and (-webkit-device-pixel-ratio: 2)"" rel=""apple-touch-startup-image"" />")
            txt_resultado.AppendLine("")
        End If
        txt_resultado.AppendLine("		<title>" & If(mostrar_copyright, "ZenrilinWeb", "") & "</title>")
        If modoZenrilinWeb Then
            txt_resultado.AppendLine("		<link rel=""shortcut icon"" href=""images/favicon.ico"" type=""image/vnd.microsoft.icon"" />")
            txt_resultado.AppendLine("		<link rel=""icon"" href=""images/favicon.ico"" type=""image/vnd.microsoft.icon"" />")

            txt_resultado.AppendLine("		<link rel=""stylesheet"" type=""text/css"" href=""css/themes_a_d-1.3.1.css"" />")
            txt_resultado.AppendLine("		<link rel=""stylesheet"" type=""text/css"" href=""css/jquery.mobile.structure-1.3.2.min.css"" />")
            If ModoLogin = False Then
                txt_resultado.AppendLine("		<link rel=""stylesheet"" type=""text/css"" href=""css/global-1.0.2.css"" />")
            End If

            txt_resultado.AppendLine("		<script language=""javascript"" src=""js/jquery-1.9.1.min.js"" type=""text/javascript""></script>")
            txt_resultado.AppendLine("		<style type=""text/css"">")
            txt_resultado.AppendLine("		 #panel_opciones.ui-panel {")
            txt_resultado.AppendLine("		  width: 20em;")
            txt_resultado.AppendLine("		  }")
            txt_resultado.AppendLine("		</style>")
        End If
        If Not modoZenrilinWeb Then
            ' Asks the embedded browser for IE9 document mode; the 100% html and body height below
            ' lets the desktop map container fill the window.
            txt_resultado.AppendLine("		<meta http-equiv=""X-UA-Compatible"" content=""IE=9"" >")
            txt_resultado.AppendLine("		<style type=""text/css"">")
            txt_resultado.AppendLine("		  html,body {")
            txt_resultado.AppendLine("		  background-color: #F4F2E8;")
            txt_resultado.AppendLine("		  font-size: 11px;")
            txt_resultado.AppendLine("		  font-family:Arial,Georgia,Serif;")
            txt_resultado.AppendLine("		  margin: 0 0 0 0;")
            txt_resultado.AppendLine("		  padding: 0px;")
            txt_resultado.AppendLine("		  height:100%;")
            txt_resultado.AppendLine("		  }")
            txt_resultado.AppendLine("		</style>")
        End If
        If modoZenrilinWeb Then
            txt_resultado.AppendLine("		<script language=""javascript"" src=""js/jquery.mobile-1.3.2.min.js"" type=""text/javascript""></script>")
            txt_resultado.AppendLine("		<script language=""JavaScript"" type=""text/JavaScript"">")
            ' Treats any user agent that matches the listed mobile platform names as not a PC;
            ' everything else counts as a PC.
            txt_resultado.AppendLine("		var isPC = function() {")
            txt_resultado.AppendLine("			if( /Android|webOS|iPhone|iPad|iPod|BlackBerry/i.test(navigator.userAgent)) {")
            txt_resultado.AppendLine("				return false;")
            txt_resultado.AppendLine("			}else{")
            txt_resultado.AppendLine("				return true;")
            txt_resultado.AppendLine("			}")
            txt_resultado.AppendLine("		};")
            txt_resultado.AppendLine("		</script>")
        End If
        Return txt_resultado.ToString
    End Function

    Private Function DevolverMenu(ByVal NombreUsuario As String, ByVal estacion As String, ByVal vista_movil As Boolean, ByVal idioma As Short, Optional ByVal action_formulario_opciones As String = "", Optional ByVal periodo_elegido As String = "TODAY", Optional ByVal fecha_inicio_string As String = "", Optional ByVal fecha_final_string As String = "", Optional ByVal canales_elegidos As String = "DEFAULT_VIEW") As String
        Dim Resultado As String = ""
        Return Resultado
    End Function

    Private Function DatosUsuarios(ByVal u As String) As Object
        Return ""
    End Function
    Private Function generarMD5(ByVal cadena As String) As Object
        Return ""
    End Function

    Private Function Maps_obtener_id_estacion_a_partir_de_nombre_original(ByVal Nombre_Estacion As String) As String
        ' Maps each of twelve punctuation characters to a two-character code that starts with '$'.
        ' Each entry is replaced across the whole name. For example, "Pozo 3 (N)" becomes
        ' "Pozo$13$1$4N$5", which IdentificadorJs then leaves as it is, because '$', letters and
        ' digits are kept. refrescarMap looks stations up by this form, so the XML ids must use
        ' the same coding.
        Dim Dic_caracteres_especiales As New Dictionary(Of String, String)
        With Dic_caracteres_especiales
            .Add(".", "$0")
            .Add(" ", "$1")
            .Add("-", "$2")
            .Add("+", "$3")
            .Add("(", "$4")
            .Add(")", "$5")
            .Add("#", "$6")
            .Add(",", "$7")
            .Add("[", "$8")
            .Add("]", "$9")
            .Add("·", "$A")
            .Add("&", "$B")
        End With
        Dim resultado As String = Nombre_Estacion
        For Each par In Dic_caracteres_especiales
            resultado = Replace(resultado, par.Key, par.Value)
        Next

        Return resultado

    End Function

    Private Function Maps_obtener_nombre_original_a_partir_de_id_estacion(ByVal id_estacion As String) As String
        Dim Dic_caracteres_especiales As New Dictionary(Of String, String)
        With Dic_caracteres_especiales
            .Add("$0", ".")
            .Add("$1", " ")
            .Add("$2", "-")
            .Add("$3", "+")
            .Add("$4", "(")
            .Add("$5", ")")
            .Add("$6", "#")
            .Add("$7", ",")
            .Add("$8", "[")
            .Add("$9", "]")
            .Add("$A", "·")
            .Add("$B", "&")
        End With
        Dim resultado As String = id_estacion
        For Each par In Dic_caracteres_especiales
            resultado = Replace(resultado, par.Key, par.Value)
        Next

        Return resultado

    End Function
#Region "Clases"
    ''' <summary>
    ''' Settings for one channel, identified by the id passed to the constructor. The graph options
    ''' are kept as text, with defaults "True", "False", "1" and "0", not as typed values.
    ''' </summary>
    Public Class ChannelConfigurationClass
        Public name_aux As String
        Public id As Short
        Public Property name(Optional ByVal return_default_channels_names As Boolean = True) As String
            Get
                Return ""
            End Get
            Set(ByVal value As String)
                name_aux = value
            End Set
        End Property
        Public unit As String = ""
        Public type As String = ""
        Public GraphSEL As String = "True"
        Public GraphLEFT_AXIS As String = "True"
        Public GraphRIGHT_AXIS As String = "False"
        Public GraphMIN As String = ""
        Public GraphMAX As String = ""
        Public GraphLOW_THRESHOLD As String = ""
        Public GraphHIGH_THRESHOLD As String = ""
        Public GraphSCALE As String = "1"
        Public GraphOFFSET As String = "0"
        Public Sub New(ByVal id_aux As Short)
            Me.id = id_aux
        End Sub
    End Class
    ''' <summary>
    ''' Four relay programming slots held as parallel arrays: index i of fecha, week and duracion
    ''' describes the same slot. Every slot starts at midnight of the day the object is created,
    ''' with zero week and zero duration.
    ''' </summary>
    Public Class ProgrammableRelayConfigurationClass
        Public fecha As DateTime()
        Public week As Byte()
        Public duracion As Integer()
        Public Sub New()
            Me.fecha = {New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0), New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0), New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0), New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)}
            Me.week = {0, 0, 0, 0}
            Me.duracion = {0, 0, 0, 0}
        End Sub
    End Class
    Public Class LastKnownValuesClass
        ''' <summary>
        ''' Value(5) and OutputTimers(3) declare upper bounds, so they hold six values and four
        ''' timers. The timer entries start as Nothing until assigned.
        ''' </summary>
        Public Value(5) As Single
        Public Battery As Single = 0
        ''' <summary>
        ''' The map page writes this date as the time of the last values. Left unset, it is
        ''' DateTime.MinValue, which is written as the first day of year 1.
        ''' </summary>
        Public DateOfValues As DateTime = Nothing
        Public OutputTimers(3) As ProgrammableRelayConfigurationClass
    End Class
    Public Class SinopticConfigurationClass
        Public Sinoptic As String
        Public MD5Sinoptic As String
        Public TagsSinoptic As New Dictionary(Of String, String)
        Public TipoTagsSinoptic As New Dictionary(Of String, String)
    End Class
    ''' <summary>
    ''' Record for one station, stored in Nemos under its name. The map page reads Model (stations
    ''' of model "Sumas" are never drawn), the GEO_LAT and GEO_LNG text read through Val, and the
    ''' date in Channels_last_known_values.
    ''' </summary>
    Public Class TPNemos
        Public Model As String
        Public Name As String
        Public Group As String
        Public Phone_Num As String
        Public Password As String
        Public Serial As String
        'Generic dates
        Public Reference1 As String
        Public Reference2 As String
        Public FirmwareVersion As String
        Public RSSI As Short
        Public Remarks As String
        Public Week As Short
        Public DownLoadTime As DateTime
        Public LastHistorianDownloadedDate As DateTime
        Public DownLoadDone As Boolean
        'Reports
        Public RPAuto As Boolean
        Public RPAuto_emails_enabled As Boolean
        Public RPAuto_emails As String
        Public RPAuto_email_days As String
        Public AutoExportIndustrialSQLServer As String
        Public AutoExportIDAE As String
        Public ReportsMinimumOfAdds As Boolean
        'Custom channel views
        Public DefView(5) As Short 'Channels that have been viewed
        Public Sumas(5) As String
        'Channel values
        Public Channels_last_known_values As New LastKnownValuesClass
        'Custom names
        Public Channels_configuration(5) As ChannelConfigurationClass
        'Sinoptic configuration
        Public Sinoptic_configuration As New SinopticConfigurationClass
        'Geo
        Public GEO_LAT As String
        Public GEO_LNG As String
        Public CustomChannelViews As New Dictionary(Of String, List(Of Short))
        Public Views As New Dictionary(Of String, List(Of String))
        Public NivelAlarmaBateria As Single
        Public AvisarNivelAlarmaBateriaBajo As Boolean = True
        Public canales_que_estan_en_la_BD As New HashSet(Of Short)
        'To watch if there is communication or not
        Public hours_without_connection_alarm As Short
        'url content
        Public ExternalURL As String
        Public ExternalURLWidth As Short
        Public ExternalURLHeight As Short
        Public esta_online_al_hacer_login As Boolean = False
        Public DateOfConfiguration As DateTime
        Public DateOfLastSentWithoutConnectionAlarm As DateTime
        Public minutes_resend_without_connection_alarm As Integer
        Public emails_without_connection_alarm As String
    End Class
#End Region

End Class
End Namespace
