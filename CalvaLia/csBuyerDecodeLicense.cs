/*
 * Splits one delimited text record, assigned through DataIn, into buyer fields such as city,
 * state, address, names, license number and postal code. Assigning DataIn runs DecodeLicense,
 * whose extractors each re-read the shared sDataIn from its start rather than using one another's
 * results, so their order only matters when one throws. Nothing is caught: a record missing a
 * delimiter throws out of the setter, leaving fields set by earlier extractors with new values and
 * later ones with old.
 */
using System;

namespace CalvaLia
{
	public class csBuyerDecodeLicense
	{
		// ======================================
		// Private Variables

		private string sDataIn = "";
		private string sContactFirstName = "";
		private string sCustomerMI = "";
		private string sContactLastName = "";
		private string sContactJrSr = "";
		/// <summary>
		/// No extractor sets the birth date, age or license expiry; they keep these defaults unless
		/// assigned through their properties.
		/// </summary>
		private DateTime sContactBDay = DateTime.Today;
		private int sContactAge;	
		private string sAddress1 = "";
		private string sAddress2 = "";
		private string sCity = "";
		private string sState = "";
		private string sPostalCode = "";
		private string sContactDLNo = "";
		private string sContactDLNoSt = "";
		private DateTime sContactDLExp = DateTime.Today;


		// -------------------------------
		//		PUBLIC INTERFACE
		// -------------------------------
		public string DataIn 
		{
			// Assigning null, or text shorter than three characters, throws in the first extractor
			// that DecodeLicense calls.
			get { return sDataIn; }
			set{sDataIn = value;
				DecodeLicense();}
		}

		public string ContactFirstName 
		{
			get { return sContactFirstName; }
			set { sContactFirstName = value; }
		}

		public string CustomerMI 
		{
			get { return sCustomerMI; }
			set { sCustomerMI = value; }
		}

		public string ContactLastName 
		{
			get { return sContactLastName; }
			set { sContactLastName = value; }
		}

		public string ContactJrSr 
		{
			get { return sContactJrSr; }
			set { sContactJrSr = value; }
		}
		
		public DateTime ContactBDay 
		{
			get { return sContactBDay; }
			set { sContactBDay = value; }
		}

		public int ContactAge 
		{
			get { return sContactAge; }
			set { sContactAge = value; }
		}
		
		public string Address1 
		{
			get { return sAddress1; }
			set { sAddress1 = value; }
		}

		public string Address2 
		{
			get { return sAddress2; }
			set { sAddress2 = value; }
		}

		public string City 
		{
			get { return sCity; }
			set { sCity = value; }
		}

		public string State 
		{
			get { return sState; }
			set { sState = value; }
		}

		public string PostalCode 
		{
			get { return sPostalCode; }
			set { sPostalCode = value; }
		}

		public string ContactDLNo 
		{
			get { return sContactDLNo; }
			set { sContactDLNo = value; }
		}

		public string ContactDLNoSt 
		{
			get { return sContactDLNoSt; }
			set { sContactDLNoSt = value; }
		}
		
		public DateTime ContactDLExp 
		{
			get { return sContactDLExp; }
			set { sContactDLExp = value; }
		}

		public string LicLetter 
		{
			set 
			{
			}
		}

		/// <summary>
		/// Calling this again re-decodes the stored record and overwrites every field its
		/// extractors write.
		/// </summary>
		public void DecodeLicense ()
		{
			GetCity();
			GetState();
			GetAddress1();
			GetAddress2();
			GetLastName();
			GetFirstName();
			GetMiddleName();
			GetLicNumber();
			GetPostalCode();
		}
	
		// -------------------------------
		//		PRIVATE
		// -------------------------------

		private void GetPostalCode()
		{
			// Takes the five characters right after the first "!!": "...!!94107" gives "94107".
			string sTemp = sDataIn.Substring(sDataIn.IndexOf("!!") + 2,5);
			sPostalCode = sTemp;
		}
		
		private void GetState()
		{
			string sTemp = sDataIn;
			// The state is the second and third characters: a record starting "xCA" gives "CA".
			sState = sTemp.Substring(1,2);
		}

		private void GetCity()
		{
			// Skips the lead character and the state, then takes the text up to the first "^":
			// "xCAFresno^Doe$Jane$Q^12 Main St^" gives "Fresno".
			string sTemp = sDataIn.Substring(3,sDataIn.Length - 3);
			sCity = sTemp.Substring(0,sTemp.IndexOf("^"));
		}

		private void GetAddress1()
		{
			string sTemp = sDataIn.Substring(3,sDataIn.Length - 3);
			// Skips past the first two "^" and takes the text up to the third, giving "12 Main St"
			// for the example above.
			int i = sTemp.IndexOf("^");
			sTemp = sTemp.Substring(i + 1, sTemp.Length - i - 1);
			i = sTemp.IndexOf("^");
			sTemp = sTemp.Substring(i + 1, sTemp.Length - i - 1);
			sAddress1 = sTemp.Substring(0,sTemp.IndexOf("^"));
		}

