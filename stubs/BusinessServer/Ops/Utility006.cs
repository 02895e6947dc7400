// Part of the stand-in business server (see Server.cs): the operations the utility screens of 006 call, answered
// from the store -- data export commands and the export itself (wsUtility), report templates, network password
// change requests with their job schedule and user rights (wsMain), import/export templates, reference data and
// quick links (UtilityService API) -- and, for frmRequestProgress, the wsMain calls around a sale's activation and
// the activation calls of the network integration service (NetworkService Connect, QueryStatus, Upgrade,
// QueryUpgradeStatus; its credit vetting is Customer002's).
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.IO;
using System.IO.Compression;
using System.Linq;
using System.Text;

namespace BusinessServer.Ops
{
    static class Utility006
    {
        static string Text(object o, string member)
        {
            return Convert.ToString(Shape.Member(o, member), CultureInfo.InvariantCulture) ?? "";
        }

        static int Number(object o, string member)
        {
            var v = Shape.Member(o, member);
            return v == null || v is string && (string)v == "" ? 0 : Convert.ToInt32(v, CultureInfo.InvariantCulture);
        }

        static IEnumerable<object> Items(object list)
        {
            return list == null ? new object[0] : ((IEnumerable)list).Cast<object>();
        }

        static DataRow Add(DataTable table, string idColumn, Call c)
        {
            var row = table.NewRow();
            row[idColumn] = c.Store.NextId(table.TableName, idColumn);
            table.Rows.Add(row);
            return row;
        }

        /// <summary>Copies the columns the source has into the target row (DBNull for an empty value).</summary>
        static void Fill(DataRow target, object source, params string[] columns)
        {
            foreach (var col in columns)
            {
                var v = Shape.Member(source, col);
                target[col] = v == null ? DBNull.Value : Shape.To(target.Table.Columns[col].DataType, v);
            }
        }

        // Data export (frmDataExport, frmDataExportLookup, frmDataExportRequest, frmDataExportRequestSearch)

        [Op("tempuri.org/ExportDataParamTypeList")]
        static object ExportDataParamTypeList(Call c)
        {
            return Call.Ok(c.Store.Rows("ExportDataParamType"));
        }

        [Op("tempuri.org/ExportDataCommandList")]
        static object ExportDataCommandList(Call c)
        {
            return Call.Ok(c.Store.Rows("ExportDataCommand"));
        }

        [Op("tempuri.org/ExportDataParamList")]
        static object ExportDataParamList(Call c)
        {
            return Call.Ok(c.Store.Rows("ExportDataParam"));
        }

        [Op("tempuri.org/ExportDataParamSelect")]
        static object ExportDataParamSelect(Call c)
        {
            return Call.Ok(c.Store.Rows("ExportDataParam", "CommandID = " + c.Int("CommandID")));
        }

        [Op("tempuri.org/ExportDataLookupList")]
        static object ExportDataLookupList(Call c)
        {
            return Call.Ok(c.Store.Rows("ExportDataLookup", "DataTypeID = " + c.Int("DataTypeID")));
        }

