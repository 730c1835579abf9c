#!/usr/bin/python3
"""Stand-in for the UPS XML web services (which can't be had here), for 013_UPSWeb2's _UPSWeb.

Serves on 127.0.0.1:8103 (.ci/services starts it) the requests _UPSWeb posts to
My.Settings.UPSWeb_XmlServerURL: an AccessRequest document followed by one of
ShipmentConfirmRequest, ShipmentAcceptRequest, VoidShipmentRequest, TimeInTransitRequest,
AccessLicenseRequest or RegistrationRequest. Each reply is computed from its request:
charges from weight, size, zone and service; tracking numbers and a label image per package
(GIF drawn with Debian's python3-pil, or EPL text for thermal labels); a void for a shipment
it made; services and transit days from origin, destination and pickup date; an access
licence per registration. Shipments, licences and users live in memory only.
"""
import base64, hashlib, io, json, math, sys, threading, time
import xml.etree.ElementTree as ET
from datetime import datetime, timedelta
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer

LOCK = threading.Lock()
SERIAL = [int(time.time()) % 1000000]
SHIPMENTS = {}      # shipment id -> {"packages": [tracking numbers], "voided": set()}
LICENCES = set()
USERS = {}

# ship code -> (time-in-transit code, name, business days or None for ground, base, per lb, arrival time)
SERVICES = {
    "01": ("1DA", "UPS Next Day Air", 1, 28.00, 3.10, "10:30:00"),
    "13": ("1DP", "UPS Next Day Air Saver", 1, 25.00, 2.80, "23:00:00"),
    "14": ("1DM", "UPS Next Day Air Early", 1, 60.00, 3.40, "08:00:00"),
    "02": ("2DA", "UPS 2nd Day Air", 2, 16.00, 1.90, "23:00:00"),
    "59": ("2DM", "UPS 2nd Day Air A.M.", 2, 19.00, 2.10, "10:30:00"),
    "12": ("3DS", "UPS 3 Day Select", 3, 12.00, 1.40, "23:00:00"),
    "03": ("GND", "UPS Ground", None, 8.50, 0.75, "23:00:00"),
}


class Fault(Exception):
    def __init__(self, code, text):
        super().__init__(text)
        self.code, self.text = code, text


def sub(parent, tag, text=None):
    e = ET.SubElement(parent, tag)
    if text is not None:
        e.text = str(text)
    return e


def txt(node, path, default=""):
    if node is None:
        return default
    e = node.find(path)
    return (e.text or "").strip() if e is not None and e.text else default


def num(node, path):
    try:
        return float(txt(node, path, "0"))
    except ValueError:
        return 0.0


def reply(root_tag, request, errors=(), ok=True):
    root = ET.Element(root_tag)
    resp = sub(root, "Response")
    ref = sub(resp, "TransactionReference")
    sub(ref, "CustomerContext", txt(request, "Request/TransactionReference/CustomerContext"))
    sub(resp, "ResponseStatusCode", "1" if ok else "0")
    sub(resp, "ResponseStatusDescription", "Success" if ok else "Failure")
    for severity, code, text in errors:
        err = sub(resp, "Error")
        sub(err, "ErrorSeverity", severity)
        sub(err, "ErrorCode", code)
        sub(err, "ErrorDescription", text)
    return root


