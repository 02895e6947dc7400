/*
 * Wraps SQL Server access behind four reusable SqlCommand objects (select, insert, update,
 * delete). Subclasses configure them with AddCommandText and AddParameter and then run them
 * through the Execute* and Exec* methods. Most run methods come in two forms: one opens a fresh
 * SqlConnection from the stored connection string, and the other attaches a caller-supplied
 * connection and transaction from StartTransaction, later ended by FinishTransaction or
 * RollbackTransaction. Reads go through SqlDataAdapter.Fill or a data reader into DataSet or
 * DataTable objects. Writes go through SqlDataAdapter.Update, which picks the insert, update or
 * delete command for each row by its state. The commands, their parameters, the adapter and the
 * result DataSet are instance fields, so configuration persists between calls and one instance
 * should not run two operations at once.
 */
using System;
using System.Data;
using System.Data.SqlClient;

namespace Calritro.PDFGenarator
{
	/// <summary>
	/// Every operation is protected, so callers reach this class by deriving from it. Only the
	/// string constructor stores a connection string, and every method that opens its own
	/// connection reads that value.
	/// </summary>
	public class cData 
	{
		#region FILEDS
		private string sClassName;
		/// <summary>
		/// These four commands live as long as the instance. Their text, type and parameters are
		/// set through AddCommandText and AddParameter, while each run method overwrites Connection
		/// and, in the transactional overloads, Transaction.
		/// </summary>
		private SqlCommand sqlSelect = new SqlCommand();
		private SqlCommand sqlInsert = new SqlCommand();
		private SqlCommand sqlUpdate = new SqlCommand();
		private SqlCommand sqlDelete = new SqlCommand();
		/// <summary>
		/// Most run methods create a new adapter, so this field only holds the adapter of the
		/// latest call.
		/// </summary>
		private SqlDataAdapter sqlDA;
		/// <summary>
		/// Scratch slot for the parameter being built; every AddParameter and NewParameter call
		/// overwrites it.
		/// </summary>
		private SqlParameter spm;
		private string sConnection="";

		/// <summary>
		/// Result buffer returned by the ExecuteSelect overloads. ExecuteUpdateWithRowUpdatedEvent
		/// replaces it with a schema copy that the RowUpdated handler fills, so the two must not
		/// overlap on one instance.
		/// </summary>
		private System.Data.DataSet ds = new System.Data.DataSet();
		#endregion
		
			
		#region INIT

			
		public cData()
		{
			try
			{
				sClassName=this.GetType().ToString();				
			}
			catch (System.Exception e)
			{
				throw(e);
			}			
		}
			

		public cData(string sConnectionString)
		{
			sClassName=this.GetType().ToString();
			sConnection=sConnectionString;
		}
		
		#endregion

		#region SELECT
		/// <summary>
		/// Runs a caller-built command on a new connection and returns the first column of the
		/// first row: null when there are no rows, DBNull.Value for a database NULL. The finally
		/// block closes the connection on both success and failure, and a CommandTimeout of 0
		/// removes the time limit.
		/// </summary>
		protected object ExecuteScalar(SqlCommand cmdExecute)
		{			
			try
			{
				cmdExecute.Connection=new SqlConnection(sConnection);
                cmdExecute.CommandTimeout = 0;
				cmdExecute.Connection.Open();

				object objExecuteScalar = cmdExecute.ExecuteScalar();
				return objExecuteScalar;
				
			}
			catch (System.Exception e)
			{
				throw(e);
			}
			finally
			{
				cmdExecute.Connection.Close();
			}
		}


		/// <summary>
		/// The caller's connection must already be open and st must belong to it, as
		/// StartTransaction arranges. Nothing here opens or closes the connection, so it outlives
		/// the call.
		/// </summary>
		protected object ExecuteScalar(SqlCommand cmdExecute, ref SqlTransaction st, ref SqlConnection sc)
		{			
			try
			{
				cmdExecute.Connection=sc;
				cmdExecute.Transaction=st;
                cmdExecute.CommandTimeout = 0;

				object objExecuteScalar = cmdExecute.ExecuteScalar();
				return objExecuteScalar;
				
			}
			catch (System.Exception e)
			{
				throw(e);
			}
			finally
			{
			}
		}


		
		/// <summary>
		/// Fills a new DataSet through the shared select command. Fill opens and closes the fresh
		/// connection itself because it starts closed. Without a table name the result table is
		/// called Table, the same default name that ExecuteUpdate(DataSet) writes back to.
		/// </summary>
		protected DataSet ExecuteSelect()
		{
			sqlDA=new SqlDataAdapter();
			sqlSelect.Connection =new SqlConnection(sConnection);
            sqlDA.SelectCommand = sqlSelect;			
            sqlDA.SelectCommand.CommandTimeout = 0;

			try
			{
				// A new DataSet on each call keeps rows from earlier results out of this one.
				ds=new DataSet();
				sqlDA.Fill(ds);

				return ds;
			}
			catch (System.Exception e)
			{
				throw(e);		
			}			
		}
		
		
		
		
		/// <summary>
		/// Fills inside the caller's transaction, and Fill leaves the already open connection open.
		/// Example: for a single result set, ExecuteSelect("tblAddress", ref st, ref sc) returns a
		/// DataSet whose table is named tblAddress.
		/// </summary>
		protected DataSet ExecuteSelect(string sTableName, ref SqlTransaction st, ref SqlConnection sc)
		{
			sqlDA=new SqlDataAdapter();
			sqlSelect.Connection=sc;
			sqlSelect.Transaction= st;
			sqlDA.SelectCommand=sqlSelect;
            sqlDA.SelectCommand.CommandTimeout = 0;

			try
			{
				ds=new DataSet();
                sqlDA.Fill(ds, sTableName);
				
				return ds;
			}
			catch (System.Exception e)
			{
				throw(e);		
			}
		}
		

