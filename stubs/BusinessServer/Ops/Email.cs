// Part of the stand-in business server (see Server.cs): the operations the email manager calls (010 Program,
// 011 EmailGenerator/AttachmentGenerator/BasicData, 009 RentalAttachmentGenerator), answered from the store.
using System;
using System.Data;
using System.Linq;

namespace BusinessServer.Ops
{
    static class Email
    {
        // Base data (010 Program.LoadBasicData, 011 BasicData, 009 CompanyDetailAccess)

        [Op("wsMain/GetBaseDataForEmail")]
        static object GetBaseDataForEmail(Call c)
        {
            return c.Store.Copy("tblCompany", "tblSite");
        }

        [Op("wsMain/ChannelList")]
        static object ChannelList(Call c)
        {
            return c.Store.Copy("tblChannel");
        }

        [Op("wsMain/CustomizableReportSiteChannelList")]
        static object CustomizableReportSiteChannelList(Call c)
        {
            int site = c.Int("iSiteID");
            return site == 0 ? c.Store.Copy("tblCustomizableReportSiteChannel") : c.Store.CopyWhere("tblCustomizableReportSiteChannel", "SiteID = " + site);
        }

        [Op("IUtilityService/SystemSettingSearch")]
        static object SystemSettingSearch(Call c)
        {
            var ids = (int[])c.Arg("pSearchParams.SystemSettingID") ?? new int[0];
            return Call.Ok(c.Store.Rows("SystemSetting").Where(r => ids.Length == 0 || ids.Contains(Convert.ToInt32(r["ObjectID"]))));
        }
    }
}
