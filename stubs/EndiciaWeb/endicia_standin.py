#!/usr/bin/python3
"""Stand-in for the Endicia Label Server (EwsLabelService SOAP), the DYMO stamps service (SOAP)
and the Dial-A-ZIP address service, which cannot be had here. One HTTP server on 127.0.0.1
(port 8102 unless given), answering the calls 009_EndiciaWeb makes, each reply computed from its
request: balances kept per account, a tracking number and a label image per label request, a
pickup confirmation per request, statuses for the numbers sent, an address checked against the
ZIP it names.

Buying postage is billing: an account answers unpaid unless a test's own call set it paid:
    POST /billing   account=<AccountID>&paid=yes|no
Standard library only (Debian /usr/bin/python3)."""
import base64, hashlib, re, struct, sys, threading
from datetime import datetime, timedelta
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer
from urllib.parse import parse_qs, urlparse
from xml.etree import ElementTree as ET
from xml.sax.saxutils import escape

NS = "www.envmgr.com/LabelService"
lock = threading.Lock()
accounts = {}   # AccountID -> {"phrase", "balance", "ascending", "paid"}
labels = {}     # PIC -> {"account", "postage", "test", "refunded", "scan", "time"}
pickups = {}    # confirmation -> {"account", "cancelled"}
counter = [0]

# Postage: (base, per pound after the first) by mail class.
RATES = {"Express": (18.30, 3.90), "Priority": (5.15, 1.10), "First": (1.95, 0.0), "ParcelPost": (5.05, 0.95),
         "ParcelSelect": (4.80, 0.90), "MediaMail": (2.53, 0.45), "LibraryMail": (2.41, 0.43),
         "ExpressMailInternational": (41.95, 5.40), "PriorityMailInternational": (32.95, 4.20),
         "FirstClassMailInternational": (2.98, 0.0), "GXG": (63.50, 6.90)}
INTERNATIONAL = {"ExpressMailInternational", "PriorityMailInternational", "FirstClassMailInternational", "GXG"}
CONTENTS = {"Documents", "Gift", "Merchandise", "Other", "ReturnedGoods", "Sample", "HumanitarianDonation"}
LOCATIONS = {"FrontDoor", "BackDoor", "SideDoor", "KnockOnDoorOrRingBell", "MailRoom", "Office", "Reception",
             "InOrAtMailbox", "Other"}


def digits(text, n):
    """n digits computed from text (and a running counter, so each request gets its own)."""
    counter[0] += 1
    h = hashlib.sha256(("%s|%d" % (text, counter[0])).encode()).hexdigest()
    return str(int(h, 16))[:n]


# ---- images: GIF (bars drawn from the text), PDF (the text), EPL2 and ZPL (thermal commands) ----
def gif(width, height, rows):
    """A 2-colour GIF; rows(y) gives the set of black x. LZW with a clear code every 2 pixels."""
    bits, nbits, out = 0, 0, bytearray()
    def emit(code):
        nonlocal bits, nbits
        bits |= code << nbits
        nbits += 3
        while nbits >= 8:
            out.append(bits & 255); bits >>= 8; nbits -= 8
    pixels = [1 if x in rows(y) else 0 for y in range(height) for x in range(width)]
    for i in range(0, len(pixels), 2):
        emit(4)
        for p in pixels[i:i + 2]:
            emit(p)
    emit(5)
    if nbits:
        out.append(bits & 255)
    data = b"".join(bytes([len(out[i:i + 255])]) + bytes(out[i:i + 255]) for i in range(0, len(out), 255))
    return (b"GIF89a" + struct.pack("<HHBBB", width, height, 0x81, 0, 0) + b"\xff\xff\xff\x00\x00\x00\x00\x00\x00\x00\x00\x00"
            + b"," + struct.pack("<HHHHB", 0, 0, width, height, 0) + b"\x02" + data + b"\x00;")


