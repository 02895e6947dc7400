// Part of the stand-in business server (see Server.cs): the operations the customer screens of 002 call (wsMain,
// wsReference, wsCustomer, the customer API), answered from the store. It also stands in for two outside services
// those screens reach: the network operators' integration service (NetworkService: upgrade eligibility, credit
// vetting, offers, usage, services of a price plan), which answers from the networks' subscriber, offer and
// service tables, and the bank lookup service (wsIntegration FindBankDetail), which answers from tblBank.
using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.Linq;
using System.Text;

namespace BusinessServer.Ops
{
    static class Customer002
    {
        // Customers and dealers (frmCustomerSearchSimple, frmDealerSearch, frmCustomerCreditReferencesList)

        [Op("wsMain/CustomerSearchForDisplay")]
        static object CustomerSearchForDisplay(Call c)
        {
            var filter = "CustomerTypeID <> 6" + (c.Int("CustomerTypeID") > 0 ? " AND CustomerTypeID = " + c.Int("CustomerTypeID") : "")
                + Like("PostCode", c.Str("PostCode"));
            var name = (c.Str("Name") ?? "").Trim();
            var rows = c.Store.Rows("tblCustomer", filter).Where(r => name == "" || DisplayName(r).IndexOf(name, StringComparison.OrdinalIgnoreCase) >= 0).ToList();
            var t = new DataTable("tblCustomerSearch");
            t.Columns.Add("CustomerID", typeof(int));
            t.Columns.Add("CustomerReference");
            t.Columns.Add("Name");
            t.Columns.Add("PostCode");
            foreach (var r in rows) t.Rows.Add(r["CustomerID"], r["CustomerReference"], DisplayName(r), r["PostCode"]);
            return Searched(t, rows.Count);
        }

        [Op("wsMain/CustomerCategoryList")]
        static object CustomerCategoryList(Call c)
        {
            return c.Store.CopyWhere("tblCustomerCategory", "CustomerType = '" + Quote(c.Str("sCustomerType")) + "'" + (c.Int("iID") > 0 ? " AND CustomerCategoryID = " + c.Int("iID") : ""));
        }

        [Op("wsMain/GetEmployee")]
        static object GetEmployee(Call c)
        {
            var t = new DataTable("tblemployee");
            t.Columns.Add("EmployeeID", typeof(int));
            t.Columns.Add("FullName");
            foreach (var r in c.Store.Rows("tblEmployee", c.Int("EmployeeID") > 0 ? "EmployeeID = " + c.Int("EmployeeID") : null))
                t.Rows.Add(r["EmployeeID"], (r["FirstName"] + " " + r["LastName"]).Trim());
            return t;
        }

        /// <summary>Dealers by the search form's filters; ApprovalStatus 1 approved only, 2 unapproved only; 100 rows unless bShowAll.</summary>
        [Op("wsMain/DealerSearchWithVatNumberForDisplay")]
        static object DealerSearchWithVatNumberForDisplay(Call c)
        {
            var filter = "CustomerTypeID = 6" + Like("OrganisationName", c.Str("OrganisationName")) + Like("CustomerReference", c.Str("Reference"))
                + Like("PostCode", c.Str("PostCode")) + Like("MainContactName", c.Str("FirstName")) + Like("Phone", c.Str("PhoneAll"))
                + Like("CompanyVATNo", c.Str("VATNumber")) + Like("NetworkDealerCode", c.Str("NetworkDealerCode"))
                + Like("AlternativeReference", c.Str("AlternativeRef"))
                + (c.Int("CustomerCategoryID") > 0 ? " AND CustomerCategoryID = " + c.Int("CustomerCategoryID") : "")
                + (c.Int("AccountManagerID") > 0 ? " AND AccountManagerID = " + c.Int("AccountManagerID") : "")
                + ((bool)c.Arg("Active") ? " AND bActive = true" : "")
                + (c.Int("ApprovalStatus") == 1 ? " AND IsApproved = true" : c.Int("ApprovalStatus") == 2 ? " AND IsApproved = false" : "");
            var rows = c.Store.Rows("tblCustomer", filter);
            var t = DealerTable();
            foreach (var r in rows.Take((bool)c.Arg("bShowAll") ? rows.Length : 100)) AddDealer(c, t, r);
            return Searched(t, rows.Length);
        }

