/*
 * Formats one string by a named format: set DataIn and DataFormat, then read DataOut, which
 * formats afresh on every read.
 */
using System;

namespace CalvaLia
{
	public class csDataFormat
	{
		// ======================================
		// Private Variables

		string sDataIn;
		string sDataOut;
		string sDataFormat;
		
		// -------------------------------
		//		PUBLIC INTERFACE
		// -------------------------------
		
		public string DataIn
		{
			set{sDataIn = value;}
		}

		public string DataFormat
		{
			set{sDataFormat = value;}
		}

		public string DataOut
		{
			get{FormatData();
				return sDataOut;}
		}
		
	
		// -------------------------------
		//		PRIVATE
		// -------------------------------		
		
		private void FormatData()
		{
			// An unmatched or null format leaves sDataOut as it was, null before any match;
			// Currency and Date parse with the current culture and throw on text they cannot
			// parse.
			switch(sDataFormat)
			{
				case "Currency":
					sDataOut = String.Format("{0:c}",Convert.ToDouble(sDataIn));
                    return;
				case "Percent":
					sDataOut = sDataIn + "%";
					return;
				case "Date":
					sDataOut = String.Format("{0:d}",Convert.ToDateTime(sDataIn));
					return;
				case "CleanCurrency":
					sDataOut = sDataIn.Replace("$","");
					return;
				case "CleanPercent":
					sDataOut = sDataIn.Replace("%","");
					return;
                case "AddQuotes":
					sDataOut = "'" + sDataIn + "'";
					return;
			}
		}
		
	}
}