		/// <summary>
		/// Fills a new DataSet whose first result table takes sTableName, on a fresh connection
		/// that Fill opens and closes.
		/// </summary>
		protected DataSet ExecuteSelect(string sTableName)
		{
			sqlDA=new SqlDataAdapter();
			sqlSelect.Connection=new SqlConnection(sConnection);
            sqlDA.SelectCommand = sqlSelect;
            sqlDA.SelectCommand.CommandTimeout = 0;

			try
			{
				ds=new DataSet();
				sqlDA.Fill(ds,sTableName);

				return ds;
			}
			catch (System.Exception e)
			{
				throw(e);		
			}			
		}			

		/// <summary>
		/// Reads through a SqlDataReader instead of an adapter. The rows are loaded into a
		/// DataTable, the connection is closed, and then the table is merged into a new DataSet and
		/// renamed to sTableName.
		/// </summary>
		protected DataSet ExecSelectByReader(string sTableName)
		{
            sqlSelect.Connection = new SqlConnection(sConnection);
            sqlSelect.CommandTimeout = 0;

			try
			{
				// The connection was created just above and is still Closed, so this opens it.
				if (sqlSelect.Connection.State == ConnectionState.Broken || sqlSelect.Connection.State == ConnectionState.Closed)
                    sqlSelect.Connection.Open();

                using (SqlDataReader dr = sqlSelect.ExecuteReader())
				{
					DataTable dt= new DataTable();
					DataSet dtReader=new DataSet();
					
 					// Load reads the whole reader, which is why the connection can be closed right
 					// after this while dr is still in scope.
 					dt.Load(dr);
					
                    if (sqlSelect.Connection.State == ConnectionState.Open)
                        sqlSelect.Connection.Close();

                    // Tables[0] is the table the merge creates in dtReader; its name is set to
                    // sTableName only after the merge.
                    dtReader.Merge(dt);
					dtReader.Tables[0].TableName=sTableName;
					

					return dtReader;
				}
			}
			catch (System.Exception e)
			{
                // Closes the connection before rethrowing, since the using block only disposes the
                // reader.
                sqlSelect.Connection.Close();
                throw e;		
			}
			finally
			{
			}
		}


		/// <summary>
		/// Fills the caller's DataTable through the shared select command on a fresh connection.
		/// Fill adds rows to what DT already holds, merging by primary key when DT defines one.
		/// </summary>
		protected void ExecSelect(ref DataTable DT)
		{
            sqlSelect.Connection = new SqlConnection(sConnection);
            sqlDA = new SqlDataAdapter(this.sqlSelect);
            sqlSelect.CommandTimeout = 0;

			try
			{
				this.sqlDA.Fill(DT);
			}
			catch (System.Exception e)
			{
				throw (e);
			}
			finally
			{				
			}
		}


		#endregion

		#region UPDATE

		/// <summary>
		/// Writes the pending changes of the table named Table back through the three shared
		/// commands. Each command gets its own new connection, which the adapter opens as needed,
		/// so the three kinds of change are not grouped in one transaction. If the set has no table
		/// named Table, Update throws; on success the same DataSet is returned with its rows
		/// accepted.
		/// </summary>
		protected DataSet ExecuteUpdate(DataSet dsChanges)
		{
			sqlDA=new SqlDataAdapter();
			sqlInsert.Connection=new SqlConnection(sConnection);			
			sqlUpdate.Connection=new SqlConnection(sConnection);
			sqlDelete.Connection=new SqlConnection(sConnection);			
			sqlDA.InsertCommand=sqlInsert;			
			sqlDA.UpdateCommand=sqlUpdate;
			sqlDA.DeleteCommand=sqlDelete;			
            sqlDA.InsertCommand.CommandTimeout = 0;
            sqlDA.UpdateCommand.CommandTimeout = 0;
            sqlDA.DeleteCommand.CommandTimeout = 0;
			
			try
			{
				this.sqlDA.Update(dsChanges);				
				return dsChanges;
			}
			catch (System.Data.DBConcurrencyException e)
			{
				throw(e);
			}
			catch (System.Exception e)
			{
				throw(e);
			}
		}


		/// <summary>
		/// Same as above, but writes back the table named sTableName. A set filled by
		/// ExecuteSelect(name) can be written back by passing the same name.
		/// </summary>
		protected DataSet ExecuteUpdate(DataSet dsChanges, string sTableName)
		{
			sqlDA=new SqlDataAdapter();
			sqlInsert.Connection=new SqlConnection(sConnection);			
			sqlUpdate.Connection=new SqlConnection(sConnection);
			sqlDelete.Connection=new SqlConnection(sConnection);
						
			sqlDA.InsertCommand=sqlInsert;			
			sqlDA.UpdateCommand=sqlUpdate;
			sqlDA.DeleteCommand=sqlDelete;			
            sqlDA.InsertCommand.CommandTimeout = 0;
            sqlDA.UpdateCommand.CommandTimeout = 0;
            sqlDA.DeleteCommand.CommandTimeout = 0;
			
			try
			{
				this.sqlDA.Update(dsChanges,sTableName);
				return dsChanges;
			}
			catch (System.Data.DBConcurrencyException e)
			{
				throw(e);
			}
			catch (System.Exception e)
			{
				throw(e);
			}
		}


		/// <summary>
		/// All three commands share the caller's open connection and transaction, so these row
		/// changes commit or roll back together with everything else run on st.
		/// </summary>
		protected DataSet ExecuteUpdate(DataSet dsChanges, string sTableName, ref SqlTransaction st, ref SqlConnection sc)
		{
			sqlDA=new SqlDataAdapter();
			sqlInsert.Connection=sc;
			sqlInsert.Transaction=st;
			sqlUpdate.Connection=sc;
			sqlUpdate.Transaction=st;
			sqlDelete.Connection=sc;
			sqlDelete.Transaction=st;			
			sqlDA.InsertCommand=sqlInsert;			
			sqlDA.UpdateCommand=sqlUpdate;
			sqlDA.DeleteCommand=sqlDelete;			
            sqlDA.InsertCommand.CommandTimeout = 0;
            sqlDA.UpdateCommand.CommandTimeout = 0;
            sqlDA.DeleteCommand.CommandTimeout = 0;
			
			
			try
			{
				this.sqlDA.Update(dsChanges,sTableName);				
				return dsChanges;
			}
			catch (System.Data.DBConcurrencyException e)
			{
				throw(e);
			}
			catch (System.Exception e)
			{
				throw(e);
			}
		}