        [Op("wsMain/DealerListForSale")]
        static object DealerListForSale(Call c)
        {
            var t = DealerTable();
            foreach (var r in c.Store.Rows("tblCustomer", "CustomerTypeID = 6 AND CustomerID = " + c.Int("CustomerID"))) AddDealer(c, t, r);
            return t;
        }

        [Op("wsMain/CustomerCreditReferencesList")]
        static object CustomerCreditReferencesList(Call c)
        {
            return c.Store.CopyWhere("tblCustomerCreditReference", "CustomerID = " + c.Int("CustomerID"));
        }

        /// <summary>
        /// A customer with its contact, addresses, communications and bank account, as the credit checks read them (002
        /// frmCustomerUpgradeCheckEligibilityStatus, 006 frmRequestProgress); the addresses are those of
        /// tblAddressbyObjectType and the current and previous ones of tblAddress.
        /// </summary>
        [Op("calritroservices/wsMain/CustomerListAll")]
        static object CustomerListAll(Call c)
        {
            int id = c.Int("CustomerID");
            var ds = c.Store.CopyWhere("tblCustomer", "CustomerID = " + id);
            var contact = ds.Tables.Add("Contact");
            foreach (var col in new[] { "CustomerID", "FirstName", "MiddleName", "LastName", "bPrimaryContact" }) contact.Columns.Add(col);
            foreach (DataRow r in ds.Tables["tblCustomer"].Rows) contact.Rows.Add(r["CustomerID"], r["FirstName"], "", r["LastName"], 1);
            var addresses = c.Store.CopyWhere("tblAddress", "CustomerID = " + id + " AND AddressType IN ('Current', 'Previous')").Tables[0];
            addresses.DefaultView.Sort = "AddressType";
            var byObjectType = c.Store.CopyWhere("tblAddressbyObjectType", "CustomerID = " + id).Tables[0];
            foreach (DataRow r in addresses.DefaultView.ToTable().Rows)
            {
                var row = byObjectType.NewRow();
                foreach (DataColumn col in addresses.Columns)
                {
                    if (!byObjectType.Columns.Contains(col.ColumnName)) byObjectType.Columns.Add(col.ColumnName, col.DataType);
                    row[col.ColumnName] = r[col.ColumnName];
                }
                byObjectType.Rows.Add(row);
            }
            ds.Tables.Add(byObjectType.Copy());
            var current = addresses.Clone();
            current.TableName = "tblAddress";
            ds.Tables.Add(current);
            ds.Tables.Add("tblAddressIDlist");
            ds.Tables.Add("tblCustomerType");
            ds.Tables.Add("tblContactCommunication");
            ds.Tables.Add("tblBankAddress");
            ds.Tables.Add(c.Store.CopyWhere("tblCustomerBankAccount", "CustomerID = " + id).Tables[0].Copy());
            return ds;
        }

        // Connections, proofs and the network integration records (frmCustomerUpgradeCheckEligibilityStatus, frmFetchOffer,
        // frmTarrifAndServiceSelection)

        [Op("tempuri.org/GetCustomerConnectionList")]
        static object GetCustomerConnectionList(Call c)
        {
            return Call.Ok(c.Store.Rows("tblConnection", "CustomerID = " + c.Int("customerID")));
        }

        [Op("wsMain/NetworkSelect01")]
        static object NetworkSelect(Call c)
        {
            return c.Store.CopyWhere("tblNetwork", c.Int("NetworkID") > 0 ? "NetworkID = " + c.Int("NetworkID") : null);
        }

        [Op("wsMain/NetworkIntegrationCreditCheckList")]
        static object NetworkIntegrationCreditCheckList(Call c)
        {
            return c.Store.CopyWhere("tblNetworkIntegCreditCheck", "CustomerID = " + c.Int("CustomerID") + " AND NetworkID = " + c.Int("NetworkID")
                + " AND PhoneNumber = '" + Quote(c.Str("PhoneNumber")) + "'");
        }

        /// <summary>Adds the checks with ID -1 and replaces the others; returns the ID of the last one.</summary>
        [Op("wsMain/NetworkIntegrationCreditCheckSave")]
        static object NetworkIntegrationCreditCheckSave(Call c)
        {
            var saved = c.Store.Table("tblNetworkIntegCreditCheck");
            int id = 0;
            foreach (DataRow r in ((DataSet)c.Arg("ds")).Tables[0].Rows)
            {
                id = Convert.ToInt32(r["NetworkIntegCreditCheckID"]);
                foreach (var old in saved.Select("NetworkIntegCreditCheckID = " + id)) saved.Rows.Remove(old);
                id = Insert(saved, r, "NetworkIntegCreditCheckID", id > 0 ? id : c.Store.NextId("tblNetworkIntegCreditCheck", "NetworkIntegCreditCheckID"));
            }
            return id;
        }

