#!/usr/bin/python3
"""Stand-in for the FedEx web services that 004_FedExWeb calls (SOAP 1.1, one endpoint for all).

Answers on 127.0.0.1 (default port 8101, any path), each reply computed from its request, in the
replies' own schemas:
  registration/v7  registerWebUser, subscription, versionCapture: a user key and password, and a
                   meter number, made per registration
  ship/v17         processShipment: a tracking number per package, a label drawn from the request's
                   addresses (PDF, or EPL2 for thermal), delivery date or transit time;
                   deleteShipment: deletes a tracking number it issued, refuses any other
  rate/v18         getRates: the services open between origin and destination for the weight, with
                   their commit (date or transit time)
  addressvalidation/v4  addressValidation: the request's address standardised and classified
  openship/v9      create/add/modify/delete packages/confirm/delete open shipments, kept in memory
A request without the provider's (and, but for registration, the user's) key and password is
refused with a SOAP fault, as the service refuses unknown credentials.
  python3 fedex.py [--port N]      (--port 0 takes a free port; the port is printed first)
"""
import argparse
import base64
import datetime
import hashlib
import itertools
import re
import xml.etree.ElementTree as ET
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer
from xml.sax.saxutils import escape

SOAP = "http://schemas.xmlsoap.org/soap/envelope/"
counter = itertools.count(1)
shipments = {}       # tracking number -> master tracking number (processShipment)
open_shipments = {}  # open shipment index -> {"shipment": Element, "packages": {tracking: Element}}


class Refused(Exception):
    pass


# ---- reading the request -------------------------------------------------------------------
def find(node, path):
    return None if node is None else node.find("/".join("{*}" + p for p in path.split("/")))


def text(node, path, default=""):
    n = find(node, path)
    return default if n is None or n.text is None else n.text.strip()


def findall(node, path):
    return [] if node is None else node.findall("/".join("{*}" + p for p in path.split("/")))


def number(node, path):
    try:
        return float(text(node, path, "0"))
    except ValueError:
        return 0.0


def check_credentials(req, user=True):
    for who in ("ParentCredential",) + (("UserCredential",) if user else ()):
        if not text(req, "WebAuthenticationDetail/%s/Key" % who) or \
                not text(req, "WebAuthenticationDetail/%s/Password" % who):
            raise Refused("Authentication Failed")


def made(*parts, digits=None, length=16):
    h = hashlib.sha256("|".join(str(p) for p in parts + (next(counter),)).encode()).hexdigest()
    if digits:
        return str(int(h, 16))[-digits:]
    alphabet = "ABCDEFGHJKLMNPQRSTUVWXYZabcdefghijkmnopqrstuvwxyz23456789"
    n = int(h, 16)
    return "".join(alphabet[(n >> (6 * i)) % len(alphabet)] for i in range(length))


# ---- writing the reply ---------------------------------------------------------------------
class Xml(str):
    """Text that is already XML (an element built by el)."""


def xs(items):
    return Xml("".join(items))


def el(name, *content):
    inner = "".join(c if isinstance(c, Xml) else escape(str(c)) for c in content if c is not None)
    return Xml("<%s>%s</%s>" % (name, inner, name))


def notification(severity, code, message, source):
    return el("Notifications", el("Severity", severity), el("Source", source), el("Code", code),
              el("Message", message))


def head(req, severity, notes):
    """HighestSeverity, Notifications, TransactionDetail and Version, echoed from the request."""
    tx = text(req, "TransactionDetail/CustomerTransactionId")
    v = find(req, "Version")
    version = el("Version", el("ServiceId", text(v, "ServiceId")), el("Major", text(v, "Major", "0")),
                 el("Intermediate", text(v, "Intermediate", "0")), el("Minor", text(v, "Minor", "0")))
    return Xml(el("HighestSeverity", severity) + "".join(notes) +
               el("TransactionDetail", el("CustomerTransactionId", tx)) + version)


def reply(ns, name, body):
    return '<%s xmlns="%s">%s</%s>' % (name, ns, body, name)


# ---- registration/v7 -----------------------------------------------------------------------
REG = "http://fedex.com/ws/registration/v7"


