#!/usr/bin/env python3
"""Stand-in for the vendor's update server: serves stubs/vendor-site/ by the request's path on
127.0.0.1, taking requests as an HTTP proxy (http_proxy=http://127.0.0.1:PORT). Port: argument 1,
default 8765."""
import functools, http.server, os, sys, urllib.parse


class Handler(http.server.SimpleHTTPRequestHandler):
    def do_GET(self):
        self.path = urllib.parse.urlsplit(self.path).path
        super().do_GET()


port = int(sys.argv[1]) if len(sys.argv) > 1 else 8765
root = os.path.join(os.path.dirname(os.path.abspath(__file__)), 'vendor-site')
http.server.ThreadingHTTPServer(('127.0.0.1', port), functools.partial(Handler, directory=root)).serve_forever()
