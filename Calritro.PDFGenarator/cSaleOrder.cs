/*
 * Plain data classes with no behaviour that hold what a welcome letter is built from: one
 * customer, a list of connections, and for each connection its own template made of numbered
 * pages. Every tariff, cost, count and date value is kept as a string, so any parsing or
 * formatting happens outside these classes.
 */
using System.Collections.Generic;

namespace Calritro.PDFGenarator
{
    /// <summary>
    /// The sale order a welcome letter is made for: its customer and one entry per connection.
    /// </summary>
    public class cSaleOrder
    {
        public cCustomer Customer { get; set; }
        /// <summary>
        /// This list has no initializer, so it stays null until assigned; check for null before
        /// iterating it.
        /// </summary>
        public List<cConnectionDetails> ConnectionDetails { get; set; }
    }

    public class cCustomer
    {
        public string CustomerName { get; set; }
        public string AddressLine_1 { get; set; }
        public string AddressLine_2 { get; set; }
        public string AddressLine_3 { get; set; }
        public string City { get; set; }
        public string PostCode { get; set; }
        public string MobileNumber { get; set; }
        public string SaleOrderReference { get; set; }
        public string Phrase { get; set; }
    }

    public class cConnectionDetails
    {
        public string TariffName { get; set; }
        public string MonthlyCost { get; set; }
        public string NumberOfMinutes { get; set; }
        public string NumberOFTexts { get; set; }
        public string NumberOfData { get; set; }
        public string ContractDuration { get; set; }
        public string RolloverMonths { get; set; }
        public string ContractStartDate { get; set; }
        public string HandSet { get; set; }
        /// <summary>
        /// The order reference is stored here and on the customer, and nothing in these classes
        /// keeps the two equal.
        /// </summary>
        public string SaleOrderReference { get; set; }
        public string PhoneNumber { get; set; }
        /// <summary>
        /// Each connection carries its own template, so one order can use different letters for
        /// different connections.
        /// </summary>
        public cTemplate WelcomeLetterTemplate { get; set; }
    }

    /// <summary>
    /// A welcome-letter template: its header and its pages in order.
    /// </summary>
    public class cTemplate
    {
        public cTemplateHeader TemplateHeader { get; set; }
        /// <summary>
        /// This list starts empty, so a template with no pages can be iterated without a null
        /// check; nothing here sorts the pages by PageNumber.
        /// </summary>
        public List<cTemplateDetails> TemplateDetails { get; set; } = new List<cTemplateDetails>();
    }

    public class cTemplateHeader
    {
        public bool bDefault { get; set; }
        public string Name { get; set; }
    }

    public class cTemplateDetails
    {
        public int PageNumber { get; set; }
        public string TemplateContent { get; set; }
    }
}