        [Op("wsMain/ProofList")]
        static object ProofList(Call c)
        {
            return c.Store.CopyWhere("tblProof", "CustomerID = " + c.Int("iCustomerID") + (c.Int("iProofID") > 0 ? " AND ProofID = " + c.Int("iProofID") : ""));
        }

        [Op("wsMain/ListProofFieldValueForProof")]
        static object ListProofFieldValueForProof(Call c)
        {
            return c.Store.CopyWhere("tblProofFieldValue", "ProofID = " + c.Int("ProofID"));
        }

        /// <summary>Writes the checked eligibility (ResponseID, date, vendor transaction) back to the customer's connections.</summary>
        [Op("wsMain/ConnectionForEligibilityCheckSave")]
        static object ConnectionForEligibilityCheckSave(Call c)
        {
            int count = 0;
            foreach (DataRow r in ((DataSet)c.Arg("data")).Tables["dt"].Rows)
            {
                if (r.RowState == DataRowState.Deleted || r["ConnectionID"] is DBNull) continue;
                foreach (var con in c.Store.Rows("tblConnection", "ConnectionID = " + r["ConnectionID"]))
                {
                    con["EligibleForUpgrade"] = r["ResponseID"];
                    con["UpgradeEligibleDate"] = r["UpgradeEligibleDate"];
                    con["VendorTransactionID"] = r["VendorTransactionID"];
                    count++;
                }
            }
            return count;
        }

        // Address import (frmAddressImport)

        [Op("tempuri.org/ImportFieldList")]
        static object ImportFieldList(Call c)
        {
            return Call.Ok(c.Store.Rows("tblImportField", "Type = " + c.Int("DataType")));
        }

        [Op("tempuri.org/ImportFieldConfigurationList")]
        static object ImportFieldConfigurationList(Call c)
        {
            return Call.Ok(c.Store.Rows("tblImportFieldConfiguration", "Type = " + c.Int("DataType")));
        }

        [Op("tempuri.org/ImportFieldMappingSelect")]
        static object ImportFieldMappingSelect(Call c)
        {
            return Call.Ok(c.Store.Rows("tblImportFieldMapping", "ConfigurationID = " + c.Int("configurationID")));
        }

        /// <summary>Saves a mapping under its name: a new one when no configuration has the ID, else the one with it.</summary>
        [Op("tempuri.org/ImportFieldConfigurationSave")]
        static object ImportFieldConfigurationSave(Call c)
        {
            int id = c.Int("configuration.ConfigurationID");
            var config = c.Store.Rows("tblImportFieldConfiguration", "ConfigurationID = " + id).FirstOrDefault();
            if (config == null)
            {
                id = c.Store.NextId("tblImportFieldConfiguration", "ConfigurationID");
                config = c.Store.Table("tblImportFieldConfiguration").Rows.Add(id);
                config["Type"] = c.Int("configuration.Type");
            }
            config["ConfigName"] = c.Str("configuration.ConfigName");
            foreach (var old in c.Store.Rows("tblImportFieldMapping", "ConfigurationID = " + id)) old.Delete();
            c.Store.Table("tblImportFieldMapping").AcceptChanges();
            foreach (var field in (Array)c.Arg("configuration.ImportFileds") ?? new object[0])
                c.Store.Table("tblImportFieldMapping").Rows.Add(id, Shape.Member(field, "FieldID"), Shape.Member(field, "FieldOrder"));
            return Call.Ok(new[] { id });
        }

        [Op("tempuri.org/ImportFieldAuditSave")]
        static object ImportFieldAuditSave(Call c)
        {
            var audit = c.Store.Table("tblImportAudit");
            int id = c.Store.NextId("tblImportAudit", "ImportID");
            audit.Rows.Add(id, c.Arg("audit.ImportedDate"), c.Int("audit.Type"), c.Int("audit.CreatedBy"), c.Int("audit.Status"), c.Str("audit.FileName"));
            return Call.Ok(new[] { id });
        }

