// Part of the stand-in business server (see Server.cs): the operations that the desktop client's start calls
// (CalritroDesktop Program.Start; its company comes from Desktop001's CompanyList, its sites from Customer002's
// SiteList), answered from the store.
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
    }
}
