// Part of the stand-in business server (see Server.cs): the operations that the desktop client's start calls
// (CalritroDesktop Program.Start; its company comes from Desktop001's CompanyList, its sites from Customer002's
// SiteList, its employee's data from Customer002's GetEmployeeList, its eBusiness processes from Utility006's
// EBusinessProcessList), answered from the store.
using System.Data;

namespace BusinessServer.Ops
{
    static class Desktop
    {
        /// <summary>The system settings as the desktop reads them (tblSystemSetting by SystemSettingID); ID 0 gives all.</summary>
        [Op("wsMain/SystemSettingList")]
        static object SystemSettingList(Call c)
        {
            int id = c.Int("SystemSettingID");
            var table = new DataTable("tblSystemSetting");
            table.Columns.Add("SystemSettingID", typeof(int));
            table.Columns.Add("Description", typeof(string));
            table.Columns.Add("Value", typeof(string));
            foreach (var r in c.Store.Rows("SystemSetting", id == 0 ? null : "ObjectID = " + id))
                table.Rows.Add(r["ObjectID"], r["Description"], r["Value"]);
            var ds = new DataSet("NewDataSet");
            ds.Tables.Add(table);
            return ds;
        }

        [Op("wsMain/DBVersionList")]
        static object DBVersionList(Call c)
        {
            return c.Store.Copy("tblDBVersion");
        }

        /// <summary>The functions (user rights) the employee holds.</summary>
        [Op("wsMain/EmployeeFunctionList")]
        static object EmployeeFunctionList(Call c)
        {
            return c.Store.CopyWhere("tblEmployeeFunction", "EmployeeID = " + c.Int("EmployeeID"));
        }

        /// <summary>The profiles of a user (UserID), or the users of a profile (ProfileID).</summary>
        [Op("tempuri.org/ProfileUserList")]
        static object ProfileUserList(Call c)
        {
            int user = c.Int("pSearchParams.UserID");
            return Call.Ok(c.Store.Rows("ProfileUser", user > 0 ? "UserID = " + user : "ProfileID = " + c.Int("pSearchParams.ProfileID")));
        }

        /// <summary>The products the desktop caches; ID 0 gives all.</summary>
        [Op("wsMain/ProductList")]
        static object ProductList(Call c)
        {
            int id = c.Int("iProductID");
            return c.Store.CopyWhere("tblProduct", id == 0 ? null : "ProductID = " + id);
        }

        /// <summary>The product classes; ID 0 gives all.</summary>
        [Op("wsMain/ProductClassList")]
        static object ProductClassList(Call c)
        {
            int id = c.Int("iProductClassID");
            return c.Store.CopyWhere("tblProductClass", id == 0 ? null : "ProductClassID = " + id);
        }
    }
}