def register_web_user(req):
    check_credentials(req, user=False)
    c = find(req, "UserContactAndAddress")
    first, last = text(c, "Contact/PersonName/FirstName"), text(c, "Contact/PersonName/LastName")
    zipcode = text(req, "ShippingAddress/PostalCode")
    if not (first or last or text(c, "Contact/CompanyName")) or not zipcode:
        return reply(REG, "RegisterWebUserReply", head(req, "ERROR", [notification(
            "ERROR", "8540", "Contact name and postal code are required.", "fcas")]))
    key = made(first, last, zipcode, length=16)
    password = made(key, text(req, "ClientDetail/AccountNumber"), length=25)
    return reply(REG, "RegisterWebUserReply", head(req, "SUCCESS", [notification(
        "SUCCESS", "0000", "Registered %s %s" % (first, last), "fcas")]) +
        el("UserCredential", el("Key", key), el("Password", password)))


def subscription(req):
    check_credentials(req)
    account = text(req, "Subscriber/AccountNumber") or text(req, "ClientDetail/AccountNumber")
    if not account:
        return reply(REG, "SubscriptionReply", head(req, "ERROR", [notification(
            "ERROR", "8550", "Account number is required.", "fcas")]))
    meter = made(account, text(req, "WebAuthenticationDetail/UserCredential/Key"), digits=9)
    return reply(REG, "SubscriptionReply", head(req, "SUCCESS", [notification(
        "SUCCESS", "0000", "Subscribed account %s" % account, "fcas")]) +
        el("MeterDetail", el("MeterNumber", meter)))


def version_capture(req):
    check_credentials(req)
    meter, origin = text(req, "ClientDetail/MeterNumber"), text(req, "OriginLocationId")
    if not meter:
        return reply(REG, "VersionCaptureReply", head(req, "ERROR", [notification(
            "ERROR", "8560", "Meter number is required.", "fcas")]))
    return reply(REG, "VersionCaptureReply", head(req, "SUCCESS", [notification(
        "SUCCESS", "0000", "Version captured for meter %s at %s (%s)" % (
            meter, origin, text(req, "VendorProductPlatform")), "fcas")]))


# ---- services, transit and commit ----------------------------------------------------------
EXPRESS = {"FIRST_OVERNIGHT": (1, 8, 0), "PRIORITY_OVERNIGHT": (1, 10, 30),
           "STANDARD_OVERNIGHT": (1, 15, 0), "FEDEX_2_DAY_AM": (2, 10, 30), "FEDEX_2_DAY": (2, 16, 30),
           "FEDEX_EXPRESS_SAVER": (3, 16, 30), "FEDEX_1_DAY_FREIGHT": (1, 10, 30),
           "FEDEX_2_DAY_FREIGHT": (2, 16, 30), "FEDEX_3_DAY_FREIGHT": (3, 16, 30),
           "INTERNATIONAL_FIRST": (2, 8, 0), "INTERNATIONAL_PRIORITY": (3, 10, 30),
           "INTERNATIONAL_ECONOMY": (5, 16, 30)}
GROUND = ("FEDEX_GROUND", "GROUND_HOME_DELIVERY")
DAYS = ["ONE_DAY", "TWO_DAYS", "THREE_DAYS", "FOUR_DAYS", "FIVE_DAYS", "SIX_DAYS", "SEVEN_DAYS"]
WEEKDAY = ["MON", "TUE", "WED", "THU", "FRI", "SAT", "SUN"]


