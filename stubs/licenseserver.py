#!/usr/bin/env python3
"""Stand-in for the vendor's licence server (https://licensing.example/addonlic/...), which is
not reachable here. It answers every request of the activation dialog (register, activate_*,
app_set*) with the server's refusal, "Registration not found!": the licence check stays in
force. Serves HTTPS on port 443 of this machine with the certificate and key given on the
command line (.ci/db makes them and points licensing.example here).
Usage: licenseserver.py CERT KEY"""
import http.server, ssl, sys


class Handler(http.server.BaseHTTPRequestHandler):
    def do_GET(self):
        body = b"Registration not found!"
        self.send_response(200)
        self.send_header("Content-Type", "text/plain")
        self.send_header("Content-Length", str(len(body)))
        self.end_headers()
        self.wfile.write(body)


server = http.server.ThreadingHTTPServer(("127.0.0.1", 443), Handler)
context = ssl.SSLContext(ssl.PROTOCOL_TLS_SERVER)
context.load_cert_chain(sys.argv[1], sys.argv[2])
server.socket = context.wrap_socket(server.socket, server_side=True)
server.serve_forever()
