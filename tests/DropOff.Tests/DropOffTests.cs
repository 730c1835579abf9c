/*
 * Drives the drop-off manager end to end through its modal forms, against a store database and a
 * drop-off database seeded afresh for each test. Each test queues its UI steps first and then
 * calls Open. The queued steps fill in the forms, click buttons, answer message boxes and finally
 * close the manager, so Pending is 0 only when every expected window appeared. The results are
 * then checked in three places: the drop-off database through Read_Packages, the mail files the
 * local receiver writes, and the PDFs the receipt printer queue produces.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Threading;
using System.Windows.Forms;
using CommonShip;
using DbCode;
using DropOff;
using Xunit;

/// <summary>
/// The drop-off manager opened as the Gateway opens it, on a store filled here: the compensation
/// setup (UPS 2.50, FedEx 3.00), a UPS package already dropped off, FedEx's manifest closed today.
/// The store's mail account is the local receiver (127.0.0.1:2525); the customer's addresses are
/// unique, so her mail is told from others'. Receipts print on the CUPS queue "CITIZEN CT-S2000" (~/PDF).
/// </summary>
public class DropOffTests : IDisposable {

    /// <summary>
    /// Directory holding the mail files the local receiver writes. The variable can relocate it;
    /// the "new" subfolder is appended either way.
    /// </summary>
    private static readonly string MailDir = Path.Combine(Environment.GetEnvironmentVariable("BACKEND_MAILDIR") ?? "/tmp/backend-mail", "new");
    /// <summary>
    /// A fresh folder per test instance, so the databases of one test never meet another's.
    /// </summary>
    private readonly string folder = Path.Combine(Path.GetTempPath(), "DropOff.Tests", Guid.NewGuid().ToString("N"));
    private string storeDb;
    private readonly string dropoffDb;
    /// <summary>
    /// Ten hex characters from a GUID. They make the tracking numbers, the e-mail address and the
    /// SMS address distinct to this run, so Received cannot match a message from another test.
    /// </summary>
    private readonly string unique = Guid.NewGuid().ToString("N").Substring(0, 10);
    private readonly _baseContact customer = new _baseContact();
    /// <summary>
    /// Titles and texts of the message boxes that Answer closed, in the order they appeared.
    /// </summary>
    private readonly List<string> shown = new List<string>();

    public DropOffTests() {
        // Store points the store database path at a file in the test folder before anything reads
        // it.
        Store(Path.Combine(folder, "RaldeVia.mdb"));
        dropoffDb = Path.Combine(folder, "DropOff.mdb");
        RaldeVia_DropOffPackagesDb.path2db = dropoffDb;
        // Seeds the drop-off data. 1Z100 was dropped off five days ago, so it lies outside a
        // two-day report range. 7700 was dropped off yesterday with today's manifest date, which
        // closes that carrier for today. Dates are written as M/d/yyyy between # signs, the date
        // literal form of these databases.
        foreach (string sql in new[] { "INSERT INTO DropOff_Compensation (CarrierName, PackagingFee) VALUES ('UPS', 2.5), ('FedEx', 3)",
                                       "INSERT INTO DropOff_Packages (TrackingNo, CarrierName, CustomerName, DropOffDate) VALUES ('1Z100', 'UPS', 'Bob Old', #" + DateTime.Today.AddDays(-5).ToString("M/d/yyyy") + "#)",
                                       "INSERT INTO DropOff_Packages (TrackingNo, CarrierName, CustomerName, DropOffDate, ManifestDate) VALUES ('7700', 'FedEx', 'Bob Old', #" + DateTime.Today.AddDays(-1).ToString("M/d/yyyy") + "#, #" + DateTime.Today.ToString("M/d/yyyy") + "#)" }) {
            Assert.True(RaldeVia_DropOffPackagesDb.Execute(sql));
        }
        customer.ContactID = 7;
        customer.FName = "Ann";
        customer.LName = "Lee";
        customer.Email = "ann-" + unique + "@mail.example";
        // The phone takes the first four characters of unique. With unique "a1b2c3d4e5" the phone
        // is 555-010-a1b2, and the SMS is expected at 555010a1b2@sms-a1b2c3d4e5.example, the
        // dashes dropped.
        customer.CellPhone = "555-010-" + unique.Substring(0, 4);
        customer.CellDomain = "@sms-" + unique + ".example";
    }

    public void Dispose() {
        // Clears any steps a failed test left queued, so they cannot act on the next test's forms.
        UI.Reset();
        // Connections are closed before the folder is deleted, so the database files are not held
        // open.
        CommonCode._Connection.CloseAllConnections();
        Directory.Delete(folder, true);
        // Only the disclaimer test creates this drive-path folder.
        if (Directory.Exists("c:/DropOff.Tests/" + unique)) Directory.Delete("c:/DropOff.Tests/" + unique, true);
    }

    /// <summary>The store's database at path, with its name, address and mail account.</summary>
    private void Store(string path) {
        storeDb = path;
        // The path is set before the updates so they change this file's settings.
        RaldeViaDb.path2db = storeDb;
        Assert.True(RaldeViaDb.execute_cmd("UPDATE [Setup] SET [Name] = 'Ship Shop', [Email] = 'store@mail.example'"));
        // Sends the store's mail through the local receiver, where Received can read it.
        Assert.True(RaldeViaDb.execute_cmd("UPDATE [Setup2] SET [SMTPUserID] = 'store@mail.example', [SMTPServerName] = '127.0.0.1', [SMTPServerPort] = 2525"));
    }

    /// <summary>What the Gateway does with a customer (Gateway_DropOff_ShowManager).</summary>
    private void Open() {
        // Runs until the manager form closes, which is why every test queues its steps before
        // calling it.
        _DropOff.Open_DropOffManager(storeDb, dropoffDb, Path.Combine(folder, "Reports.mdb"), "clerk7", customer);
    }

    /// <summary>Answers a message box of 001: records its title and text, then clicks OK.</summary>
    private void Answer() {
        // Queues a step rather than acting at once; it runs when the message box is next shown.
        UI.OnForm("MsgBoxOK", f => shown.Add(f.Text + ": " + UI.Find<Label>(f, "lblMsg").Text), "OK_Button");
    }

    /// <summary>On the manager: picks the carrier, types the package and clicks Add.</summary>
    private static void AddPackage(string carrier, string trackingNo, string notes) {
        UI.OnForm("DropOffManager", f => {
            UI.Find<ComboBox>(f, "cmbCarrier").SelectedItem = carrier;
            UI.Find<TextBox>(f, "txtTrackingNo").Text = trackingNo;
            UI.Find<TextBox>(f, "txtNotes").Text = notes;
        }, "cmdAddPackage");
    }

    /// <summary>The mail (as the receiver wrote it) sent to address, null when none came.</summary>
    private static string Received(string address) {
        // Polls up to 50 times at 100 ms, about five seconds, because delivery to the receiver is
        // asynchronous.
        for (int i = 1; i <= 50; i++) {
            foreach (string f in Directory.GetFiles(MailDir)) {
                string text = File.ReadAllText(f);
                // Matches on the unique address, not the file name; the first file containing it
                // wins.
                if (text.Contains(address)) return text;
            }
            Thread.Sleep(100);
        }
        return null;
    }

    /// <summary>The text of the first PDF printed after since that holds marker (waits for CUPS).</summary>
    private static string PrintedPdf(DateTime since, string marker) {
        // The printer queue writes its PDFs under the home directory's PDF folder.
        string dir = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF");
        for (int i = 1; i <= 60; i++) {
            if (Directory.Exists(dir)) {
                // The one-second allowance keeps a PDF whose timestamp was rounded down to before
                // since.
                foreach (var pdf in new DirectoryInfo(dir).GetFiles("*.pdf").Where(f => f.LastWriteTime >= since.AddSeconds(-1))) {
                    // pdftotext writes the text to standard output when given "-" as the output
                    // file.
                    using (var p = Process.Start(new ProcessStartInfo("pdftotext", "\"" + pdf.FullName + "\" -") { UseShellExecute = false, RedirectStandardOutput = true })) {
                        string text = p.StandardOutput.ReadToEnd();
                        p.WaitForExit();
                        if (text.Contains(marker)) return text;
                    }
                }
            }
            Thread.Sleep(500);
        }
        // Returns an empty string rather than null after about 30 seconds, so the caller's
        // Assert.Contains reports a miss.
        return "";
    }

    [Fact]
    public void Manager_OpensFromTheGatewayCall_WithTheCustomer_AndTheCarriersOfTheCompensationSetup() {
        string name = null;
        string[] carriers = null;
        UI.OnForm("DropOffManager", f => {
            name = UI.Find<Label>(f, "lblCustomer").Text;
            carriers = UI.Find<ComboBox>(f, "cmbCarrier").Items.Cast<string>().ToArray();
        }, "cmdClose");
        Open();
        Assert.Equal(0, UI.Pending);
        Assert.Equal("Ann Lee", name);
        // The carriers come from the compensation setup in insertion order, followed by "Other".
        Assert.Equal(new[] { "UPS", "FedEx", "Other" }, carriers);
    }

    [Fact]
    public void DropOff_RecordsThePackage_PrintsAndMailsTheReceipt_AndSendsTheSMS() {
        // The front end names the store by a drive path; its disclaimer is in the folder of that database file.
        Store("c:\\DropOff.Tests\\" + unique + "\\RaldeVia.mdb");
        Assert.True(File.Exists("c:/DropOff.Tests/" + unique + "/RaldeVia.mdb"));
        File.WriteAllText("c:/DropOff.Tests/" + unique + "/DropOff_Disclaimer.txt", "Held for 30 days " + unique);
        string trackingNo = "1Z" + unique.ToUpper();
        DateTime since = DateTime.Now;
        AddPackage("UPS", trackingNo, "damaged box");
        UI.OnForm("DropOffManager", f => {
            UI.Find<CheckBox>(f, "chkPrintReceipt").Checked = true;
            UI.Find<ComboBox>(f, "cmbReceiptPrinter").SelectedItem = "CITIZEN CT-S2000";
            UI.Find<CheckBox>(f, "chkEmail").Checked = true;
            UI.Find<CheckBox>(f, "chkSMS").Checked = true;
        }, "cmdDropOff");
        // Answers the single summary message the drop-off shows.
        Answer();
        // Closing and reopening only lets Open run the queued steps. The assertions that follow
        // read the outcome from the databases, the mail files and the PDFs.
        UI.OnForm("DropOffManager", null, "cmdClose");
        Open();

        Assert.Equal(0, UI.Pending);
        Assert.Equal(new[] { "Saved!: Packages were saved. The receipt was printed. The receipt was emailed. The SMS was sent." }, shown);
        DataTable packages = null;
        Assert.True(_DropOff.Read_Packages(DateTime.Today, DateTime.Today, "Ann Lee", ref packages));
        DataRow row = packages.Rows.Cast<DataRow>().Single();
        // The fee 2.5 is the compensation set for the first carrier, and the clerk is the one
        // passed to Open.
        Assert.Equal(new object[] { trackingNo, "UPS", "damaged box", 2.5, "clerk7" }, new[] { row["TrackingNo"], row["CarrierName"], row["Notes"], row["PackagingFee"], row["ClerkID"] });
        Assert.Contains("Ann Lee", PrintedPdf(since, trackingNo));
        Assert.Contains(trackingNo, Received(customer.Email));
        Assert.Contains("Held for 30 days " + unique, Received(customer.Email));
        Assert.Contains(trackingNo, Received("555010" + unique.Substring(0, 4) + customer.CellDomain));
    }

    [Fact]
    public void DropOff_WhoseMailFails_SavesThePackagesOnce_AndClearsTheList() {
        // An empty store address makes the mail step fail after the packages are saved.
        Assert.True(RaldeViaDb.execute_cmd("UPDATE [Setup] SET [Email] = ''"));
        string trackingNo = "1Z" + unique.ToUpper();
        AddPackage("UPS", trackingNo, "");
        UI.OnForm("DropOffManager", f => {
            UI.Find<CheckBox>(f, "chkPrintReceipt").Checked = false;
            UI.Find<CheckBox>(f, "chkEmail").Checked = true;
            UI.Find<CheckBox>(f, "chkSMS").Checked = false;
        }, "cmdDropOff");
        Answer();
        // A second drop-off with nothing added proves the list was cleared; it draws the "No
        // Packages" message.
        UI.OnForm("DropOffManager", null, "cmdDropOff");
        Answer();
        UI.OnForm("DropOffManager", null, "cmdClose");
        Open();

        Assert.Equal(0, UI.Pending);
        Assert.StartsWith("Saved!: Packages were saved. Then it failed: ", shown[0]);
        Assert.Equal("No Packages!: Add the packages the customer drops off.", shown[1]);
        DataTable packages = null;
        Assert.True(_DropOff.Read_Packages(DateTime.Today, DateTime.Today, "Ann Lee", ref packages));
        // Exactly one row shows the failed mail did not save the packages twice.
        Assert.Equal(new object[] { trackingNo }, packages.Rows.Cast<DataRow>().Select(r => r["TrackingNo"]).ToArray());
    }

    [Fact]
    public void AddPackage_RefusesATrackingNumberAlreadyRecorded_AndACarrierWhoseManifestIsClosedToday() {
        int added = -1;
        // 1Z100 is already in the table from the constructor.
        AddPackage("UPS", "1Z100", "");
        Answer();
        // 7701 is new, but this carrier's manifest is dated today through 7700.
        AddPackage("FedEx", "7701", "");
        Answer();
        // Neither package reached the list, so the count read on closing is 0.
        UI.OnForm("DropOffManager", f => added = UI.Find<ListView>(f, "lvPackages").Items.Count, "cmdClose");
        Open();
        Assert.Equal(0, UI.Pending);
        Assert.Equal(new[] { "Duplicate Tracking Number!: Tracking Number 1Z100 was already dropped off.",
                             "Manifest Closed!: FedEx manifest is closed for today. Drop the package off tomorrow." }, shown);
        Assert.Equal(0, added);
    }

    [Fact]
    public void Report_ListsThePackagesOfTheSavedDateRange() {
        // The first opening only sets and remembers the range; the second reads it back.
        UI.OnForm("DropOffManager", f => {
            var from = UI.Find<DateTimePicker>(f, "dtpFrom");
            var to = UI.Find<DateTimePicker>(f, "dtpTo");
            from.Value = DateTime.Today.AddDays(-2);
            to.Value = DateTime.Today;
            from.Checked = true;
            to.Checked = true;
            UI.Find<CheckBox>(f, "chkRememberDates").Checked = true;
        }, "cmdClose");
        Open();
        string total = null;
        string[] trackingNos = null;
        // Index 1 selects the report tab before the report is run.
        UI.OnForm("DropOffManager", f => UI.Find<TabControl>(f, "tabManager").SelectedIndex = 1, "cmdReport");
        UI.OnForm("DropOffManager", f => {
            total = UI.Find<Label>(f, "lblReportTotal").Text;
            trackingNos = ((DataTable)UI.Find<DataGridView>(f, "dgvReport").DataSource).Rows.Cast<DataRow>().Select(r => (string)r["TrackingNo"]).ToArray();
        }, "cmdClose");
        Open();
        Assert.Equal(0, UI.Pending);
        // The range today-2 to today holds 7700, dropped off yesterday, and leaves out 1Z100,
        // dropped off five days ago.
        Assert.Equal(new[] { "7700" }, trackingNos);
        Assert.Equal("1 package(s), packaging fees 0.00", total);
    }
}