		/// <summary>
		/// Writes back sTableName inside the caller's transaction and returns a different DataSet:
		/// an empty schema copy of dsChanges into which the RowUpdated handler adds an address row
		/// for each inserted or updated row. dsChanges therefore needs a tblAddress table for the
		/// copy, and the updated table needs an int AddressID column.
		/// </summary>
		protected DataSet ExecuteUpdateWithRowUpdatedEvent(DataSet dsChanges, string sTableName, ref SqlTransaction st, ref SqlConnection sc)
		{
			ds = null;
			// Clone copies tables and constraints but no rows, so the returned set starts empty.
			ds=dsChanges.Clone();
			sqlDA=new SqlDataAdapter();
            // The handler runs after each row is sent and reads this.ds, which is why ds must be
            // assigned before Update.
            sqlDA.RowUpdated += new SqlRowUpdatedEventHandler(sqlDA_RowUpdated);
			sqlInsert.Connection=sc;
			sqlInsert.Transaction=st;
			sqlUpdate.Connection=sc;
			sqlUpdate.Transaction=st;
			sqlDelete.Connection=sc;
			sqlDelete.Transaction=st;
			
			sqlDA.InsertCommand=sqlInsert;			
			sqlDA.UpdateCommand=sqlUpdate;
			sqlDA.DeleteCommand=sqlDelete;			
            sqlDA.InsertCommand.CommandTimeout = 0;
            sqlDA.UpdateCommand.CommandTimeout = 0;
            sqlDA.DeleteCommand.CommandTimeout = 0;
					
			try
			{
				this.sqlDA.Update(dsChanges, sTableName);				
				return ds;
			}
			catch (System.Data.DBConcurrencyException e)
			{
				throw(e);
			}
			catch (System.Exception e)
			{
				// Rolls back the caller's transaction before rethrowing, so st is already finished
				// when this method throws and the caller must not commit it or roll it back again.
				// A DBConcurrencyException skips this step and leaves st open.
				try
				{
					st.Rollback();
				}
				catch (System.Exception Ex)
				{
					throw Ex;
				}
				throw(e);
			}
			finally
			{
                // Removing a newly created delegate works because delegates compare equal by
                // target and method. Doing it in finally detaches the handler even when Update
                // throws.
                sqlDA.RowUpdated -= new SqlRowUpdatedEventHandler(sqlDA_RowUpdated);
			}
		}

		/// <summary>
		/// Skips deleted rows, because their current values can no longer be read. For other rows
		/// it looks up the address by the row's AddressID through cAddress, built on this
		/// instance's connection string, and copies the first row of the result's tblAddress table
		/// into ds.
		/// </summary>
		private void sqlDA_RowUpdated(object sender, SqlRowUpdatedEventArgs e)
		{
			try
			{
				cAddress crAddress;
				string sDatabaseConnection = this.sConnection;
				crAddress = new cAddress(sDatabaseConnection);
				DataSet dsAddress = null;
				if (e.Row.RowState == DataRowState.Deleted)
				{
					return;
				}
				// The cast requires AddressID to hold an int. A DBNull there throws
				// InvalidCastException, which reaches the catch in
				// ExecuteUpdateWithRowUpdatedEvent and rolls back st.
				dsAddress = crAddress.GetAddress((int) e.Row["AddressID"]);
				if (dsAddress != null && dsAddress.Tables["tblAddress"] != null && dsAddress.Tables["tblAddress"].Rows.Count > 0)
				{
					// ImportRow keeps the row's values and state. This line throws if ds has no
					// tblAddress table.
					this.ds.Tables["tblAddress"].ImportRow(dsAddress.Tables["tblAddress"].Rows[0]);
				}
			}
			catch (System.Exception Ex)
			{
				throw Ex;
			}
		}

		/// <summary>
		/// Writes the given rows back, each command on its own fresh connection. It returns null
		/// rather than the row count.
		/// </summary>
		protected DataSet ExecuteUpdate(DataRow[] dr)
		{
			sqlDA=new SqlDataAdapter();
			sqlInsert.Connection=new SqlConnection(sConnection);			
			sqlUpdate.Connection=new SqlConnection(sConnection);
			sqlDelete.Connection=new SqlConnection(sConnection);
						
			sqlDA.InsertCommand=sqlInsert;			
			sqlDA.UpdateCommand=sqlUpdate;
			sqlDA.DeleteCommand=sqlDelete;			
            sqlDA.InsertCommand.CommandTimeout = 0;
            sqlDA.UpdateCommand.CommandTimeout = 0;
            sqlDA.DeleteCommand.CommandTimeout = 0;
			
			try
			{
				this.sqlDA.Update(dr);				
				return null;
			}
			catch (System.Data.DBConcurrencyException e)
			{
				throw(e);
			}
			catch (System.Exception e)
			{
				throw(e);
			}
		}


		/// <summary>
		/// Writes the rows inside the caller's transaction and returns the number of rows Update
		/// changed.
		/// </summary>
		protected int ExecuteUpdate(DataRow[] drChanges, ref SqlTransaction st, ref SqlConnection sc)
		{
			sqlDA=new SqlDataAdapter();
			sqlInsert.Connection=sc;
			sqlInsert.Transaction=st;
			sqlUpdate.Connection=sc;
			sqlUpdate.Transaction=st;
			sqlDelete.Connection=sc;
			sqlDelete.Transaction=st;			
			sqlDA.InsertCommand=sqlInsert;			
			sqlDA.UpdateCommand=sqlUpdate;
			sqlDA.DeleteCommand=sqlDelete;			
            sqlDA.InsertCommand.CommandTimeout = 0;
            sqlDA.UpdateCommand.CommandTimeout = 0;
            sqlDA.DeleteCommand.CommandTimeout = 0;
			
			try
			{
				int iRowsAffected = this.sqlDA.Update(drChanges);			
				return iRowsAffected;
			}
			catch (System.Data.DBConcurrencyException e)
			{
				throw(e);
			}
			catch (System.Exception e)
			{
				throw(e);
			}
		}

