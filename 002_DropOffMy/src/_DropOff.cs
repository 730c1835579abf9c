using System;
using System.Collections.Generic;
using System.Configuration;
using System.Data;
using System.Data.OleDb;
using System.Text;
using Microsoft.VisualBasic;
using CommonCode;
using CommonMsgBox;
using CommonShip;
using DbCode;
using EmailNotification;
using GarvoVia;

namespace DropOff {

    /// <summary>
    /// The drop-off manager: the clerk records the packages a customer drops off (carrier, tracking
    /// number, notes and the carrier's packaging fee from the compensation setup), the customer gets
    /// the receipt printed and/or e-mailed and an SMS notice, and the package report lists what was
    /// dropped off between the saved dates. The packages go into the drop-off database
    /// (RaldeVia_DropOffPackagesDb), the mail goes out through the store's account (RaldeViaDb).
    /// </summary>
    public static class _DropOff {

        /// <summary>The clerk who records the packages.</summary>
        public static string ClerkID = string.Empty;
        /// <summary>The customer who drops the packages off.</summary>
        public static _baseContact Customer = new _baseContact();
        /// <summary>The store's data folder (that of its RaldeVia.mdb), where DropOff_Disclaimer.txt is.</summary>
        private static string gDBpath = string.Empty;

        /// <summary>
        /// Shows the drop-off manager for the customer, on the store whose database is
        /// raldeviaDbPath; the packages go into dropoffDbPath under the clerk's ID.
        /// </summary>
        public static void Open_DropOffManager(string raldeviaDbPath, string dropoffDbPath, string reportsDbPath, string clerkid, _baseContact contact) {
            RaldeViaDb.path2db = raldeviaDbPath;
            RaldeVia_DropOffPackagesDb.path2db = dropoffDbPath;
            ReportsDb.path2db = reportsDbPath;
            ClerkID = clerkid;
            Customer = contact;
            gDBpath = raldeviaDbPath.Substring(0, Math.Max(0, raldeviaDbPath.Replace("/", "\\").LastIndexOf("\\")));
            using (DropOffManager frm = new DropOffManager()) {
                frm.ShowDialog();
            }
        }

        /// <summary>The customer's name as the packages and the receipt carry it.</summary>
        public static string CustomerName {
            get { return string.Empty == Customer.FNameLName ? Customer.CompanyName : Customer.FNameLName; }
        }

        /// <summary>The customer's SMS address: the cell number, dashes left out, and its carrier's domain ("@...").</summary>
        public static string CustomerSMS {
            get { return string.Empty == Customer.CellPhone || string.Empty == Customer.CellDomain ? string.Empty : Customer.CellPhone.Replace("-", "") + Customer.CellDomain; }
        }

        /// <summary>
        /// The carriers of the compensation setup with their packaging fees, in its order. False when
        /// none is set up.
        /// </summary>
        public static bool Get_PackagingFees(ref Dictionary<string, double> fees) {
            OleDbDataReader dreader = null;
            fees = new Dictionary<string, double>(StringComparer.OrdinalIgnoreCase);
            if (RaldeVia_DropOffPackagesDb.Read_CompensationSetup(ref dreader)) {
                while (dreader.Read()) {
                    string carrier = Convert.ToString(_Convert.Null2DefaultValue(dreader["CarrierName"], ""));
                    if (!fees.ContainsKey(carrier)) fees.Add(carrier, Convert.ToDouble(_Convert.Null2DefaultValue(dreader["PackagingFee"], 0)));
                }
            }
            _Connection.CloseDataReader(ref dreader);
            return 0 < fees.Count;
        }

