// Part of the stand-in business server (see Server.cs): the operations that the desktop client's start calls
// (CalritroDesktop Program.Start; its company comes from Desktop001's CompanyList) and 001's email dialog
// (frmCustomizableEmailSend through mCommon.GetEmailTemplateList), answered from the store.
using System.Data;
using System.Linq;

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

        /// <summary>The ASMX external utility service of the desktop: the email templates of every application.</summary>
        [Op("tempuri.org/EmailTemplateList")]
        static object EmailTemplateList(Call c)
        {
            return Call.Ok(c.Store.Rows("EmailTemplate").Concat(c.Store.Rows("DesktopEmailTemplate")));
        }
    }
}
