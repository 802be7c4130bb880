/*
 * Wraps access to a VistaDB database file whose connection string is the folder prefix in
 * ConnVistaDB joined to DatabaseName. Callers set SQL, then call a fill method, which leaves rows
 * in DataOut, or a method that runs the statement; exceptions are caught and their message stored
 * in ErrorReturn instead of being thrown. Stored procedures take three calls sharing the cmd
 * field: SetCommand opens it, the SetParameter methods add values, and ExecuteSQL runs and closes
 * it. SetSQLParameter collects values that ParamCommand binds for the two Params methods.
 */
using System;
using System.Data;
using VistaDB;
using VistaDB.Provider;



namespace PrilaNia
{
	public class csData
	{
		
		
		private string sSQLPass="";
		private string sErrorReturn="";
		private string sDataBaseName="PrilaNia.vdb3";
		/// <summary>
		/// Ends in a backslash so DatabaseName can be appended directly; a value set through
		/// ConnVistaDB needs the same form.
		/// </summary>
		private string sConnVistaDB="Data Source = C:\\BackInfo\\Dealership Director USE ME\\Bin\\Data\\" ;
		private string sSQL;
		
		//SQL properties
		VistaDBConnection oConn;
		private DataTable dtDataOut;
		private VistaDBCommand cmd;
		private Int32 iInsertID;

		public Int32 InsertID
		{
			get{return iInsertID;}
		}

		public string SQLPass
		{
			get{return sSQLPass;}
			set{sSQLPass = value;}
		}

		/// <summary>
		/// Written only when a method catches an exception; no method here clears it, so an earlier
		/// message stays until a caller sets it again.
		/// </summary>
		public string ErrorReturn
		{
			get{return sErrorReturn;}
			set{sErrorReturn = value;}
		}

		public string ConnVistaDB
		{
			get{return sConnVistaDB;}
			set{sConnVistaDB = value;}
		}

		public string DatabaseName
		{
			get{return sDataBaseName;}
			set{sDataBaseName = value;}
		}

		public DataTable DataOut
		{
			get{return dtDataOut;}
			set{dtDataOut = value;}
		}

		public string SQL
		{
			get{return sSQL;}
			set{sSQL = value;}
		}

		
		

		public void FillDataTableVistaDB()
		{
			try
			{
				//
                // fill a dateset with the SQL string.
                //
                DataTable dtResult = new DataTable( "FillDate" );
				VistaDBConnection oConn = new VistaDBConnection();
					string sConn = sConnVistaDB + sDataBaseName;
                oConn.ConnectionString = sConn;
			
				
				VistaDBDataAdapter oDataAdapter = new VistaDBDataAdapter();
				
				oDataAdapter.SelectCommand = new VistaDBCommand(sSQL, oConn);
				
                oDataAdapter.Fill( dtResult );

				// Reached only if Fill succeeds, so on failure DataOut keeps its previous table.
				dtDataOut = dtResult;
			
				oDataAdapter = null;
			
                oConn = null;
			}
			catch(Exception Ex)
			{
				sErrorReturn = Ex.Message;
				Ex=null;
			}
		}



		public void UpdateDataVistaDB()
		{
			try
			{
                
				string sConn = sConnVistaDB + sDataBaseName;
				oConn = new VistaDBConnection();
				oConn.ConnectionString = sConn;
				VistaDBCommand cmd;
				cmd = new VistaDBCommand( "", oConn );

				sSQL.Replace("''","NULL");

				cmd.Connection.Open();
				cmd.CommandText = sSQL;

				cmd.ExecuteNonQuery();
			
				cmd.Connection.Close();
			
				cmd = null;

				oConn = null;
			}
			catch(Exception Ex)
			{
				sErrorReturn = Ex.Message;
				Ex=null;
			}
		}

		/// <summary>
		/// Leaves cmd open on a new connection with a RETURN_VALUE parameter, which ExecuteSQL
		/// later reads into InsertID.
		/// </summary>
		public void SetCommand(string sProcedure)
		{
			try
			{
				string sConn = sConnVistaDB + sDataBaseName;
				oConn = new VistaDBConnection();
				oConn.ConnectionString = sConn;
				cmd = new VistaDBCommand(sProcedure, oConn);
				cmd.Connection.Open();
				cmd.CommandType = CommandType.StoredProcedure;

				VistaDBParameter returnValue = cmd.Parameters.Add("RETURN_VALUE", VistaDBType.Int);
				returnValue.Direction = ParameterDirection.ReturnValue;
			}
			catch(Exception Ex)
			{
				sErrorReturn = Ex.Message;
				Ex=null;
			}
		}

		public void SetParameterVarChar(string sParameter,string oValue)
		{
			try
			{
				// Casting to object selects the Add(name, value) overload also used by
				// ParamCommand, so the enum is only an initial value that .Value then replaces
				// with oValue.
				cmd.Parameters.Add(sParameter, (object)SqlDbType.VarChar).Value = oValue;
			}
			catch(Exception Ex)
			{
				sErrorReturn = Ex.Message;
				Ex=null;
			}
		}

