/*
 * Reads and saves address records through stored procedures, using helpers inherited from cData.
 * Each method registers a command text and its parameters against a SqlCommandType, then calls
 * ExecuteSelect or ExecuteUpdate with the name of the result table. Select methods pass fixed
 * values. Save methods instead pass the DataTable column each parameter reads from, and use the
 * first row's RowState to choose which id to return. Some methods call ClearParameters first and
 * others do not. The transactional overloads take the caller's SqlTransaction and SqlConnection by
 * ref.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Data;
using System.Data.SqlClient;


namespace Calritro.PDFGenarator
{
    /// <summary>
    /// All the database transaction for the address 
    /// object are to be done using this crator.
    /// </summary>
    public class cAddress : cData
    {
        public cAddress() { }

        public cAddress(string sConnectionString) : base(sConnectionString) { }

        /// <summary>
        /// Returns a list with one address in it
        /// </summary>
        /// <returns>
        /// DataSet containing a table tblAddress
        /// </returns>
        public DataSet GetAddress(int AddressID)
        {
            // No ClearParameters call comes first here. AddressList is shared with
            // GetSaleOrderDeliveryAddress, GetAddressBySite, GetAddress(int, int) and List, and
            // each of them selects rows by a different parameter.
            this.AddParameter(SqlCommandType.Select, "@AddressID", AddressID);

            this.AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "AddressList");

            return this.ExecuteSelect("tblAddress");
        }
        /// <summary>
        /// Returns a list with Sales order delivery   address in it
        /// </summary>
        /// <returns>
        /// DataSet containing a table tblAddressbyObjectType
        /// </returns>
        public DataSet GetSaleOrderDeliveryAddress(int SaleOrderID)
        {
            this.AddParameter(SqlCommandType.Select, "@SaleOrderID", SaleOrderID);

            this.AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "AddressList");
            
            // This uses the same AddressList procedure, selected by @SaleOrderID, but names the
            // result tblAddressbyObjectType to match the AddressByObjectTypeList methods.
            return this.ExecuteSelect("tblAddressbyObjectType");
        }
        public DataSet GetAddressIDList(int CustomerID)
        {
            this.AddParameter(SqlCommandType.Select, "@CustomerID", CustomerID);

            this.AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "AddressIDList");

            return this.ExecuteSelect("tblAddressIDList");
        }
        public DataSet GetAddressBySite(int SiteID)
        {
            AddParameter(SqlCommandType.Select, "@SiteID", SiteID);
            AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "AddressList");
            DataSet ds = ExecuteSelect("tblAddress");
            // Here ClearParameters is called after the select rather than before it, as
            // SiteAddressList does.
            ClearParameters();
            return ds;
        }
        public DataSet SiteAddressList(int SiteID)
        {
            ClearParameters();
            // This clears first, then reads the SiteAddressList procedure into tblSiteAddress, the
            // same table name that SaveSiteAddress writes back.
            AddParameter(SqlCommandType.Select, "@SiteID", SiteID);
            AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "SiteAddressList");
            return this.ExecuteSelect("tblSiteAddress");
        }
        /// <summary>
        /// Returns a Address specified by AddressID
        /// </summary>
        /// <returns>
        /// DataSet with an addresstable.
        /// </returns>
        public DataSet GetAddress(int ObjectTypeID, int AddressID)
        {
            ClearParameters();
            
            AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "AddressList");

            AddParameter(SqlCommandType.Select, "@ObjectTypeID", ObjectTypeID);
           
                AddParameter(SqlCommandType.Select, "@AddressID", AddressID);
            
            

            DataSet ds = this.ExecuteSelect("tblAddress");

            
            // AddressID becomes the table's primary key with AutoIncrement on, so new rows added
            // to the returned table get a generated AddressID and can be looked up with Rows.Find.
            // The first table must have an AddressID column, otherwise PKey[0] is null and the
            // next line throws.
            DataColumn[] PKey = new DataColumn[1];
            PKey[0] = ds.Tables[0].Columns["AddressID"];
            PKey[0].AutoIncrement = true;
            ds.Tables[0].PrimaryKey = PKey;

            return ds;
        }
        /// <summary>
        /// Saves the contents of a address dataset
        /// </summary>
        /// <param name="dsAddress">A address dataset</param>
        /// <returns>
        /// the address id 
        /// </returns>
        public int SaveAddress(DataSet dsAddress)
        {
            // Returns an id for the first row of tblAddress. A new row gives the value of the
            // @Identity output parameter, a deleted row gives -1, and any other row gives its
            // AddressID column.
            bool bInsert = false;
            bool bDelete = false;
            int iAddressID = -1;

            // These local aliases keep the registration calls short. Combining them with | hands
            // one parameter to several commands at once.
            SqlCommandType Insert = SqlCommandType.Insert;
            SqlCommandType Update = SqlCommandType.Update;
            SqlCommandType Delete = SqlCommandType.Delete;
            
            try
            {
                   AddCommandText(Insert, CommandType.StoredProcedure, "AddressInsert");
                   AddCommandText(Update, CommandType.StoredProcedure, "AddressUpdate");
                   AddCommandText(Delete, CommandType.StoredProcedure, "AddressDelete");

                   // In these save calls, the second argument names the tblAddress column the
                   // parameter takes its value from; it is not a value itself. @AddressID goes to
                   // the update and delete commands, and the insert command gets none.
                   AddParameter(Update | Delete, "@AddressID", "AddressID");

                   AddParameter(Insert | Update, "@AddressLine1", "AddressLine1");
                   AddParameter(Insert | Update, "@AddressLine2", "AddressLine2");
                   AddParameter(Insert | Update, "@AddressLine3", "AddressLine3");
                   AddParameter(Insert | Update, "@AddressLine4", "AddressLine4");
                   AddParameter(Insert | Update, "@AddressLine5", "AddressLine5");
                   AddParameter(Insert | Update, "@City", "City");
                   AddParameter(Insert | Update, "@State", "State");
                   AddParameter(Insert | Update, "@PostCode", "PostCode");
                   AddParameter(Insert | Update, "@CountryID", "CountryID");
                   AddParameter(Insert | Update, "@ObjectTypeID", "ObjectTypeID");
                   AddParameter(Insert | Update, "@AddressTypeID", "AddressTypeID");
                   AddParameter(Insert | Update, "@ContactID", "ContactID");
                   AddParameter(Insert | Update, "@bDefault", "bDefault");
                   AddParameter(Insert | Update, "@iPremisesTypeID", "PremisesTypeID");
                   AddParameter(Insert, "@InsertedEmployeeID", "InsertedEmployeeID");
                   AddParameter(Update, "@UpdatedEmployeeID", "UpdatedEmployeeID");
                   AddParameter(Insert | Update, "@Cv2AvsCheckResultID", "Cv2AvsCheckResultID");
                   AddParameter(Insert | Update, "@bUsedForCreditCheck", "bUsedForCreditCheck");
                   AddParameter(Insert | Update, "@ConsigneeName", "ConsigneeName");
                      
                   // Only Rows[0] decides the branch. tblAddress must exist and hold at least one
                   // row, or indexing throws before any command runs. Example: a row created with
                   // NewRow and added gives Added and sets bInsert, while a loaded row removed
                   // with Delete() gives Deleted and sets bDelete.
                   if (dsAddress.Tables["tblAddress"].Rows[0].RowState == DataRowState.Added)
                   {
                        bInsert = true; 
                   }

                   if (dsAddress.Tables["tblAddress"].Rows[0].RowState == DataRowState.Deleted)
                   {
                       bDelete = true; 
                   }

                   if (bInsert)
                   {
                       // @Identity is registered only when the first row is new, because after the
                       // insert it is the only place the fresh id can be read from.
                       AddParameter(Insert, "@Identity", DbType.Int32, ParameterDirection.Output);    
                   }

                   AddParameter(Update, "@Original_LastUpdate", "LastUpdated");
                
                   // The DataSet returned by ExecuteUpdate replaces dsAddress, and the non-insert
                   // id below is read from that returned set.
                   dsAddress = this.ExecuteUpdate(dsAddress, "tblAddress");

                   if (bInsert)
                   {
                       iAddressID = (int)(this.GetParameter(Insert, "@Identity")).Value; 
                   }
                   else
                   {
                       if (bDelete)
                       {
                           // A deleted row's current values cannot be read, because DataRow throws
                           // DeletedRowInaccessibleException, so -1 is returned instead of reading
                           // AddressID.
                           iAddressID = -1; 
                       }
                       else
                       {
                           // For a modified or unchanged first row, the id comes from the row
                           // itself. The cast needs AddressID to hold a non-null int.
                           iAddressID = (int)dsAddress.Tables["tblAddress"].Rows[0]["AddressID"]; 
                       }
                   }

                return iAddressID;
            }
            catch (DBConcurrencyException dbEx)
            {
                throw dbEx;
            }
            catch (Exception ex)
            {
                throw ex;
            }
        }
        public int SaveAddress(DataSet dsAddress, ref SqlTransaction st, ref SqlConnection sc,
                                                         ref bool IsError)
        {
            bool bInsert = false;
            bool bDelete = false;
            int iAddressID = -1;

            SqlCommandType Insert = SqlCommandType.Insert;
            SqlCommandType Update = SqlCommandType.Update;
            SqlCommandType Delete = SqlCommandType.Delete;

            try
            {
                AddCommandText(Insert, CommandType.StoredProcedure, "AddressInsert");
                AddCommandText(Update, CommandType.StoredProcedure, "AddressUpdate");
                AddCommandText(Delete, CommandType.StoredProcedure, "AddressDelete");

                AddParameter(Update | Delete, "@AddressID", "AddressID");

                AddParameter(Insert | Update, "@AddressLine1", "AddressLine1");
                AddParameter(Insert | Update, "@AddressLine2", "AddressLine2");
                AddParameter(Insert | Update, "@AddressLine3", "AddressLine3");
                AddParameter(Insert | Update, "@AddressLine4", "AddressLine4");
                AddParameter(Insert | Update, "@AddressLine5", "AddressLine5");
                AddParameter(Insert | Update, "@City", "City");
                AddParameter(Insert | Update, "@State", "State");
                AddParameter(Insert | Update, "@PostCode", "PostCode");
                AddParameter(Insert | Update, "@CountryID", "CountryID");
                AddParameter(Insert | Update, "@ObjectTypeID", "ObjectTypeID");
                AddParameter(Insert | Update, "@AddressTypeID", "AddressTypeID");
                AddParameter(Insert | Update, "@ContactID", "ContactID");
                AddParameter(Insert | Update, "@bDefault", "bDefault");
                AddParameter(Insert, "@InsertedEmployeeID", "InsertedEmployeeID");
                AddParameter(Update, "@UpdatedEmployeeID", "UpdatedEmployeeID");
                AddParameter(Insert | Update, "@Cv2AvsCheckResultID", "Cv2AvsCheckResultID");
                AddParameter(Insert | Update, "@bUsedForCreditCheck", "bUsedForCreditCheck");
                AddParameter(Insert | Update, "@ConsigneeName", "ConsigneeName");

                if (dsAddress.Tables["tblAddress"].Rows[0].RowState == DataRowState.Added)
                {
                    bInsert = true;
                }

                if (dsAddress.Tables["tblAddress"].Rows[0].RowState == DataRowState.Deleted)
                {
                    bDelete = true;
                }

                if (bInsert)
                {
                    AddParameter(Insert, "@Identity", DbType.Int32, ParameterDirection.Output);
                }

                AddParameter(Update, "@Original_LastUpdate", "LastUpdated");

                // st and sc are passed by ref, so any transaction or connection that ExecuteUpdate
                // assigns is visible to the caller afterwards.
                dsAddress = this.ExecuteUpdate(dsAddress, "tblAddress",
                   ref st, ref sc);

                if (bInsert)
                {
                    iAddressID = (int)(this.GetParameter(Insert, "@Identity")).Value;
                }
                else
                {
                    if (bDelete)
                    {
                        iAddressID = -1;
                    }
                    else
                    {
                        iAddressID = (int)dsAddress.Tables["tblAddress"].Rows[0]["AddressID"];
                    }
                }
                // IsError is set to false only after the id has been worked out. Any exception
                // before this point reaches the catch blocks, which set it to true.
                IsError = false;
                return iAddressID;
            }
            catch (DBConcurrencyException dbEx)
            {
                IsError = true;
                throw dbEx;
            }
            catch (Exception ex)
            {
                IsError = true;
                throw ex;
            }
        }
        /// <summary>
        /// Deletes by id through its own SqlCommand rather than the registered command set, and
        /// sends the employee id too. It returns true once ExecuteNonQuery completes; any failure
        /// surfaces as an exception, so false is never returned.
        /// </summary>
        public bool DeleteAddress(int addressID, int employeeID)
        {
            try
            {
                using (SqlCommand cmd = new SqlCommand("AddressDelete"))
                {
                    cmd.CommandType = CommandType.StoredProcedure;
                    cmd.Parameters.Add(this.NewParameter("@AddressID", addressID));
                    cmd.Parameters.Add(this.NewParameter("@EmployeeID", employeeID));
                    
                    this.ExecuteNonQuery(cmd);
                }
                return true;
            }
            catch (DBConcurrencyException dbEx)
            {
                throw dbEx;
            }
            catch (Exception ex)
            {
                throw ex;
            }
        }

        /// <summary>
        /// Saves the contents of a address dataset
        /// </summary>
        /// <param name="dsAddress">A address dataset</param>
        /// <param name="ObjectType">The owner object type</param>
        /// <returns>
        /// the address id 
        /// </returns>
        public int SaveAddress(DataSet dsAddress, string ObjectType)
        {
            // This variant sets @ObjectTypeID from ObjectType for every row instead of reading the
            // ObjectTypeID column. It registers neither @bDefault nor @iPremisesTypeID.
            bool bInsert = false;
            bool bDelete = false;
            int iAddressID = -1;
            int iObjectTypeID;
            SqlCommandType Insert = SqlCommandType.Insert;
            SqlCommandType Update = SqlCommandType.Update;
            SqlCommandType Delete = SqlCommandType.Delete;

            try
            {

                  // The comparison is ordinal and case-sensitive. Example: "COMPANY" gives 10,
                  // while "Company", null or any other text gives -1.
                  if (ObjectType== "COMPANY")
                        iObjectTypeID = 10;
                  else
                  iObjectTypeID=-1;

                AddCommandText(Insert, CommandType.StoredProcedure, "AddressInsert");
                AddCommandText(Update, CommandType.StoredProcedure, "AddressUpdate");
                AddCommandText(Delete, CommandType.StoredProcedure, "AddressDelete");

                AddParameter(Update | Delete, "@AddressID", "AddressID");

                AddParameter(Insert | Update, "@AddressLine1", "AddressLine1");
                AddParameter(Insert | Update, "@AddressLine2", "AddressLine2");
                AddParameter(Insert | Update, "@AddressLine3", "AddressLine3");
                AddParameter(Insert | Update, "@AddressLine4", "AddressLine4");
                AddParameter(Insert | Update, "@AddressLine5", "AddressLine5");
                AddParameter(Insert | Update, "@City", "City");
                AddParameter(Insert | Update, "@State", "State");
                AddParameter(Insert | Update, "@PostCode", "PostCode");
                AddParameter(Insert | Update, "@CountryID", "CountryID");
                // This uses the value overload of AddParameter, the one the select methods use, so
                // iObjectTypeID is sent as a fixed value rather than read from the DataTable.
                AddParameter(Insert | Update, "@ObjectTypeID", iObjectTypeID);
                AddParameter(Insert | Update, "@AddressTypeID", "AddressTypeID");
                AddParameter(Insert | Update, "@ContactID", "ContactID");
                AddParameter(Insert, "@InsertedEmployeeID", "InsertedEmployeeID");
                AddParameter(Update, "@UpdatedEmployeeID", "UpdatedEmployeeID");
                AddParameter(Insert | Update, "@Cv2AvsCheckResultID", "Cv2AvsCheckResultID");
                AddParameter(Insert | Update, "@bUsedForCreditCheck", "bUsedForCreditCheck");
                AddParameter(Insert | Update, "@ConsigneeName", "ConsigneeName");

                if (dsAddress.Tables["tblAddress"].Rows[0].RowState == DataRowState.Added)
                {
                    bInsert = true;
                }

                if (dsAddress.Tables["tblAddress"].Rows[0].RowState == DataRowState.Deleted)
                {
                    bDelete = true;
                }

                if (bInsert)
                {
                    AddParameter(Insert, "@Identity", DbType.Int32, ParameterDirection.Output);
                }

                AddParameter(Update, "@Original_LastUpdate", "LastUpdated");

                dsAddress = this.ExecuteUpdate(dsAddress, "tblAddress");

                if (bInsert)
                {
                    iAddressID = (int)(this.GetParameter(Insert, "@Identity")).Value;
                }
                else
                {
                    if (bDelete)
                    {
                        iAddressID = -1;
                    }
                    else
                    {
                        iAddressID = (int)dsAddress.Tables["tblAddress"].Rows[0]["AddressID"];
                    }
                }

                return iAddressID;
            }
            catch (DBConcurrencyException dbEx)
            {
                throw dbEx;
            }
            catch (Exception ex)
            {
                throw ex;
            }
        }
        /// <summary>
        /// Saves the contents of a address dataset
        /// transactionally
        /// </summary>
        /// <param name="dsAddress">A address dataset</param>
        /// <param name="st">A database transaction object</param>
        /// <param name="sc">A database connection </param>
        /// <returns>
        /// the address id 
        /// </returns>
        public int SaveAddress(DataSet dsAddress, ref SqlTransaction st, ref SqlConnection sc)
        {
            bool bInsert = false;
            bool bDelete = false;
            int iAddressID = -1;

            SqlCommandType Insert = SqlCommandType.Insert;
            SqlCommandType Update = SqlCommandType.Update;
            SqlCommandType Delete = SqlCommandType.Delete;

            try
            {
                AddCommandText(Insert, CommandType.StoredProcedure, "AddressInsert");
                AddCommandText(Update, CommandType.StoredProcedure, "AddressUpdate");
                AddCommandText(Delete, CommandType.StoredProcedure, "AddressDelete");

                // Unlike the other SaveAddress overloads, this one calls ClearParameters, after
                // the three command texts are registered and before the first parameter.
                ClearParameters();
                AddParameter(Update | Delete, "@AddressID", "AddressID");

                AddParameter(Insert | Update, "@AddressLine1", "AddressLine1");
                AddParameter(Insert | Update, "@AddressLine2", "AddressLine2");
                AddParameter(Insert | Update, "@AddressLine3", "AddressLine3");
                AddParameter(Insert | Update, "@AddressLine4", "AddressLine4");
                AddParameter(Insert | Update, "@AddressLine5", "AddressLine5");
                AddParameter(Insert | Update, "@City", "City");
                AddParameter(Insert | Update, "@State", "State");
                AddParameter(Insert | Update, "@PostCode", "PostCode");
                AddParameter(Insert | Update, "@CountryID", "CountryID");
                AddParameter(Insert | Update, "@ContactID", "ContactID");
                AddParameter(Insert | Update, "@bDefault", "bDefault");
                AddParameter(Insert | Update, "@iPremisesTypeID", "PremisesTypeID");
                AddParameter(Insert | Update, "@AddressTypeID", "AddressTypeID");
                // The parameter set matches SaveAddress(DataSet), including @bDefault and
                // @iPremisesTypeID, only in a different order.
                AddParameter(Insert | Update, "@ObjectTypeID", "ObjectTypeID");
                AddParameter(Insert, "@InsertedEmployeeID", "InsertedEmployeeID");
                AddParameter(Update, "@UpdatedEmployeeID", "UpdatedEmployeeID");
                AddParameter(Insert | Update, "@Cv2AvsCheckResultID", "Cv2AvsCheckResultID");
                AddParameter(Insert | Update, "@bUsedForCreditCheck", "bUsedForCreditCheck");
                AddParameter(Insert | Update, "@ConsigneeName", "ConsigneeName");

                if (dsAddress.Tables["tblAddress"].Rows[0].RowState == DataRowState.Added)
                {
                    bInsert = true;
                }

                if (dsAddress.Tables["tblAddress"].Rows[0].RowState == DataRowState.Deleted)
                {
                    bDelete = true;
                }

                if (bInsert)
                {
                    AddParameter(Insert, "@Identity", DbType.Int32, ParameterDirection.Output);
                }

                AddParameter(Update, "@Original_LastUpdate", "LastUpdated");

                // The update runs on the caller's transaction and connection. Nothing here commits
                // or rolls back, so that is left to the caller.
                dsAddress = this.ExecuteUpdate(dsAddress, "tblAddress",
                   ref st, ref sc);

                if (bInsert)
                {
                    iAddressID = (int)(this.GetParameter(Insert, "@Identity")).Value;
                }
                else
                {
                    if (bDelete)
                    {
                        iAddressID = -1;
                    }
                    else
                    {
                        iAddressID = (int)dsAddress.Tables["tblAddress"].Rows[0]["AddressID"];
                    }
                }

                return iAddressID;
            }
            catch (DBConcurrencyException dbEx)
            {
                throw dbEx;
            }
            catch (Exception ex)
            {
                throw ex;
            }
        }
        /// <summary>
        /// Saves the contents of a siteaddr  dataset
        /// transactionally
        /// </summary>
        /// <param name="dsChanges">A siteaddr  dataset</param>
        /// <param name="st">A database transaction object</param>
        /// <param name="sc">A database connection </param>
        /// <returns>
        /// dataset 
        /// </returns>
        public DataSet SaveSiteAddress(DataSet dsChanges, ref SqlTransaction st, ref SqlConnection sc)
        {
            // Only insert and delete commands are registered for tblSiteAddress; no update command
            // is given. The DataSet that ExecuteUpdate returns is handed back unchanged.
            SqlCommandType Insert = SqlCommandType.Insert;
            SqlCommandType Update = SqlCommandType.Update;
            SqlCommandType Delete = SqlCommandType.Delete;

            try
            {
                AddCommandText(Insert, CommandType.StoredProcedure, "SiteAddressInsert");
                AddCommandText(Delete, CommandType.StoredProcedure, "SiteAddressDelete");
                ClearParameters();

                // SiteID, AddressID and CreatedEmployeeID feed the insert, while the delete needs
                // only the SiteAddressID column.
                AddParameter(Insert, "@SiteID", "SiteID");
                AddParameter(Insert, "@AddressID", "AddressID");
                AddParameter(Insert, "@CreatedEmployeeID", "CreatedEmployeeID");
                AddParameter(Delete, "@SiteAddressID", "SiteAddressID");

                dsChanges = this.ExecuteUpdate(dsChanges, "tblSiteAddress",
                   ref st, ref sc);

                return dsChanges;

            }
            catch (DBConcurrencyException dbEx)
            {
                throw dbEx;
            }
            catch (Exception ex)
            {
                throw ex;
            }
        }
        public DataSet AddressByObjectTypeList(int iObjectTypeID, int iOwnerID)
        {
            try
            {
                ClearParameters();

                AddParameter(SqlCommandType.Select, "@ObjectTypeID", iObjectTypeID);
                AddParameter(SqlCommandType.Select, "@OwnerID", iOwnerID);
                AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "AddressByObjectTypeList");

                DataSet ds = this.ExecuteSelect("tblAddressbyObjectType");

                return ds;
            }

            catch (Exception ex)
            {
                throw ex;
            }

        }

        public DataSet AddressByObjectTypeList(int iObjectTypeID, int iOwnerID, bool bStatus)
        {
            try
            {
                ClearParameters();

                AddParameter(SqlCommandType.Select, "@ObjectTypeID", iObjectTypeID);
                AddParameter(SqlCommandType.Select, "@OwnerID", iOwnerID);
                // The bool status is sent as @bactive, which the two-argument overload leaves out
                // entirely.
                AddParameter(SqlCommandType.Select, "@bactive", bStatus);

                AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "AddressByObjectTypeList");

                DataSet ds = this.ExecuteSelect("tblAddressbyObjectType");

                return ds;
            }

            catch (Exception ex)
            {
                throw ex;
            }

        }
        /// <summary>
        /// Returns a list with default address in it
        /// </summary>
        /// <returns>
        /// DataSet containing a table tblAddressbyObjectType
        /// </returns>
        public DataSet DefaultAddressList(int iObjectTypeID, int iOwnerID)
        {
            try
            {
                ClearParameters();

                AddParameter(SqlCommandType.Select, "@ObjectTypeID", iObjectTypeID);
                AddParameter(SqlCommandType.Select, "@OwnerID", iOwnerID);
                // Passing true for @bDefault is what makes this a default-address list; otherwise
                // it matches AddressByObjectTypeList(int, int).
                AddParameter(SqlCommandType.Select, "@bDefault", true );
                AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "AddressByObjectTypeList");

                DataSet ds = this.ExecuteSelect("tblAddressbyObjectType");

                return ds;
            }

            catch (Exception ex)
            {
                throw ex;
            }

        }
        /// <summary>
        /// Adds the channel and sale order to the owner lookup and calls its own procedure, yet
        /// keeps the tblAddressbyObjectType result name.
        /// </summary>
        public DataSet AddressByObjectTypeListForSale(int iObjectTypeID, int iOwnerID,int iChannelID,int iSaleOrderID)
        {
            try
            {
                ClearParameters();

                AddParameter(SqlCommandType.Select, "@ObjectTypeID", iObjectTypeID);
                AddParameter(SqlCommandType.Select, "@OwnerID", iOwnerID);
                AddParameter(SqlCommandType.Select, "@ChannelID", iChannelID);
                AddParameter(SqlCommandType.Select, "@SaleOrderID", iSaleOrderID);

                AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "AddressByObjectTypeListForSale");

                DataSet ds = this.ExecuteSelect("tblAddressbyObjectType");

                return ds;
            }

            catch (Exception ex)
            {
                throw ex;
            }

        }
        
        public DataSet AddressByObjectTypeListforSynchronizing(string DealerCode, int iObjectTypeID, int ProductsTobesyncronizedID)
        {
            try
            {
                ClearParameters();

                // Keeps the tblAddressbyObjectType result name as well, so callers can read the
                // result like the other object-type lists, even though the selection here is by
                // dealer code and sync id.
                AddParameter(SqlCommandType.Select, "@ObjectTypeID", iObjectTypeID);
                AddParameter(SqlCommandType.Select, "@ProductsTobesyncronizedID", ProductsTobesyncronizedID);
                AddParameter(SqlCommandType.Select, "@DealerCode", DealerCode);
                AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "AddressByObjectTypeListForSynchronizing");

                DataSet ds = this.ExecuteSelect("tblAddressbyObjectType");

                return ds;
            }

            catch (Exception ex)
            {
                throw ex;
            }
        }
        public DataSet List(int iContactID, bool bDefault)
        {
            try
            {
                // No ClearParameters call comes first. With @ContactID and @bDefault, this selects
                // from the same AddressList procedure as GetAddress.
                AddParameter(SqlCommandType.Select, "@ContactID", iContactID);
                AddParameter(SqlCommandType.Select, "@bDefault", bDefault);


                AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "AddressList");

                DataSet ds = this.ExecuteSelect("tblAddress");

                return ds;
            }

            catch (Exception ex)
            {
                throw ex;
            }

        }
        public DataSet ViewDeliverAddressLength(int iSupplierID)
        {
            try
            {
                AddParameter(SqlCommandType.Select, "@SupplierID", iSupplierID);
                AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "DeliverAddressLengthView");

                DataSet ds = this.ExecuteSelect("tblDeliveryAddressLength");

                return ds;
            }

            catch (Exception ex)
            {
                throw ex;
            }
        }
        public DataSet DeliverAddressLengthList(int iSupplierID)
        {
            try
            {
                AddParameter(SqlCommandType.Select, "@SupplierID", iSupplierID);
                AddCommandText(SqlCommandType.Select, CommandType.StoredProcedure, "DeliverAddressLengthList");

                DataSet ds = this.ExecuteSelect("tblDeliveryAddressLength");

                return ds;
            }

            catch (Exception ex)
            {
                throw ex;
            }
        }
        /// <summary>
        /// Writes back tblDeliveryAddressLength with insert and update commands only; no delete
        /// command is registered.
        /// </summary>
        public DataSet DeliverAddressLengthSave(DataSet ds)
        {
            try
            {
                this.ClearParameters();

                //Define command types
                SqlCommandType Insert = SqlCommandType.Insert;
                SqlCommandType Update = SqlCommandType.Update;           

                //Add insert command
                this.AddCommandText(SqlCommandType.Insert, CommandType.StoredProcedure, "DeliverAddressLengthInsert");
                //Add update command
                this.AddCommandText(SqlCommandType.Update, CommandType.StoredProcedure, "DeliverAddressLengthUpdate");
                //Add parameters

                this.AddParameter(Update, "@SupplierDeliverAddressLengthID", "SupplierDeliverAddressLengthID");
                // Updates find the row by SupplierDeliverAddressLengthID and also receive
                // LastUpdated as @Original_LastUpdated. SupplierID and AddressCategoryID go only
                // to the insert, while MaxLength goes to both commands.
                this.AddParameter(Update, "@Original_LastUpdated", "LastUpdated");
                this.AddParameter(Insert, "@SupplierID", "SupplierID");
                this.AddParameter(Insert, "@AddressCategoryID", "AddressCategoryID");
                this.AddParameter(Insert | Update, "@MaxLength", "MaxLength");
                //Finally call update with the command and the parameters
                return this.ExecuteUpdate(ds, "tblDeliveryAddressLength");

            }
            catch (Exception ex)
            {
                throw ex;
            }
        }

      
    }
}