        /// <summary>
        /// The file the address import uploads, as UTF-16 text: a first line of the mapped field IDs, then one line of
        /// values per address in the same order. Each address becomes a delivery address of the customer; one that lacks
        /// a required field refuses the whole file.
        /// </summary>
        [Op("tempuri.org/ImportAndSaveCustomerAddress")]
        static object ImportAndSaveCustomerAddress(Call c)
        {
            var lines = Encoding.Unicode.GetString((byte[])c.Arg("Data")).Split(new[] { "\r\n", "\n" }, StringSplitOptions.None);
            var fields = lines[0].Split(',').Select(id => c.Store.Rows("tblImportField", "FieldID = " + int.Parse(id)).Single()).ToArray();
            var addresses = c.Store.Table("tblAddress");
            var added = new List<DataRow>();
            foreach (var line in lines.Skip(1).Where(l => l.Trim(',', ' ') != ""))
            {
                var values = line.Split(',');
                var row = addresses.NewRow();
                row["AddressID"] = c.Store.NextId("tblAddress", "AddressID") + added.Count;
                row["CustomerID"] = c.Int("customerID");
                row["CustomerType"] = c.Int("customerType");
                row["AddressType"] = "Delivery";
                for (int i = 0; i < fields.Length; i++)
                {
                    var value = i < values.Length ? values[i].Trim() : "";
                    if (value == "" && (bool)fields[i]["IsRequired"]) return Call.Error(fields[i]["FieldName"] + " is required");
                    row[(string)fields[i]["ColumnName"]] = value;
                }
                added.Add(row);
            }
            foreach (var row in added) addresses.Rows.Add(row);
            return Call.Ok(new[] { added.Count });
        }

        // Contacts and portal logins (frmContactCategory, frmLeadNewContactCorporate, frmUserCredentials)

        [Op("tempuri.org/ContactCategoryList")]
        static object ContactCategoryListApi(Call c)
        {
            return Call.Ok(c.Store.Rows("tblContactCategory").Select(r => new { ObjectID = r["ContactCategoryID"], CustomerTypeID = r["CustomerTypeID"], Name = r["Name"], Description = r["Description"] }));
        }

        /// <summary>Adds the categories with no ObjectID and updates the others.</summary>
        [Op("tempuri.org/ContactCategorySaveList")]
        static object ContactCategorySaveList(Call c)
        {
            var table = c.Store.Table("tblContactCategory");
            foreach (var item in (Array)c.Arg("pContactCategoryList"))
            {
                int id = Convert.ToInt32(Shape.Member(item, "ObjectID") ?? 0);
                var row = table.Select("ContactCategoryID = " + id).FirstOrDefault() ?? table.Rows.Add(c.Store.NextId("tblContactCategory", "ContactCategoryID"));
                row["CustomerTypeID"] = Shape.Member(item, "CustomerTypeID");
                row["Name"] = Shape.Member(item, "Name");
                row["Description"] = Shape.Member(item, "Description");
            }
            return ContactCategoryListApi(c);
        }

        [Op("wsMain/ContactCategoryList")]
        static object ContactCategoryList(Call c)
        {
            return c.Store.CopyWhere("tblContactCategory", c.Int("ContactCategoryID") > 0 ? "ContactCategoryID = " + c.Int("ContactCategoryID") : null);
        }

        [Op("wsMain/CommunicationTypeList")]
        static object CommunicationTypeList(Call c)
        {
            return c.Store.CopyWhere("tblCommunicationType", c.Int("iID") > 0 ? "CommunicationTypeID = " + c.Int("iID") : null);
        }

        [Op("wsMain/SiteList")]
        static object SiteList(Call c)
        {
            var ds = c.Store.CopyWhere("tblSite", c.Int("iSiteID") > 0 ? "SiteID = " + c.Int("iSiteID") : null);
            if (!ds.Tables[0].Columns.Contains("Name")) ds.Tables[0].Columns.Add("Name", typeof(string), "SiteName");
            return ds;
        }

