// Stand-in for VistaDB, which cannot be had here: only the members PrilaNia.csData calls. It hands
// the SQL on to SQLite through Mono.Data.Sqlite, turning the dialect the CalvaLia classes send
// (TOP n, #date#, Last(), @@IDENTITY, + and & joining text, M/d/yyyy date text, procedures) into
// SQLite's. A procedure is the file <name>.sql beside the database file; its @names are its
// parameters, in the order they first appear.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.IO;
using System.Text.RegularExpressions;
using Mono.Data.Sqlite;

namespace VistaDB
{
	/// <summary>
	/// A command is looked up first as a &lt;name&gt;.sql procedure file beside the database, and
	/// only then translated as SQL. Fill adds the reader's columns after any the table already has.
	/// A repeated column name gets a number appended, so a second Name becomes Name1.
	/// ExecuteNonQuery with a ReturnValue parameter runs the command as a scalar and reports 1 row.
	/// </summary>
	public enum VistaDBType { Int }
}

namespace VistaDB.Provider
{
	public class VistaDBConnection
	{
		internal SqliteConnection Sqlite;
		private string sConnectionString = "";

		public string ConnectionString
		{
			get { return sConnectionString; }
			set { sConnectionString = value; }
		}

		// The file named by "Data Source = <path>", with backslashes turned into slashes.
		internal string FilePath
		{
			get
			{
				foreach (string sPart in sConnectionString.Split(';'))
				{
					int i = sPart.IndexOf('=');
					if (i > 0 && sPart.Substring(0, i).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase))
						return sPart.Substring(i + 1).Trim().Replace('\\', '/');
				}
				throw new ArgumentException("No Data Source in the connection string");
			}
		}

		public ConnectionState State
		{
			get { return Sqlite == null ? ConnectionState.Closed : Sqlite.State; }
		}

		public void Open()
		{
			if (!File.Exists(FilePath))
				throw new FileNotFoundException("Database file not found", FilePath);
			SqlDialect.RegisterFunctions();
			Sqlite = new SqliteConnection("Data Source=" + FilePath + ";FailIfMissing=True");
			Sqlite.Open();
		}