        /// <summary>
        /// Fills inside the caller's transaction, but into the existing ds field rather than a new
        /// DataSet. Tables and rows from the previous select on this instance therefore stay in the
        /// result, and the new rows go into its default Table.
        /// </summary>
        protected DataSet ExecuteSelect(ref SqlTransaction st, ref SqlConnection sc)
        {
            sqlDA = new SqlDataAdapter();
            sqlSelect.Connection = sc;
            sqlSelect.Transaction = st;
            sqlDA.SelectCommand = sqlSelect;
            sqlDA.SelectCommand.CommandTimeout = 0;

            try
            {
                sqlDA.Fill(ds);

                return ds;
            }
            catch (System.Exception e)
            {
                throw (e);
            }
        }

        /// <summary>
        /// Runs raw SQL inside the caller's transaction. Unlike the other overloads it leaves
        /// CommandTimeout at the SqlCommand default of 30 seconds.
        /// </summary>
        protected int ExecuteNonQuery(String sSql, ref SqlTransaction st, ref SqlConnection sc)
        {
            SqlCommand cmdExecute = new SqlCommand();
            
            try
            {
                cmdExecute.Connection = sc;
                cmdExecute.Transaction = st;
                cmdExecute.CommandText = sSql;

                int iRowsAffected = cmdExecute.ExecuteNonQuery();
                return iRowsAffected;

            }
            catch (System.Exception ex)
            {
                throw (ex);
            }
        }

		#endregion

		#region EXTRA
		
		/// <summary>
		/// DataTable counterpart of ExecuteUpdate(DataSet): writes back the table's pending changes
		/// with a separate new connection per command and returns the same table.
		/// </summary>
		protected DataTable ExecuteUpdate(DataTable dtChanges)
		{
			sqlDA=new SqlDataAdapter();
			sqlInsert.Connection=new SqlConnection(sConnection);			
			sqlUpdate.Connection=new SqlConnection(sConnection);
			sqlDelete.Connection=new SqlConnection(sConnection);			
			sqlDA.InsertCommand=sqlInsert;			
			sqlDA.UpdateCommand=sqlUpdate;
			sqlDA.DeleteCommand=sqlDelete;			
            sqlDA.InsertCommand.CommandTimeout = 0;
            sqlDA.UpdateCommand.CommandTimeout = 0;
            sqlDA.DeleteCommand.CommandTimeout = 0;
			
			try
			{
				this.sqlDA.Update(dtChanges);				
				return dtChanges;
			}
			catch (System.Data.DBConcurrencyException e)
			{
				throw(e);
			}
			catch (System.Exception e)
			{
				throw(e);
			}
		}

		
		/// <summary>
		/// Opens a new connection, begins a transaction on it and returns both through ref. The
		/// connection stays open until FinishTransaction or RollbackTransaction, so the
		/// transactional overloads use it without opening it. Order: StartTransaction, any number
		/// of ref st, ref sc calls, then exactly one of those two methods.
		/// </summary>
		protected void StartTransaction(ref SqlConnection sc, ref SqlTransaction st)
		{
			try
			{
				sc = new SqlConnection(this.sConnection);
				sc.Open();
				st = sc.BeginTransaction();
			}
			catch (System.Exception e)
			{
				throw(e);
			}
		}


		/// <summary>
		/// Same, but with an explicit isolation level, for example IsolationLevel.Serializable,
		/// that applies to the whole transaction.
		/// </summary>
		protected void StartTransaction(ref SqlConnection sc, ref SqlTransaction st, IsolationLevel iso)
		{
			try
			{
				sc = new SqlConnection(this.sConnection);
				sc.Open();
				st = sc.BeginTransaction(iso);
			}
			catch (System.Exception e)
			{
				throw(e);
			}
		}

		/// <summary>
		/// Commits and then closes. If Commit throws, Close is skipped, the exception is rethrown
		/// and the connection stays open.
		/// </summary>
		protected void FinishTransaction(ref SqlConnection sc, ref SqlTransaction st)
		{
			try
			{
				st.Commit();
				sc.Close();
			}
			catch (System.Exception e)
			{
				throw(e);
			}
		}
		
		
		/// <summary>
		/// Rolls back and then closes. Rollback throws if the transaction is already complete, for
		/// example after ExecuteUpdateWithRowUpdatedEvent has rolled it back itself.
		/// </summary>
		protected void RollbackTransaction(ref SqlConnection sc, ref SqlTransaction st)
		{
			try
			{
				st.Rollback();
				sc.Close();
			}
			catch (System.Exception e)
			{
				throw(e);
			}		
		}
		
		
		/// <summary>
		/// Runs only the update command, directly with ExecuteNonQuery on a new connection; the
		/// adapter merely holds the command. No row supplies SourceColumn values here, so parameter
		/// values must be set explicitly, for example with SetParameter. Returns the affected row
		/// count.
		/// </summary>
		protected int ExecUpdate()
		{
			SqlDataAdapter da = new SqlDataAdapter();
			da.UpdateCommand = sqlUpdate;
			sqlUpdate.Connection=new SqlConnection(sConnection);
			
			try
			{
				sqlUpdate.Connection.Open();
                da.UpdateCommand.CommandTimeout = 0;
				return da.UpdateCommand.ExecuteNonQuery();
			}
			catch (System.Data.DBConcurrencyException e)
			{
				throw(e);
			}
			catch (System.Exception e)
			{
				throw(e);
			}
			finally
			{
				sqlUpdate.Connection.Close();
			}
		}
		
