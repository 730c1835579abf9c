namespace DropOff.My {
    
    
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0")]
    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
    internal sealed class MySettings : global::System.Configuration.ApplicationSettingsBase {
        
        private static bool addedHandler;
        
        private static MySettings defaultInstance = ((MySettings)(global::System.Configuration.SettingsBase.Synchronized(new MySettings())));
        
        private static object addedHandlerLockObject = new object();
        
        public MySettings() {
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        private static void AutoSaveSettings(object sender, global::System.EventArgs e) {
            if (MyProject.Application.SaveMySettingsOnExit) {
                MySettingsProperty.Settings.Save();
            }
        }
        
        public static MySettings Default {
            get {
                if (!addedHandler) {
                    lock (addedHandlerLockObject) {
                        if (!addedHandler) {
                            MyProject.Application.Shutdown += new global::Microsoft.VisualBasic.ApplicationServices.ShutdownEventHandler(AutoSaveSettings);
                            addedHandler = true;
                        }
                    }
                }
                return defaultInstance;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool Email_Checked {
            get {
                return global::Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(this["Email_Checked"]);
            }
            set {
                this["Email_Checked"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool SMS_Checked {
            get {
                return global::Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(this["SMS_Checked"]);
            }
            set {
                this["SMS_Checked"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool PackageReportFromDate_Checked {
            get {
                return global::Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(this["PackageReportFromDate_Checked"]);
            }
            set {
                this["PackageReportFromDate_Checked"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool PackageReportToDate_Checked {
            get {
                return global::Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(this["PackageReportToDate_Checked"]);
            }
            set {
                this["PackageReportToDate_Checked"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool PackageReport_RemeberDates {
            get {
                return global::Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(this["PackageReport_RemeberDates"]);
            }
            set {
                this["PackageReport_RemeberDates"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("2015-08-06")]
        public global::System.DateTime PackageReportFromDate {
            get {
                return global::Microsoft.VisualBasic.CompilerServices.Conversions.ToDate(this["PackageReportFromDate"]);
            }
            set {
                this["PackageReportFromDate"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("2015-08-06")]
        public global::System.DateTime PackageReportToDate {
            get {
                return global::Microsoft.VisualBasic.CompilerServices.Conversions.ToDate(this["PackageReportToDate"]);
            }
            set {
                this["PackageReportToDate"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("(none)")]
        public string Job_ReceiptPrinter_Name {
            get {
                return global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this["Job_ReceiptPrinter_Name"]);
            }
            set {
                this["Job_ReceiptPrinter_Name"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("1")]
        public int JobPrintNotice_ReceiptPrinter_Copies {
            get {
                return global::Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(this["JobPrintNotice_ReceiptPrinter_Copies"]);
            }
            set {
                this["JobPrintNotice_ReceiptPrinter_Copies"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("True")]
        public bool PrintReceipt_Checked {
            get {
                return global::Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(this["PrintReceipt_Checked"]);
            }
            set {
                this["PrintReceipt_Checked"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("Other")]
        public string CarrierOther {
            get {
                return global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this["CarrierOther"]);
            }
            set {
                this["CarrierOther"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("True")]
        public bool UpgradeRequired {
            get {
                return global::Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(this["UpgradeRequired"]);
            }
            set {
                this["UpgradeRequired"] = value;
            }
        }
    }
}

namespace DropOff.My {
    
    [global::Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute()]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    [global::Microsoft.VisualBasic.HideModuleNameAttribute()]
    internal sealed class MySettingsProperty {
        
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")]
        internal static global::DropOff.My.MySettings Settings {
            get {
                return global::DropOff.My.MySettings.Default;
            }
        }
    }
}
