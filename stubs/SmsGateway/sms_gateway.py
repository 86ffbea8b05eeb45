#!/usr/bin/env python3
"""Stand-in SMS gateway for Soldavo: replaces the bulk-SMS web service that SMSBulk.SendMessage
posts to (the URL in MuliFormNep.MainGrid cell (41,2)). It listens on 127.0.0.1 only, takes
the fields `to` and `text` from a GET query or a POST form, appends each message as one line
"time<TAB>to<TAB>text" to a log file, and answers "OK" (or an error text with status 400).

Usage: python3 sms_gateway.py [port (default 8765)] [log file (default sms_messages.log)]
Then set the SMS URL to http://127.0.0.1:8765/send
"""
import sys
import time
from http.server import BaseHTTPRequestHandler, HTTPServer
from urllib.parse import parse_qs, urlparse

PORT = int(sys.argv[1]) if len(sys.argv) > 1 else 8765
LOG = sys.argv[2] if len(sys.argv) > 2 else "sms_messages.log"


class Gateway(BaseHTTPRequestHandler):
    def _take(self, fields):
        to = fields.get("to", [""])[0]
        text = fields.get("text", [""])[0]
        if not to or not text:
            self._answer(400, "ERROR: to and text are required")
            return
        with open(LOG, "a", encoding="utf-8") as log:
            log.write("%s\t%s\t%s\n" % (time.strftime("%Y-%m-%d %H:%M:%S"), to, text.replace("\n", " ")))
        self._answer(200, "OK")

    def _answer(self, status, text):
        data = text.encode("utf-8")
        self.send_response(status)
        self.send_header("Content-Type", "text/plain; charset=utf-8")
        self.send_header("Content-Length", str(len(data)))
        self.end_headers()
        self.wfile.write(data)

    def log_message(self, *args):
        pass

    def do_GET(self):
        self._take(parse_qs(urlparse(self.path).query))

    def do_POST(self):
        length = int(self.headers.get("Content-Length") or 0)
        self._take(parse_qs(self.rfile.read(length).decode("utf-8")))


if __name__ == "__main__":
    HTTPServer(("127.0.0.1", PORT), Gateway).serve_forever()