def label_gif(number, lines, width=200, height=300):
    """Border, one bar per text line (its length from the line), a barcode of the number."""
    bars = []
    for d in number:
        bars += [1] * (ord(d) % 3 + 1) + [0] * 2
    def rows(y):
        black = {0, 1, width - 2, width - 1} if 1 < y < height - 2 else set(range(width))
        if 10 <= y < 10 + 8 * len(lines) and (y - 10) % 8 < 4:
            black |= set(range(10, 10 + min(width - 20, 4 * len(lines[(y - 10) // 8]))))
        if height - 80 <= y < height - 20:
            black |= {10 + x for x, b in enumerate(bars) if b and 10 + x < width - 10}
        return black
    return gif(width, height, rows)


def pdf(lines):
    text = "BT /F1 11 Tf 40 750 Td 14 TL " + " ".join("(%s) '" % l.replace("\\", "").replace("(", "").replace(")", "") for l in lines) + " ET"
    objs = ["<< /Type /Catalog /Pages 2 0 R >>", "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
            "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 612 792] /Contents 4 0 R /Resources << /Font << /F1 5 0 R >> >> >>",
            "<< /Length %d >>\nstream\n%s\nendstream" % (len(text), text), "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica >>"]
    out, offsets = "%PDF-1.4\n", []
    for i, o in enumerate(objs):
        offsets.append(len(out))
        out += "%d 0 obj\n%s\nendobj\n" % (i + 1, o)
    xref = len(out)
    out += "xref\n0 %d\n0000000000 65535 f \n" % (len(objs) + 1) + "".join("%010d 00000 n \n" % o for o in offsets)
    return (out + "trailer\n<< /Size %d /Root 1 0 R >>\nstartxref\n%d\n%%%%EOF\n" % (len(objs) + 1, xref)).encode("latin-1", "replace")


def label_image(fmt, number, lines):
    if fmt == "GIF":
        return label_gif(number, lines)
    if fmt == "PDF":
        return pdf(lines + ["", number])
    if fmt == "EPL2":
        return ("\nN\nq812\n" + "".join('A40,%d,0,3,1,1,N,"%s"\n' % (40 + 30 * i, l.replace('"', "'")) for i, l in enumerate(lines))
                + 'B40,%d,0,1,3,7,120,B,"%s"\nP1\n' % (60 + 30 * len(lines), number)).encode()
    if fmt == "ZPLII":
        return ("^XA" + "".join("^FO40,%d^A0N,25,25^FD%s^FS" % (40 + 30 * i, l) for i, l in enumerate(lines))
                + "^BY3^FO40,%d^BCN,120,Y,N,N^FD%s^FS^XZ" % (60 + 30 * len(lines), number)).encode()
    return None


# ---- SOAP ----
def local(tag):
    return tag.split("}")[-1]


def fields(elem):
    """Children by local name: text, or the element itself where it has children."""
    return {local(c.tag): (c if len(c) else (c.text or "")) for c in elem}


def xml(name, items):
    """<name> with children from (tag, value) pairs; a value may be raw XML (bytes) or a list."""
    body = ""
    for tag, value in items:
        if value is None:
            continue
        if isinstance(value, bytes):
            body += value.decode()
        else:
            body += "<%s>%s</%s>" % (tag, escape(str(value)), tag)
    return "<%s>%s</%s>" % (name, body, name)


def envelope(op, inner):
    return ('<?xml version="1.0" encoding="utf-8"?><soap:Envelope xmlns:soap="http://schemas.xmlsoap.org/soap/envelope/">'
            '<soap:Body><%sResponse xmlns="%s">%s</%sResponse></soap:Body></soap:Envelope>' % (op, NS, inner, op))


def account(ci, account_id=None, phrase=None):
    """The account named by a CertifiedIntermediary (or the ids given), or an error text. An
    account is opened with the pass phrase of its first request."""
    if ci is not None:
        f = fields(ci)
        account_id, phrase = f.get("AccountID", ""), f.get("PassPhrase", "")
    if not account_id:
        return None, "AccountID is required."
    acc = accounts.setdefault(account_id, {"phrase": None, "balance": 0.0, "ascending": 0.0, "paid": False})
    if acc["phrase"] is None:
        acc["phrase"] = phrase
    if acc["phrase"] != phrase:
        return None, "The pass phrase is not valid for account %s." % account_id
    return acc, None


def account_xml(name, account_id, acc):
    return xml(name, [("AccountID", account_id), ("PostageBalance", "%.2f" % acc["balance"]),
                      ("AscendingBalance", "%.2f" % acc["ascending"]), ("AccountStatus", "A"),
                      ("DeviceID", "%010d" % (int(hashlib.md5(account_id.encode()).hexdigest(), 16) % 10 ** 10))])


def status_reply(name, error, more=()):
    return xml(name, [("Status", 1 if error else 0), ("ErrorMessage", error)] + list(more))


def get_account_status(req):
    f = fields(req)
    acc, err = account(f.get("CertifiedIntermediary"))
    if err:
        return status_reply("AccountStatusResponse", err)
    return status_reply("AccountStatusResponse", None, [("CertifiedIntermediary", account_xml("CertifiedIntermediary", fields(f["CertifiedIntermediary"])["AccountID"], acc).encode())])


def buy_postage(req):
    f = fields(req)
    acc, err = account(f.get("CertifiedIntermediary"))
    if not err:
        try:
            amount = float(f.get("RecreditAmount", ""))
        except ValueError:
            amount = 0
        if amount <= 0:
            err = "RecreditAmount must be a positive amount."
        elif not acc["paid"]:
            err = "The payment was declined: the account has no payment on file (unpaid)."
        else:
            acc["balance"] += amount
    if err:
        return status_reply("RecreditRequestResponse", err)
    account_id = fields(f["CertifiedIntermediary"])["AccountID"]
    return status_reply("RecreditRequestResponse", None, [("CertifiedIntermediary", account_xml("CertifiedIntermediary", account_id, acc).encode())])


def change_pass_phrase(req):
    f = fields(req)
    acc, err = account(f.get("CertifiedIntermediary"))
    new = f.get("NewPassPhrase", "")
    if not err and (len(new) < 5 or new == acc["phrase"]):
        err = "The new pass phrase must have at least 5 characters and differ from the current one."
    if not err:
        acc["phrase"] = new
    return status_reply("ChangePassPhraseRequestResponse", err)


def get_postage_label(req):
    f = fields(req)
    a = req.attrib
    test = a.get("Test", "NO").upper() == "YES"
    acc, err = account(None, f.get("AccountID"), f.get("PassPhrase"))
    mail_class = f.get("MailClass", "")
    weight = float(f.get("WeightOz") or 0)
    fmt = a.get("ImageFormat", "")
    intl = mail_class in INTERNATIONAL
    customs = fields(f["CustomsInfo"]) if isinstance(f.get("CustomsInfo"), ET.Element) else None
    items = [fields(i) for i in customs["CustomsItems"]] if customs and isinstance(customs.get("CustomsItems"), ET.Element) else []
    if not err and mail_class not in RATES:
        err = "MailClass '%s' is not valid." % mail_class
    if not err and weight <= 0:
        err = "WeightOz must be greater than zero."
    if not err and not f.get("ToPostalCode") and not intl:
        err = "ToPostalCode is required."
    if not err and fmt not in ("GIF", "PDF", "EPL2", "ZPLII"):
        err = "ImageFormat '%s' is not valid." % fmt
    if not err and (intl or f.get("IntegratedFormType")):
        if not items:
            err = "The customs form needs at least one customs item."
        elif customs.get("ContentsType") not in CONTENTS:
            err = "ContentsType '%s' is not valid." % customs.get("ContentsType")
        elif customs.get("ContentsType") == "Other" and not customs.get("ContentsExplanation"):
            err = "ContentsExplanation is required when ContentsType is Other."
    if not err and mail_class == "GXG" and not (f.get("GXGFedexTrackingNumber") and f.get("GXGUSPSTrackingNumber")):
        err = "GXG needs the FedEx and USPS tracking numbers of the air waybill."
    base, per_lb = RATES.get(mail_class, (0, 0))
    postage = round(base + per_lb * max(0, -(-int(weight) // 16) - 1), 2)
    if not err and not test and acc["balance"] < postage:
        err = "Insufficient postage: the balance is $%.2f, the label costs $%.2f." % (acc["balance"], postage)
    if err:
        return status_reply("LabelRequestResponse", err)
    if not test:
        acc["balance"] = round(acc["balance"] - postage, 2)
        acc["ascending"] = round(acc["ascending"] + postage, 2)
    number = ({"PriorityMailInternational": "CJ", "ExpressMailInternational": "EC", "FirstClassMailInternational": "LC", "GXG": "GX"}
              .get(mail_class, "") + digits(ET.tostring(req), 9) + "US") if intl else "9405" + digits(ET.tostring(req), 18)
    labels[number] = {"account": f["AccountID"], "postage": postage, "test": test, "refunded": False, "scan": None, "time": datetime.now()}
    lines = [f.get("FromName", ""), f.get("ReturnAddress1", ""), "%s %s %s" % (f.get("FromCity", ""), f.get("FromState", ""), f.get("FromPostalCode", "")),
             "", f.get("ToName", ""), f.get("ToCompany", ""), f.get("ToAddress1", ""),
             "%s %s %s %s" % (f.get("ToCity", ""), f.get("ToState", ""), f.get("ToPostalCode", ""), f.get("ToCountryCode", "")),
             "%s %.1f oz $%.2f%s" % (mail_class, weight, postage, " SAMPLE" if test else "")]
    image = base64.b64encode(label_image(fmt, number, lines)).decode()
    if f.get("IntegratedFormType") == "Form2976A":
        declaration = ["CUSTOMS DECLARATION %s" % customs.get("ContentsType")] + ["%s x%s %s oz $%s %s" % (
            i.get("Description"), i.get("Quantity"), i.get("Weight"), i.get("Value"), i.get("CountryOfOrigin")) for i in items]
        parts = [image, base64.b64encode(label_image(fmt, number, declaration)).decode()]
        label = ('<Label>%s</Label>' % "".join('<Image PartNumber="%d">%s</Image>' % (n + 1, p) for n, p in enumerate(parts))).encode()
        image = None
    else:
        label = None
    return status_reply("LabelRequestResponse", None, [
        ("Base64LabelImage", image), ("Label", label), ("PIC", number), ("TrackingNumber", number),
        ("FinalPostage", "%.2f" % postage), ("TransactionID", digits(number, 6)),
        ("TransactionDateTime", datetime.now().strftime("%Y%m%d%H%M%S")), ("PostageBalance", "%.2f" % acc["balance"])])


def get_package_pickup(req):
    f = fields(req)
    acc, err = account(f.get("CertifiedIntermediary"))
    count = sum(int(f.get(k) or 0) for k in ("ExpressMailCount", "PriorityMailCount", "FirstClassPackageCount",
                                               "ReturnsCount", "InternationalCount", "OtherPackagesCount"))
    if not err and count == 0:
        err = "A pickup needs at least one package."
    if not err and f.get("PackageLocation") not in LOCATIONS:
        err = "PackageLocation '%s' is not valid." % f.get("PackageLocation", "")
    if not err and f.get("PackageLocation") == "Other" and not f.get("SpecialInstructions"):
        err = "SpecialInstructions are required when PackageLocation is Other."
    if err:
        return status_reply("PackagePickupResponse", err)
    number = "WTC" + digits(ET.tostring(req), 8)
    pickups[number] = {"account": fields(f["CertifiedIntermediary"])["AccountID"], "cancelled": False}
    day = datetime.now() + timedelta(days=1)
    while day.weekday() == 6:
        day += timedelta(days=1)
    return status_reply("PackagePickupResponse", None, [("ConfirmationNumber", number), ("PackagePickup", xml(
        "PackagePickup", [("DayOfWeek", day.strftime("%A")), ("Date", day.strftime("%m/%d/%Y")), ("CarrierRoute", "C0" + number[-2:])]).encode())])


def get_package_pickup_cancel(req):
    f = fields(req)
    acc, err = account(f.get("CertifiedIntermediary"))
    number = f.get("ConfirmationNumber", "")
    pickup = pickups.get(number)
    if not err and (pickup is None or pickup["account"] != fields(f["CertifiedIntermediary"])["AccountID"]):
        err = "No pickup with confirmation number %s." % number
    elif not err and pickup["cancelled"]:
        err = "The pickup %s is already cancelled." % number
    if err:
        return status_reply("PackagePickupCancelResponse", err)
    pickup["cancelled"] = True
    return status_reply("PackagePickupCancelResponse", None, [("ConfirmationNumber", number), ("PickupStatus", "Cancelled")])


def pic_numbers(f):
    return [p.text or "" for p in f["PicNumbers"]] if isinstance(f.get("PicNumbers"), ET.Element) else []


def status_request(req):
    f = fields(req)
    acc, err = account(f.get("CertifiedIntermediary"))
    if err:
        return status_reply("PackageStatusResponse", err)
    out = b""
    for pic in pic_numbers(f):
        label = labels.get(pic)
        events = []
        if label is None:
            events.append(("-1", "No record of this item", datetime.now()))
        else:
            events.append(("GX", "Shipping Label Created", label["time"]))
            if label["scan"]:
                events.append(("03", "Accepted at USPS Origin Facility (SCAN form %s)" % label["scan"], label["time"]))
            if label["refunded"]:
                events.append(("RF", "Postage Refunded", label["time"]))
        event_xml = "".join(xml("StatusEventList", [("StatusCode", c), ("StatusDescription", d),
                                                    ("EventDateTime", t.strftime("%m/%d/%Y %H:%M"))]) for c, d, t in reversed(events))
        out += xml("StatusResponse", [("PicNumber", pic), ("PackageStatusEventList", ("<PackageStatusEventList>%s</PackageStatusEventList>" % event_xml).encode())]).encode()
    return status_reply("PackageStatusResponse", None, [("PackageStatus", b"<PackageStatus>" + out + b"</PackageStatus>")])


def get_refund(req):
    f = fields(req)
    acc, err = account(f.get("CertifiedIntermediary"))
    if err:
        return xml("RefundResponse", [("ErrorMessage", err)])
    account_id = fields(f["CertifiedIntermediary"])["AccountID"]
    out = ""
    for pic in pic_numbers(f):
        label = labels.get(pic)
        if label is None or label["account"] != account_id:
            status, message = "DeniedInvalid", "No label of this account has that number."
        elif label["test"]:
            status, message = "DeniedInvalid", "A test label has no postage to refund."
        elif label["refunded"]:
            status, message = "DeniedInvalid", "The label was already refunded."
        elif label["scan"]:
            status, message = "DeniedInvalid", "The label is on a SCAN form: it was accepted by USPS."
        else:
            label["refunded"] = True
            acc["balance"] = round(acc["balance"] + label["postage"], 2)
            status, message = "Approved", "$%.2f returned to the postage balance." % label["postage"]
        out += '<Refund PicNumber="%s"><RefundStatus>%s</RefundStatus><RefundStatusMessage>%s</RefundStatusMessage></Refund>' % (
            escape(pic), status, escape(message))
    return xml("RefundResponse", [("Refund", out.encode())])


def get_scan(req):
    f = fields(req)
    acc, err = account(f.get("CertifiedIntermediary"))
    account_id = fields(f["CertifiedIntermediary"])["AccountID"] if not err else ""
    found = [p for p in pic_numbers(f) if p in labels and labels[p]["account"] == account_id and not labels[p]["refunded"]]
    if not err and not found:
        err = "None of the numbers is an open label of this account."
    if err:
        return xml("GetSCANResponse", [("ErrorMessage", err)])
    submission = digits(" ".join(found), 10)
    for p in found:
        labels[p]["scan"] = submission
    image = label_gif(submission, ["SCAN FORM %s" % submission, "%d PIECES" % len(found)] + found, 300, 200 + 10 * len(found))
    return xml("GetSCANResponse", [("SubmissionID", submission), ("SCANForm", base64.b64encode(image).decode())])


def get_stamps(req):
    f = fields(req)
    test = req.attrib.get("Test", "NO").upper() == "YES"
    acc, err = account(None, f.get("AccountID"), f.get("PassPhrase"))
    stamps = [fields(s) for s in f["StampRequests"]] if isinstance(f.get("StampRequests"), ET.Element) else []
    total, count, lines = 0.0, 0, []
    for s in stamps:
        n = int(s.get("Count") or 0)
        weight = float(s.get("WeightOz") or 0)
        if s.get("UseUserRate", "").upper() == "TRUE":
            rate = float(s.get("UserRate") or 0)
        elif s.get("MailClass") == "FirstClass" and s.get("ToCountryCode", "US") == "US":
            rate = 0.44 + 0.20 * max(0, -(-int(weight) // 1) - 1)
        else:
            err = err or "Stamps are sold for domestic FirstClass mail only."
            continue
        if n <= 0 or weight <= 0:
            err = err or "Count and WeightOz must be greater than zero."
        total, count = total + n * rate, count + n
        lines += ["%s %s %.1f oz $%.2f" % (s.get("MailClass"), s.get("MailpieceShape"), weight, rate)] * n
    if not err and count == 0:
        err = "No stamps were requested."
    if not err and not test and acc["balance"] < total:
        err = "Insufficient postage: the balance is $%.2f, the stamps cost $%.2f." % (acc["balance"], total)
    if err:
        return xml("StampsResponse", [("StampsRequested", count), ("StatusPostage", 1), ("ErrorMessagePostage", err)])
    if not test:
        acc["balance"] = round(acc["balance"] - total, 2)
        acc["ascending"] = round(acc["ascending"] + total, 2)
    image = label_image(req.attrib.get("ImageFormat", "PDF"), digits(ET.tostring(req), 12), lines + (["SAMPLE"] if test else []))
    return xml("StampsResponse", [("StampsRequested", count), ("StatusPostage", 0), ("SuccessCountPostage", count),
                                  ("TotalRate", "%.2f" % total), ("Base64LabelImage", base64.b64encode(image).decode()),
                                  ("StatusPrinting", 0), ("SuccessCountPrinting", count), ("PostageBalance", "%.2f" % acc["balance"])])


OPERATIONS = {"GetAccountStatus": get_account_status, "BuyPostage": buy_postage, "ChangePassPhrase": change_pass_phrase,
              "GetPostageLabel": get_postage_label, "GetPackagePickup": get_package_pickup,
              "GetPackagePickupCancel": get_package_pickup_cancel, "StatusRequest": status_request,
              "GetRefund": get_refund, "GetSCAN": get_scan, "GetStamps": get_stamps}

# ---- Dial-A-ZIP ----
ZIP_STATES = [(5, 5, "NY"), (6, 7, "PR"), (8, 8, "VI"), (9, 9, "PR"), (10, 27, "MA"), (28, 29, "RI"), (30, 38, "NH"),
              (39, 49, "ME"), (50, 59, "VT"), (60, 69, "CT"), (70, 89, "NJ"), (90, 99, "AE"), (100, 149, "NY"),
              (150, 196, "PA"), (197, 199, "DE"), (200, 205, "DC"), (206, 219, "MD"), (220, 246, "VA"), (247, 268, "WV"),
              (270, 289, "NC"), (290, 299, "SC"), (300, 319, "GA"), (320, 349, "FL"), (350, 369, "AL"), (370, 385, "TN"),
              (386, 397, "MS"), (398, 399, "GA"), (400, 427, "KY"), (430, 459, "OH"), (460, 479, "IN"), (480, 499, "MI"),
              (500, 528, "IA"), (530, 549, "WI"), (550, 567, "MN"), (569, 569, "DC"), (570, 577, "SD"), (580, 588, "ND"),
              (590, 599, "MT"), (600, 629, "IL"), (630, 658, "MO"), (660, 679, "KS"), (680, 693, "NE"), (700, 714, "LA"),
              (716, 729, "AR"), (730, 749, "OK"), (750, 799, "TX"), (800, 816, "CO"), (820, 831, "WY"), (832, 838, "ID"),
              (840, 847, "UT"), (850, 865, "AZ"), (870, 884, "NM"), (885, 885, "TX"), (889, 898, "NV"), (900, 961, "CA"),
              (962, 966, "AP"), (967, 968, "HI"), (969, 969, "GU MP AS PW FM MH"), (970, 979, "OR"), (980, 994, "WA"), (995, 999, "AK")]
SUFFIXES = {"STREET": "ST", "AVENUE": "AVE", "ROAD": "RD", "DRIVE": "DR", "BOULEVARD": "BLVD", "LANE": "LN", "COURT": "CT",
            "PLACE": "PL", "PARKWAY": "PKWY", "HIGHWAY": "HWY", "SUITE": "STE", "APARTMENT": "APT", "NORTH": "N",
            "SOUTH": "S", "EAST": "E", "WEST": "W"}


def dial_a_zip(text):
    req = fields(ET.fromstring(text))
    street = " ".join(SUFFIXES.get(w, w) for w in re.sub(r"[.,]", "", req.get("ADDRESS2", "")).upper().split())
    second = " ".join(SUFFIXES.get(w, w) for w in re.sub(r"[.,]", "", req.get("ADDRESS1", "")).upper().split())
    m = re.match(r"^\s*(.*?),?\s+([A-Za-z]{2})\s+(\d{5})(?:-?(\d{4}))?\s*$", req.get("ADDRESS3", ""))
    reply = {"ReturnCode": "31", "AddrExists": "TRUE", "AddrLine1": street, "AddrLine2": second, "City": "", "State": "", "ZIP5": "", "Plus4": ""}
    if not m or not m.group(1):
        reply.update(ReturnCode="11", AddrExists="FALSE")
    else:
        city, state, zip5 = m.group(1).upper(), m.group(2).upper(), m.group(3)
        reply.update(City=city, State=state, ZIP5=zip5)
        states = [s for lo, hi, s in ZIP_STATES if lo <= int(zip5[:3]) <= hi]
        if not states:
            reply.update(ReturnCode="11", AddrExists="FALSE")
        elif state not in states[0].split():
            reply.update(ReturnCode="12", AddrExists="FALSE")
        elif not re.match(r"^(\d+\w* |PO BOX \d|PSC \d|UNIT \d|CMR \d)", street):
            reply.update(ReturnCode="21", AddrExists="FALSE")
        else:
            reply["Plus4"] = "%04d" % (int(hashlib.md5((street + zip5).encode()).hexdigest(), 16) % 10000)
    return "<?xml version=\"1.0\" encoding=\"utf-8\"?>" + xml("Dial-A-ZIP_Response", list(reply.items()))


class Handler(BaseHTTPRequestHandler):
    def reply(self, code, body, ctype="text/xml; charset=utf-8"):
        data = body.encode()
        self.send_response(code)
        self.send_header("Content-Type", ctype)
        self.send_header("Content-Length", str(len(data)))
        self.end_headers()
        self.wfile.write(data)

    def do_GET(self):
        url = urlparse(self.path)
        if url.path.endswith("/MethodZIPValidate"):
            try:
                self.reply(200, dial_a_zip(parse_qs(url.query).get("input", [""])[0]))
            except ET.ParseError as ex:
                self.reply(400, "Bad input: %s" % ex, "text/plain")
        else:
            self.reply(404, "Not found", "text/plain")

    def do_POST(self):
        body = self.rfile.read(int(self.headers.get("Content-Length") or 0))
        if self.path == "/billing":
            form = parse_qs(body.decode())
            with lock:
                accounts.setdefault(form["account"][0], {"phrase": None, "balance": 0.0, "ascending": 0.0, "paid": False})["paid"] = form.get("paid", ["no"])[0] == "yes"
            return self.reply(200, "ok", "text/plain")
        op = self.headers.get("SOAPAction", "").strip('"').rsplit("/", 1)[-1]
        if op not in OPERATIONS:
            return self.reply(500, "Unknown SOAPAction %s" % op, "text/plain")
        wrapper = next(iter(next(e for e in ET.fromstring(body).iter() if local(e.tag) == "Body")))
        try:
            with lock:
                inner = OPERATIONS[op](wrapper[0])
        except Exception as ex:  # a SOAP fault whose detail tells what failed
            return self.reply(500, '<?xml version="1.0" encoding="utf-8"?><soap:Envelope xmlns:soap="http://schemas.xmlsoap.org/soap/envelope/">'
                              '<soap:Body><soap:Fault><faultcode>soap:Server</faultcode><faultstring>Server was unable to process request.</faultstring>'
                              '<detail><error>%s</error></detail></soap:Fault></soap:Body></soap:Envelope>' % escape(repr(ex)))
        self.reply(200, envelope(op, inner))

    def log_message(self, *args):
        pass


if __name__ == "__main__":
    port = int(sys.argv[1]) if len(sys.argv) > 1 else 8102
    ThreadingHTTPServer(("127.0.0.1", port), Handler).serve_forever()
