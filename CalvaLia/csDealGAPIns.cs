/*
 * Holds one row of tblDealGAPIns in private fields, builds SELECT, UPDATE, INSERT and DELETE text
 * from them, and has the four action methods run that text through a new PrilaNia.csData connected
 * via csGlobal.Conn. Select, update and delete locate the row by GapInsID, so it must be set
 * first; insert leaves it out and sets it from what csData returns. On failure csData's
 * ErrorReturn text is copied into ErrorReturn, which no method here clears, so text from an
 * earlier call stays until the caller resets it.
 */
using System;
using System.Data;

namespace CalvaLia
{
	public class csDealGAPIns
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
		long lGapInsID;
		public long GapInsID
		{
			get { return lGapInsID; }
			set {lGapInsID = value;}
		}

		double dDealGAPAmount;
		public double DealGAPAmount
		{
			get { return dDealGAPAmount; }
			set {dDealGAPAmount = value;}
		}

		/// <summary>
		/// Despite its s prefix this holds a long, so it goes into the SQL unquoted as plain
		/// digits.
		/// </summary>
		long sDealGAPTerms;
		public long DealGAPTerms
		{
			get { return sDealGAPTerms; }
			set {sDealGAPTerms = value;}
		}

		string sDealGAPCompany = "";
		public string DealGAPCompany
		{
			get { return sDealGAPCompany; }
			set {sDealGAPCompany = value;}
		}

		//SQL Statements
		public string ReturnSelectDealGAPInsSQL
		{
			get
			{
				string sSQL="";
				sSQL+="SELECT ";
				sSQL+="GapInsID ";
				sSQL+=",DealGAPAmount ";
				sSQL+=",DealGAPTerms ";
				sSQL+=",DealGAPCompany ";
				sSQL+="FROM tblDealGAPIns ";
				// GapInsID is a long, so the WHERE value is always plain digits; left at its
				// default it filters on GapInsID = 0.
				sSQL+="WHERE GapInsID = "+ lGapInsID;
				return sSQL;
			}
		}

		public string ReturnUpdateDealGAPInsSQL
		{
			get
			{
				string sSQL="";
				sSQL+="Update ";
				sSQL+="tblDealGAPIns ";
				sSQL+="Set ";
				// The double is formatted with the invariant culture, so a comma decimal
				// separator cannot break the column list.
				sSQL += " DealGAPAmount = " + dDealGAPAmount.ToString(System.Globalization.CultureInfo.InvariantCulture);
				sSQL += ", DealGAPTerms = " + sDealGAPTerms;
				// A null company becomes an empty string and each single quote is doubled, so A'B
				// is written as the literal 'A''B' and cannot end the string early.
				sSQL += ", DealGAPCompany = '" + (sDealGAPCompany ?? "").Replace("'", "''") + "'";
				sSQL += " WHERE GapInsID = " + lGapInsID;
				return sSQL;
			}
		}

		public string ReturnInsertDealGAPInsSQL
		{
			get
			{
				string sSQL="";
				sSQL+="Insert Into ";
				sSQL+="tblDealGAPIns ";
				sSQL+="( ";
				// GapInsID is left out of the column list; InsertDealGAPIns reads the new value
				// back afterwards.
				sSQL += "DealGAPAmount ";
				sSQL += ",DealGAPTerms ";
				sSQL += ",DealGAPCompany ";
				sSQL+=")  ";
				sSQL+="Values ";
				sSQL+="( ";
				sSQL += dDealGAPAmount.ToString(System.Globalization.CultureInfo.InvariantCulture);
				sSQL += ", " + sDealGAPTerms;
				sSQL += ", '" + (sDealGAPCompany ?? "").Replace("'", "''") + "' ";
				sSQL+=") ";
				return sSQL;
			}
		}
		public string ReturnDeleteDealGAPInsSQL
		{
			get
			{
				string sSQL="";
				sSQL+="Delete ";
				sSQL+="FROM tblDealGAPIns ";
				sSQL+="WHERE GapInsID = " + lGapInsID;
				return sSQL;
			}
		}

		//Functions
		public void SelectDealGAPIns()
		{
			//prepare SQL
			string sSQL = this.ReturnSelectDealGAPInsSQL;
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
				dtDataOut = dd.DataOut;
				//check if rows have returned
				if (dtDataOut.Rows.Count == 0)
				{

				}
				else
				{
					//fill variables
					DataRow row = dtDataOut.Rows[0];
					// A DBNull value's ToString gives an empty string, so these checks skip NULL
					// columns and leave those fields at their earlier values; non-numeric text in
					// a numeric column makes Convert throw.
					if (row["GapInsID"].ToString() != "")
						GapInsID = Convert.ToInt64(row["GapInsID"].ToString());
					if (row["DealGAPAmount"].ToString() != "")
						DealGAPAmount = Convert.ToDouble(row["DealGAPAmount"].ToString());
					if (row["DealGAPTerms"].ToString() != "")
						DealGAPTerms = Convert.ToInt64(row["DealGAPTerms"].ToString());
					if (row["DealGAPCompany"].ToString() != "")
						DealGAPCompany = row["DealGAPCompany"].ToString();
				}

			}
			else
			{
				ErrorReturn = dd.ErrorReturn;
			}
			// Only drops the local reference to csData; nothing here closes or disposes it.
			dd = null;
		}
		public void UpdateDealGAPIns()
		{
			//prepare SQL
			string sSQL = this.ReturnUpdateDealGAPInsSQL;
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

		public void InsertDealGAPIns()
		{
			//prepare SQL
			string sSQL = this.ReturnInsertDealGAPInsSQL;
			//prepare connection
			csGlobal globals = new csGlobal();
			//setup get
			PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = globals.Conn;
			dd.SQL = sSQL;
			// On success column 0 of the last row in csData's DataOut is parsed as the new
			// GapInsID, and an empty DataOut leaves GapInsID as it was.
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
					lGapInsID = Convert.ToInt64(row[0].ToString());
				}
			}
			dd = null;
		}
		public void DeleteDealGAPIns()
		{

			//prepare SQL
			string sSQL = this.ReturnDeleteDealGAPInsSQL;
			//prepare connection
			csGlobal globals = new csGlobal();
			//setup get
			PrilaNia.csData dd = new PrilaNia.csData();
			dd.ConnVistaDB = globals.Conn;
			dd.SQL = sSQL;
			// The DELETE text runs through UpdateDataVistaDB, the same call the update uses; the
			// fields still hold the deleted row's values afterwards.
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