        /// <summary>Adds or changes a command and adds, changes or deletes its parameters; a name taken by another command is error 1003.</summary>
        [Op("tempuri.org/ExportDataCommandSave")]
        static object ExportDataCommandSave(Call c)
        {
            var command = c.Arg("DataCommand");
            var commands = c.Store.Table("ExportDataCommand");
            int id = Number(command, "CommandID");
            string name = Text(command, "CommandName");
            if (commands.Rows.Cast<DataRow>().Any(r => string.Equals((string)r["CommandName"], name, StringComparison.OrdinalIgnoreCase) && (int)r["CommandID"] != id))
                return new { IsError = true, ErrorCode = 1003, Message = "Command Name already exists" };
            var row = Text(command, "ObjectMode") == "Create" ? Add(commands, "CommandID", c) : commands.Select("CommandID = " + id).FirstOrDefault();
            if (row == null) return new { IsError = true, ErrorCode = 1004, Message = "No command " + id };
            if (Text(command, "ObjectMode") == "Create") Fill(row, command, "CreatedBy");
            Fill(row, command, "CommandName", "CommandSPName", "Comment", "IsContainPersonalData");
            id = (int)row["CommandID"];
            var parameters = c.Store.Table("ExportDataParam");
            foreach (var p in Items(Shape.Member(command, "ExportDataParams")))
            {
                var mode = Text(p, "ObjectMode");
                var stored = parameters.Select("ParamID = " + Number(p, "ParamID")).FirstOrDefault();
                if (mode == "Delete" && stored != null) stored.Delete();
                if (mode == "Modify" && stored != null || mode == "Create")
                {
                    var target = mode == "Create" ? Add(parameters, "ParamID", c) : stored;
                    target["CommandID"] = id;
                    Fill(target, p, "ParamDisplayName", "ParamSPName", "ParamType");
                }
            }
            parameters.AcceptChanges();
            return Call.Ok(new[] { id });
        }

        /// <summary>
        /// Runs the command over the table of stubs/data its CommandSPName names: each parameter with a value keeps the
        /// rows whose column ParamSPName equals it (a date parameter, yyyyMMdd, keeps the rows on or after it; a lookup
        /// left at 0 keeps all). The text is a heading line and a line per row, fields split by "|", gzip-compressed.
        /// </summary>
        [Op("tempuri.org/ExportedDataGetCompressed")]
        static object ExportedDataGetCompressed(Call c)
        {
            var command = c.Arg("DataCommand");
            var stored = c.Store.Rows("ExportDataCommand", "CommandID = " + Number(command, "CommandID")).FirstOrDefault();
            if (stored == null) return new { IsError = true, Message = "No such export command" };
            var data = c.Store.Table((string)stored["CommandSPName"]);
            IEnumerable<DataRow> rows = data.Rows.Cast<DataRow>();
            foreach (var p in Items(Shape.Member(command, "ExportDataParams")))
            {
                string value = Text(p, "Value"), column = Text(p, "ParamSPName");
                var type = c.Store.Rows("ExportDataParamType", "ParamTypeID = " + Number(p, "ParamType")).FirstOrDefault();
                if (value == "" || type != null && (bool)type["IsLookup"] && value == "0") continue;
                if (Number(p, "ParamType") == 3)
                {
                    var from = DateTime.ParseExact(value, "yyyyMMdd", CultureInfo.InvariantCulture);
                    rows = rows.Where(r => !(r[column] is DBNull) && (DateTime)r[column] >= from).ToList();
                }
                else
                    rows = rows.Where(r => string.Equals(Convert.ToString(r[column], CultureInfo.InvariantCulture), value, StringComparison.OrdinalIgnoreCase)).ToList();
            }
            var text = new StringBuilder();
            text.Append(string.Join("|", data.Columns.Cast<DataColumn>().Select(col => col.ColumnName))).Append("\r\n");
            foreach (var r in rows)
                text.Append(string.Join("|", r.ItemArray.Select(v => v is DateTime ? ((DateTime)v).ToString("yyyy-MM-dd") : Convert.ToString(v, CultureInfo.InvariantCulture)))).Append("\r\n");
            var zipped = new MemoryStream();
            using (var zip = new GZipStream(zipped, CompressionMode.Compress))
            {
                var bytes = Encoding.UTF8.GetBytes(text.ToString());
                zip.Write(bytes, 0, bytes.Length);
            }
            return Call.Ok(new[] { new { Separator = "|", ExportedData = zipped.ToArray() } });
        }

        [Op("wsMain/GetServiceTimeout")]
        static object GetServiceTimeout(Call c)
        {
            return 300000;
        }

        // Report templates (frmCustomizableReportTemplateSearch, frmReportTemplate)

