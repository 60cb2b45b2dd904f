#!/usr/bin/env python3
"""Stand-in for the update server updates.example: serves the files of a folder over HTTPS.

Usage: server.py FOLDER CERT KEY [PORT]   (PORT defaults to 443, the port the program's URLs use)
"""
import functools, http.server, ssl, sys

folder, cert, key = sys.argv[1:4]
port = int(sys.argv[4]) if len(sys.argv) > 4 else 443
handler = functools.partial(http.server.SimpleHTTPRequestHandler, directory=folder)
server = http.server.ThreadingHTTPServer(("127.0.0.1", port), handler)
context = ssl.SSLContext(ssl.PROTOCOL_TLS_SERVER)
context.load_cert_chain(cert, key)
server.socket = context.wrap_socket(server.socket, server_side=True)
server.serve_forever()
