#!/usr/bin/env python3
# Stand-in for the web server that PackageInst downloads NoIdeaCLI from. Set as the HTTP proxy
# (http_proxy=http://127.0.0.1:PORT), it answers each plain-http GET request with the file
# downloads/<host>/<path> beside this script, and 404 for anything else, HTTPS among it.
# Usage: download-server.py PORT
import http.server
import os
import sys
import urllib.parse

root = os.path.join(os.path.dirname(os.path.abspath(__file__)), 'downloads')


class Handler(http.server.BaseHTTPRequestHandler):
    def do_GET(self):
        url = urllib.parse.urlsplit(self.path)
        path = os.path.join(root, url.hostname or '', url.path.lstrip('/'))
        if url.scheme != 'http' or not os.path.isfile(path):
            self.send_error(404)
            return
        with open(path, 'rb') as f:
            body = f.read()
        self.send_response(200)
        self.send_header('Content-Length', str(len(body)))
        self.end_headers()
        self.wfile.write(body)

    def do_CONNECT(self):
        self.send_error(404)


http.server.ThreadingHTTPServer(('127.0.0.1', int(sys.argv[1])), Handler).serve_forever()
