// Part of the stand-in business server (see Server.cs): the operations that 001's Common and cMail call
// (reference data for the session cache, email templates, the company with its mail settings, the customer a
// mail goes to, delivery methods), answered from the store.
using System;
using System.Linq;

namespace BusinessServer.Ops
{
    static class Desktop001
    {
        // wsReference (SOAPAction http://tempuri.org/GetReferenceData): Common.GetReferenceData
        [Op("GetReferenceData")]
        static object GetReferenceData(Call c)
        {
            var types = ((Array)c.Arg("DataTypes") ?? new int[0]).Cast<object>().Select(Convert.ToInt32).ToArray();
            return Call.Ok(c.Store.Rows("ReferenceData").Where(r => types.Contains((int)r["DataType"])));
        }

        // ExternalUtilityService.asmx (SOAPAction http://tempuri.org/EmailTemplateList): mCommon.GetEmailTemplateList
        [Op("tempuri.org/EmailTemplateList")]
        static object EmailTemplateList(Call c)
        {
            return Call.Ok(c.Store.Rows("EmailTemplate"));
        }

        // wsMain: cMail and the session's company data
        [Op("wsMain/CompanyList")]
        static object CompanyList(Call c)
        {
            return c.Store.Copy("tblCompany");
        }

        [Op("wsMain/CustomerListForEmailing")]
        static object CustomerListForEmailing(Call c)
        {
            return c.Store.CopyWhere("tblCustomer", "CustomerID = " + c.Int("CustomerID"));
        }

        [Op("wsMain/DeliveryMethodsList")]
        static object DeliveryMethodsList(Call c)
        {
            return c.Store.CopyWhere("tblDeliverymethod", "DeliveryMethodID = " + c.Int("DeliveryMethodID"));
        }
    }
}
