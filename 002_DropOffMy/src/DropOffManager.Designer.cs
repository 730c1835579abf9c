namespace DropOff {

    partial class DropOffManager {

        /// <summary>Required by the Windows Form Designer.</summary>
        private System.ComponentModel.IContainer components = null;

        protected override void Dispose(bool disposing) {
            if (disposing && (components != null)) components.Dispose();
            base.Dispose(disposing);
        }

        private void InitializeComponent() {
            this.picPackage = new System.Windows.Forms.PictureBox();
            this.lblCustomer = new System.Windows.Forms.Label();
            this.tabManager = new System.Windows.Forms.TabControl();
            this.tabDropOff = new System.Windows.Forms.TabPage();
            this.tabReport = new System.Windows.Forms.TabPage();
            this.grbPackage = new System.Windows.Forms.GroupBox();
            this.lblCarrier = new System.Windows.Forms.Label();
            this.cmbCarrier = new System.Windows.Forms.ComboBox();
            this.lblTrackingNo = new System.Windows.Forms.Label();
            this.txtTrackingNo = new System.Windows.Forms.TextBox();
            this.lblNotes = new System.Windows.Forms.Label();
            this.txtNotes = new System.Windows.Forms.TextBox();
            this.lblPackagingFee = new System.Windows.Forms.Label();
            this.txtPackagingFee = new System.Windows.Forms.TextBox();
            this.cmdAddPackage = new System.Windows.Forms.Button();
            this.lvPackages = new System.Windows.Forms.ListView();
            this.colCarrier = new System.Windows.Forms.ColumnHeader();
            this.colTrackingNo = new System.Windows.Forms.ColumnHeader();
            this.colNotes = new System.Windows.Forms.ColumnHeader();
            this.colPackagingFee = new System.Windows.Forms.ColumnHeader();
            this.grbReceipt = new System.Windows.Forms.GroupBox();
            this.chkPrintReceipt = new System.Windows.Forms.CheckBox();
            this.cmbReceiptPrinter = new System.Windows.Forms.ComboBox();
            this.lblCopies = new System.Windows.Forms.Label();
            this.numCopies = new System.Windows.Forms.NumericUpDown();
            this.chkEmail = new System.Windows.Forms.CheckBox();
            this.txtEmail = new System.Windows.Forms.TextBox();
            this.chkSMS = new System.Windows.Forms.CheckBox();
            this.lblSMS = new System.Windows.Forms.Label();
            this.cmdDropOff = new System.Windows.Forms.Button();
            this.lblFrom = new System.Windows.Forms.Label();
            this.dtpFrom = new System.Windows.Forms.DateTimePicker();
            this.lblTo = new System.Windows.Forms.Label();
            this.dtpTo = new System.Windows.Forms.DateTimePicker();
            this.chkRememberDates = new System.Windows.Forms.CheckBox();
            this.cmbCustomerName = new System.Windows.Forms.ComboBox();
            this.cmdReport = new System.Windows.Forms.Button();
            this.dgvReport = new System.Windows.Forms.DataGridView();
            this.lblReportTotal = new System.Windows.Forms.Label();
            this.cmdClose = new System.Windows.Forms.Button();
            ((System.ComponentModel.ISupportInitialize)(this.picPackage)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.numCopies)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.dgvReport)).BeginInit();
            this.tabManager.SuspendLayout();
            this.tabDropOff.SuspendLayout();
            this.tabReport.SuspendLayout();
            this.grbPackage.SuspendLayout();
            this.grbReceipt.SuspendLayout();
            this.SuspendLayout();
            //
            // picPackage, lblCustomer
            //
            this.picPackage.Image = global::DropOff.My.Resources.Resources.Apps_package_icon;
            this.picPackage.Location = new System.Drawing.Point(12, 8);
            this.picPackage.Name = "picPackage";
            this.picPackage.Size = new System.Drawing.Size(32, 32);
            this.picPackage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.lblCustomer.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold);
            this.lblCustomer.ForeColor = System.Drawing.Color.RoyalBlue;
            this.lblCustomer.Location = new System.Drawing.Point(52, 12);
            this.lblCustomer.Name = "lblCustomer";
            this.lblCustomer.Size = new System.Drawing.Size(560, 24);
            //
            // tabManager
            //
            this.tabManager.Controls.Add(this.tabDropOff);
            this.tabManager.Controls.Add(this.tabReport);
            this.tabManager.Location = new System.Drawing.Point(12, 44);
            this.tabManager.Name = "tabManager";
            this.tabManager.SelectedIndex = 0;
            this.tabManager.Size = new System.Drawing.Size(600, 400);
            this.tabManager.TabIndex = 0;
            //
            // tabDropOff
            //
            this.tabDropOff.Controls.Add(this.grbPackage);
            this.tabDropOff.Controls.Add(this.lvPackages);
            this.tabDropOff.Controls.Add(this.grbReceipt);
            this.tabDropOff.Controls.Add(this.cmdDropOff);
            this.tabDropOff.Name = "tabDropOff";
            this.tabDropOff.Text = "Drop Off";
            //
            // grbPackage
            //
            this.grbPackage.Controls.Add(this.lblCarrier);
            this.grbPackage.Controls.Add(this.cmbCarrier);
            this.grbPackage.Controls.Add(this.lblTrackingNo);
            this.grbPackage.Controls.Add(this.txtTrackingNo);
            this.grbPackage.Controls.Add(this.lblNotes);
            this.grbPackage.Controls.Add(this.txtNotes);
            this.grbPackage.Controls.Add(this.lblPackagingFee);
            this.grbPackage.Controls.Add(this.txtPackagingFee);
            this.grbPackage.Controls.Add(this.cmdAddPackage);
            this.grbPackage.Location = new System.Drawing.Point(6, 6);
            this.grbPackage.Name = "grbPackage";
            this.grbPackage.Size = new System.Drawing.Size(580, 110);
            this.grbPackage.Text = "Package";
            this.lblCarrier.Location = new System.Drawing.Point(8, 20);
            this.lblCarrier.Size = new System.Drawing.Size(100, 20);
            this.lblCarrier.Text = "Carrier:";
            this.cmbCarrier.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.cmbCarrier.Location = new System.Drawing.Point(110, 18);
            this.cmbCarrier.Name = "cmbCarrier";
            this.cmbCarrier.Size = new System.Drawing.Size(150, 21);
            this.cmbCarrier.TabIndex = 0;
            this.cmbCarrier.SelectedIndexChanged += new System.EventHandler(this.cmbCarrier_SelectedIndexChanged);
            this.lblPackagingFee.Location = new System.Drawing.Point(280, 20);
            this.lblPackagingFee.Size = new System.Drawing.Size(100, 20);
            this.lblPackagingFee.Text = "Packaging Fee:";
            this.txtPackagingFee.Location = new System.Drawing.Point(385, 18);
            this.txtPackagingFee.Name = "txtPackagingFee";
            this.txtPackagingFee.Size = new System.Drawing.Size(70, 20);
            this.txtPackagingFee.TabIndex = 3;
            this.lblTrackingNo.Location = new System.Drawing.Point(8, 48);
            this.lblTrackingNo.Size = new System.Drawing.Size(100, 20);
            this.lblTrackingNo.Text = "Tracking #:";
            this.txtTrackingNo.Location = new System.Drawing.Point(110, 46);
            this.txtTrackingNo.Name = "txtTrackingNo";
            this.txtTrackingNo.Size = new System.Drawing.Size(345, 20);
            this.txtTrackingNo.TabIndex = 1;
            this.lblNotes.Location = new System.Drawing.Point(8, 76);
            this.lblNotes.Size = new System.Drawing.Size(100, 20);
            this.lblNotes.Text = "Notes:";
            this.txtNotes.Location = new System.Drawing.Point(110, 74);
            this.txtNotes.Name = "txtNotes";
            this.txtNotes.Size = new System.Drawing.Size(345, 20);
            this.txtNotes.TabIndex = 2;
            this.cmdAddPackage.Image = global::DropOff.My.Resources.Resources.Mimetypes_package_x_generic_icon;
            this.cmdAddPackage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.cmdAddPackage.Location = new System.Drawing.Point(470, 40);
            this.cmdAddPackage.Name = "cmdAddPackage";
            this.cmdAddPackage.Size = new System.Drawing.Size(100, 40);
            this.cmdAddPackage.TabIndex = 4;
            this.cmdAddPackage.Text = "Add";
            this.cmdAddPackage.Click += new System.EventHandler(this.cmdAddPackage_Click);
            //
            // lvPackages
            //
            this.colCarrier.Text = "Carrier";
            this.colCarrier.Width = 100;
            this.colTrackingNo.Text = "Tracking #";
            this.colTrackingNo.Width = 200;
            this.colNotes.Text = "Notes";
            this.colNotes.Width = 180;
            this.colPackagingFee.Text = "Fee";
            this.colPackagingFee.Width = 70;
            this.lvPackages.Columns.AddRange(new System.Windows.Forms.ColumnHeader[] { this.colCarrier, this.colTrackingNo, this.colNotes, this.colPackagingFee });
            this.lvPackages.FullRowSelect = true;
            this.lvPackages.Location = new System.Drawing.Point(6, 122);
            this.lvPackages.Name = "lvPackages";
            this.lvPackages.Size = new System.Drawing.Size(580, 130);
            this.lvPackages.View = System.Windows.Forms.View.Details;
            //
            // grbReceipt
            //
            this.grbReceipt.Controls.Add(this.chkPrintReceipt);
            this.grbReceipt.Controls.Add(this.cmbReceiptPrinter);
            this.grbReceipt.Controls.Add(this.lblCopies);
            this.grbReceipt.Controls.Add(this.numCopies);
            this.grbReceipt.Controls.Add(this.chkEmail);
            this.grbReceipt.Controls.Add(this.txtEmail);
            this.grbReceipt.Controls.Add(this.chkSMS);
            this.grbReceipt.Controls.Add(this.lblSMS);
            this.grbReceipt.Location = new System.Drawing.Point(6, 258);
            this.grbReceipt.Name = "grbReceipt";
            this.grbReceipt.Size = new System.Drawing.Size(450, 110);
            this.grbReceipt.Text = "Receipt";
            this.chkPrintReceipt.Image = global::DropOff.My.Resources.Resources.printer_add_icon;
            this.chkPrintReceipt.ImageAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.chkPrintReceipt.Location = new System.Drawing.Point(8, 18);
            this.chkPrintReceipt.Name = "chkPrintReceipt";
            this.chkPrintReceipt.Size = new System.Drawing.Size(120, 28);
            this.chkPrintReceipt.Text = "Print on";
            this.cmbReceiptPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.cmbReceiptPrinter.Location = new System.Drawing.Point(130, 22);
            this.cmbReceiptPrinter.Name = "cmbReceiptPrinter";
            this.cmbReceiptPrinter.Size = new System.Drawing.Size(190, 21);
            this.lblCopies.Location = new System.Drawing.Point(330, 24);
            this.lblCopies.Size = new System.Drawing.Size(50, 20);
            this.lblCopies.Text = "Copies:";
            this.numCopies.Location = new System.Drawing.Point(385, 22);
            this.numCopies.Minimum = new decimal(new int[] { 1, 0, 0, 0 });
            this.numCopies.Maximum = new decimal(new int[] { 9, 0, 0, 0 });
            this.numCopies.Name = "numCopies";
            this.numCopies.Size = new System.Drawing.Size(50, 20);
            this.numCopies.Value = new decimal(new int[] { 1, 0, 0, 0 });
            this.chkEmail.Image = global::DropOff.My.Resources.Resources.email_add_icon2;
            this.chkEmail.ImageAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.chkEmail.Location = new System.Drawing.Point(8, 48);
            this.chkEmail.Name = "chkEmail";
            this.chkEmail.Size = new System.Drawing.Size(120, 28);
            this.chkEmail.Text = "Email to";
            this.txtEmail.Location = new System.Drawing.Point(130, 52);
            this.txtEmail.Name = "txtEmail";
            this.txtEmail.Size = new System.Drawing.Size(305, 20);
            this.chkSMS.Location = new System.Drawing.Point(8, 78);
            this.chkSMS.Name = "chkSMS";
            this.chkSMS.Size = new System.Drawing.Size(120, 28);
            this.chkSMS.Text = "SMS to";
            this.lblSMS.Location = new System.Drawing.Point(130, 84);
            this.lblSMS.Name = "lblSMS";
            this.lblSMS.Size = new System.Drawing.Size(305, 20);
            //
            // cmdDropOff
            //
            this.cmdDropOff.Image = global::DropOff.My.Resources.Resources.package_x_generic_icon;
            this.cmdDropOff.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.cmdDropOff.Location = new System.Drawing.Point(466, 300);
            this.cmdDropOff.Name = "cmdDropOff";
            this.cmdDropOff.Size = new System.Drawing.Size(120, 50);
            this.cmdDropOff.Text = "Drop Off";
            this.cmdDropOff.Click += new System.EventHandler(this.cmdDropOff_Click);
            //
            // tabReport
            //
            this.tabReport.Controls.Add(this.lblFrom);
            this.tabReport.Controls.Add(this.dtpFrom);
            this.tabReport.Controls.Add(this.lblTo);
            this.tabReport.Controls.Add(this.dtpTo);
            this.tabReport.Controls.Add(this.chkRememberDates);
            this.tabReport.Controls.Add(this.cmbCustomerName);
            this.tabReport.Controls.Add(this.cmdReport);
            this.tabReport.Controls.Add(this.dgvReport);
            this.tabReport.Controls.Add(this.lblReportTotal);
            this.tabReport.Name = "tabReport";
            this.tabReport.Text = "Package Report";
            this.lblFrom.Location = new System.Drawing.Point(6, 12);
            this.lblFrom.Size = new System.Drawing.Size(40, 20);
            this.lblFrom.Text = "From:";
            this.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            this.dtpFrom.Location = new System.Drawing.Point(50, 10);
            this.dtpFrom.Name = "dtpFrom";
            this.dtpFrom.ShowCheckBox = true;
            this.dtpFrom.Size = new System.Drawing.Size(120, 20);
            this.lblTo.Location = new System.Drawing.Point(180, 12);
            this.lblTo.Size = new System.Drawing.Size(30, 20);
            this.lblTo.Text = "To:";
            this.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            this.dtpTo.Location = new System.Drawing.Point(212, 10);
            this.dtpTo.Name = "dtpTo";
            this.dtpTo.ShowCheckBox = true;
            this.dtpTo.Size = new System.Drawing.Size(120, 20);
            this.chkRememberDates.Location = new System.Drawing.Point(345, 8);
            this.chkRememberDates.Name = "chkRememberDates";
            this.chkRememberDates.Size = new System.Drawing.Size(130, 24);
            this.chkRememberDates.Text = "Remember dates";
            this.cmbCustomerName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.cmbCustomerName.Location = new System.Drawing.Point(6, 40);
            this.cmbCustomerName.Name = "cmbCustomerName";
            this.cmbCustomerName.Size = new System.Drawing.Size(326, 21);
            this.cmdReport.Image = global::DropOff.My.Resources.Resources.Reports_icon;
            this.cmdReport.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.cmdReport.Location = new System.Drawing.Point(486, 8);
            this.cmdReport.Name = "cmdReport";
            this.cmdReport.Size = new System.Drawing.Size(100, 40);
            this.cmdReport.Text = "Report";
            this.cmdReport.Click += new System.EventHandler(this.cmdReport_Click);
            this.dgvReport.AllowUserToAddRows = false;
            this.dgvReport.Location = new System.Drawing.Point(6, 70);
            this.dgvReport.Name = "dgvReport";
            this.dgvReport.ReadOnly = true;
            this.dgvReport.Size = new System.Drawing.Size(580, 270);
            this.lblReportTotal.Location = new System.Drawing.Point(6, 346);
            this.lblReportTotal.Name = "lblReportTotal";
            this.lblReportTotal.Size = new System.Drawing.Size(580, 20);
            //
            // cmdClose
            //
            this.cmdClose.Location = new System.Drawing.Point(512, 452);
            this.cmdClose.Name = "cmdClose";
            this.cmdClose.Size = new System.Drawing.Size(100, 30);
            this.cmdClose.Text = "Close";
            this.cmdClose.Click += new System.EventHandler(this.cmdClose_Click);
            //
            // DropOffManager
            //
            this.ClientSize = new System.Drawing.Size(624, 492);
            this.Controls.Add(this.picPackage);
            this.Controls.Add(this.lblCustomer);
            this.Controls.Add(this.tabManager);
            this.Controls.Add(this.cmdClose);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.Name = "DropOffManager";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Drop Off Manager";
            this.Load += new System.EventHandler(this.DropOffManager_Load);
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.DropOffManager_FormClosing);
            ((System.ComponentModel.ISupportInitialize)(this.picPackage)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.numCopies)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.dgvReport)).EndInit();
            this.grbPackage.ResumeLayout(false);
            this.grbPackage.PerformLayout();
            this.grbReceipt.ResumeLayout(false);
            this.grbReceipt.PerformLayout();
            this.tabDropOff.ResumeLayout(false);
            this.tabReport.ResumeLayout(false);
            this.tabManager.ResumeLayout(false);
            this.ResumeLayout(false);
        }

        private System.Windows.Forms.PictureBox picPackage;
        private System.Windows.Forms.Label lblCustomer;
        private System.Windows.Forms.TabControl tabManager;
        private System.Windows.Forms.TabPage tabDropOff;
        private System.Windows.Forms.TabPage tabReport;
        private System.Windows.Forms.GroupBox grbPackage;
        private System.Windows.Forms.Label lblCarrier;
        private System.Windows.Forms.ComboBox cmbCarrier;
        private System.Windows.Forms.Label lblTrackingNo;
        private System.Windows.Forms.TextBox txtTrackingNo;
        private System.Windows.Forms.Label lblNotes;
        private System.Windows.Forms.TextBox txtNotes;
        private System.Windows.Forms.Label lblPackagingFee;
        private System.Windows.Forms.TextBox txtPackagingFee;
        private System.Windows.Forms.Button cmdAddPackage;
        private System.Windows.Forms.ListView lvPackages;
        private System.Windows.Forms.ColumnHeader colCarrier;
        private System.Windows.Forms.ColumnHeader colTrackingNo;
        private System.Windows.Forms.ColumnHeader colNotes;
        private System.Windows.Forms.ColumnHeader colPackagingFee;
        private System.Windows.Forms.GroupBox grbReceipt;
        private System.Windows.Forms.CheckBox chkPrintReceipt;
        private System.Windows.Forms.ComboBox cmbReceiptPrinter;
        private System.Windows.Forms.Label lblCopies;
        private System.Windows.Forms.NumericUpDown numCopies;
        private System.Windows.Forms.CheckBox chkEmail;
        private System.Windows.Forms.TextBox txtEmail;
        private System.Windows.Forms.CheckBox chkSMS;
        private System.Windows.Forms.Label lblSMS;
        private System.Windows.Forms.Button cmdDropOff;
        private System.Windows.Forms.Label lblFrom;
        private System.Windows.Forms.DateTimePicker dtpFrom;
        private System.Windows.Forms.Label lblTo;
        private System.Windows.Forms.DateTimePicker dtpTo;
        private System.Windows.Forms.CheckBox chkRememberDates;
        private System.Windows.Forms.ComboBox cmbCustomerName;
        private System.Windows.Forms.Button cmdReport;
        private System.Windows.Forms.DataGridView dgvReport;
        private System.Windows.Forms.Label lblReportTotal;
        private System.Windows.Forms.Button cmdClose;
    }
}
