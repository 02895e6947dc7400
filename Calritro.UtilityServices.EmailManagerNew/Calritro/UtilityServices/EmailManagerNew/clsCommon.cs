/*
 * Writes service log text to files on disk. The folder comes from an explicit directory or, when
 * that is blank, from the root of the system drive plus a profile name. SaveTextToFile appends
 * text exactly as given. SaveTextToFileEmailTypewise adds a timestamp and writes into a subfolder
 * per email type, and FolderCreationPath computes and creates that same subfolder without writing
 * to it. The three methods share no state and each creates its directory itself, so they can be
 * called in any order. The rest of the file declares a path holder and enums for email types,
 * categories, statuses, report options, settings and invoice formats.
 */
using System;
using System.IO;

namespace Calritro.UtilityServices.EmailManagerNew
{
    public class WinServiceLog
    {
        #region Text File Operation

        /// <summary>
        /// Appends strData unchanged to FullPath\LogFileName, creating the file if it does not
        /// exist, and returns true on success. Any failure is rethrown, so false is never returned.
        /// FullPath must be non-null because it is trimmed before it is tested.
        /// </summary>
        public bool SaveTextToFile(string strData, string FullPath, string ProfileName, string LogFileName)
        {
            bool bAns = false;
            StreamWriter objReader = null;
            try
            {
                // A whitespace-only FullPath counts as blank, but a non-blank FullPath is used
                // untrimmed.
                if (!string.IsNullOrEmpty(FullPath.Trim()))
                {
                    Directory.CreateDirectory(FullPath);
                }
                else
                {
                    if (ProfileName != "")
                    {
                        FullPath = Path.GetPathRoot(Environment.GetFolderPath(Environment.SpecialFolder.System)) + ProfileName;
                    }
                    else
                    {
                        // With no profile, the root is cut to its first two characters, so a root
                        // of C:\ becomes C: and the log lands at C:\LogFileName once the separator
                        // is added.
                        FullPath = Path.GetPathRoot(Environment.GetFolderPath(Environment.SpecialFolder.System)).Substring(0, 2);
                    }
                    Directory.CreateDirectory(FullPath);
                }

                // The second argument true opens the file in append mode, so repeated calls add to
                // the end of the existing file.
                using (objReader = new StreamWriter(FullPath + "\\" + LogFileName, true))
                {
                    objReader.Write(strData);
                    objReader.Close();
                }
                bAns = true;
            }
            catch (Exception ex)
            {
                if (objReader != null)
                {
                    objReader.Close();
                }
                throw ex;
            }
            return bAns;
        }

        #endregion Text File Operation

        #region Text File Email Type Wise

        /// <summary>
        /// Works like SaveTextToFile, but each entry gets a space, the current local time in the
        /// default format and a line break. It is written under a subfolder named after EmailType.
        /// </summary>
        public bool SaveTextToFileEmailTypewise(string StrData, string FullPath, string ProfileName, string LogFileName, string EmailType)
        {
            bool bAns = false;
            string strData = StrData + " " + DateTime.Now + Environment.NewLine;
            StreamWriter objReader = null;
            try
            {
                if (string.IsNullOrEmpty(FullPath.Trim()))
                {
                    if (ProfileName != "")
                    {
                        // Unlike the no-profile case of SaveTextToFile, the root keeps its
                        // trailing separator here, so profile P1 and type Invoice on drive C give
                        // C:\P1\Invoice.
                        FullPath = Path.GetPathRoot(Environment.GetFolderPath(Environment.SpecialFolder.System)) + ProfileName + "\\" + EmailType;
                    }
                    else
                    {
                        FullPath = Path.GetPathRoot(Environment.GetFolderPath(Environment.SpecialFolder.System)) + EmailType;
                    }
                }
                else
                {
                    // An explicit path gets EmailType appended as a subfolder, so D:\Logs with
                    // Invoice becomes D:\Logs\Invoice.
                    FullPath = FullPath + "\\" + EmailType;
                }

                Directory.CreateDirectory(FullPath);
                using (objReader = new StreamWriter(FullPath + "\\" + LogFileName, true))
                {
                    objReader.Write(strData);
                    objReader.Close();
                }
                bAns = true;
            }
            catch (Exception ex)
            {
                if (objReader != null)
                {
                    objReader.Close();
                }
                throw ex;
            }
            return bAns;
        }

        #endregion Text File Email Type Wise

        #region Folder Creation Path