		private void GetAddress2()
		{
			string sTemp = sDataIn.Substring(3,sDataIn.Length - 3);
			int i = sTemp.IndexOf("^");
			sTemp = sTemp.Substring(i + 1, sTemp.Length - i - 1);
			i = sTemp.IndexOf("^");
		}

		private void GetLastName()
		{
			// Starts after the first "^" and uses the absolute index of the first "$" as the
			// length, which still reaches past that "$", so the last name in the example is "Doe";
			// the cut must not run past the end of the record, or Substring throws.
			string sTemp = sDataIn.Substring(sDataIn.IndexOf("^") + 1,sDataIn.IndexOf("$"));
			sContactLastName = sTemp.Substring(0,sTemp.IndexOf("$"));
		}

		private void GetFirstName()
		{
			// Skips past the first "$" after the caret and takes the text up to the next "$",
			// giving "Jane"; with only one "$" after the caret Substring throws.
			string sTemp = sDataIn.Substring(sDataIn.IndexOf("^") + 1);
			sTemp = sTemp.Substring(sTemp.IndexOf("$") + 1,sTemp.Length-sTemp.IndexOf("$")-1);
			sContactFirstName = sTemp.Substring(0,sTemp.IndexOf("$"));
		}

		private void GetMiddleName()
		{
			// Same cut as GetLastName, here "Doe$Jane$Q^12"; skipping two "$" leaves "Q^12" and
			// the first character "Q" is kept. The initial must fall inside the cut, or Substring
			// throws on empty text.
			string sTemp = sDataIn.Substring(sDataIn.IndexOf("^") + 1,sDataIn.IndexOf("$")); 
			int i = sTemp.IndexOf("$");
			sTemp = sTemp.Substring(i + 1, sTemp.Length - i - 1);
			int j = sTemp.IndexOf("$");
			sTemp = sTemp.Substring(j + 1, sTemp.Length - j - 1);
			sCustomerMI = sTemp.Substring(0,1);
		}

		private void GetjrSr()
		{
			string sTemp = sDataIn.Substring(sDataIn.IndexOf("^") + 1,sDataIn.IndexOf("$")); 
			int i = sTemp.IndexOf("$");
			sTemp = sTemp.Substring(i + 1, sTemp.Length - i - 1);
			int j = sTemp.IndexOf("$");
			sTemp = sTemp.Substring(j + 1, sTemp.Length - j - 1);
			int k = sTemp.IndexOf("$");
			sTemp = sTemp.Substring(k ,sTemp.IndexOf("^")-k); 
			sContactJrSr = sTemp.Substring(1,2);
		}

		private void GetLicNumber()
		{
			// Skips the ";" and the six characters after it, then keeps nine: the first two digits
			// become a letter through ReturnLetter and the last seven are kept, so "051234567"
			// gives "E1234567". Fewer than nine characters left makes Substring throw.
			string sTemp =  sDataIn.Substring(sDataIn.IndexOf(";")+7,sDataIn.Length - sDataIn.IndexOf(";") - 7);
			sTemp = sTemp.Substring(0,9);
			sTemp = ReturnLetter(sTemp.Substring(0,2)) + sTemp.Substring(2,7) ;
			sContactDLNo = sTemp;
		}

		/// <summary>
		/// "01" through "26" map to "A" through "Z" in order; any other text falls to default and
		/// returns an empty string, leaving the license number seven characters long.
		/// </summary>
		private static string ReturnLetter(string Num)
		{
			string sTemp = "";
            switch (Num)
			{
				case "01":
					sTemp = "A";
					break;
				case "02":
					sTemp = "B";
					break;
				case "03":
					sTemp = "C";
					break;
				case "04":
					sTemp = "D";
					break;
				case "05":
					sTemp = "E";
					break;
				case "06":
					sTemp = "F";
					break;
				case "07":
					sTemp = "G";
					break;
				case "08":
					sTemp = "H";
					break;
				case "09":
					sTemp = "I";
					break;
				case "10":
					sTemp = "J";
					break;
				case "11":
					sTemp = "K";
					break;
				case "12":
					sTemp = "L";
					break;
				case "13":
					sTemp = "M";
					break;
				case "14":
					sTemp = "N";
					break;
				case "15":
					sTemp = "O";
					break;
				case "16":
					sTemp = "P";
					break;
				case "17":
					sTemp = "Q";
					break;
				case "18":
					sTemp = "R";
					break;
				case "19":
					sTemp = "S";
					break;
				case "20":
					sTemp = "T";
					break;
				case "21":
					sTemp = "U";
					break;
				case "22":
					sTemp = "V";
					break;
				case "23":
					sTemp = "W";
					break;
				case "24":
					sTemp = "X";
					break;
				case "25":
					sTemp = "Y";
					break;
				case "26":
					sTemp = "Z";
					break;

				default:
					break;
			}
			return sTemp;
		}
	}
}