		public void Close()
		{
			if (Sqlite != null)
				Sqlite.Close();
			Sqlite = null;
		}
	}

	public class VistaDBParameter
	{
		public string ParameterName;
		public object Value;
		public ParameterDirection Direction = ParameterDirection.Input;
	}

	public class VistaDBParameterCollection : IEnumerable
	{
		private readonly List<VistaDBParameter> lItems = new List<VistaDBParameter>();

		/// <summary>
		/// The type argument is ignored, so every parameter is untyped and SQLite takes the type of
		/// its value; in VistaDB the parameter takes the given type.
		/// </summary>
		public VistaDBParameter Add(string sName, VistaDBType type)
		{
			VistaDBParameter p = new VistaDBParameter();
			p.ParameterName = sName;
			lItems.Add(p);
			return p;
		}

		public VistaDBParameter Add(string sName, object oValue)
		{
			VistaDBParameter p = Add(sName, VistaDBType.Int);
			p.Value = oValue;
			return p;
		}

		public VistaDBParameter this[string sName]
		{
			get { return lItems.Find(p => string.Equals(p.ParameterName, sName, StringComparison.OrdinalIgnoreCase)); }
		}

		public IEnumerator GetEnumerator() { return lItems.GetEnumerator(); }
	}

	public class VistaDBCommand
	{
		public string CommandText;
		public VistaDBConnection Connection;
		public CommandType CommandType = CommandType.Text;
		public readonly VistaDBParameterCollection Parameters = new VistaDBParameterCollection();

		public VistaDBCommand() { }

		public VistaDBCommand(string sCommandText, VistaDBConnection oConnection)
		{
			CommandText = sCommandText;
			Connection = oConnection;
		}

		// The SQLite command for this one: a procedure's body with its arguments bound, or the
		// translated SQL with the parameters given.
		internal SqliteCommand ToSqlite()
		{
			SqliteCommand cmd = Connection.Sqlite.CreateCommand();
			string sDir = Path.GetDirectoryName(Connection.FilePath);
			List<object> lArgs = null;
			string sProc = CommandType == CommandType.StoredProcedure ? CommandText.Trim() : SqlDialect.ProcedureCall(CommandText, out lArgs);
			if (sProc != null && File.Exists(Path.Combine(sDir, sProc + ".sql")))
			{
				string sBody = File.ReadAllText(Path.Combine(sDir, sProc + ".sql"));
				cmd.CommandText = sBody;
				if (CommandType == CommandType.StoredProcedure)
				{
					foreach (VistaDBParameter p in Parameters)
						if (p.Direction != ParameterDirection.ReturnValue)
							cmd.Parameters.Add(new SqliteParameter(p.ParameterName, p.Value ?? DBNull.Value));
				}
				else
				{
					List<string> lNames = SqlDialect.ParameterNames(sBody);
					for (int i = 0; i < lNames.Count; i++)
						cmd.Parameters.Add(new SqliteParameter(lNames[i], i < lArgs.Count ? lArgs[i] : DBNull.Value));
				}
				return cmd;
			}
			if (CommandType == CommandType.StoredProcedure)
				throw new InvalidOperationException("Procedure not found: " + CommandText);
			cmd.CommandText = SqlDialect.Translate(CommandText);
			foreach (VistaDBParameter p in Parameters)
				cmd.Parameters.Add(new SqliteParameter(p.ParameterName, SqlDialect.Value(p.Value)));
			return cmd;
		}

		public int ExecuteNonQuery()
		{
			using (SqliteCommand cmd = ToSqlite())
			{
				VistaDBParameter pReturn = null;
				foreach (VistaDBParameter p in Parameters)
					if (p.Direction == ParameterDirection.ReturnValue)
						pReturn = p;
				if (pReturn == null)
					return cmd.ExecuteNonQuery();
				// A procedure's first result is its RETURN_VALUE.
				object o = cmd.ExecuteScalar();
				pReturn.Value = (o == null || o is DBNull) ? 0 : Convert.ToInt32(o);
				return 1;
			}
		}
	}

	public class VistaDBDataAdapter
	{
		public VistaDBCommand SelectCommand;

		public VistaDBDataAdapter() { }

		public VistaDBDataAdapter(string sSelect, VistaDBConnection oConnection)
		{
			SelectCommand = new VistaDBCommand(sSelect, oConnection);
		}

		// Opens the connection if it is closed and then closes it again. A value that SQLite
		// cannot read as its column's type (an empty date) comes back as DBNull.
		public int Fill(DataTable dt)
		{
			VistaDBConnection oConn = SelectCommand.Connection;
			bool bOpened = oConn.State != ConnectionState.Open;
			if (bOpened)
				oConn.Open();
			try
			{
				using (SqliteCommand cmd = SelectCommand.ToSqlite())
				using (SqliteDataReader rd = cmd.ExecuteReader())
				{
					int iFirst = dt.Columns.Count;
					for (int i = 0; i < rd.FieldCount; i++)
					{
						string sName = rd.GetName(i);
						string sUnique = sName;
						for (int n = 1; dt.Columns.Contains(sUnique); n++)
							sUnique = sName + n;
						dt.Columns.Add(sUnique, rd.GetFieldType(i));
					}
					int iRows = 0;
					while (rd.Read())
					{
						DataRow dr = dt.NewRow();
						for (int i = 0; i < rd.FieldCount; i++)
						{
							object o;
							try { o = rd.GetValue(i); }
							catch (FormatException) { o = DBNull.Value; }
							catch (InvalidCastException) { o = DBNull.Value; }
							dr[iFirst + i] = o;
						}
						dt.Rows.Add(dr);
						iRows++;
					}
					return iRows;
				}
			}
			finally
			{
				if (bOpened)
					oConn.Close();
			}
		}
	}

	// Turns the SQL the classes send into SQLite's.
	internal static class SqlDialect
	{
		private static bool bRegistered;
		private static readonly Regex rxDate = new Regex(@"^\s*\d{1,2}/\d{1,2}/\d{4}(\s+\d{1,2}:\d{2}(:\d{2})?(\s*[AaPp][Mm])?)?\s*$");
		private static readonly Regex rxToken = new Regex(@"'(?:[^']|'')*'|#[^#]*#|\[[^\]]*\]|@@?\w+|[A-Za-z_]\w*|\d+(?:\.\d+)?|\s+|.", RegexOptions.Singleline);

		internal static void RegisterFunctions()
		{
			if (bRegistered)
				return;
			SqliteFunction.RegisterFunction(typeof(LastFunction));
			bRegistered = true;
		}

		// M/d/yyyy [h:mm:ss [AM]] as ISO text, which SQLite compares and sorts as dates.
		internal static string IsoDate(string sText)
		{
			if (!rxDate.IsMatch(sText))
				return null;
			DateTime d;
			if (!DateTime.TryParse(sText, CultureInfo.GetCultureInfo("en-US"), DateTimeStyles.None, out d))
				return null;
			return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture);
		}

		internal static object Value(object o)
		{
			string s = o as string;
			return o == null ? DBNull.Value : (object)(s != null ? (IsoDate(s) ?? s) : o);
		}

		private static string Literal(string sToken)
		{
			string sText = sToken.Substring(1, sToken.Length - 2);
			string sIso = IsoDate(sText.Replace("''", "'"));
			return sIso != null ? "'" + sIso + "'" : sToken;
		}

		private static List<string> Tokens(string sSQL)
		{
			List<string> l = new List<string>();
			foreach (Match m in rxToken.Matches(sSQL))
				l.Add(m.Value);
			return l;
		}

		private static bool IsString(string s) { return s != null && s.StartsWith("'"); }

		private static bool IsSpace(string s) { return s.Trim().Length == 0; }

		// The procedure a text command names ("sp_Name 'a', 'b'") and its arguments; null when the
		// text does not start with a bare name followed by literals.
		internal static string ProcedureCall(string sSQL, out List<object> lArgs)
		{
			lArgs = new List<object>();
			List<string> l = Tokens(sSQL ?? "");
			l.RemoveAll(IsSpace);
			if (l.Count == 0 || !Regex.IsMatch(l[0], @"^[A-Za-z_]\w*$"))
				return null;
			for (int i = 1; i < l.Count; i++)
			{
				if (IsString(l[i]))
				{
					string sText = Literal(l[i]);
					lArgs.Add(sText.Substring(1, sText.Length - 2).Replace("''", "'"));
				}
				else if (l[i] != "," && !Regex.IsMatch(l[i], @"^[\d.]+$"))
					return null;
				else if (l[i] != ",")
					lArgs.Add(double.Parse(l[i], CultureInfo.InvariantCulture));
			}
			return l[0];
		}

		internal static List<string> ParameterNames(string sBody)
		{
			List<string> l = new List<string>();
			foreach (string s in Tokens(sBody))
				if (s.StartsWith("@") && !s.StartsWith("@@") && !l.Contains(s))
					l.Add(s);
			return l;
		}

		internal static string Translate(string sSQL)
		{
			List<string> l = Tokens(sSQL);
			string sLimit = null;
			for (int i = 0; i < l.Count; i++)
			{
				string t = l[i];
				if (IsString(t))
					l[i] = Literal(t);
				else if (t.Length > 2 && t.StartsWith("#") && t.EndsWith("#"))
					l[i] = "'" + (IsoDate(t.Substring(1, t.Length - 2)) ?? t.Substring(1, t.Length - 2)) + "'";
				else if (t.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase))
					l[i] = "last_insert_rowid()";
				else if (t.Equals("ISNULL", StringComparison.OrdinalIgnoreCase) && Neighbour(l, i, 1) == "(")
					l[i] = "IFNULL";
				else if (t == "&")
					l[i] = "||";
				else if (t == "+" && (IsString(Neighbour(l, i, -1)) || IsString(Neighbour(l, i, 1))))
					l[i] = "||";
				else if (sLimit == null && t.Equals("TOP", StringComparison.OrdinalIgnoreCase))
				{
					string sPrev = Neighbour(l, i, -1);
					string sNext = Neighbour(l, i, 1);
					if (sPrev != null && (sPrev.Equals("SELECT", StringComparison.OrdinalIgnoreCase) || sPrev.Equals("DISTINCT", StringComparison.OrdinalIgnoreCase))
						&& sNext != null && Regex.IsMatch(sNext, @"^\d+$"))
					{
						sLimit = sNext;
						l[i] = "";
						l[l.IndexOf(sNext, i)] = "";
					}
				}
			}
			string sOut = string.Concat(l.ToArray()).TrimEnd();
			if (sLimit != null)
				sOut = sOut.TrimEnd(';') + " LIMIT " + sLimit;
			return sOut;
		}

		private static string Neighbour(List<string> l, int i, int iStep)
		{
			for (int j = i + iStep; j >= 0 && j < l.Count; j += iStep)
				if (!IsSpace(l[j]) && l[j] != "")
					return l[j];
			return null;
		}
	}

	// Last(x): the value of the last row the aggregate reads.
	[SqliteFunction(Name = "Last", Arguments = 1, FuncType = FunctionType.Aggregate)]
	internal class LastFunction : SqliteFunction
	{
		public override void Step(object[] args, int stepNumber, ref object contextData)
		{
			contextData = args[0];
		}

		public override object Final(object contextData)
		{
			return contextData;
		}
	}
}