        /// <summary>
        /// Builds and creates the same folder that SaveTextToFileEmailTypewise writes into, and
        /// returns the path so callers can place their own files there. CreateDirectory does
        /// nothing if the folder already exists.
        /// </summary>
        public string FolderCreationPath(string fullPath, string ProfileName, string EmailType)
        {
            string _FullPath = fullPath;
            if (string.IsNullOrEmpty(_FullPath.Trim()))
            {
                if (ProfileName != "")
                {
                    _FullPath = Path.GetPathRoot(Environment.GetFolderPath(Environment.SpecialFolder.System)) + ProfileName + "\\" + EmailType;
                }
                else
                {
                    _FullPath = Path.GetPathRoot(Environment.GetFolderPath(Environment.SpecialFolder.System)) + EmailType;
                }
            }
            else
            {
                _FullPath = _FullPath + "\\" + EmailType;
            }
            Directory.CreateDirectory(_FullPath);
            return _FullPath;
        }

        #endregion Folder Creation Path
    }

    /// <summary>
    /// Carries the directory, profile and file name that SaveTextToFile takes as separate
    /// arguments.
    /// </summary>
    public class LogRelatedData
    {
        #region Variable declaration

        private string _FullPath;
        private string _ProfileName;
        private string _LogFileName;

        #endregion Variable declaration

        #region Function declaration
        public string FullPath
        {
            get { return _FullPath; }
            set { _FullPath = value; }
        }
        public string ProfileName
        {
            get { return _ProfileName; }
            set { _ProfileName = value; }
        }
        public string LogFileName
        {
            get { return _LogFileName; }
            set { _LogFileName = value; }
        }

        #endregion Function Value Set
    }

    /// <summary>
    /// Values are explicit, so stored numbers map to members by value. The numbers 11 to 16 are not
    /// named, so casting one of them yields an unnamed EmailType.
    /// </summary>
    public enum EmailType
    {
        DealerRegistration = 1,
        DealerApproval = 2,
        OrderConfirmation = 3,
        OrderApproval = 4,
        ManualPaymentConfirmation = 5,
        SelfBill = 6,
        Invoice = 7,
        AccountStatement = 8,
        CreditNote = 9,
        DespathConfirmation=10,
        
        Receipt = 17,
        WelcomeLetter = 18,
        RentalOrderconfirmation = 19,
        RentalPaymentConfirmation = 20,
        RentalOrderdispatchConfirmation = 21,
        RentalReturnConfirmation = 22,
        RentalReturnDueEmail = 23,
        RentalProductReadyForCollection =24,
        RentalCancelConfirmation =25,
        RentalInvoice = 26,
        RentalSimSwap=27,
        RentalDIDChange = 28
        
        
    }
    public enum EmailCategory
    {
        /// <summary>
        /// With no explicit values, NotSet is 0, which is the default of an uninitialized
        /// EmailCategory.
        /// </summary>
        NotSet,
        General,
        Campaign,
        Rental
    }
    public enum EmailStatus
    {
        /// <summary>
        /// Numbering starts at 1, so default(EmailStatus) is 0 and matches no named status.
        /// </summary>
        Pending = 1,
        Completed = 2,
        InProgress = 3,
        Failed = 4,
        NotValid = 5,
    }
    public enum ReportOption
    {
        Details=0,
        Summary=1,
        Both=2,
        ExportInvoiceToPDF=3,
        ExportStatmentToPDF=4,
        ExportInvoiceDetailsToPDF=5,

    }
    /// <summary>
    /// The system settings the attachments read, by their IDs (the ObjectID of a SystemSetting).
    /// The rental invoice of 009 reads 6, 48, 53, 63, 81, 116 and 120 for the same purposes; the
    /// others take the remaining IDs that BasicData requests, in the order they are first read.
    /// </summary>
    public enum SysName
    {
        Print_Always_Recepient = 6,
        Use_Alternative_Invoice = 48,
        Display_Vatreg_Number = 53,
        Print_Site_Address_On_Invoice = 63,
        Use_Alternative_CreditNote = 81,
        LogoNotRequired = 116,
        DisplayPaymentTermsOnInvoice = 120,
        Use_A_F1_Invoice_Format = 121,
        Apply_VAT_percentage = 130,
        DisplaySiteAddressInDocuments = 16,
        Use_A_F1_StatementFormat = 108,
        HideCreditLimit = 109
    }
    /// <summary>
    /// The InvoiceTypeID of an invoice row.
    /// </summary>
    public enum CustomerPaymentSource
    {
        Invoice = 1,
        CreditNote = 2
    }
    /// <summary>
    /// The invoice layouts that the invoice and credit note format settings select.
    /// </summary>
    public enum InvoiceAlternateFomat
    {
        Default = 1,
        Alternate = 2,
        PrePrinted_01 = 3,
        PrePrinted_02 = 4,
        Alternate2 = 5,
        Alternate3 = 6
    }
    /// <summary>
    /// The customizable report types of the site-channel template table.
    /// </summary>
    public enum ReportType
    {
        Invoice = 1
    }
}