def zone(from_zip, to_zip):
    """2 (near) to 8 (far), from the distance of the first three digits of the ZIP codes."""
    try:
        a, b = int(from_zip[:3]), int(to_zip[:3])
    except ValueError:
        raise Fault("120200", "Invalid postal code")
    return 2 + min(6, abs(a - b) // 120)


def add_business_days(day, n):
    while n > 0:
        day += timedelta(days=1)
        if day.weekday() < 5:
            n -= 1
    return day


def tracking_number(shipper, service):
    with LOCK:
        SERIAL[0] += 1
        serial = "%07d" % (SERIAL[0] % 10000000)
    body = (shipper.upper() + "000000")[:6] + service + serial
    total = 0
    for i, ch in enumerate(body):
        v = int(ch) if ch.isdigit() else (ord(ch) - 63) % 10
        total += v * (2 if i % 2 else 1)
    return "1Z" + body + str((10 - total % 10) % 10)


def address(party):
    a = party.find("Address") if party is not None else None
    lines = [txt(a, "AddressLine1"), txt(a, "AddressLine2"),
             "%s %s %s" % (txt(a, "City"), txt(a, "StateProvinceCode"), txt(a, "PostalCode"))]
    return [txt(party, "CompanyName") or txt(party, "Name"), txt(party, "AttentionName")] + lines


# ---- Ship: confirm (charges and digest) and accept (tracking numbers and labels) ----

def ship_confirm(req):
    shipment = req.find("Shipment")
    shipper = txt(shipment, "Shipper/ShipperNumber")
    if len(shipper) != 6:
        raise Fault("120100", "Missing or invalid shipper number")
    code = txt(shipment, "Service/Code")
    if code not in SERVICES:
        raise Fault("120051", "Invalid or unsupported service code: " + code)
    from_zip = txt(shipment, "ShipFrom/Address/PostalCode") or txt(shipment, "Shipper/Address/PostalCode")
    to_zip = txt(shipment, "ShipTo/Address/PostalCode")
    z = zone(from_zip, to_zip)
    residential = shipment.find("ShipTo/Address/ResidentialAddress") is not None
    _, name, _, base, per_lb, _ = SERVICES[code]
    packages, transport, options, billed_total = [], 0.0, 0.0, 0
    for p in shipment.findall("Package"):
        weight = num(p, "PackageWeight/Weight")
        if weight <= 0:
            raise Fault("120500", "Missing or invalid package weight")
        dims = num(p, "Dimensions/Length") * num(p, "Dimensions/Width") * num(p, "Dimensions/Height")
        billed = max(math.ceil(weight), math.ceil(dims / 139.0))
        charge = round(base + per_lb * billed * (1 + 0.15 * (z - 2)), 2)
        insured = num(p, "PackageServiceOptions/InsuredValue/MonetaryValue")
        option = round(max(0.0, math.ceil((insured - 100) / 100.0)) * 1.05, 2) if insured > 100 else 0.0
        transport += charge
        options += option
        billed_total += billed
        packages.append({"ref": txt(p, "ReferenceNumber/Value"), "weight": weight, "billed": billed,
                         "charge": charge, "option": option, "tn": tracking_number(shipper, code)})
    if not packages:
        raise Fault("120400", "A shipment must have at least one package")
    warnings = []
    if residential:
        options += 4.40
        warnings.append(("Warning", "120900", "Residential surcharge applied to the Ship To address"))
    digest = {"shipper": shipper, "service": code, "name": name, "packages": packages,
              "from": address(shipment.find("ShipFrom")), "to": address(shipment.find("ShipTo")),
              "format": txt(req, "LabelSpecification/LabelPrintMethod/Code", "GIF"),
              "height": txt(req, "LabelSpecification/LabelStockSize/Height", "6"),
              "width": txt(req, "LabelSpecification/LabelStockSize/Width", "4"),
              "transport": round(transport, 2), "options": round(options, 2), "billed": billed_total}
    root = reply("ShipmentConfirmResponse", req, warnings)
    charges(root, digest)
    bw = sub(root, "BillingWeight")
    sub(sub(bw, "UnitOfMeasurement"), "Code", "LBS")
    sub(bw, "Weight", "%.1f" % billed_total)
    sub(root, "ShipmentIdentificationNumber", packages[0]["tn"])
    sub(root, "ShipmentDigest", base64.b64encode(json.dumps(digest).encode()).decode())
    return root


def money(parent, tag, value):
    m = sub(parent, tag)
    sub(m, "CurrencyCode", "USD")
    sub(m, "MonetaryValue", "%.2f" % value)


def charges(parent, d):
    c = sub(parent, "ShipmentCharges")
    money(c, "TransportationCharges", d["transport"])
    money(c, "ServiceOptionsCharges", d["options"])
    money(c, "TotalCharges", d["transport"] + d["options"])


def ship_accept(req):
    try:
        d = json.loads(base64.b64decode(txt(req, "ShipmentDigest")))
    except ValueError:
        raise Fault("128000", "Invalid shipment digest")
    root = reply("ShipmentAcceptResponse", req)
    results = sub(root, "ShipmentResults")
    charges(results, d)
    sid = d["packages"][0]["tn"]
    sub(results, "ShipmentIdentificationNumber", sid)
    for n, p in enumerate(d["packages"], 1):
        pr = sub(results, "PackageResults")
        sub(pr, "TrackingNumber", p["tn"])
        money(pr, "ServiceOptionsCharges", p["option"])
        li = sub(pr, "LabelImage")
        sub(sub(li, "LabelImageFormat"), "Code", "EPL" if d["format"] == "EPL" else "GIF")
        sub(li, "GraphicImage", base64.b64encode(label(d, p, n)).decode())
    with LOCK:
        SHIPMENTS[sid] = {"packages": [p["tn"] for p in d["packages"]], "voided": set()}
    return root


def label(d, p, n):
    lines = (["SHIP FROM:"] + [l for l in d["from"] if l] + ["", "SHIP TO:"] + [l for l in d["to"] if l] +
             ["", d["name"], "TRACKING #: " + p["tn"], "PKG %d OF %d   %.1f LBS" % (n, len(d["packages"]), p["weight"]),
              "REF: " + p["ref"]])
    if d["format"] == "EPL":
        epl = ["N", "q%d" % int(float(d["width"]) * 203), "Q%d,24" % int(float(d["height"]) * 203)]
        epl += ['A30,%d,0,3,1,1,N,"%s"' % (30 + 34 * i, l.replace('"', "'")) for i, l in enumerate(lines)]
        epl += ['B30,%d,0,1,3,7,160,N,"%s"' % (60 + 34 * len(lines), p["tn"]), "P1", ""]
        return "\n".join(epl).encode()
    from PIL import Image, ImageDraw
    img = Image.new("1", (800, 1200), 1)
    draw = ImageDraw.Draw(img)
    for i, l in enumerate(lines):
        draw.text((40, 40 + 30 * i), l, fill=0)
    x = 40
    for ch in p["tn"]:                      # bars drawn from the tracking number's characters
        for bit in format(ord(ch), "08b"):
            draw.rectangle((x, 900, x + 2, 1100), fill=0 if bit == "1" else 1)
            x += 4
    out = io.BytesIO()
    img.save(out, "GIF")
    return out.getvalue()


# ---- Void ----

def void(req):
    number = txt(req, "ShipmentIdentificationNumber") or txt(req, "ExpandedVoidShipment/ShipmentIdentificationNumber")
    with LOCK:
        sid = next((s for s, v in SHIPMENTS.items() if number == s or number in v["packages"]), None)
        if sid is None:
            raise Fault("190117", "No shipment found for " + number)
        ship = SHIPMENTS[sid]
        todo = ship["packages"] if number == sid else [number]
        if all(t in ship["voided"] for t in todo):
            raise Fault("190102", "The shipment or package has already been voided")
        ship["voided"].update(todo)
    root = reply("VoidShipmentResponse", req)
    st = sub(root, "Status")
    sub(sub(st, "StatusType"), "Code", "1")
    sub(sub(st, "StatusCode"), "Code", "1")
    for t in todo:
        pr = sub(root, "PackageLevelResults")
        sub(pr, "TrackingNumber", t)
        sub(sub(pr, "StatusCode"), "Code", "1")
    return root


# ---- Time in transit ----

def time_in_transit(req):
    origin, dest = req.find("TransitFrom/AddressArtifactFormat"), req.find("TransitTo/AddressArtifactFormat")
    if txt(origin, "CountryCode", "US") != "US" or txt(dest, "CountryCode", "US") != "US":
        raise Fault("270000", "Only US domestic time in transit is served here")
    z = zone(txt(origin, "PostcodePrimaryLow"), txt(dest, "PostcodePrimaryLow"))
    try:
        pickup = datetime.strptime(txt(req, "PickupDate"), "%Y%m%d").date()
    except ValueError:
        raise Fault("270001", "Invalid pickup date")
    warnings = []
    if pickup.weekday() >= 5:
        warnings.append(("Warning", "270100", "The pickup date is not a business day; transit starts the next one"))
        pickup = add_business_days(pickup, 1)
    root = reply("TimeInTransitResponse", req, warnings)
    tr = sub(root, "TransitResponse")
    sub(tr, "PickupDate", pickup.strftime("%Y%m%d"))
    for code, (tcode, name, days, _, _, at) in SERVICES.items():
        days = days or max(1, min(5, z - 1))
        arrive = add_business_days(pickup, days)
        s = sub(tr, "ServiceSummary")
        sv = sub(s, "Service")
        sub(sv, "Code", tcode)
        sub(sv, "Description", name)
        sub(sub(s, "Guaranteed"), "Code", "N" if tcode == "GND" else "Y")
        ea = sub(s, "EstimatedArrival")
        sub(ea, "BusinessTransitDays", days)
        sub(ea, "Time", at)
        sub(ea, "Date", arrive.strftime("%Y%m%d"))
        sub(ea, "DayOfWeek", arrive.strftime("%a").upper())
    sub(tr, "Disclaimer", "Transit days are business days from the pickup date (stand-in).")
    return root


# ---- Registration: an access licence, then the user ----

def access_license(req):
    for tag in ("CompanyName", "DeveloperLicenseNumber", "AccessLicenseProfile/AccessLicenseText"):
        if not txt(req, tag):
            raise Fault("250002", "Missing " + tag)
    seed = "|".join([txt(req, "DeveloperLicenseNumber"), txt(req, "CompanyName"), txt(req, "ShipperNumber"), str(time.time())])
    licence = hashlib.sha1(seed.encode()).hexdigest()[:16].upper()
    with LOCK:
        LICENCES.add(licence)
    root = reply("AccessLicenseResponse", req)
    sub(root, "AccessLicenseNumber", licence)
    return root


def register(req, access):
    if txt(access, "AccessLicenseNumber") not in LICENCES:
        raise Fault("250003", "Invalid Access License number")
    user, password = txt(req, "UserId"), txt(req, "Password")
    if len(user) < 6 or len(password) < 6:
        raise Fault("250010", "The user ID and the password need 6 characters or more")
    account = req.find("RegistrationInformation/ShipperAccount")
    invoice = account.find("InvoiceInfo") if account is not None else None
    status = ("045", "Not verified: no invoice given")
    if invoice is not None:
        if num(invoice, "InvoiceAmount") <= 0 or not txt(invoice, "InvoiceNumber"):
            raise Fault("250020", "Invalid invoice information")
        status = ("010", "Verified by invoice " + txt(invoice, "InvoiceNumber"))
    with LOCK:
        USERS[user] = password
    root = reply("RegistrationResponse", req)
    st = sub(root, "ShipperAccountStatus")
    sub(st, "Code", status[0])
    sub(st, "Description", status[1])
    return root


HANDLERS = {"ShipmentConfirmRequest": ship_confirm, "ShipmentAcceptRequest": ship_accept,
            "VoidShipmentRequest": void, "TimeInTransitRequest": time_in_transit,
            "AccessLicenseRequest": access_license}


class Handler(BaseHTTPRequestHandler):
    def do_POST(self):
        body = self.rfile.read(int(self.headers.get("Content-Length", 0))).decode("utf-8", "replace")
        docs = [ET.fromstring(d[d.index("?>") + 2:] if "?>" in d else d)
                for d in ("<?xml" + p for p in body.split("<?xml") if p.strip())]
        access, req = docs[0], docs[-1]
        tag = req.tag.replace("Request", "Response")
        try:
            if len(docs) != 2 or access.tag != "AccessRequest":
                raise Fault("250001", "An AccessRequest must come before the request")
            if not txt(access, "AccessLicenseNumber"):
                raise Fault("250003", "Invalid Access License number")
            if req.tag not in ("AccessLicenseRequest", "RegistrationRequest") and not (txt(access, "UserId") and txt(access, "Password")):
                raise Fault("250002", "Invalid Authentication Information")
            root = register(req, access) if req.tag == "RegistrationRequest" else HANDLERS[req.tag](req)
        except Fault as f:
            root = reply(tag, req, [("Hard", f.code, f.text)], ok=False)
        except KeyError:
            root = reply(tag, req, [("Hard", "10001", "Unknown request " + req.tag)], ok=False)
        data = b'<?xml version="1.0"?>' + ET.tostring(root)
        self.send_response(200)
        self.send_header("Content-Type", "application/xml")
        self.send_header("Content-Length", str(len(data)))
        self.end_headers()
        self.wfile.write(data)

    def log_message(self, fmt, *args):
        sys.stderr.write("ups-stand-in: " + fmt % args + "\n")


if __name__ == "__main__":
    port = int(sys.argv[1]) if len(sys.argv) > 1 else 8103
    ThreadingHTTPServer(("127.0.0.1", port), Handler).serve_forever()