		/// <summary>
		/// Writes the given rows with all three commands sharing one new connection.
		/// </summary>
		protected void ExecUpdate(ref DataRow[] nDR)
		{
			
			SqlConnection scExec;
			scExec=new SqlConnection(this.sConnection); 
			sqlInsert.Connection=scExec;
			sqlUpdate.Connection=scExec;
			sqlDelete.Connection=scExec;
			
			sqlDA=new SqlDataAdapter();
			sqlDA.InsertCommand=sqlInsert;			
			sqlDA.UpdateCommand=sqlUpdate;
			sqlDA.DeleteCommand=sqlDelete;	
		
            sqlDA.InsertCommand.CommandTimeout = 0;
            sqlDA.UpdateCommand.CommandTimeout = 0;
            sqlDA.DeleteCommand.CommandTimeout = 0;
			
			
			try
			{
				this.sqlDA.Update(nDR);
			}
			catch (System.Data.DBConcurrencyException e)
			{
				throw(e);
			}
			catch (System.Exception e)
			{
				throw(e);
			}
		}

		/// <summary>
		/// DataTable version: the three commands share one new connection while the table's pending
		/// changes are written.
		/// </summary>
		protected void ExecUpdate(ref DataTable DT)
		{
			
			SqlConnection scExec;
			scExec=new SqlConnection(this.sConnection); 
			sqlInsert.Connection=scExec;
			sqlUpdate.Connection=scExec;
			sqlDelete.Connection=scExec;
			
			sqlDA=new SqlDataAdapter();
			sqlDA.InsertCommand=sqlInsert;			
			sqlDA.UpdateCommand=sqlUpdate;
			sqlDA.DeleteCommand=sqlDelete;			
            sqlDA.InsertCommand.CommandTimeout = 0;
            sqlDA.UpdateCommand.CommandTimeout = 0;
            sqlDA.DeleteCommand.CommandTimeout = 0;

			try
			{
				this.sqlDA.Update(DT);
			}
			catch (System.Data.DBConcurrencyException e)
			{
				throw(e);
			}
			catch (System.Exception e)
			{
				throw(e);
			}
		}

		/// <summary>
		/// Runs the update command directly on the caller's connection and transaction and returns
		/// the affected row count.
		/// </summary>
		protected int ExecUpdate(ref System.Data.SqlClient.SqlTransaction st, ref System.Data.SqlClient.SqlConnection sc)
		{
			SqlDataAdapter da = new SqlDataAdapter();
			da.UpdateCommand = sqlUpdate;
			sqlUpdate.Connection=sc;
			sqlUpdate.Transaction = st;
			da.UpdateCommand.CommandTimeout = 0;
			
			try
			{
				return da.UpdateCommand.ExecuteNonQuery();
			}
			catch (System.Data.DBConcurrencyException e)
			{
				throw(e);
			}
			catch (System.Exception e)
			{
				throw(e);
			}
		}
		
		/// <summary>
		/// Writes the rows through the caller's connection and transaction without returning a
		/// count.
		/// </summary>
		protected void ExecUpdate(ref DataRow[] nDR, ref System.Data.SqlClient.SqlTransaction st, ref System.Data.SqlClient.SqlConnection sc)
		{
			sqlInsert.Connection=sc;
			sqlInsert.Transaction = st;
			sqlUpdate.Connection=sc;
			sqlUpdate.Transaction = st;
			sqlDelete.Connection=sc;
			sqlDelete.Transaction = st;
			
			sqlDA=new SqlDataAdapter();
			sqlDA.InsertCommand=sqlInsert;			
			sqlDA.UpdateCommand=sqlUpdate;
			sqlDA.DeleteCommand=sqlDelete;	
	
          
		sqlDA.InsertCommand.CommandTimeout = 0;
            sqlDA.UpdateCommand.CommandTimeout = 0;
            sqlDA.DeleteCommand.CommandTimeout = 0;
			
			try
			{
				this.sqlDA.Update(nDR);
			}
			catch (System.Data.DBConcurrencyException e)
			{
				throw(e);
			}
			catch (System.Exception e)
			{
				throw(e);
			}
		}

		/// <summary>
		/// Writes the table's pending changes through the caller's connection and transaction
		/// without returning a count.
		/// </summary>
		protected void ExecUpdate(ref DataTable DT, ref System.Data.SqlClient.SqlTransaction st, ref System.Data.SqlClient.SqlConnection sc)
		{
			sqlInsert.Connection=sc;
			sqlInsert.Transaction = st;
			sqlUpdate.Connection=sc;
			sqlUpdate.Transaction = st;
			sqlDelete.Connection=sc;
			sqlDelete.Transaction = st;
			
			sqlDA=new SqlDataAdapter();
			sqlDA.InsertCommand=sqlInsert;			
			sqlDA.UpdateCommand=sqlUpdate;
			sqlDA.DeleteCommand=sqlDelete;			
			
			sqlDA.InsertCommand.CommandTimeout = 0;
			sqlDA.UpdateCommand.CommandTimeout = 0;
			sqlDA.DeleteCommand.CommandTimeout = 0;

			try
			{
				this.sqlDA.Update(DT);
			}
			catch (System.Data.DBConcurrencyException e)
			{
				throw(e);
			}
			catch (System.Exception e)
			{
				throw(e);
			}
		}
		
		/// <summary>
		/// Runs raw SQL on a fresh connection, which finally closes. Returns the affected count,
		/// which is -1 for statements such as DDL.
		/// </summary>
		protected int ExecuteNonQuery(string sSql)
		{						
			SqlCommand cmdExecute = new SqlCommand();
			try
			{
				cmdExecute.CommandText=sSql;
				cmdExecute.Connection=new SqlConnection(sConnection);
                cmdExecute.CommandTimeout = 0;
				cmdExecute.Connection.Open();
				
				int iRowsAffected = cmdExecute.ExecuteNonQuery();
				return iRowsAffected;
			}
			catch (System.Exception e)
			{
				throw(e);
			}
			finally
			{
				cmdExecute.Connection.Close();
			}
		}		
		