        /// <summary>The login of an employee (none for ID -1), with its password rules and lock.</summary>
        [Op("wsMain/GetEmployeeList")]
        static object GetEmployeeList(Call c)
        {
            var ds = c.Store.CopyWhere("tblEmployee", "EmployeeID = " + c.Int("EmployeeID"));
            foreach (var col in new[] { "DefaultSiteID", "PasswordExpiringDays" }) if (!ds.Tables[0].Columns.Contains(col)) ds.Tables[0].Columns.Add(col, typeof(int));
            foreach (var col in new[] { "bAccountLocked", "bPasswordSettoExpire", "bChangePasswordNextLogin" }) if (!ds.Tables[0].Columns.Contains(col)) ds.Tables[0].Columns.Add(col, typeof(bool));
            return ds;
        }

        [Op("wsMain/EmployeeRole")]
        static object EmployeeRole(Call c)
        {
            var t = c.Store.Copy("tblUserGroup").Tables[0];
            t.TableName = "tblEmployeeRole";
            t.Columns.Add("Allowed", typeof(bool));
            foreach (DataRow r in t.Rows)
                r["Allowed"] = c.Store.Rows("tblEmployeeUserGroup", "EmployeeID = " + c.Int("EmployeeID") + " AND UserGroupID = " + r["UserGroupID"]).Length > 0;
            return t;
        }

        [Op("wsMain/IsUserNameExist")]
        static object IsUserNameExist(Call c)
        {
            return c.Store.Rows("tblEmployee", "UserName = '" + Quote(c.Str("UserName")) + "' AND EmployeeID <> " + c.Int("EmployeeID")).Length > 0;
        }

        /// <summary>Saves the employees' rows (EmployeeID -1 adds one) and returns them as saved.</summary>
        [Op("wsMain/EmployeeSave")]
        static object EmployeeSave(Call c)
        {
            var table = c.Store.Table("tblEmployee");
            var saved = new DataSet("NewDataSet");
            foreach (DataRow r in ((DataSet)c.Arg("dsEmployee")).Tables["tblEmployee"].Rows)
            {
                int id = Convert.ToInt32(r["EmployeeID"]);
                var row = table.Select("EmployeeID = " + id).FirstOrDefault() ?? table.Rows.Add(id > 0 ? id : c.Store.NextId("tblEmployee", "EmployeeID"));
                foreach (DataColumn col in r.Table.Columns)
                    if (col.ColumnName != "EmployeeID")
                    {
                        if (!table.Columns.Contains(col.ColumnName)) table.Columns.Add(col.ColumnName, col.DataType);
                        row[col.ColumnName] = r[col.ColumnName];
                    }
                saved.Merge(new[] { row });
            }
            return saved;
        }

        // The network operators' integration service (stand-in)

        /// <summary>A subscriber may upgrade once the network's upgrade date for the number has come.</summary>
        [Op("tempuri.org/GetUpgradeConsumer")]
        static object GetUpgradeConsumer(Call c)
        {
            var sub = Subscriber(c, c.Str("upgradeInfo.Msisdn"));
            if (sub == null) return new { IsError = true, Status = "The number " + c.Str("upgradeInfo.Msisdn") + " is not a subscriber of this network" };
            var date = (DateTime)sub["UpgradeEligibleDate"];
            return new { IsError = false, ErrorCode = 1, BusinessObjectList = new[] { new { TransactionID = c.Str("upgradeInfo.TransactionID"), Msisdn = sub["MSISDN"], Ban = sub["Ban"], IsEligble = date <= DateTime.Today, EligibleDate = date } } };
        }

