#!/usr/bin/env python3
"""Stand-in for the update server that Apply1.CheckForUpdates asks (http://updates.example/).

The run sends the program's requests for that host here, as to a proxy. A request whose query is
`currentversion` is answered with the newest version this server offers (the first argument); any
other page of the host answers with a short page naming that version. Each request is logged to
$RUN_DIR/update-server.log.
"""
import http.server, os, sys, urllib.parse

VERSION = sys.argv[1]
PORT_FILE = sys.argv[2]


class Handler(http.server.BaseHTTPRequestHandler):
    def do_GET(self):
        url = urllib.parse.urlsplit(self.path)
        body = VERSION if url.query == 'currentversion' else f'<p>Version {VERSION}</p>'
        data = body.encode()
        self.send_response(200)
        self.send_header('Content-Type', 'text/plain' if url.query == 'currentversion' else 'text/html')
        self.send_header('Content-Length', str(len(data)))
        self.end_headers()
        self.wfile.write(data)

    def log_message(self, fmt, *args):
        with open(os.path.join(os.environ.get('RUN_DIR', '.'), 'update-server.log'), 'a') as log:
            log.write(f'{self.command} {self.path}\n')


server = http.server.HTTPServer(('127.0.0.1', 0), Handler)
with open(PORT_FILE, 'w') as f:
    f.write(str(server.server_address[1]))
server.serve_forever()