		/// <summary>
		/// Runs a caller-built command on a fresh connection, replacing any connection the command
		/// had. The finally block closes that connection.
		/// </summary>
		protected int ExecuteNonQuery(SqlCommand cmdExecute)
		{			
			try
			{
				cmdExecute.Connection=new SqlConnection(sConnection);
                cmdExecute.CommandTimeout = 0;
				cmdExecute.Connection.Open();
				
				int iRowsAffected = cmdExecute.ExecuteNonQuery();
				return iRowsAffected;
			}
			catch (System.Exception e)
			{
				throw(e);
			}
			finally
			{
				cmdExecute.Connection.Close();
			}
		}		

		/// <summary>
		/// Runs a caller-built command inside the caller's transaction; the caller keeps ownership
		/// of the connection.
		/// </summary>
		protected int ExecuteNonQuery(SqlCommand cmdExecute, ref SqlTransaction st, ref SqlConnection sc)
		{
			try
			{
				cmdExecute.Connection=sc;
				cmdExecute.Transaction=st;
				cmdExecute.CommandTimeout = 0;
				
				int iRowsAffected = cmdExecute.ExecuteNonQuery();
				return iRowsAffected;
			}
			catch (System.Exception e)
			{
				throw(e);
			}
		}		
		#endregion EXTRA  
		
			
		#region COMMAND

		
		/// <summary>
		/// Writes back a DataTable inside the caller's transaction and returns the number of rows
		/// changed.
		/// </summary>
		protected int ExecuteUpdate(DataTable dtChanges, ref SqlTransaction st, ref SqlConnection sc)
		{
			sqlDA=new SqlDataAdapter();
			sqlInsert.Connection=sc;
			sqlInsert.Transaction=st;
			sqlUpdate.Connection=sc;
			sqlUpdate.Transaction=st;
			sqlDelete.Connection=sc;
			sqlDelete.Transaction=st;			
            sqlDA.InsertCommand = sqlInsert;
            sqlDA.UpdateCommand = sqlUpdate;
            sqlDA.DeleteCommand = sqlDelete;
            sqlDA.InsertCommand.CommandTimeout = 0;
            sqlDA.UpdateCommand.CommandTimeout = 0;
            sqlDA.DeleteCommand.CommandTimeout = 0;

			
			try
			{
				int iRowsAffected = sqlDA.Update(dtChanges);				
				return iRowsAffected;
			}
			catch (System.Data.DBConcurrencyException e)
			{
				throw(e);
			}
			catch (System.Exception e)
			{
				throw(e);
			}
		}


		/// <summary>
		/// Insert, Update and Delete run the shared commands as configured, so their connection is
		/// replaced here.
		/// </summary>
		protected int ExecuteNonQuery(SqlCommandType sct)
		{						
			SqlCommand cmdExecute = new SqlCommand();
			switch (sct)
			{
				case SqlCommandType.Select:
					break;
				case SqlCommandType.Insert:
					cmdExecute=sqlInsert;
					break;
				case SqlCommandType.Update:
					cmdExecute=sqlUpdate;
					break;
				case SqlCommandType.Delete:
					cmdExecute=sqlDelete;
					break;
			}

			try
			{
				// A connection is created for each call and closed in finally, so the same shared
				// command can be run again, for example after SetParameter changes its values.
				cmdExecute.Connection=new SqlConnection(sConnection);
				cmdExecute.CommandTimeout = 0;
				cmdExecute.Connection.Open();
				
				int iRowsAffected = cmdExecute.ExecuteNonQuery();
				return iRowsAffected;
			}
			catch (System.Exception e)
			{
				throw(e);
			}
			finally
			{
				cmdExecute.Connection.Close();
			}
		}		
		