        static readonly string[] TemplateColumns = { "Name", "Description", "CustomizableReportTypeID", "CustomizableReportDocTypeID" };

        /// <summary>The server's template table, with the columns the template screens keep.</summary>
        static DataTable Templates(Call c)
        {
            var t = c.Store.Table("tblCustomizableReportTemplate");
            foreach (var col in TemplateColumns)
                if (!t.Columns.Contains(col)) t.Columns.Add(col, col.EndsWith("ID") ? typeof(int) : typeof(string));
            return t;
        }

        [Op("wsMain/CustomizableReportList")]
        static object CustomizableReportList(Call c)
        {
            string name = c.Str("sTemplateName") ?? "";
            int type = c.Int("CustomizableReportTypeID"), docType = c.Int("CustomizableReportDocTypeID");
            var result = new DataTable("tblCustomizableReportTemplate");
            foreach (var col in new[] { "Name", "Description", "CustomizableReportTemplateID", "CustomizableReportTypeID", "DocType", "CustomizableReportDocument", "CustomizableReportDocTypeID" })
                result.Columns.Add(col, col == "CustomizableReportDocument" ? typeof(byte[]) : col.EndsWith("ID") ? typeof(int) : typeof(string));
            foreach (DataRow r in Templates(c).Rows)
                if (Convert.ToString(r["Name"]).IndexOf(name, StringComparison.OrdinalIgnoreCase) >= 0
                    && (type == 0 || Equals(r["CustomizableReportTypeID"], type)) && (docType == 0 || Equals(r["CustomizableReportDocTypeID"], docType)))
                    result.Rows.Add(r["Name"], r["Description"], r["CustomizableReportTemplateID"], r["CustomizableReportTypeID"],
                        Equals(r["CustomizableReportDocTypeID"], 1) ? "MS Word" : "Open Office", r["CustomizableReportDocument"], r["CustomizableReportDocTypeID"]);
            return result;
        }

        // The desktop proxy sends this operation's SOAPAction cut short.
        [Op("wsMain/CustomizableReportTemplateByCustomizableRe")]
        static object CustomizableReportTemplateByID(Call c)
        {
            Templates(c);
            int id = c.Int("intCustomizableReportTemplateID");
            return c.Store.CopyWhere("tblCustomizableReportTemplate", id == 0 ? null : "CustomizableReportTemplateID = " + id);
        }

        /// <summary>Adds the rows without a stored template (ID 0) and changes the others; returns the last template's ID.</summary>
        [Op("wsMain/CustomizableReportTemplateSave")]
        static object CustomizableReportTemplateSave(Call c)
        {
            var templates = Templates(c);
            int id = 0;
            foreach (DataRow r in ((DataSet)c.Arg("ds")).Tables[0].Rows)
            {
                var stored = templates.Select("CustomizableReportTemplateID = " + Convert.ToInt32(r["CustomizableReportTemplateID"])).FirstOrDefault()
                    ?? Add(templates, "CustomizableReportTemplateID", c);
                Fill(stored, r, TemplateColumns.Concat(new[] { "CustomizableReportDocument" }).Where(r.Table.Columns.Contains).ToArray());
                id = (int)stored["CustomizableReportTemplateID"];
            }
            return id;
        }

        /// <summary>-1 when a site channel still uses the template, else deletes it.</summary>
        [Op("wsMain/DeleteCustomizableReportTemplate")]
        static object DeleteCustomizableReportTemplate(Call c)
        {
            int id = c.Int("CustomizableReportTemplateID");
            if (c.Store.Rows("tblCustomizableReportSiteChannel", "CustomizableReportTemplateID = " + id).Length > 0) return -1;
            foreach (var r in Templates(c).Select("CustomizableReportTemplateID = " + id)) r.Table.Rows.Remove(r);
            return 1;
        }

        // Network password change requests and their job schedule (frmNewTask, frmScheduler)

