#!/usr/bin/env python3
# Stand-in for the web server that PackageInst downloads NoIdeaCLI from. Set as the HTTP proxy
# (http_proxy=http://127.0.0.1:PORT), it answers each GET request with the file
# downloads/<scheme>/<host>/<path> beside this script, and 404 for anything else. HTTPS requests
# come as a CONNECT tunnel, which it answers for the hosts in downloads/https with the given
# certificate (stand-ins.sh makes one for those hosts).
# Usage: download-server.py PORT CERTIFICATE KEY
import http.server
import os
import ssl
import sys
import urllib.parse

root = os.path.join(os.path.dirname(os.path.abspath(__file__)), 'downloads')
tls = ssl.SSLContext(ssl.PROTOCOL_TLS_SERVER)
tls.load_cert_chain(sys.argv[2], sys.argv[3])


class Handler(http.server.BaseHTTPRequestHandler):
    # The host of the CONNECT tunnel that this connection carries, if any.
    tunnel = None

    def do_GET(self):
        url = urllib.parse.urlsplit(self.path)
        if self.tunnel:
            scheme, host = 'https', self.tunnel
        else:
            scheme, host = url.scheme, url.hostname or ''
        path = os.path.join(root, scheme, host, url.path.lstrip('/'))
        if scheme not in ('http', 'https') or not os.path.isfile(path):
            self.send_error(404)
            return
        with open(path, 'rb') as f:
            body = f.read()
        self.send_response(200)
        self.send_header('Content-Length', str(len(body)))
        self.end_headers()
        self.wfile.write(body)

    def do_CONNECT(self):
        host, _, port = self.path.rpartition(':')
        if port != '443' or not os.path.isdir(os.path.join(root, 'https', host)):
            self.send_error(404)
            return
        self.send_response(200)
        self.end_headers()
        self.connection = tls.wrap_socket(self.connection, server_side=True)
        self.rfile = self.connection.makefile('rb')
        self.wfile = self.connection.makefile('wb')
        self.tunnel = host
        self.close_connection = False


http.server.ThreadingHTTPServer(('127.0.0.1', int(sys.argv[1])), Handler).serve_forever()