		/// <summary>
		/// Runs the chosen shared command on the caller's connection and transaction and returns
		/// the affected row count.
		/// </summary>
		protected int ExecuteNonQuery(SqlCommandType sct, ref SqlTransaction st, ref SqlConnection sc)
		{						
			SqlCommand cmdExecute = new SqlCommand();
			switch (sct)
			{
				case SqlCommandType.Select:
					break;
				case SqlCommandType.Insert:
					cmdExecute=sqlInsert;
					break;
				case SqlCommandType.Update:
					cmdExecute=sqlUpdate;
					break;
				case SqlCommandType.Delete:
					cmdExecute=sqlDelete;
					break;
			}

			try
			{
				cmdExecute.Connection=sc;
				cmdExecute.Transaction=st;
				cmdExecute.CommandTimeout = 0;
				
				int iRowsAffected = cmdExecute.ExecuteNonQuery();
				return iRowsAffected;
			}
			catch (System.Exception e)
			{
				throw(e);
			}
			finally
			{
			}
		}		
		
		
		/// <summary>
		/// Sets the text and type of one shared command. InsertUpdate, SelectDelete and
		/// UpdateDelete match no case and change nothing. Example: (Select,
		/// CommandType.StoredProcedure, name) makes the next ExecuteSelect call that procedure.
		/// </summary>
		protected void AddCommandText(SqlCommandType sct, CommandType ct, string sCommandText)
		{
			switch (sct)
			{
				case SqlCommandType.Select:
					sqlSelect.CommandText=sCommandText;
					sqlSelect.CommandType=ct;
					break;
				case SqlCommandType.Insert:
					sqlInsert.CommandText=sCommandText;
					sqlInsert.CommandType=ct;
					break;
				case SqlCommandType.Update:
					sqlUpdate.CommandText=sCommandText;
					sqlUpdate.CommandType=ct;
					break;
				case SqlCommandType.Delete:
					sqlDelete.CommandText=sCommandText;
					sqlDelete.CommandType=ct;
					break;
			}
		}
		
		
		/// <summary>
		/// Adds a parameter bound to a source column, so during Update the adapter copies each
		/// row's value of that column into it. Composite types add a separate new parameter to each
		/// of two commands, because one SqlParameter can belong to only one collection; the spm
		/// built above is then not added anywhere.
		/// </summary>
		protected void AddParameter(SqlCommandType sct, string ParameterName, string FieldName)
		{
			spm=new SqlParameter();
			spm.ParameterName=ParameterName;
			if (FieldName!="")
			{
				spm.SourceColumn=FieldName;
			}
			switch (sct)
			{
				case SqlCommandType.Select:
					sqlSelect.Parameters.Add(spm);
					break;
				case SqlCommandType.Insert:
					sqlInsert.Parameters.Add(spm);
					break;
				case SqlCommandType.Update:
					sqlUpdate.Parameters.Add(spm);
					break;
				case SqlCommandType.Delete:
					sqlDelete.Parameters.Add(spm);
					break;
					
				case SqlCommandType.InsertUpdate:
					sqlInsert.Parameters.Add(NewParameter(ParameterName, FieldName));
					sqlUpdate.Parameters.Add(NewParameter(ParameterName, FieldName));
					break;
				case SqlCommandType.SelectDelete:
					sqlSelect.Parameters.Add(NewParameter(ParameterName, FieldName));
					sqlDelete.Parameters.Add(NewParameter(ParameterName, FieldName));
					break;
				case SqlCommandType.UpdateDelete:
					sqlUpdate.Parameters.Add(NewParameter(ParameterName, FieldName));
					sqlDelete.Parameters.Add(NewParameter(ParameterName, FieldName));
					break;
			}
		}
		
		
		/// <summary>
		/// Adds a typed parameter with a direction, such as Output or ReturnValue, which can be
		/// read with GetParameter after the run. Composite types add nothing.
		/// </summary>
		protected void AddParameter(SqlCommandType sct, string ParameterName, DbType dt, ParameterDirection Direction)
		{
			spm=new SqlParameter();
			spm.ParameterName=ParameterName;
			spm.DbType=dt;
			spm.Direction=Direction;
			switch (sct)
			{
				case SqlCommandType.Select:
					sqlSelect.Parameters.Add(spm);
					break;
				case SqlCommandType.Insert:
					sqlInsert.Parameters.Add(spm);
					break;
				case SqlCommandType.Update:
					sqlUpdate.Parameters.Add(spm);
					break;
				case SqlCommandType.Delete:
					sqlDelete.Parameters.Add(spm);
					break;
			}
		}
		
		
		/// <summary>
		/// Same with an explicit size, which variable-length types such as strings need when used
		/// as output parameters.
		/// </summary>
		protected void AddParameter(SqlCommandType sct, string ParameterName, DbType dt, ParameterDirection Direction, int Size)
		{
			spm=new SqlParameter();
			spm.ParameterName=ParameterName;
			spm.DbType=dt;
			spm.Direction=Direction;
			spm.Size=Size;
			switch (sct)
			{
				case SqlCommandType.Select:
					sqlSelect.Parameters.Add(spm);
					break;
				case SqlCommandType.Insert:
					sqlInsert.Parameters.Add(spm);
					break;
				case SqlCommandType.Update:
					sqlUpdate.Parameters.Add(spm);
					break;
				case SqlCommandType.Delete:
					sqlDelete.Parameters.Add(spm);
					break;
			}
		}
		
		
		/// <summary>
		/// SqlDbType variant of the sized overload; composite types add nothing.
		/// </summary>
		protected void AddParameter(SqlCommandType sct, string ParameterName, SqlDbType dt, ParameterDirection Direction, int Size)
		{
			spm=new SqlParameter();
			spm.ParameterName=ParameterName;
			spm.SqlDbType=dt;
			spm.Direction=Direction;
			spm.Size=Size;
			switch (sct)
			{
				case SqlCommandType.Select:
					sqlSelect.Parameters.Add(spm);
					break;
				case SqlCommandType.Insert:
					sqlInsert.Parameters.Add(spm);
					break;
				case SqlCommandType.Update:
					sqlUpdate.Parameters.Add(spm);
					break;
				case SqlCommandType.Delete:
					sqlDelete.Parameters.Add(spm);
					break;
			}
		}
		
		
		/// <summary>
		/// Adds a parameter with a fixed value instead of a source column. A null Value leaves
		/// Value unset, which SqlClient reports as a parameter that was not supplied; DBNull.Value
		/// sends SQL NULL.
		/// </summary>
		protected void AddParameter(SqlCommandType sct, string ParameterName, object Value)
		{
			spm=new SqlParameter();
			spm.ParameterName=ParameterName;
			if (Value!=null)
			{
				spm.Value=Value;
			}
			switch (sct)
			{
				case SqlCommandType.Select:
					sqlSelect.Parameters.Add(spm);
					break;
				case SqlCommandType.Insert:
					sqlInsert.Parameters.Add(spm);
					break;
				case SqlCommandType.Update:
					sqlUpdate.Parameters.Add(spm);
					break;
				case SqlCommandType.Delete:
					sqlDelete.Parameters.Add(spm);
					break;
				case SqlCommandType.InsertUpdate:
					sqlInsert.Parameters.Add(NewParameter(ParameterName, Value));
					sqlUpdate.Parameters.Add(NewParameter(ParameterName, Value));
					break;
			}
		}
		
		
		/// <summary>
		/// Column-bound parameter whose SqlDbType is set only when FieldName is non-empty.
		/// SelectDelete and UpdateDelete use the two-argument NewParameter, so those parameters
		/// carry the column but not the type.
		/// </summary>
		protected void AddParameter(SqlCommandType sct, string ParameterName, string FieldName, SqlDbType FieldType)
		{
			spm=new SqlParameter();
			spm.ParameterName=ParameterName;
			if (FieldName!="")
			{
				spm.SourceColumn=FieldName;
				spm.SqlDbType=FieldType;
			}
			switch (sct)
			{
				case SqlCommandType.Select:
					sqlSelect.Parameters.Add(spm);
					break;
				case SqlCommandType.Insert:
					sqlInsert.Parameters.Add(spm);
					break;
				case SqlCommandType.Update:
					sqlUpdate.Parameters.Add(spm);
					break;
				case SqlCommandType.Delete:
					sqlDelete.Parameters.Add(spm);
					break;
				case SqlCommandType.InsertUpdate:
					sqlInsert.Parameters.Add(NewParameter(ParameterName, FieldName, FieldType));
					sqlUpdate.Parameters.Add(NewParameter(ParameterName, FieldName, FieldType));
					break;
				case SqlCommandType.SelectDelete:
					sqlSelect.Parameters.Add(NewParameter(ParameterName, FieldName));
					sqlDelete.Parameters.Add(NewParameter(ParameterName, FieldName));
					break;
				case SqlCommandType.UpdateDelete:
					sqlUpdate.Parameters.Add(NewParameter(ParameterName, FieldName));
					sqlDelete.Parameters.Add(NewParameter(ParameterName, FieldName));
					break;
			}
		}
		
		
		/// <summary>
		/// Builds an unattached column-bound parameter for the composite cases; it also overwrites
		/// spm.
		/// </summary>
		protected SqlParameter NewParameter(string ParameterName, string FieldName)
		{
			spm=new SqlParameter();
			spm.ParameterName=ParameterName;
			if (FieldName!="")
			{
				spm.SourceColumn=FieldName;
			}
			return spm;
		}
		
		
		/// <summary>
		/// Builds an unattached parameter with a value; unlike AddParameter, it assigns Value even
		/// when it is null.
		/// </summary>
		protected SqlParameter NewParameter(string ParameterName, object Value)
		{
			spm=new SqlParameter();
			spm.ParameterName=ParameterName;
			spm.Value=Value;
			return spm;
		}
		
		
		/// <summary>
		/// Typed variant used by the InsertUpdate case; the type is applied only together with a
		/// non-empty column name.
		/// </summary>
		protected SqlParameter NewParameter(string ParameterName, string FieldName, SqlDbType FieldType)
		{
			spm=new SqlParameter();
			spm.ParameterName=ParameterName;
			if (FieldName!="")
			{
				spm.SourceColumn=FieldName;
				spm.SqlDbType=FieldType;
			}
			return spm;
		}
		
		
		/// <summary>
		/// Returns a parameter from one command, for example to read an Output value after
		/// execution. A composite type returns null, and an unknown name makes the collection
		/// indexer throw IndexOutOfRangeException.
		/// </summary>
		protected SqlParameter GetParameter(SqlCommandType sct, string ParameterName)
		{
			switch (sct)
			{
				case SqlCommandType.Insert:
					return sqlInsert.Parameters[ParameterName];
					
				case SqlCommandType.Update:
					return sqlUpdate.Parameters[ParameterName];
					
				case SqlCommandType.Delete:
					return sqlDelete.Parameters[ParameterName];
					
				case SqlCommandType.Select:
					return sqlSelect.Parameters[ParameterName];
			}
			return null;
		}
		
		
		/// <summary>
		/// Changes a parameter value before a command is run again. Returns false only for
		/// composite types; an unknown name throws as in GetParameter.
		/// </summary>
		protected bool SetParameter(SqlCommandType sct, string ParameterName, object Value)
		{
			switch (sct)
			{
				case SqlCommandType.Insert:
					sqlInsert.Parameters[ParameterName].Value=Value;
					return(true);
					
				case SqlCommandType.Update:
					sqlUpdate.Parameters[ParameterName].Value=Value;
					return(true);
					
				case SqlCommandType.Delete:
					sqlDelete.Parameters[ParameterName].Value=Value;
					return(true);
					
				case SqlCommandType.Select:
					sqlSelect.Parameters[ParameterName].Value=Value;
					return(true);
			}
			return(false);
		}
		
		
		/// <summary>
		/// Empties all four parameter collections but keeps the command text, type and connection,
		/// so the same statements can be given new parameters.
		/// </summary>
		protected void  ClearParameters()
		{
				try
				{
					sqlSelect.Parameters.Clear();
					sqlInsert.Parameters.Clear();
					sqlUpdate.Parameters.Clear();
					sqlDelete.Parameters.Clear();
				}
				catch{}
		}
		
		
		/// <summary>
		/// The flag is not read: every call replaces all four commands, discarding their text,
		/// type, parameters, connection and transaction.
		/// </summary>
		protected void ClearParameters(bool bClearAll)
		{
				try
				{
					sqlSelect=new SqlCommand();
					sqlInsert=new SqlCommand();
					sqlUpdate=new SqlCommand();
					sqlDelete=new SqlCommand();
				}
				catch{}
		}
		#endregion
		