        /// <summary>The job whose schedule the password change requests run on (frmNewTask reads it as job 3).</summary>
        const int PasswordChangeJob = 3;

        [Op("wsMain/ActiveSiteList")]
        static object ActiveSiteList(Call c)
        {
            int site = c.Int("iSiteID");
            var sites = new DataTable("tblSite");
            sites.Columns.Add("SiteID", typeof(int));
            sites.Columns.Add("Name", typeof(string));
            foreach (var r in c.Store.Rows("tblSite", site == 0 ? null : "SiteID = " + site)) sites.Rows.Add(r["SiteID"], r["SiteName"]);
            return sites;
        }

        [Op("wsMain/EmployeeListBySite")]
        static object EmployeeListBySite(Call c)
        {
            var employees = new DataTable("tblEmployee");
            foreach (var col in new[] { "EmployeeID", "UserName", "FirstName", "LastName" }) employees.Columns.Add(col, col == "EmployeeID" ? typeof(int) : typeof(string));
            foreach (var r in c.Store.Rows("tblEmployee", "SiteID = " + c.Int("SiteID"))) employees.Rows.Add(r["EmployeeID"], r["UserName"], r["FirstName"], r["LastName"]);
            return employees;
        }

        [Op("wsMain/NetworkChangePasswordRequestList")]
        static object NetworkChangePasswordRequestList(Call c)
        {
            string filter = "NetworkChangePasswordRequestID = " + c.Int("NetworkChangePasswordRequestID");
            var ds = c.Store.CopyWhere("tblNetworkChangePasswordRequest", filter);
            ds.Merge(c.Store.CopyWhere("tblNetworkChangePasswordRequestSiteUser", filter));
            return ds;
        }

        /// <summary>Stores the new request with its site users, and the schedule rows the user added or changed for the requests' job.</summary>
        [Op("wsMain/NetworkChangePasswordRequestSave")]
        static object NetworkChangePasswordRequestSave(Call c)
        {
            var changes = (DataSet)c.Arg("dsChanges");
            var requests = c.Store.Table("tblNetworkChangePasswordRequest");
            var siteUsers = c.Store.Table("tblNetworkChangePasswordRequestSiteUser");
            int id = 0;
            foreach (DataRow r in changes.Tables["tblNetworkChangePasswordRequest"].Rows)
            {
                var row = Add(requests, "NetworkChangePasswordRequestID", c);
                Fill(row, r, "bRecurring", "bAdhoc", "CreatedDate", "CreatedEmployeeID");
                id = (int)row["NetworkChangePasswordRequestID"];
            }
            foreach (DataRow r in changes.Tables["tblNetworkChangePasswordRequestSiteUser"].Rows)
            {
                var row = Add(siteUsers, "NetworkChangePasswordRequestSiteUserID", c);
                row["NetworkChangePasswordRequestID"] = id;
                Fill(row, r, "SiteID", "UserID", "CreatedDate", "CreatedEmployeeID");
            }
            var job = (DataSet)c.Arg("dsJob");
            if (job != null && job.Tables.Contains("tblJob"))
                foreach (DataRow r in job.Tables["tblJob"].Rows)
                {
                    if (r.RowState != DataRowState.Added && r.RowState != DataRowState.Modified) continue;
                    var jobs = c.Store.Table("tblJob");
                    var row = jobs.Rows.Cast<DataRow>().FirstOrDefault(j => Equals(j["ScheduleName"], r["ScheduleName"]));
                    if (row == null)
                    {
                        row = jobs.NewRow();
                        row["JobID"] = PasswordChangeJob;
                        jobs.Rows.Add(row);
                    }
                    Fill(row, r, r.Table.Columns.Cast<DataColumn>().Select(col => col.ColumnName).Where(col => col != "JobID" && jobs.Columns.Contains(col)).ToArray());
                }
            c.Store.Table("tblJob").AcceptChanges();
            var saved = c.Store.CopyWhere("tblNetworkChangePasswordRequest", "NetworkChangePasswordRequestID = " + id);
            saved.Merge(c.Store.CopyWhere("tblNetworkChangePasswordRequestSiteUser", "NetworkChangePasswordRequestID = " + id));
            return saved;
        }

