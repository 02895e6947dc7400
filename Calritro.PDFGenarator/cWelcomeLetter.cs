/*
 * Wraps welcome-letter stored procedures for a sale order on top of the cData base class. Every
 * method follows the same sequence on the base class's shared command state: clear parameters, add
 * parameters, set the stored procedure name, then call ExecuteSelect. Calls on one instance must
 * therefore not interleave. The two detail loaders each run three procedures and merge the results
 * into one DataSet, and the save method issues one insert call per template row.
 */
using System;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Windows.Forms;


namespace Calritro.PDFGenarator
{
     public class cWelcomeLetter : cData
    {
        /// <summary>
        /// Keeps its own copy of the connection string that is also handed to the base constructor.
        /// </summary>
        private string mstrConnectionString = "";

        public cWelcomeLetter()
        {
        }

        public cWelcomeLetter(string sConnectionString) : base(sConnectionString)
        {
            mstrConnectionString = sConnectionString;
        }

        public DataSet ListWelcomeLetterRulesForSaleOrder(int SiteID)
        {
            // Clears first so parameters from any earlier call on this instance are not sent with
            // this procedure.
            ClearParameters();
            AddParameter(SqlCommandType.Select, "@SiteID", SiteID);

            AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "ListWelcomeLetterRulesForSaleOrder");

            DataSet ds = ExecuteSelect("tblWelcomeLetterTemplateRule");
            return ds;
        }

        public DataSet GetWelcomeLetterTemplatesSaleOrder(int SaleOrderID)
        {
            ClearParameters();
            AddParameter(SqlCommandType.Select, "@SaleOrderID", SaleOrderID);

            AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "GetWelcomeLetterTemplatesSaleOrder");

            DataSet ds = ExecuteSelect("tblSaleOrderTemplate");
            return ds;
        }

        public void SaveWelcomeLetterTemplatesSaleOrder(DataSet dsWelcomeLetterTemplates)
        {
            // Takes the sale order ID from the first row of tblSaleOrder, so that table must exist
            // with at least one row and a numeric SaleOrderID, or this throws before anything is
            // saved.
            int intSaleOrderID = int.Parse(dsWelcomeLetterTemplates.Tables["tblSaleOrder"].Rows[0]["SaleOrderID"].ToString());

            // When the template table is missing or empty, nothing is inserted and the method
            // returns quietly.
            if (dsWelcomeLetterTemplates.Tables.Contains("tblSaleOrderTemplate") && dsWelcomeLetterTemplates.Tables["tblSaleOrderTemplate"].Rows.Count > 0)
            {
                foreach (DataRow Item in dsWelcomeLetterTemplates.Tables["tblSaleOrderTemplate"].Rows)
                {
                    ClearParameters(true);
                    // The row's Description column is sent as the @PhoneNumber parameter.
                    string strPhoneNumber = Item["Description"].ToString();
                    // CustomizableReportTemplateID must parse as an int; a non-numeric value
                    // throws mid-loop, leaving earlier rows already inserted.
                    int intCustomizableReportTemplateID = int.Parse(Item["CustomizableReportTemplateID"].ToString());

                    AddParameter(SqlCommandType.Select, "@SaleOrderID", intSaleOrderID);
                    AddParameter(SqlCommandType.Select, "@PhoneNumber", strPhoneNumber);
                    AddParameter(SqlCommandType.Select, "@WelcomeLetterTemplateID", intCustomizableReportTemplateID);

                    AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "SaleOrderTemplateInsert");

                    // The insert runs through ExecuteSelect, and the returned DataSet is
                    // discarded.
                    ExecuteSelect("tblSaleOrderTemplate");
                }
            }
        }

        #region PDFGenerater


        /// <summary>
        /// Three separate round trips fill one DataSet: customer details first, then connection
        /// details and template details merged into it.
        /// </summary>
        public DataSet GetSaleOrderDetails(string SaleOrderID)
        {
            ClearParameters();
            AddParameter(SqlCommandType.Select, "@SaleOrderID", SaleOrderID);
            AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "LoadWelcomeLetterCustomerDetails");
            DataSet dsWelcomeLetterDetails = ExecuteSelect("tblWelcomeLetterCustomerDetails");
            // Resetting between each pair of calls stops @SaleOrderID being added twice to the
            // next procedure.
            ClearParameters();

            AddParameter(SqlCommandType.Select, "@SaleOrderID", SaleOrderID);
            AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "LoadWelcomeLetterConnectionDetails");
            // Merge adds the connection-details result into the customer-details DataSet, so the
            // caller gets both in a single object.
            dsWelcomeLetterDetails.Merge(ExecuteSelect("tblWelcomeLetterConnectionDetails"));
            ClearParameters();

            AddParameter(SqlCommandType.Select, "@SaleOrderID", SaleOrderID);
            AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "LoadWelcomeLetterTemplateDetails");
            dsWelcomeLetterDetails.Merge(ExecuteSelect("tblWelcomeLetterTemplateDetails"));
            ClearParameters();

            return dsWelcomeLetterDetails;
        }

        public DataSet GetSaleOrderDetailsByID(string SaleOrderID, int welcomeLetterID)
        {
            ClearParameters();
            AddParameter(SqlCommandType.Select, "@SaleOrderID", SaleOrderID);
            AddParameter(SqlCommandType.Select, "@TemplateID", welcomeLetterID);
            AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "LoadWelcomeLetterCustomerDetailsByID");
            DataSet dsWelcomeLetterDetails = ExecuteSelect("tblWelcomeLetterCustomerDetails");
            ClearParameters();

            AddParameter(SqlCommandType.Select, "@SaleOrderID", SaleOrderID);
            AddParameter(SqlCommandType.Select, "@TemplateID", welcomeLetterID);
            AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "LoadWelcomeLetterConnectionDetailsID");
            dsWelcomeLetterDetails.Merge(ExecuteSelect("tblWelcomeLetterConnectionDetails"));
            ClearParameters();

            AddParameter(SqlCommandType.Select, "@SaleOrderID", SaleOrderID);
            AddParameter(SqlCommandType.Select, "@TemplateID", welcomeLetterID);
            AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "LoadWelcomeLetterTemplateDetailsID");
            dsWelcomeLetterDetails.Merge(ExecuteSelect("tblWelcomeLetterTemplateDetails"));
            // The final clear leaves the parameter list empty for whatever call uses this instance
            // next.
            ClearParameters();

            return dsWelcomeLetterDetails;
        }

        #endregion
    }
}