		#region READ ME

		/// <summary>
		/// Returns references to the shared commands, not copies, so changes made through them
		/// alter what this instance runs.
		/// </summary>
		protected void GetSqlCommand(ref SqlCommand sqlSelectCommand, ref SqlCommand sqlInsertCommand, ref SqlCommand sqlUpdateCommand, ref SqlCommand sqlDeleteCommand)
		{
			sqlSelectCommand = sqlSelect;
			sqlInsertCommand = sqlInsert;
			sqlUpdateCommand = sqlUpdate;
			sqlDeleteCommand = sqlDelete;
		}


		protected void GetSqlCommand(ref SqlCommand sqlInsertCommand, ref SqlCommand sqlUpdateCommand, ref SqlCommand sqlDeleteCommand)
		{
			sqlInsertCommand = sqlInsert;
			sqlUpdateCommand = sqlUpdate;
			sqlDeleteCommand = sqlDelete;
		}


		/// <summary>
		/// Installs caller-built commands. Later run methods overwrite their Connection,
		/// CommandTimeout and, in the transactional overloads, Transaction.
		/// </summary>
		protected void SetSqlCommand(SqlCommand sqlSelectCommand, SqlCommand sqlInsertCommand, SqlCommand sqlUpdateCommand, SqlCommand sqlDeleteCommand)
		{
			sqlSelect = sqlSelectCommand;
			sqlInsert = sqlInsertCommand;
			sqlUpdate = sqlUpdateCommand;
			sqlDelete = sqlDeleteCommand;
		}

		#endregion
	}
}
