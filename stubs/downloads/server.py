#!/usr/bin/env python3
"""Stand-in for the program's download host, downloads.example.

A small file server that serves the files under this folder by the URL's path, and 404 for any
other. The program reaches it as its HTTP proxy (http_proxy), so a request comes as
"GET http://downloads.example/VCT/version.txt HTTP/1.1". It listens on 127.0.0.1 only, on the
port given (0 picks a free one), and prints that port once it listens.
"""
import http.server
import os
import sys
import urllib.parse

ROOT = os.path.dirname(os.path.abspath(__file__))


class Handler(http.server.BaseHTTPRequestHandler):
    def do_GET(self):
        path = urllib.parse.unquote(urllib.parse.urlsplit(self.path).path)
        file = os.path.realpath(os.path.join(ROOT, path.lstrip("/")))
        if not file.startswith(ROOT + os.sep) or not os.path.isfile(file):
            self.send_error(404)
            return
        with open(file, "rb") as served:
            data = served.read()
        self.send_response(200)
        self.send_header("Content-Type", "application/octet-stream")
        self.send_header("Content-Length", str(len(data)))
        self.end_headers()
        self.wfile.write(data)


if __name__ == "__main__":
    server = http.server.ThreadingHTTPServer(("127.0.0.1", int(sys.argv[1]) if len(sys.argv) > 1 else 8642), Handler)
    print(server.server_address[1], flush=True)
    server.serve_forever()