		public void SetParameterInt(string sParameter,Int32 oValue)

		{
			try
			{
				cmd.Parameters.Add(sParameter, (object)SqlDbType.Int).Value = oValue;
			}
			catch(Exception Ex)
			{
				sErrorReturn = Ex.Message;
				Ex=null;
			}
		}

		public void SetParameterImage(string sParameter,ref Byte[] oValue)
		{
			try
			{
				// The array is stored as the parameter value without being read here.
				cmd.Parameters.Add( sParameter, (object)SqlDbType.Image ).Value = oValue;
			}
			catch(Exception Ex)
			{
				sErrorReturn = Ex.Message;
				Ex=null;
			}
		}

		public void ExecuteSQL()
		{
			try
			{
				cmd.ExecuteNonQuery();
				// The unboxing cast needs the return value to be a boxed Int32; anything else
				// throws, skipping the Close, and the message goes to ErrorReturn.
				iInsertID = (Int32)cmd.Parameters["RETURN_VALUE"].Value;
				cmd.Connection.Close();
			
				oConn=null; 
				cmd = null;
			}
			catch(Exception Ex)
			{
				sErrorReturn = Ex.Message;
				Ex=null;
			}
		}

		public void InsertDataVistaDB()
		{
			try
			{
                
				
				string sConn = sConnVistaDB + sDataBaseName;
				oConn = new VistaDBConnection();
				oConn.ConnectionString = sConn;
				VistaDBCommand cmd;

				DataTable dtResult = new DataTable( "FillDate" );
				cmd = new VistaDBCommand( "", oConn );

				sSQL.Replace("''","NULL");

				cmd.Connection.Open();
				cmd.CommandText = sSQL;

				cmd.ExecuteNonQuery();

				// Runs on the same still-open connection as the INSERT, so @@IDENTITY refers to
				// that statement; DataOut gets a one-row table holding it, unlike
				// UpdateDataParams, which stores it in InsertID.
				VistaDBDataAdapter oDataAdapter = new VistaDBDataAdapter("SELECT @@IDENTITY", oConn);

				oDataAdapter.Fill( dtResult );
				cmd.Connection.Close();
						
				dtDataOut = dtResult;

				cmd = null;

				oConn = null;
			}
			catch(Exception Ex)
			{
				sErrorReturn = Ex.Message;
				Ex=null;
			}
		}

		// Values for the @Name parameters of SQL, handed on with it by FillDataTableParams and
		// UpdateDataParams.
		private System.Collections.Hashtable htParameters = new System.Collections.Hashtable();

		/// <summary>
		/// A repeated name overwrites its earlier value, and entries are kept across calls, so each
		/// later Params call binds every name set so far.
		/// </summary>
		public void SetSQLParameter(string sParameter, object oValue)
		{
			htParameters[sParameter] = oValue;
		}

		/// <summary>
		/// FillDataTableVistaDB for SQL that takes its values as parameters (SetSQLParameter).
		/// </summary>
		public void FillDataTableParams()
		{
			try
			{
				DataTable dtResult = new DataTable( "FillDate" );
				VistaDBConnection oParamConn = new VistaDBConnection();
				oParamConn.ConnectionString = sConnVistaDB + sDataBaseName;

				VistaDBDataAdapter oDataAdapter = new VistaDBDataAdapter();
				oDataAdapter.SelectCommand = ParamCommand(oParamConn);
				oDataAdapter.Fill( dtResult );

				dtDataOut = dtResult;
			}
			catch(Exception Ex)
			{
				sErrorReturn = Ex.Message;
			}
		}

		/// <summary>
		/// Runs SQL that takes its values as parameters (SetSQLParameter). After an INSERT,
		/// InsertID holds the new row's identity, read on the same connection.
		/// </summary>
		public void UpdateDataParams()
		{
			try
			{
				VistaDBConnection oParamConn = new VistaDBConnection();
				oParamConn.ConnectionString = sConnVistaDB + sDataBaseName;
				VistaDBCommand oParamCmd = ParamCommand(oParamConn);

				// Opened explicitly so the identity query below shares the connection with the
				// statement.
				oParamConn.Open();
				oParamCmd.ExecuteNonQuery();

				DataTable dtIdentity = new DataTable( "Identity" );
				new VistaDBDataAdapter("SELECT @@IDENTITY", oParamConn).Fill( dtIdentity );
				// Convert.ToInt32 accepts whichever numeric type the identity comes back as; a
				// DBNull throws and the message lands in ErrorReturn.
				iInsertID = Convert.ToInt32(dtIdentity.Rows[0][0]);

				oParamConn.Close();
			}
			catch(Exception Ex)
			{
				sErrorReturn = Ex.Message;
			}
		}

		private VistaDBCommand ParamCommand(VistaDBConnection oParamConn)
		{
			VistaDBCommand oParamCmd = new VistaDBCommand(sSQL, oParamConn);
			foreach (System.Collections.DictionaryEntry oEntry in htParameters)
				oParamCmd.Parameters.Add((string)oEntry.Key, oEntry.Value ?? DBNull.Value);
			return oParamCmd;
		}

	}
}