        [Op("wsMain/StockTakeRequestJobList")]
        static object StockTakeRequestJobList(Call c)
        {
            return c.Store.CopyWhere("tblJob", "JobID = " + c.Int("JobID"));
        }

        [Op("wsMain/JobList")]
        static object JobList(Call c)
        {
            return c.Store.CopyWhere("tblJob", "JobID = " + c.Int("intJobId"));
        }

        /// <summary>"Running" for an active schedule, "Stopped" for an inactive one, "" for a name that has none.</summary>
        [Op("wsMain/GetJobStatus")]
        static object GetJobStatus(Call c)
        {
            var row = c.Store.Table("tblJob").Rows.Cast<DataRow>().FirstOrDefault(r => Equals(r["ScheduleName"], c.Str("strJobName")));
            return row == null ? "" : Equals(row["bActive"], false) ? "Stopped" : "Running";
        }

        // User rights (frmUserRightsValidate)

        static bool Permitted(Call c, int employee)
        {
            return c.Store.Rows("tblEmployeeFunction", "EmployeeID = " + employee + " AND FunctionID = " + c.Int("FunctionID")).Length > 0;
        }

        [Op("wsMain/AccessPermited")]
        static object AccessPermited(Call c)
        {
            return Permitted(c, c.Int("EmployeeID"));
        }

        /// <summary>bIsOverride tells whether another employee holds the right and so may authorise it.</summary>
        [Op("wsMain/AccessPermitedOverride")]
        static object AccessPermitedOverride(Call c)
        {
            c.Outs["bIsOverride"] = c.Store.Rows("tblEmployeeFunction", "EmployeeID <> " + c.Int("EmployeeID") + " AND FunctionID = " + c.Int("FunctionID")).Length > 0;
            return Permitted(c, c.Int("EmployeeID"));
        }

        [Op("wsMain/EmployeeLogin")]
        static object EmployeeLogin(Call c)
        {
            var row = c.Store.Table("tblEmployee").Rows.Cast<DataRow>().FirstOrDefault(r =>
                string.Equals(Convert.ToString(r["UserName"]), c.Str("username"), StringComparison.OrdinalIgnoreCase) && Convert.ToString(r["Password"]) == c.Str("password"));
            c.Outs["employeeID"] = row == null ? 0 : row["EmployeeID"];
            return row != null;
        }

        // Import/export templates, reference data and quick links (UtilityService API)

        [Op("tempuri.org/ImportExportTemplatesList")]
        static object ImportExportTemplatesList(Call c)
        {
            return Call.Ok(c.Store.Rows("ImportExportTemplates").Select(r => new { ObjectID = r["ObjectID"], TemplateName = r["TemplateName"] }));
        }

        [Op("tempuri.org/ImportExportTemplatesSelect")]
        static object ImportExportTemplatesSelect(Call c)
        {
            return Call.Ok(c.Store.Rows("ImportExportTemplates", "ObjectID = " + c.Int("pImportExportTemplates.ObjectID")));
        }

        [Op("tempuri.org/ImportExportTemplatesSaveList")]
        static object ImportExportTemplatesSaveList(Call c)
        {
            var templates = c.Store.Table("ImportExportTemplates");
            var saved = new List<DataRow>();
            foreach (var t in Items(c.Arg("pImportExportTemplatesList")))
            {
                var row = templates.Select("ObjectID = " + Number(t, "ObjectID")).FirstOrDefault() ?? Add(templates, "ObjectID", c);
                Fill(row, t, "TemplateName", "Template");
                saved.Add(row);
            }
            return Call.Ok(saved);
        }