        /// <summary>
        /// Credit vetting. The applicant's name, date of birth and current post code are needed. T-Mobile (network 5)
        /// decides by its records: each number of the applicant must be a subscriber that is not declined, and a proof
        /// must be given (Approved, Declined, RequestInfo, with the subscriber's credit class and deposit); the other
        /// networks accept (Accepted), a self-employed applicant after a review of two seconds (Pending until then, see
        /// Vetting). ErrorCode is the status as the proxy's NetworkConnectionStatus numbers it.
        /// </summary>
        [Op("tempuri.org/VetConsumer")]
        static object VetConsumer(Call c)
        {
            var applicant = c.Arg("contractInfo.Applicant");
            if (Convert.ToString(Shape.Member(applicant, "LastName")) == "" || !(bool)Shape.Member(applicant, "DOBSpecified") || Convert.ToString(c.Arg("contractInfo.CurrentAddress.PostCode")) == "")
                return new { IsError = true, Status = "Credit check declined: the applicant's name, date of birth and current address are needed" };
            var proofs = (Array)Shape.Member(applicant, "Proofs");
            var subs = ((Array)Shape.Member(applicant, "Connections") ?? new object[0]).Cast<object>().Select(n => Subscriber(c, (string)Shape.Member(n, "PhoneNumber"))).ToList();
            bool review = Convert.ToString(Shape.Member(applicant, "Status")) == "SelfEmpl";
            if (c.Int("networkID") != 5 && review) lock (Reviews) Reviews[c.Str("contractInfo.TransactionID")] = DateTime.Now.AddSeconds(2);
            string status = c.Int("networkID") != 5 ? (review ? "Pending" : "Accepted")
                : subs.Count == 0 || subs.Any(s => s == null || (bool)s["bDeclined"]) ? "Declined" : proofs == null || proofs.Length == 0 ? "RequestInfo" : "Approved";
            var sub = subs.FirstOrDefault(s => s != null);
            var external = "EXT-" + c.Str("contractInfo.TransactionID");
            int code = (int)Enum.Parse(AppDomain.CurrentDomain.GetAssemblies().Select(a => a.GetType("Calritro.View.Common.wsNetworkIntegration.NetworkConnectionStatus")).First(t => t != null), status);
            return new
            {
                IsError = false, ErrorCode = code, Status = status == "Approved" ? "" : status,
                BusinessObjectList = new[] { new { TransactionID = external, ExternalTransactionID = external, ConnectionStatus = status, ConnectionsRequested = 1,
                    CreditCheck = new { CreditClass = sub == null ? "" : sub["CreditClass"], DepositAmount = sub == null ? 0m : sub["DepositAmount"] },
                    Applicant = new { Proofs = proofs } } }
            };
        }

        static readonly Dictionary<string, DateTime> Reviews = new Dictionary<string, DateTime>();

        /// <summary>QueryStatus of a vetting under review: Pending (6) until its review ends, then Accepted (1); null for another transaction.</summary>
        internal static object Vetting(string transaction)
        {
            DateTime until;
            lock (Reviews) if (!Reviews.TryGetValue(transaction ?? "", out until)) return null;
            return DateTime.Now < until ? new { IsError = false, ErrorCode = 6, Status = "Pending" } : new { IsError = false, ErrorCode = 1, Status = "Accepted" };
        }

        /// <summary>The network's upgrade offers; for EE only to a number that is a subscriber.</summary>
        [Op("tempuri.org/GetOffers")]
        static object GetOffers(Call c)
        {
            var cons = (Array)c.Arg("contractInfo.ConnectionInfo");
            var sub = cons != null && cons.Length > 0 ? Subscriber(c, (string)Shape.Member(cons.GetValue(0), "MSISDN")) : null;
            if (c.Int("networkID") == 21 && sub == null) return new { IsError = true, Status = "No subscriber for the connection" };
            return Call.Ok(c.Store.Rows("tblNetworkOffer", "NetworkID = " + c.Int("networkID")).Select(r => new
            {
                OfferID = r["OfferID"], OfferType = r["OfferType"], OfferDescription = r["OfferDescription"], PricePlan = new { Code = r["PricePlanCode"] },
                CurrentPricePlanCode = sub == null ? null : sub["CurrentPricePlanCode"], UpgradePremium = r["UpgradePremium"], IsFreeOfCharge = r["IsFreeOfCharge"],
                FOCAmount = r["FOCAmount"], IsHandSetAllowed = r["IsHandSetAllowed"], AirTimeValue = r["AirTimeValue"], OfferValue = r["OfferValue"],
                ContractLength = r["ContractLength"], OfferDetails = r["OfferDetails"], EarlyUpgradeFee = r["EarlyUpgradeFee"]
            }));
        }

        [Op("tempuri.org/FetchCTNUsage")]
        static object FetchCTNUsage(Call c)
        {
            var sub = Subscriber(c, c.Str("ctnUsage.CTN"));
            if (sub == null) return Call.Ok(new object[0]);
            return Call.Ok(new[] { new { TransactionID = c.Str("ctnUsage.TransactionID"), CTN = sub["MSISDN"], TotalLocalMin = sub["TotalLocalMin"], TotalTexts = sub["TotalTexts"],
                TotalData = sub["TotalData"], TotalRoaminMins = sub["TotalRoaminMins"], TotalInternationalMin = sub["TotalInternationalMin"] } });
        }

