# Stand-in for the licence server: listens on 127.0.0.1:8080 and refuses every key.
from http.server import BaseHTTPRequestHandler, HTTPServer


class Refuse(BaseHTTPRequestHandler):
    def do_GET(self):
        self.send_response(200)
        self.end_headers()
        self.wfile.write(b"invalid")


HTTPServer(("127.0.0.1", 8080), Refuse).serve_forever()
