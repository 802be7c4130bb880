/*
 * Mirrors one tblDropLotLocations row, an ID and a description, and turns those two fields into
 * select, update, insert and delete SQL that each action method runs through a new PrilaNia.csData
 * on csGlobal's connection. LotLocationID must be set before select, update or delete, since each
 * filters on it; insert omits it and sets it afterwards. ErrorReturn is written only on failure
 * and never cleared here.
 */
using System;
using System.Data;

namespace CalvaLia
{
	public class csDropLotLocations
	{
		//Error
		string sErrorReturn = "";
		//OutDataTable
		DataTable dtDataOut;
		public DataTable DataOut
		{
			get { return dtDataOut; }
			set {dtDataOut = value;}
		}
		//StatusReturn
		public string ErrorReturn
		{
			get { return sErrorReturn; }
			set {sErrorReturn = value;}
		}
		//Variables
		long lLotLocationID;
		public long LotLocationID
		{
			get { return lLotLocationID; }
			set {lLotLocationID = value;}
		}

		string sLotLocationDesc = "";
		public string LotLocationDesc
		{
			get { return sLotLocationDesc; }
			set {sLotLocationDesc = value;}
		}

		//SQL Statements
		public string ReturnSelectDropLotLocationsSQL
		{
			get
			{
				string sSQL="";
				sSQL+="SELECT ";
				sSQL+="LotLocationID ";
				sSQL+=",LotLocationDesc ";
				sSQL+="FROM tblDropLotLocations ";
				// With the ID unset the filter becomes LotLocationID = 0.
				sSQL+="WHERE LotLocationID = "+ lLotLocationID;
				return sSQL;
			}
		}

		public string ReturnUpdateDropLotLocationsSQL
		{
			get
			{
				string sSQL="";
				sSQL+="Update ";
				sSQL+="tblDropLotLocations ";
				sSQL+="Set ";
				// A null description becomes an empty literal and single quotes are doubled, so
				// the text cannot close the SQL string early.
				sSQL += "LotLocationDesc = '" + (sLotLocationDesc ?? "").Replace("'", "''") + "' ";
				sSQL += " WHERE LotLocationID = " + lLotLocationID;
				return sSQL;
			}
		}

		public string ReturnInsertDropLotLocationsSQL
		{
			get
			{
				string sSQL="";
				sSQL+="Insert Into ";
				sSQL+="tblDropLotLocations ";
				sSQL+="( ";
				sSQL += "LotLocationDesc ";
				sSQL+=")  ";
				sSQL+="Values ";
				sSQL+="( ";
				// Only the description is inserted; the ID column is omitted and read back after
				// the insert.
				sSQL += " '" + (sLotLocationDesc ?? "").Replace("'", "''") + "' ";
				sSQL+=") ";
				return sSQL;
			}
		}
		public string ReturnDeleteDropLotLocationsSQL
		{
			get
			{
				string sSQL="";
				sSQL+="Delete ";
				sSQL+="FROM tblDropLotLocations ";
				sSQL+="WHERE LotLocationID = " + lLotLocationID;
				return sSQL;
			}
		}

		//Functions
		public void SelectDropLotLocations()
		{
			//prepare SQL
			string sSQL = this.ReturnSelectDropLotLocationsSQL;
			//prepare connection
			csGlobal globals = new csGlobal();
			//setup get
			PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = globals.Conn;
			dd.SQL = sSQL;
			dd.FillDataTableVistaDB();
			//check for error
			if (dd.ErrorReturn == "")
			{
				// dtDataOut keeps the whole result, so DataOut still exposes it after the fields
				// are filled from row 0.
				dtDataOut = dd.DataOut;
				//check if rows have returned
				if (dtDataOut.Rows.Count == 0)
				{

				}
				else
				{
					//fill variables
					DataRow row = dtDataOut.Rows[0];
					// Empty text marks a NULL column, which is skipped so the field keeps its
					// prior value.
					if (row["LotLocationID"].ToString() != "")
						LotLocationID = Convert.ToInt64(row["LotLocationID"].ToString());
					if (row["LotLocationDesc"].ToString() != "")
						LotLocationDesc = row["LotLocationDesc"].ToString();
				}

			}
			else
			{
				ErrorReturn = dd.ErrorReturn;
			}
			dd = null;
		}
		public void UpdateDropLotLocations()
		{
			//prepare SQL
			string sSQL = this.ReturnUpdateDropLotLocationsSQL;
			//prepare connection
			csGlobal globals = new csGlobal();
			//setup get
			PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = globals.Conn;
			dd.SQL = sSQL;
			dd.UpdateDataVistaDB();
			//check for error
			if (dd.ErrorReturn != "")
			{
				ErrorReturn = dd.ErrorReturn;
			}
			dd = null;
		}

		public void InsertDropLotLocations()
		{
			//prepare SQL
			string sSQL = this.ReturnInsertDropLotLocationsSQL;
			//prepare connection
			csGlobal globals = new csGlobal();
			//setup get
			PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = globals.Conn;
			dd.SQL = sSQL;
			// On success the new ID is parsed from column 0 of the last row in csData's DataOut;
			// with no rows the ID stays as it was.
			dd.InsertDataVistaDB();
			//check for error
			if (dd.ErrorReturn != "")
			{
				ErrorReturn = dd.ErrorReturn;
			}
			else
			{
				//load new ID
				dtDataOut = dd.DataOut;
				//check if rows have returned
				if (dtDataOut.Rows.Count == 0)
				{

				}
				else
				{
					//fill variables
					DataRow row = dtDataOut.Rows[dtDataOut.Rows.Count-1];
					//set current id
					lLotLocationID = Convert.ToInt64(row[0].ToString());
				}
			}
			dd = null;
		}
		public void DeleteDropLotLocations()
		{

			//prepare SQL
			string sSQL = this.ReturnDeleteDropLotLocationsSQL;
			//prepare connection
			csGlobal globals = new csGlobal();
			//setup get
			PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = globals.Conn;
			dd.SQL = sSQL;
			// Delete also runs through UpdateDataVistaDB, and the fields keep the deleted row's
			// values afterwards.
			dd.UpdateDataVistaDB();
			//check for error
			if (dd.ErrorReturn != "")
			{
				ErrorReturn = dd.ErrorReturn;
			}
			dd = null;
		}

	}
}