        [Op("tempuri.org/ReferenceDataSelect")]
        static object ReferenceDataSelect(Call c)
        {
            var types = (int[])c.Arg("pDataType") ?? new int[0];
            return Call.Ok(c.Store.Rows("ReferenceData").Where(r => types.Contains((int)r["DataType"])));
        }

        [Op("tempuri.org/QuicklinkTypeParameterList")]
        static object QuicklinkTypeParameterList(Call c)
        {
            return Call.Ok(c.Store.Rows("QuickLinkTypeParameter", "QuickLinkTypeID = " + c.Int("qltSearchParams.QuickLinkTypeID")));
        }

        static Dictionary<string, object> Link(DataRow link, object parameter, object parameters)
        {
            var d = link.Table.Columns.Cast<DataColumn>().ToDictionary(col => col.ColumnName, col => link[col]);
            d["QuickLinkParameters"] = parameter;
            d["QuickLinkParametersList"] = parameters;
            return d;
        }

        /// <summary>The links of a type, one entry per link and parameter, as the quick link grid reads them.</summary>
        [Op("tempuri.org/QuicklinkList")]
        static object QuicklinkList(Call c)
        {
            return Call.Ok(c.Store.Rows("QuickLink", "QuicklinkTypeID = " + c.Int("qltSearchParams.QuickLinkTypeID"))
                .SelectMany(l => c.Store.Rows("QuickLinkParameter", "QuicklinkID = " + l["QuicklinkID"]).Select(p => Link(l, p, null))));
        }

        /// <summary>Entries with ID 0 are new links (one per link name and parameter); the others change the link and its parameter value.</summary>
        [Op("tempuri.org/QuickLinkSave")]
        static object QuickLinkSave(Call c)
        {
            var links = c.Store.Table("QuickLink");
            var parameters = c.Store.Table("QuickLinkParameter");
            var added = new Dictionary<string, DataRow>(StringComparer.OrdinalIgnoreCase);
            foreach (var l in Items(c.Arg("pLink")))
            {
                int id = Number(l, "QuicklinkID");
                DataRow link = links.Select("QuicklinkID = " + id).FirstOrDefault();
                if (link == null && !added.TryGetValue(Text(l, "QuicklinkName"), out link))
                    added[Text(l, "QuicklinkName")] = link = Add(links, "QuicklinkID", c);
                Fill(link, l, "QuicklinkName", "QuicklinkShortcutKey", "QuicklinkTypeID", "IsInactive", "QuicklinkIcon");
                var p = Shape.Member(l, "QuickLinkParameters");
                if (p == null) continue;
                var value = parameters.Select("QuicklinkID = " + link["QuicklinkID"] + " AND QuickLinkTypeParameterID = " + Number(p, "QuickLinkTypeParameterID")).FirstOrDefault()
                    ?? Add(parameters, "QuicklinkParameterID", c);
                value["QuicklinkID"] = link["QuicklinkID"];
                Fill(value, p, "QuickLinkTypeParameterID", "ParameterName", "Value");
            }
            return Call.Ok(new object[0]);
        }

        /// <summary>The profile with its quick links, each with all its parameter values.</summary>
        [Op("tempuri.org/ProfileQuickLinkDataList")]
        static object ProfileQuickLinkDataList(Call c)
        {
            int profile = c.Int("pSearchParams.ProfileID");
            var links = c.Store.Rows("ProfileQuickLink", "ProfileID = " + profile)
                .SelectMany(pl => c.Store.Rows("QuickLink", "QuicklinkID = " + pl["QuicklinkID"]))
                .Select(l => Link(l, null, c.Store.Rows("QuickLinkParameter", "QuicklinkID = " + l["QuicklinkID"]))).ToList();
            return Call.Ok(new[] { new { ProfileID = profile, QuickLinkList = links } });
        }

