/*
 * The drop-off form keeps the customer's packages in a pending list until Drop Off saves them
 * together as one receipt. After the save it clears that list and delivers the receipt by each
 * checked means. Load fills the carrier, printer and customer lists and restores the saved
 * choices; FormClosing writes those choices back. The fee table loaded in Load is what the carrier
 * handler reads, so a carrier change before Load finds no fee. The report tab asks _DropOff for
 * packages between optional dates and for one customer or all of them.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.OleDb;
using System.Drawing.Printing;
using System.Windows.Forms;
using CommonCode;
using CommonMsgBox;
using DbCode;
using GarvoVia;

namespace DropOff {

    /// <summary>
    /// The drop-off manager: the clerk adds each package the customer drops off, then Drop Off
    /// records them and gives the customer the receipt (printed, e-mailed) and the SMS notice as
    /// checked; the Package Report tab lists the packages dropped off between its dates.
    /// </summary>
    public partial class DropOffManager : Form {

        /// <summary>
        /// The first entry in the printer list; when it is the selected text, Drop Off skips
        /// printing.
        /// </summary>
        private const string NO_PRINTER = "(none)";
        /// <summary>
        /// The first entry in the customer list; the report passes "" in its place, which
        /// Read_Packages takes as no customer filter.
        /// </summary>
        private const string ALL_CUSTOMERS = "(All Customers)";

        /// <summary>
        /// Get_PackagingFees replaces this through ref with a case-insensitive dictionary, so
        /// carrier lookups ignore case.
        /// </summary>
        private Dictionary<string, double> fees = new Dictionary<string, double>();
        /// <summary>
        /// Holds the packages added but not yet saved, in the same order as the rows of lvPackages.
        /// </summary>
        private List<_DropOff_ReceiptItem> packages = new List<_DropOff_ReceiptItem>();

        public DropOffManager() {
            InitializeComponent();
        }

        private void DropOffManager_Load(object sender, EventArgs e) {
            try {
                My.MySettings settings = My.MySettings.Default;
                // Settings.Upgrade carries over values saved by an earlier build; clearing the
                // flag keeps it from running again on the next load.
                if (settings.UpgradeRequired) {
                    settings.Upgrade();
                    settings.UpgradeRequired = false;
                }
                lblCustomer.Text = _DropOff.CustomerName;

                _DropOff.Get_PackagingFees(ref fees);
                foreach (string carrier in fees.Keys) cmbCarrier.Items.Add(carrier);
                // A carrier missing from the fee table still gets listed, and the fee lookup gives
                // it 0.00.
                if (!fees.ContainsKey(settings.CarrierOther)) cmbCarrier.Items.Add(settings.CarrierOther);
                // The list is never empty here, because CarrierOther is added whenever the fees
                // lack it. Setting the index fires cmbCarrier_SelectedIndexChanged, which fills
                // the fee box.
                cmbCarrier.SelectedIndex = 0;

                cmbReceiptPrinter.Items.Add(NO_PRINTER);
                foreach (string printer in PrinterSettings.InstalledPrinters) cmbReceiptPrinter.Items.Add(printer);
                // The saved printer is chosen only if it is still installed; otherwise the choice
                // falls back to "(none)".
                cmbReceiptPrinter.SelectedItem = cmbReceiptPrinter.Items.Contains(settings.Job_ReceiptPrinter_Name) ? settings.Job_ReceiptPrinter_Name : NO_PRINTER;
                // Clamped because NumericUpDown throws when Value is out of range: a saved 12
                // becomes 9, and a saved 0 becomes 1.
                numCopies.Value = Math.Max(numCopies.Minimum, Math.Min(numCopies.Maximum, settings.JobPrintNotice_ReceiptPrinter_Copies));
                chkPrintReceipt.Checked = settings.PrintReceipt_Checked;
                txtEmail.Text = _DropOff.Customer.Email;
                chkEmail.Checked = settings.Email_Checked;
                lblSMS.Text = _DropOff.CustomerSMS;
                // SMS can only be offered when CustomerSMS is non-empty, meaning both a cell
                // number and its domain are known.
                chkSMS.Enabled = string.Empty != _DropOff.CustomerSMS;
                chkSMS.Checked = settings.SMS_Checked;

                chkRememberDates.Checked = settings.PackageReport_RemeberDates;
                // The dates are restored only when remembered, but their checked states are always
                // restored.
                if (settings.PackageReport_RemeberDates) {
                    dtpFrom.Value = settings.PackageReportFromDate;
                    dtpTo.Value = settings.PackageReportToDate;
                }
                dtpFrom.Checked = settings.PackageReportFromDate_Checked;
                dtpTo.Checked = settings.PackageReportToDate_Checked;
                load_CustomerNames();
                txtTrackingNo.Select();
            } catch (Exception ex) {
                _MsgBox.ErrorMessage(ex, "Failed to load " + this.Name + " form...", "");
            }
        }

        /// <summary>
        /// Also called after each save, so a new customer's name appears in the report filter; the
        /// reader is closed whether or not the read succeeded.
        /// </summary>
        private void load_CustomerNames() {
            OleDbDataReader dreader = null;
            cmbCustomerName.Items.Clear();
            cmbCustomerName.Items.Add(ALL_CUSTOMERS);
            if (RaldeVia_DropOffPackagesDb.Read_CustomerNames(ref dreader)) {
                while (dreader.Read()) cmbCustomerName.Items.Add(_Convert.Null2DefaultValue(dreader["CustomerName"], ""));
            }
            _Connection.CloseDataReader(ref dreader);
            cmbCustomerName.SelectedIndex = 0;
        }

        private void cmbCarrier_SelectedIndexChanged(object sender, EventArgs e) {
            double fee = 0;
            // A carrier not in the table leaves fee at 0, so the box shows "0.00".
            fees.TryGetValue(cmbCarrier.Text, out fee);
            txtPackagingFee.Text = fee.ToString("0.00");
        }

        private void cmdAddPackage_Click(object sender, EventArgs e) {
            try {
                string trackingNo = txtTrackingNo.Text.Trim();
                if (0 == trackingNo.Length) {
                    _MyMsgBox.Exclamational("Enter Tracking Number.", "Required Field !");
                    return;
                }
                // IsValid_Package has already told the clerk why it failed.
                if (!_DropOff.IsValid_Package(cmbCarrier.Text, trackingNo)) return;
                _DropOff_ReceiptItem item = new _DropOff_ReceiptItem();
                item.Carrer = cmbCarrier.Text;
                item.TrackingNumb = trackingNo;
                item.Notes = txtNotes.Text;
                // Val reads only the leading number and never throws: "3.50x" gives 3.5, and "abc"
                // or an empty box gives 0.
                item.PackagingFee = Microsoft.VisualBasic.Conversion.Val(txtPackagingFee.Text);
                packages.Add(item);
                lvPackages.Items.Add(new ListViewItem(new string[] { item.Carrer, item.TrackingNumb, item.Notes, item.PackagingFee.ToString("0.00") }));
                // The carrier stays for the next package of the same drop-off.
                txtTrackingNo.Text = string.Empty;
                txtNotes.Text = string.Empty;
                txtTrackingNo.Select();
            } catch (Exception ex) {
                _MsgBox.ErrorMessage(ex, "Failed to add the package...", "");
            }
        }

        /// <summary>
        /// On a failed save the pending list is kept, so the clerk can retry without adding the
        /// packages again.
        /// </summary>
        private void cmdDropOff_Click(object sender, EventArgs e) {
            try {
                if (0 == packages.Count) {
                    _MyMsgBox.Informational("Add the packages the customer drops off.", "No Packages!");
                    return;
                }
                this.Cursor = Cursors.WaitCursor;
                _DropOff_Receipt receipt = new _DropOff_Receipt();
                receipt.Name = _DropOff.CustomerName;
                receipt.DropOffDate = DateTime.Now;
                foreach (_DropOff_ReceiptItem item in packages) receipt.Items.Add(item);
                receipt.Disclaimer = _DropOff.Get_Disclaimer();

                // The list is cleared right after the save, before any delivery, so a delivery
                // failure can't lead to the same packages being saved twice.
                if (_DropOff.Save_Packages(receipt)) {
                    string msg = "Packages were saved.";
                    packages = new List<_DropOff_ReceiptItem>();
                    lvPackages.Items.Clear();
                    load_CustomerNames();
                    try {
                        // Print, email and SMS run in that order; if one throws, the rest are
                        // skipped and the error is added to the message instead of an error box,
                        // because the packages are already saved.
                        if (chkPrintReceipt.Checked && NO_PRINTER != cmbReceiptPrinter.Text) {
                            _DropOff.Print_Receipt(receipt, cmbReceiptPrinter.Text, (int)numCopies.Value);
                            msg += " The receipt was printed.";
                        }
                        if (chkEmail.Checked && string.Empty != txtEmail.Text.Trim()) {
                            msg += _DropOff.Email_Receipt(receipt, txtEmail.Text.Trim()) ? " The receipt was emailed." : " The receipt was not emailed.";
                        }
                        // Checked may have been restored from settings while the box is disabled,
                        // so Enabled is tested too.
                        if (chkSMS.Checked && chkSMS.Enabled) {
                            msg += _DropOff.SMS_Notice(receipt) ? " The SMS was sent." : " The SMS was not sent.";
                        }
                    } catch (Exception ex) {
                        msg += " Then it failed: " + ex.Message;
                    }
                    _MyMsgBox.Informational(msg, "Saved!");
                }
            } catch (Exception ex) {
                _MsgBox.ErrorMessage(ex, "Failed to drop off the packages...", "");
            } finally {
                this.Cursor = Cursors.Default;
            }
        }

        private void cmdReport_Click(object sender, EventArgs e) {
            try {
                DataTable dtable = null;
                double total = 0;
                // An unchecked picker passes null, leaving that end open; Read_Packages makes the
                // To date inclusive by comparing against the next day.
                _DropOff.Read_Packages(dtpFrom.Checked ? dtpFrom.Value : (DateTime?)null,
                                       dtpTo.Checked ? dtpTo.Value : (DateTime?)null,
                                       ALL_CUSTOMERS == cmbCustomerName.Text ? string.Empty : cmbCustomerName.Text, ref dtable);
                // dtable is never null here, since Read_Packages creates it before connecting.
                // Fees read as null count as 0.
                foreach (DataRow row in dtable.Rows) total += Convert.ToDouble(_Convert.Null2DefaultValue(row["PackagingFee"], 0));
                dgvReport.DataSource = dtable;
                // For example, fees of 2.50, null and 5.00 give "3 package(s), packaging fees
                // 7.50".
                lblReportTotal.Text = dtable.Rows.Count.ToString() + " package(s), packaging fees " + total.ToString("0.00");
            } catch (Exception ex) {
                _MsgBox.ErrorMessage(ex, "Failed to run the package report...", "");
            }
        }

        private void cmdClose_Click(object sender, EventArgs e) {
            this.Close();
        }

        /// <summary>
        /// Save_Settings writes every setting after these assignments. The dates are stored only
        /// when remembered, and as whole days.
        /// </summary>
        private void DropOffManager_FormClosing(object sender, FormClosingEventArgs e) {
            try {
                My.MySettings settings = My.MySettings.Default;
                settings.PrintReceipt_Checked = chkPrintReceipt.Checked;
                settings.Job_ReceiptPrinter_Name = cmbReceiptPrinter.Text;
                settings.JobPrintNotice_ReceiptPrinter_Copies = (int)numCopies.Value;
                settings.Email_Checked = chkEmail.Checked;
                settings.SMS_Checked = chkSMS.Checked;
                settings.PackageReport_RemeberDates = chkRememberDates.Checked;
                settings.PackageReportFromDate_Checked = dtpFrom.Checked;
                settings.PackageReportToDate_Checked = dtpTo.Checked;
                if (chkRememberDates.Checked) {
                    settings.PackageReportFromDate = dtpFrom.Value.Date;
                    settings.PackageReportToDate = dtpTo.Value.Date;
                }
                _DropOff.Save_Settings();
            } catch (Exception ex) {
                _MsgBox.ErrorMessage(ex, "Failed to save the settings...", "");
            }
        }
    }
}
