#!/usr/bin/env python3
"""Stands in for the SMS gateway that SMSFrm sends its messages to (an HTTP GET of the API link with username,
password, sms and mobile). Usage: smsgateway.py PORT FILE. It answers on 127.0.0.1:PORT and keeps each message it
receives as one line of FILE: username, mobile, message, separated by tabs."""
import http.server, sys, urllib.parse

port, kept = int(sys.argv[1]), sys.argv[2]


class Gateway(http.server.BaseHTTPRequestHandler):
    def do_GET(self):
        q = urllib.parse.parse_qs(urllib.parse.urlsplit(self.path).query)
        with open(kept, "a", encoding="utf-8") as f:
            f.write("\t".join(q.get(k, [""])[0] for k in ("username", "mobile", "sms")) + "\n")
        self.send_response(200)
        self.end_headers()
        self.wfile.write(b"OK")

    def log_message(self, *args):
        pass


http.server.HTTPServer(("127.0.0.1", port), Gateway).serve_forever()