        // The sale's activation (frmRequestProgress, frmRequestProgressTMobile): wsMain calls

        [Op("wsMain/EBusinessProcessList")]
        static object EBusinessProcessList(Call c)
        {
            int id = c.Int("EBusinessProcessID");
            return c.Store.CopyWhere("tblEBusinessProcess", id == 0 ? null : "EBusinessProcessID = " + id);
        }

        [Op("wsMain/GetNetworkIntegratePassword")]
        static object GetNetworkIntegratePassword(Call c)
        {
            return c.Store.CopyWhere("tblNetworkIntegDetail", "NetworkID = " + c.Int("NetworkID"));
        }

        [Op("wsMain/GetSupplierSiteCode")]
        static object GetSupplierSiteCode(Call c)
        {
            return c.Store.CopyWhere("tblSupplierSite", "SupplierID = " + c.Int("SupplierID") + " AND SiteID = " + c.Int("SiteID"));
        }

        [Op("wsMain/GetEbusinessProcessAdditionalSettings")]
        static object GetEbusinessProcessAdditionalSettings(Call c)
        {
            return c.Store.CopyWhere("tblEBusinessProcessAdditionalSetting", "EBusinessProcessID = " + c.Int("EbusinessProcessID") + " AND AdditionalSettingID = " + c.Int("AdditionalSettingID"));
        }

        [Op("wsMain/ListCustomerBankAccount")]
        static object ListCustomerBankAccount(Call c)
        {
            return c.Store.CopyWhere("tblCustomerBankAccount", "CustomerID = " + c.Int("CustomerID"));
        }

        /// <summary>The transactions that fit every argument given (0 and "" leave a column out).</summary>
        [Op("wsMain/GetNetworkIntegTransaction")]
        static object GetNetworkIntegTransaction(Call c)
        {
            var ds = new DataSet("NewDataSet");
            var t = c.Store.Table("tblNetworkIntegTransaction").Clone();
            ds.Tables.Add(t);
            var args = new[] { "NetworkTransactionID", "VendorTransactionID", "NetworkID", "TransactionType", "CustomerID", "ConnectionID", "NetworkStatus", "PhoneNumber", "SaleOrderID" }
                .Select(a => new { Column = a == "NetworkTransactionID" ? "NetworkIntegTransactionID" : a, Value = c.Str(a) }).Where(a => a.Value != "" && a.Value != "0").ToList();
            foreach (DataRow r in c.Store.Table("tblNetworkIntegTransaction").Rows)
                if (args.All(a => Convert.ToString(r[a.Column], CultureInfo.InvariantCulture) == a.Value)) t.ImportRow(r);
            return ds;
        }

        /// <summary>Records the rows sent; returns the ID of the last.</summary>
        [Op("wsMain/SaveNetworkIntegTransaction")]
        static object SaveNetworkIntegTransaction(Call c)
        {
            var transactions = c.Store.Table("tblNetworkIntegTransaction");
            int id = 0;
            foreach (DataRow r in ((DataSet)c.Arg("dsChanges")).Tables["tblNetworkIntegTransaction"].Rows)
            {
                var row = Add(transactions, "NetworkIntegTransactionID", c);
                Fill(row, r, r.Table.Columns.Cast<DataColumn>().Select(col => col.ColumnName).Where(transactions.Columns.Contains).ToArray());
                id = (int)row["NetworkIntegTransactionID"];
            }
            return id;
        }

        // The network integration service (NetworkService): a small network that keeps the contracts it is sent