        /// <summary>
        /// True when the package may be dropped off: its tracking number is not recorded yet and its
        /// carrier's manifest is not closed for the day. Otherwise the clerk is told why.
        /// </summary>
        public static bool IsValid_Package(string carrier, string trackingNo) {
            if (RaldeVia_DropOffPackagesDb.IsExist_TrackingNo(trackingNo)) {
                _MyMsgBox.Exclamational("Tracking Number " + trackingNo + " was already dropped off.", "Duplicate Tracking Number!");
                return false;
            }
            if (RaldeVia_DropOffPackagesDb.IsManifest_ClosedForTheDay(DateTime.Today, carrier)) {
                _MyMsgBox.Exclamational(carrier + " manifest is closed for today. Drop the package off tomorrow.", "Manifest Closed!");
                return false;
            }
            return true;
        }

        /// <summary>
        /// Records each package of the receipt for the customer under the clerk's ID, dated as the
        /// receipt; False at the first one not written.
        /// </summary>
        public static bool Save_Packages(_DropOff_Receipt receipt) {
            OleDbConnection dconn = null;
            if (!_Connection.GetConnection(_Connection.DBTYPE.ACCESS, RaldeVia_DropOffPackagesDb.path2db, ref dconn)) return false;
            foreach (_DropOff_ReceiptItem item in receipt.Items) {
                OleDbCommand cmd = new OleDbCommand("INSERT INTO DropOff_Packages ([TrackingNo], [CarrierName], [CustomerName], [ContactID], [DropOffDate], [Notes], [PackagingFee], [ClerkID]) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", dconn);
                // OleDb binds by position: the values are added in the order of the columns above.
                cmd.Parameters.Add("@p1", OleDbType.VarChar, 50, "TrackingNo").Value = item.TrackingNumb;
                cmd.Parameters.Add("@p2", OleDbType.VarChar, 50, "CarrierName").Value = item.Carrer;
                cmd.Parameters.Add("@p3", OleDbType.VarChar, 100, "CustomerName").Value = receipt.Name;
                cmd.Parameters.Add("@p4", OleDbType.Integer, 4, "ContactID").Value = Customer.ContactID;
                cmd.Parameters.Add("@p5", OleDbType.Date, 8, "DropOffDate").Value = receipt.DropOffDate;
                cmd.Parameters.Add("@p6", OleDbType.VarChar, 255, "Notes").Value = item.Notes;
                cmd.Parameters.Add("@p7", OleDbType.Double, 8, "PackagingFee").Value = item.PackagingFee;
                cmd.Parameters.Add("@p8", OleDbType.VarChar, 50, "ClerkID").Value = ClerkID;
                if (0 == cmd.ExecuteNonQuery()) return false;
            }
            return true;
        }

        /// <summary>The store's drop-off disclaimer (gDBpath\DropOff_Disclaimer.txt), "" when it has none.</summary>
        public static string Get_Disclaimer() {
            string disclaimer = string.Empty;
            _Files.ReadFile_ToEnd(gDBpath + "\\DropOff_Disclaimer.txt", false, ref disclaimer);
            return disclaimer;
        }

        /// <summary>The receipt as text for the receipt printer.</summary>
        public static string Get_ReceiptText(_DropOff_Receipt receipt) {
            StringBuilder text = new StringBuilder();
            double fees = 0;
            text.AppendLine("Drop Off Receipt");
            text.AppendLine(receipt.Name);
            text.AppendLine(receipt.DropOffDate.ToString("g"));
            text.AppendLine();
            foreach (_DropOff_ReceiptItem item in receipt.Items) {
                text.AppendLine(item.Carrer + ": " + item.TrackingNumb);
                if (string.Empty != item.Notes) text.AppendLine("  " + item.Notes);
                if (0 != item.PackagingFee) text.AppendLine("  Packaging Fee: " + item.PackagingFee.ToString("0.00"));
                fees += item.PackagingFee;
            }
            text.AppendLine();
            text.AppendLine(receipt.Items.Count.ToString() + " package(s)   Total: " + fees.ToString("0.00"));
            if (string.Empty != receipt.Disclaimer) {
                text.AppendLine();
                text.AppendLine(receipt.Disclaimer);
            }
            return text.ToString();
        }