        [Op("tempuri.org/GetAvailableServices")]
        static object GetAvailableServices(Call c)
        {
            return Call.Ok(c.Store.Rows("tblNetworkServiceOption", "NetworkID = " + c.Int("networkID") + " AND PricePlanCode = '" + Quote(c.Str("pricePlan.Code")) + "'"));
        }

        // The bank lookup service (stand-in)

        /// <summary>The branch of a sort code (dashes and spaces left out); tblError says why there is none.</summary>
        [Op("wsIntegration/FindBankDetail")]
        static object FindBankDetail(Call c)
        {
            var sort = (c.Str("sortCode") ?? "").Replace("-", "").Replace(" ", "");
            var ds = new DataSet("NewDataSet");
            var bank = ds.Tables.Add("tblBank");
            foreach (var col in new[] { "SortCode", "AccountNumber", "Name", "Branch" }) bank.Columns.Add(col);
            ds.Tables.Add("tblError").Columns.Add("Error");
            var account = (c.Str("accountNumber") ?? "").Trim();
            var row = c.Store.Rows("tblBank", "SortCode = '" + Quote(sort) + "'").FirstOrDefault();
            if (row == null) ds.Tables["tblError"].Rows.Add("Sort code " + sort + " is not known");
            else if (account.Length != 8 || !account.All(char.IsDigit)) ds.Tables["tblError"].Rows.Add("Account number " + account + " is not valid");
            else bank.Rows.Add(sort, account, row["Name"], row["Branch"]);
            return ds;
        }

        // Helpers

        static DataRow Subscriber(Call c, string msisdn)
        {
            return c.Store.Rows("tblNetworkSubscriber", "NetworkID = " + c.Int("networkID") + " AND MSISDN = '" + Quote(msisdn) + "'").FirstOrDefault();
        }

        static DataTable DealerTable()
        {
            var t = new DataTable("tblCustomerSearch");
            t.Columns.Add("CustomerID", typeof(int));
            foreach (var col in new[] { "CustomerReference", "OrganisationName", "MainContactName", "AccountManagerName" }) t.Columns.Add(col);
            foreach (var col in new[] { "bonstop", "bActive", "IsApproved" }) t.Columns.Add(col, typeof(bool));
            t.Columns.Add("ApprovedNetworks");
            return t;
        }

        static void AddDealer(Call c, DataTable t, DataRow r)
        {
            var manager = c.Store.Rows("tblEmployee", "EmployeeID = " + r["AccountManagerID"]).FirstOrDefault();
            t.Rows.Add(r["CustomerID"], r["CustomerReference"], r["OrganisationName"], r["MainContactName"],
                manager == null ? "" : (manager["FirstName"] + " " + manager["LastName"]).Trim(), r["bonstop"], r["bActive"], r["IsApproved"], r["ApprovedNetworks"]);
        }

        /// <summary>The search rows and, in tblCustomerSearch1, how many were found in all.</summary>
        static DataSet Searched(DataTable rows, int found)
        {
            var ds = new DataSet("NewDataSet");
            ds.Tables.Add(rows);
            ds.Tables.Add("tblCustomerSearch1").Columns.Add("RecordsCount", typeof(int));
            ds.Tables["tblCustomerSearch1"].Rows.Add(found);
            return ds;
        }

        static int Insert(DataTable table, DataRow from, string idColumn, int id)
        {
            var row = table.NewRow();
            foreach (DataColumn col in table.Columns)
                if (from.Table.Columns.Contains(col.ColumnName) && !(from[col.ColumnName] is DBNull) && from[col.ColumnName] as string != "")
                    row[col] = Convert.ChangeType(from[col.ColumnName], col.DataType, CultureInfo.InvariantCulture);
            row[idColumn] = id;
            table.Rows.Add(row);
            return id;
        }

        static string DisplayName(DataRow r)
        {
            return Convert.ToString(r["OrganisationName"]) != "" ? Convert.ToString(r["OrganisationName"]) : (r["FirstName"] + " " + r["LastName"]).Trim();
        }

        static string Like(string column, string value)
        {
            value = (value ?? "").Trim();
            return value == "" ? "" : " AND " + column + " LIKE '%" + Quote(value).Replace("[", "[[]").Replace("%", "[%]").Replace("*", "[*]") + "%'";
        }

        static string Quote(string value)
        {
            return (value ?? "").Replace("'", "''");
        }
    }
}