        /// <summary>
        /// Activates the contract's connections on the network (NetworkActivation): a connection with a SIM serial gets the
        /// status the network reports for an activated connection of its type, keeps its number or is given a new one, and
        /// gets a reference; one without stays Incomplete. ErrorCode 8 carries the per-connection statuses.
        /// </summary>
        [Op("tempuri.org/Connect")]
        static object Connect(Call c)
        {
            var contract = c.Arg("contractInfo");
            var networks = c.Store.Rows("NetworkActivation", "NetworkID = " + c.Int("networkID"));
            if (networks.Length == 0) return new { IsError = true, Status = "Unknown network " + c.Int("networkID") };
            var connections = c.Store.Table("NetworkConnection");
            string transaction = Text(contract, "TransactionID");
            foreach (var ci in Items(Shape.Member(contract, "ConnectionInfo")))
            {
                var network = networks.FirstOrDefault(n => Equals(n["ConnectionType"], Text(ci, "ConnectionType"))) ?? networks.First(n => Convert.ToString(n["ConnectionType"]) == "");
                var row = Add(connections, "NetworkConnectionID", c);
                row["TransactionID"] = transaction;
                row["ExternalTransactionID"] = Text(contract, "ExternalTransactionID");
                row["NetworkID"] = network["NetworkID"];
                row["ConnectionID"] = Text(ci, "ConnectionID");
                row["IMEINo"] = Text(ci, "IMEINo");
                bool activated = Text(ci, "SimSerial") != "";
                row["Status"] = activated ? network["ActivatedStatus"] : "Incomplete";
                row["MSISDN"] = Text(ci, "MSISDN") != "" ? Text(ci, "MSISDN") : activated ? "07700900" + ((int)row["NetworkConnectionID"]).ToString("000") : "";
                row["ConnectionReference"] = activated ? network["Name"] + "-" + row["NetworkConnectionID"] : "";
            }
            return Contract(c, transaction);
        }

        /// <summary>The contract as the network holds it: the statuses its connections reached (or a credit vetting's status).</summary>
        [Op("tempuri.org/QueryStatus")]
        static object QueryStatus(Call c)
        {
            return Customer002.Vetting(c.Str("transactionID")) ?? Contract(c, c.Str("transactionID"));
        }

        static object Contract(Call c, string transaction)
        {
            var rows = c.Store.Rows("NetworkConnection", "TransactionID = '" + transaction.Replace("'", "''") + "'");
            if (rows.Length == 0) return new { IsError = true, Status = "No transaction " + transaction };
            var info = rows.Select(r => new { ConnectionID = r["ConnectionID"], MSISDN = r["MSISDN"], IMEINo = r["IMEINo"], Status = r["Status"], ConnectionReference = r["ConnectionReference"] }).ToList();
            return new { IsError = false, ErrorCode = 8, Status = "Processed", BusinessObjectList = new[] { new { TransactionID = transaction, ConnectionReference = info[0].ConnectionReference, ConnectionInfo = info } } };
        }

        /// <summary>Upgrades the number on the network; kept like a contract of one connection.</summary>
        [Op("tempuri.org/Upgrade")]
        static object Upgrade(Call c)
        {
            var upgrade = c.Arg("upgradeInfo");
            var row = Add(c.Store.Table("NetworkConnection"), "NetworkConnectionID", c);
            row["TransactionID"] = Text(upgrade, "TransactionID");
            row["NetworkID"] = c.Int("networkID");
            row["MSISDN"] = Text(upgrade, "Msisdn");
            row["Status"] = "Upgrade";
            return UpgradeReply(c, Text(upgrade, "TransactionID"));
        }

        [Op("tempuri.org/QueryUpgradeStatus")]
        static object QueryUpgradeStatus(Call c)
        {
            return UpgradeReply(c, c.Str("transactionID"));
        }

        static object UpgradeReply(Call c, string transaction)
        {
            var row = c.Store.Rows("NetworkConnection", "TransactionID = '" + transaction.Replace("'", "''") + "'").FirstOrDefault();
            if (row == null) return new { IsError = true, Status = "No transaction " + transaction };
            return new { IsError = false, ErrorCode = 8, Status = "Upgraded", BusinessObjectList = new[] { new { TransactionID = transaction, Msisdn = row["MSISDN"] } } };
        }
    }
}