def ground_days(origin, dest):
    """1 to 5 days by the distance between the first three digits of the postal codes."""
    o, d = text(origin, "PostalCode"), text(dest, "PostalCode")
    if o[:3].isdigit() and d[:3].isdigit():
        days = 1 + min(4, abs(int(o[:3]) - int(d[:3])) // 200)
    else:
        days = 5
    if text(origin, "CountryCode") != text(dest, "CountryCode"):
        days += 2
    return days


def services(shipment):
    """The services open from the shipper to the recipient for the shipment's weight."""
    origin, dest = find(shipment, "Shipper/Address"), find(shipment, "Recipient/Address")
    weight = number(shipment, "TotalWeight/Value")
    if text(shipment, "TotalWeight/Units") == "KG":
        weight *= 2.2046
    frm, to = text(origin, "CountryCode"), text(dest, "CountryCode")
    if frm == to:
        if weight > 150:
            return ["FEDEX_1_DAY_FREIGHT", "FEDEX_2_DAY_FREIGHT", "FEDEX_3_DAY_FREIGHT"]
        ground = "GROUND_HOME_DELIVERY" if text(dest, "Residential") == "true" else "FEDEX_GROUND"
        return ["FIRST_OVERNIGHT", "PRIORITY_OVERNIGHT", "STANDARD_OVERNIGHT", "FEDEX_2_DAY_AM",
                "FEDEX_2_DAY", "FEDEX_EXPRESS_SAVER", ground]
    found = (["INTERNATIONAL_FIRST"] if weight <= 150 else []) + ["INTERNATIONAL_PRIORITY",
                                                                   "INTERNATIONAL_ECONOMY"]
    if {frm, to} == {"US", "CA"} and weight <= 150:
        found.append("FEDEX_GROUND")
    return found


ONE_RATE = ["FIRST_OVERNIGHT", "PRIORITY_OVERNIGHT", "STANDARD_OVERNIGHT", "FEDEX_2_DAY_AM", "FEDEX_2_DAY",
            "FEDEX_EXPRESS_SAVER"]


def one_rate_refusal(shipment):
    """None when the shipment may go One Rate (US domestic, FedEx packaging, up to 50 lb), else why not."""
    if "FEDEX_ONE_RATE" not in [n.text for n in findall(shipment, "SpecialServicesRequested/SpecialServiceTypes")]:
        return None
    if not text(shipment, "Shipper/Address/CountryCode") == text(shipment, "Recipient/Address/CountryCode") == "US":
        return "FedEx One Rate is for shipments within the U.S. only."
    if text(shipment, "PackagingType", "YOUR_PACKAGING") == "YOUR_PACKAGING":
        return "FedEx One Rate requires FedEx packaging."
    weight = number(shipment, "TotalWeight/Value") * (2.2046 if text(shipment, "TotalWeight/Units") == "KG" else 1)
    if weight > 50:
        return "FedEx One Rate packages may weigh up to 50 lb."
    return None


def ship_date(shipment):
    try:
        return datetime.datetime.fromisoformat(text(shipment, "ShipTimestamp")[:19])
    except ValueError:
        return datetime.datetime.now()


def commit(service, shipment):
    """(transit days, commit datetime or None): express services commit to a date and time,
    ground to a number of business days."""
    start = ship_date(shipment)
    if service in GROUND:
        return ground_days(find(shipment, "Shipper/Address"), find(shipment, "Recipient/Address")), None
    days, hour, minute = EXPRESS.get(service, (5, 16, 30))
    day, left = start.date(), days
    while left:
        day += datetime.timedelta(days=1)
        if day.weekday() < 5:
            left -= 1
    return days, datetime.datetime.combine(day, datetime.time(hour, minute))


# ---- rate/v18 ------------------------------------------------------------------------------
RATE = "http://fedex.com/ws/rate/v18"


def get_rates(req):
    check_credentials(req)
    shipment = find(req, "RequestedShipment")
    refusal = one_rate_refusal(shipment)
    if refusal:
        return reply(RATE, "RateReply", head(req, "ERROR", [notification("ERROR", "868", refusal, "crs")]))
    one_rate = "FEDEX_ONE_RATE" in [n.text for n in findall(shipment, "SpecialServicesRequested/SpecialServiceTypes")]
    details = []
    for service in (ONE_RATE if one_rate else services(shipment)):
        days, when = commit(service, shipment)
        if when is None:
            c = el("CommitDetails", el("ServiceType", service), el("TransitTime", DAYS[days - 1]))
        else:
            c = el("CommitDetails", el("ServiceType", service),
                   el("CommitTimestamp", when.isoformat()), el("DayOfWeek", WEEKDAY[when.weekday()]))
        details.append(el("RateReplyDetails", el("ServiceType", service),
                          el("AppliedOptions", "FEDEX_ONE_RATE") if one_rate else None, c))
    if not details:
        return reply(RATE, "RateReply", head(req, "ERROR", [notification(
            "ERROR", "556", "There are no valid services available.", "crs")]))
    return reply(RATE, "RateReply", head(req, "SUCCESS", [notification(
        "SUCCESS", "0000", "Request was successfully processed.", "crs")]) + "".join(details))


# ---- labels --------------------------------------------------------------------------------
def address_lines(party):
    a = find(party, "Address")
    return [l for l in [text(party, "Contact/PersonName"), text(party, "Contact/CompanyName")] +
            [s.text or "" for s in findall(a, "StreetLines")] +
            ["%s %s %s" % (text(a, "City"), text(a, "StateOrProvinceCode"), text(a, "PostalCode")),
             text(a, "CountryCode"), text(party, "Contact/PhoneNumber")] if l.strip()]


def label_lines(shipment, item, tracking):
    weight = "%s %s" % (text(item, "Weight/Value"), text(item, "Weight/Units"))
    return (["FROM:"] + address_lines(find(shipment, "Shipper")) + ["", "TO:"] +
            address_lines(find(shipment, "Recipient")) +
            ["", text(shipment, "ServiceType"), "WEIGHT: " + weight, "TRK# " + tracking])


def pdf(lines):
    def esc(s):
        return s.replace("\\", "\\\\").replace("(", "\\(").replace(")", "\\)")
    stream = "BT /F1 11 Tf 24 400 Td 14 TL " + " ".join("(%s) '" % esc(l) for l in lines) + " ET"
    objs = ["<< /Type /Catalog /Pages 2 0 R >>", "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
            "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 288 432] /Contents 4 0 R "
            "/Resources << /Font << /F1 5 0 R >> >> >>",
            "<< /Length %d >>\nstream\n%s\nendstream" % (len(stream), stream),
            "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica >>"]
    out, offsets = "%PDF-1.4\n", []
    for i, o in enumerate(objs, 1):
        offsets.append(len(out))
        out += "%d 0 obj\n%s\nendobj\n" % (i, o)
    xref = len(out)
    out += "xref\n0 %d\n0000000000 65535 f \n" % (len(objs) + 1)
    out += "".join("%010d 00000 n \n" % o for o in offsets)
    out += "trailer\n<< /Size %d /Root 1 0 R >>\nstartxref\n%d\n%%%%EOF\n" % (len(objs) + 1, xref)
    return out.encode("latin-1", "replace")


def epl2(lines, tracking):
    out = ["", "N", "q812", "Q1218,24"]
    out += ['A40,%d,0,3,1,1,N,"%s"' % (40 + 30 * i, l.replace('"', "'")) for i, l in enumerate(lines)]
    out += ['B40,%d,0,1,3,7,120,B,"%s"' % (60 + 30 * len(lines), tracking), "P1", ""]
    return "\n".join(out).encode("latin-1", "replace")


def label(shipment, item, tracking):
    lines = label_lines(shipment, item, tracking)
    image_type = text(shipment, "LabelSpecification/ImageType", "PDF")
    image = epl2(lines, tracking) if image_type == "EPL2" else pdf(lines)
    return el("Label", el("Type", "OUTBOUND_LABEL"), el("ShippingDocumentDisposition", "RETURNED"),
              el("ImageType", image_type), el("Resolution", "200"), el("CopiesToPrint", "1"),
              el("Parts", el("DocumentPartSequenceNumber", "1"),
                 el("Image", base64.b64encode(image).decode())))


# ---- ship/v17 ------------------------------------------------------------------------------
SHIP = "http://fedex.com/ws/ship/v17"


def alerts(shipment, source):
    """Warnings the service gives for a shipment it still ships."""
    notes = []
    for who in ("Shipper", "Recipient"):
        if not text(shipment, who + "/Contact/PhoneNumber"):
            notes.append(notification("WARNING", "2522", "%s phone number is missing." % who, source))
    return notes


def completed_shipment(shipment, items, master, labels=True):
    """CompletedShipmentDetail for the given line items (with their labels); returns (xml, tracking
    numbers). A line item that carries a tracking number keeps it."""
    service = text(shipment, "ServiceType")
    days, when = commit(service, shipment)
    if when is None:
        op = el("OperationalDetail", el("TransitTime", DAYS[days - 1]))
    else:
        op = el("OperationalDetail", el("DeliveryDate", when.date().isoformat()),
                el("DeliveryDay", WEEKDAY[when.weekday()]))
    packages, numbers = [], []
    for item in items:
        tracking = text(item, "TrackingId/TrackingNumber") or made(
            text(shipment, "Recipient/Address/PostalCode"), text(item, "SequenceNumber"), digits=12)
        numbers.append(tracking)
        packages.append(el("CompletedPackageDetails", el("SequenceNumber", text(item, "SequenceNumber", "1")),
                           el("TrackingIds", el("TrackingIdType", "FEDEX"), el("TrackingNumber", tracking)),
                           label(shipment, item, tracking) if labels else None))
    master = master or numbers[0]
    us = text(shipment, "Shipper/Address/CountryCode") == text(shipment, "Recipient/Address/CountryCode") == "US"
    detail = el("CompletedShipmentDetail", el("UsDomestic", "true" if us else "false"),
                el("CarrierCode", "FDXG" if service in GROUND else "FDXE"),
                el("MasterTrackingId", el("TrackingIdType", "FEDEX"), el("TrackingNumber", master)),
                el("ServiceTypeDescription", service.replace("_", " ")), op, xs(packages))
    return detail, numbers


def process_shipment(req):
    check_credentials(req)
    shipment = find(req, "RequestedShipment")
    refusal = one_rate_refusal(shipment)
    if refusal:
        return reply(SHIP, "ProcessShipmentReply", head(req, "ERROR", [notification("ERROR", "868", refusal, "ship")]))
    master = text(shipment, "MasterTrackingId/TrackingNumber")
    if master and master not in shipments:
        return reply(SHIP, "ProcessShipmentReply", head(req, "ERROR", [notification(
            "ERROR", "3085", "Master tracking number %s was not found." % master, "ship")]))
    detail, numbers = completed_shipment(shipment, findall(shipment, "RequestedPackageLineItems"),
                                         master)
    for n in numbers:
        shipments[n] = master or numbers[0]
    notes = [notification("SUCCESS", "0000", "Success", "ship")] + alerts(shipment, "ship")
    severity = "WARNING" if len(notes) > 1 else "SUCCESS"
    return reply(SHIP, "ProcessShipmentReply", head(req, severity, notes) + detail)


def delete_shipment(req):
    check_credentials(req)
    tracking = text(req, "TrackingId/TrackingNumber")
    if tracking not in shipments:
        return reply(SHIP, "ShipmentReply", head(req, "ERROR", [notification(
            "ERROR", "6540", "Unable to retrieve record %s from database." % tracking, "ship")]))
    if text(req, "DeletionControl") == "DELETE_ALL_PACKAGES":
        master = shipments[tracking]
        for n in [n for n, m in shipments.items() if m == master]:
            del shipments[n]
    else:
        del shipments[tracking]
    return reply(SHIP, "ShipmentReply", head(req, "SUCCESS", [notification(
        "SUCCESS", "0000", "Shipment %s deleted." % tracking, "ship")]))


# ---- openship/v9 --------------------------------------------------------------------------
OPEN = "http://fedex.com/ws/openship/v9"


def open_reply(req, name, message, body=""):
    return reply(OPEN, name, head(req, "SUCCESS", [notification("SUCCESS", "0000", message, "ship")]) + body)


def open_refused(req, name, message):
    return reply(OPEN, name, head(req, "ERROR", [notification("ERROR", "7012", message, "ship")]))


def open_shipment(req):
    """The open shipment the request's index names, or None."""
    check_credentials(req)
    return open_shipments.get(text(req, "Index"))


def new_packages(shipment, items):
    """Gives each line item a tracking number (as a TrackingId child) and returns them by number."""
    added = {}
    for item in items:
        tracking = made(text(shipment, "Recipient/Address/PostalCode"), text(item, "SequenceNumber"), digits=12)
        t = ET.SubElement(item, "TrackingId")
        ET.SubElement(t, "TrackingNumber").text = tracking
        added[tracking] = item
    return added


def create_open_shipment(req):
    check_credentials(req)
    index = text(req, "Index")
    if not index or index in open_shipments:
        return open_refused(req, "CreateOpenShipmentReply", "Open shipment index %s is missing or in use." % index)
    shipment = find(req, "RequestedShipment")
    packages = new_packages(shipment, findall(shipment, "RequestedPackageLineItems"))
    open_shipments[index] = {"shipment": shipment, "packages": packages}
    detail, _ = completed_shipment(shipment, list(packages.values()), None, labels=False)
    return open_reply(req, "CreateOpenShipmentReply", "Open shipment %s created." % index, detail)


def add_packages(req):
    o = open_shipment(req)
    if o is None:
        return open_refused(req, "AddPackagesToOpenShipmentReply", "Open shipment %s was not found." % text(req, "Index"))
    added = new_packages(o["shipment"], findall(req, "RequestedPackageLineItems"))
    o["packages"].update(added)
    detail, _ = completed_shipment(o["shipment"], list(added.values()), None, labels=False)
    return open_reply(req, "AddPackagesToOpenShipmentReply", "%d package(s) added." % len(added), detail)


def modify_package(req):
    o = open_shipment(req)
    tracking = text(req, "TrackingId/TrackingNumber")
    if o is None or tracking not in o["packages"]:
        return open_refused(req, "ModifyPackageInOpenShipmentReply", "Package %s of open shipment %s was not found."
                            % (tracking, text(req, "Index")))
    item = find(req, "RequestedPackageLineItem")
    t = ET.SubElement(item, "TrackingId")
    ET.SubElement(t, "TrackingNumber").text = tracking
    o["packages"][tracking] = item
    detail, _ = completed_shipment(o["shipment"], [item], None, labels=False)
    return open_reply(req, "ModifyPackageInOpenShipmentReply", "Package %s modified." % tracking, detail)


def delete_packages(req):
    o = open_shipment(req)
    numbers = [n.text for n in findall(req, "TrackingIds/TrackingNumber")]
    if o is None or not numbers or any(n not in o["packages"] for n in numbers):
        return open_refused(req, "DeletePackagesFromOpenShipmentReply", "Packages %s of open shipment %s were not found."
                            % (", ".join(n or "" for n in numbers), text(req, "Index")))
    for n in numbers:
        del o["packages"][n]
    return open_reply(req, "DeletePackagesFromOpenShipmentReply", "%d package(s) deleted." % len(numbers))


def confirm_open_shipment(req):
    o = open_shipment(req)
    if o is None or not o["packages"]:
        return open_refused(req, "ConfirmOpenShipmentReply", "Open shipment %s was not found or has no packages."
                            % text(req, "Index"))
    shipment = o["shipment"]
    spec = find(req, "LabelSpecification")
    if spec is not None:
        old = find(shipment, "LabelSpecification")
        if old is not None:
            shipment.remove(old)
        shipment.append(spec)
    detail, numbers = completed_shipment(shipment, list(o["packages"].values()), None)
    for n in numbers:
        shipments[n] = numbers[0]
    del open_shipments[text(req, "Index")]
    return open_reply(req, "ConfirmOpenShipmentReply", "Open shipment %s confirmed." % text(req, "Index"), detail)


def delete_open_shipment(req):
    if open_shipment(req) is None:
        return open_refused(req, "DeleteOpenShipmentReply", "Open shipment %s was not found." % text(req, "Index"))
    del open_shipments[text(req, "Index")]
    return open_reply(req, "DeleteOpenShipmentReply", "Open shipment %s deleted." % text(req, "Index"))


# ---- addressvalidation/v4 ------------------------------------------------------------------
AV = "http://fedex.com/ws/addressvalidation/v4"
SUPPORTED = {"US", "CA", "PR", "VI", "MX", "GB", "FR", "DE"}
ABBREVIATIONS = {"STREET": "ST", "AVENUE": "AVE", "ROAD": "RD", "DRIVE": "DR", "BOULEVARD": "BLVD",
                 "LANE": "LN", "COURT": "CT", "PARKWAY": "PKWY", "SUITE": "STE", "APARTMENT": "APT",
                 "NORTH": "N", "SOUTH": "S", "EAST": "E", "WEST": "W", "PLACE": "PL", "HIGHWAY": "HWY"}


def standardise(line):
    words = re.sub(r"[.,]", " ", line.upper()).split()
    return " ".join(ABBREVIATIONS.get(w, w) for w in words)


def validate_one(item):
    a = find(item, "Address")
    country = text(a, "CountryCode")
    lines = [standardise(s.text or "") for s in findall(a, "StreetLines")]
    lines = [l for l in lines if l]
    postal = text(a, "PostalCode").upper()
    supported = country in SUPPORTED
    us = country in ("US", "PR", "VI")
    resolved = supported and bool(lines) and lines[0][:1].isdigit() and bool(text(a, "City")) and \
        (re.fullmatch(r"\d{5}(-\d{4})?", postal) is not None if us else bool(postal))
    street = " ".join(lines)
    if re.search(r"\b(APT|UNIT|#)", street):
        classification = "RESIDENTIAL"
    elif re.search(r"\b(STE|FL|FLOOR|DEPT)\b", street):
        classification = "BUSINESS"
    else:
        classification = "RESIDENTIAL" if text(a, "Residential") == "true" else "BUSINESS"
    base, addon = postal[:5], ""
    if us and resolved:
        house = re.match(r"\d+", lines[0]).group()
        addon = "%04d" % ((int(house) * 37 + int(base)) % 10000)
    effective = el("EffectiveAddress", xs(el("StreetLines", l) for l in lines),
                   el("City", text(a, "City").upper()),
                   el("StateOrProvinceCode", text(a, "StateOrProvinceCode").upper()),
                   el("PostalCode", base + ("-" + addon if addon else "") if us else postal),
                   el("CountryCode", country))
    attributes = xs(el("Attributes", el("Name", n), el("Value", v)) for n, v in (
        ("CountrySupported", "true" if supported else "false"),
        ("Resolved", "true" if resolved else "false")))
    return el("AddressResults", el("ClientReferenceId", text(item, "ClientReferenceId")),
              el("State", "STANDARDIZED" if resolved else "RAW"),
              el("Classification", classification if resolved else "UNKNOWN"), effective,
              el("ParsedAddressPartsDetail", el("ParsedPostalCode", el("Base", base if us else postal),
                                                 el("AddOn", addon) if addon else None)),
              attributes)


def address_validation(req):
    check_credentials(req)
    results = "".join(validate_one(i) for i in findall(req, "AddressesToValidate"))
    return reply(AV, "AddressValidationReply", head(req, "SUCCESS", [notification(
        "SUCCESS", "0000", "Success", "wsi")]) +
        el("ReplyTimestamp", datetime.datetime.now().isoformat(timespec="seconds")) + results)


# ---- dispatch ------------------------------------------------------------------------------
OPERATIONS = {"RegisterWebUserRequest": register_web_user, "SubscriptionRequest": subscription,
              "VersionCaptureRequest": version_capture, "ProcessShipmentRequest": process_shipment,
              "DeleteShipmentRequest": delete_shipment, "RateRequest": get_rates,
              "AddressValidationRequest": address_validation,
              "CreateOpenShipmentRequest": create_open_shipment, "AddPackagesToOpenShipmentRequest": add_packages,
              "ModifyPackageInOpenShipmentRequest": modify_package,
              "DeletePackagesFromOpenShipmentRequest": delete_packages,
              "ConfirmOpenShipmentRequest": confirm_open_shipment, "DeleteOpenShipmentRequest": delete_open_shipment}


def fault(reason):
    return ('<soapenv:Fault><faultcode>soapenv:Client</faultcode><faultstring>%s</faultstring>'
            '<detail><desc>%s</desc></detail></soapenv:Fault>' % (escape(reason), escape(reason)))


class Handler(BaseHTTPRequestHandler):
    def do_POST(self):
        data = self.rfile.read(int(self.headers.get("Content-Length", 0)))
        status = 200
        try:
            body = find(ET.fromstring(data), "Body")
            req = body[0]
            name = req.tag.split("}")[-1]
            if name not in OPERATIONS:
                raise Refused("Unknown operation %s" % name)
            content = OPERATIONS[name](req)
        except Refused as e:
            status, content = 500, fault(str(e))
        except (ET.ParseError, IndexError, TypeError) as e:
            status, content = 500, fault("Malformed request: %s" % e)
        out = ('<?xml version="1.0" encoding="UTF-8"?><soapenv:Envelope xmlns:soapenv="%s">'
               '<soapenv:Body>%s</soapenv:Body></soapenv:Envelope>' % (SOAP, content)).encode()
        self.send_response(status)
        self.send_header("Content-Type", "text/xml; charset=utf-8")
        self.send_header("Content-Length", str(len(out)))
        self.end_headers()
        self.wfile.write(out)

    def log_message(self, *args):
        pass


if __name__ == "__main__":
    p = argparse.ArgumentParser()
    p.add_argument("--port", type=int, default=8101)
    server = ThreadingHTTPServer(("127.0.0.1", p.parse_args().port), Handler)
    print(server.server_address[1], flush=True)
    server.serve_forever()
