#!/usr/bin/python3
"""Stand-in for the QubeVu dimensioner (the measuring device 005_iDimension talks to).

Answers POST /WebServices/QubeVuService/Status on 127.0.0.1 with a QVStatus reply in the
device's namespace, holding the measurement given at start; with no measurement, an error reply.
  python3 qubevu.py [--port N] [--length L --width W --height H --units in --weight OZ]
--port 0 (the default) takes a free port. The port is printed as the first line of output.
--weight is in ounces; the reply's raw weight is in hundredths of an ounce.
"""
import argparse
from decimal import Decimal
from http.server import BaseHTTPRequestHandler, HTTPServer
from xml.sax.saxutils import quoteattr

NS = "http://postea.com/WebServices/QubeVu"

p = argparse.ArgumentParser()
p.add_argument("--port", type=int, default=0)
for name in ("length", "width", "height", "weight"):
    p.add_argument("--" + name, type=Decimal)
p.add_argument("--units", default="in")
args = p.parse_args()


def status_xml():
    if args.length is None:
        return ('<QVStatus xmlns="%s" Status="Idle"><Error Code="1" Message=%s/></QVStatus>'
                % (NS, quoteattr("No measurement captured")))
    oz = args.weight or Decimal(0)
    raw = int(oz * 100)
    return ('<QVStatus xmlns="%s" Status="Ready"><Error Code="0" Message=""/><CapturedData>'
            '<Weight>%d</Weight><ScaleData><Weight>%d</Weight><ScaleFactor>100</ScaleFactor>'
            '<IsStable>true</IsStable><WeightUnit>oz</WeightUnit><DisplayWeight>%.2f</DisplayWeight>'
            '</ScaleData><Dimensions DimUnit=%s><Length>%s</Length><Width>%s</Width><Height>%s</Height>'
            '</Dimensions></CapturedData></QVStatus>'
            % (NS, raw, raw, oz, quoteattr(args.units), args.length, args.width, args.height))


class Handler(BaseHTTPRequestHandler):
    def do_POST(self):
        self.rfile.read(int(self.headers.get("Content-Length") or 0))
        if self.path != "/WebServices/QubeVuService/Status":
            self.send_error(404)
            return
        body = ('<?xml version="1.0" encoding="utf-8"?>\n' + status_xml()).encode("utf-8")
        self.send_response(200)
        self.send_header("Content-Type", "text/xml; charset=utf-8")
        self.send_header("Content-Length", str(len(body)))
        self.end_headers()
        self.wfile.write(body)

    def log_message(self, *a):
        pass


server = HTTPServer(("127.0.0.1", args.port), Handler)
print(server.server_address[1], flush=True)
server.serve_forever()