        /// <summary>Prints the receipt on printerName, copies times.</summary>
        public static void Print_Receipt(_DropOff_Receipt receipt, string printerName, int copies) {
            string text = Get_ReceiptText(receipt);
            for (int i = 1; i <= copies; i++) {
                ReceiptPrinting._Receipt.Print_FromText(text, printerName);
            }
        }

        /// <summary>Mails the receipt to emailTo.</summary>
        public static bool Email_Receipt(_DropOff_Receipt receipt, string emailTo) {
            Collection addressTo = new Collection();
            addressTo.Add(emailTo);
            return DropOff_Receipt_HTML.Email_DropOff_HTMLReceipt_FromObject(receipt, addressTo);
        }

        /// <summary>Sends the customer's cell phone a short notice of the packages dropped off.</summary>
        public static bool SMS_Notice(_DropOff_Receipt receipt) {
            StringBuilder text = new StringBuilder();
            text.Append(receipt.Items.Count.ToString() + " package(s) dropped off " + receipt.DropOffDate.ToString("g") + ":");
            foreach (_DropOff_ReceiptItem item in receipt.Items) {
                text.Append(" " + item.Carrer + " " + item.TrackingNumb + ";");
            }
            Collection addressTo = new Collection();
            addressTo.Add(CustomerSMS);
            return _EmailSetup.Send_NotificationEmail(text.ToString(), "Drop Off", addressTo, string.Empty);
        }

        /// <summary>
        /// The packages dropped off from fromDate through toDate (a date not given leaves its end
        /// open) by customerName ("" for every customer), by date.
        /// </summary>
        public static bool Read_Packages(DateTime? fromDate, DateTime? toDate, string customerName, ref DataTable dtable) {
            OleDbConnection dconn = null;
            dtable = new DataTable("DropOff_Packages");
            if (!_Connection.GetConnection(_Connection.DBTYPE.ACCESS, RaldeVia_DropOffPackagesDb.path2db, ref dconn)) return false;
            OleDbCommand cmd = new OleDbCommand(string.Empty, dconn);
            string where = string.Empty;
            if (fromDate.HasValue) {
                where += " And DropOffDate >= ?";
                cmd.Parameters.Add("@p" + (cmd.Parameters.Count + 1).ToString(), OleDbType.Date, 8, "DropOffDate").Value = fromDate.Value.Date;
            }
            if (toDate.HasValue) {
                where += " And DropOffDate < ?";
                cmd.Parameters.Add("@p" + (cmd.Parameters.Count + 1).ToString(), OleDbType.Date, 8, "DropOffDate").Value = toDate.Value.Date.AddDays(1);
            }
            if (string.Empty != customerName) {
                where += " And CustomerName = ?";
                cmd.Parameters.Add("@p" + (cmd.Parameters.Count + 1).ToString(), OleDbType.VarChar, 100, "CustomerName").Value = customerName;
            }
            cmd.CommandText = "Select DropOffDate, CustomerName, CarrierName, TrackingNo, Notes, PackagingFee, ManifestDate, ClerkID From DropOff_Packages" +
                              (string.Empty == where ? string.Empty : " Where" + where.Substring(4)) + " Order By DropOffDate";
            OleDbDataAdapter dadapter = new OleDbDataAdapter();
            dadapter.SelectCommand = cmd;
            dadapter.Fill(dtable);
            return 0 < dtable.Rows.Count;
        }

        /// <summary>
        /// Saves the settings. Each is assigned first: Mono writes a setting never assigned as empty,
        /// which would be read back instead of its default.
        /// </summary>
        internal static void Save_Settings() {
            foreach (SettingsProperty setting in My.MySettings.Default.Properties) {
                My.MySettings.Default[setting.Name] = My.MySettings.Default[setting.Name];
            }
            My.MySettings.Default.Save();
        }

    }
}
