#!/usr/bin/env python3
# Stand-in for the Zenrilin web portal (not the real service): the two pages the
# program calls in its hcfx: session.
#   GET  descargar_HCFX.html?estacion=<name>  -> estaciones/<name>.hcfx as stored (404 if none)
#   POST subir_HCFX.html (multipart: archivohcfx, estacion) -> kept in recibidos/<name>.txt,
#        answers OK_HCFX_SAVED
# Both need the cookies usrzeus=<user> and p=<md5 of password>; otherwise 403.
# Usage: portal.py [port] [user] [password] [folder]   (defaults 8765 demo demo <this folder>)
import hashlib, http.server, os, re, sys, urllib.parse
from http.cookies import SimpleCookie

PORT = int(sys.argv[1]) if len(sys.argv) > 1 else 8765
USER = sys.argv[2] if len(sys.argv) > 2 else 'demo'
PASS_MD5 = hashlib.md5((sys.argv[3] if len(sys.argv) > 3 else 'demo').encode()).hexdigest()
BASE = sys.argv[4] if len(sys.argv) > 4 else os.path.dirname(os.path.abspath(__file__))


class Portal(http.server.BaseHTTPRequestHandler):
    protocol_version = 'HTTP/1.1'  # answers Expect: 100-continue

    def reply(self, code, body):
        self.send_response(code)
        self.send_header('Content-Type', 'text/plain; charset=utf-8')
        self.send_header('Content-Length', str(len(body)))
        self.end_headers()
        self.wfile.write(body)

    def session_ok(self):
        c = SimpleCookie(self.headers.get('Cookie', ''))
        return ('usrzeus' in c and c['usrzeus'].value == USER
                and 'p' in c and c['p'].value.lower() == PASS_MD5)

    def do_GET(self):
        url = urllib.parse.urlsplit(self.path)
        if not url.path.endswith('/descargar_HCFX.html'):
            return self.reply(404, b'')
        if not self.session_ok():
            return self.reply(403, b'ERROR_SESION')
        name = urllib.parse.parse_qs(url.query).get('estacion', [''])[0]
        path = os.path.join(BASE, 'estaciones', os.path.basename(name) + '.hcfx')
        if not os.path.isfile(path):
            return self.reply(404, b'')
        with open(path, 'rb') as f:
            self.reply(200, f.read())

    def do_POST(self):
        body = self.rfile.read(int(self.headers.get('Content-Length', 0)))
        if not self.path.endswith('/subir_HCFX.html'):
            return self.reply(404, b'')
        if not self.session_ok():
            return self.reply(403, b'ERROR_SESION')
        boundary = self.headers.get_param('boundary', header='Content-Type').encode()
        fields = {}
        # The program separates parts with Environment.NewLine (LF under Mono), so both LF and CRLF are read.
        for part in body.split(b'--' + boundary)[1:-1]:
            part = part[2:] if part.startswith(b'\r\n') else part[1:]
            part = part[:-2] if part.endswith(b'\r\n') else part[:-1]
            head, data = re.split(rb'\r?\n\r?\n', part, 1)
            name = head.split(b'name="', 1)[1].split(b'"', 1)[0].decode()
            fields[name] = data
        name = fields.get('estacion', b'').decode('latin-1')
        if name.startswith('$$$$$') and name.endswith('$$$$$'):
            name = name[5:-5]
        if 'archivohcfx' not in fields or not name:
            return self.reply(400, b'')
        os.makedirs(os.path.join(BASE, 'recibidos'), exist_ok=True)
        with open(os.path.join(BASE, 'recibidos', os.path.basename(name) + '.txt'), 'wb') as f:
            f.write(fields['archivohcfx'])
        self.reply(200, b'OK_HCFX_SAVED')


http.server.ThreadingHTTPServer(('127.0.0.1', PORT), Portal).serve_forever()
