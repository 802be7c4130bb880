using System;
using System.Data;

namespace CalvaLia
{
	/// <summary>
	/// Builds a monthly payment amount and an amortization schedule from Principal, IntRate (an
	/// annual percent), Payments and StartDate. Counters and totals are fields that are never reset
	/// between runs, so each calculation needs a new instance.
	/// </summary>
	public class csFinance
	{
		private double i78Total;

		private DataTable dtAmortSch = new DataTable();

		private double d78TotInt;
		private double dPrinAmount;
		private double dIntAmount;
		private double dTPrinAmount;
		private double dTIntAmount;
		private double dPayment;
		private double dPaymentFinal;
		private double dPrincipleBal;
		private double dPerIntRate;
		/// <summary>
		/// This running product starts at 1 and is never reset. A second call to ReturnPaymentAmt
		/// on the same instance compounds on top of the first result.
		/// </summary>
		private double pow = 1;
		private int iPayments;
		private int iPaymentNum = 1;
		private DateTime dStartDate;
		private DateTime dFirstDue;
		private DateTime dFinalDue;
		private double dPrinciple;
		private double dIntRate;
		private double dTotalInterest;
		private double dTotalPayments;

		public int Payments
		{
			get {return iPayments;}
			set {iPayments = value;}
		}

		public DateTime StartDate
		{
			get {return dStartDate;}
			set {dStartDate = value;}
		}

		public DateTime FirstDue
		{
			get{return dFirstDue;}
		}

		public DateTime FinalDue
		{
			get{return dFinalDue;}
		}

		public double Principal
		{
			get {return dPrinciple;}
			set {dPrinciple = value;}
		}

		public double IntRate
		{
			get {return dIntRate;}
			set {dIntRate = value;}
		}

		public double Payment
		{
			get {return dPayment;}
			set {dPayment = value;}
		}

		public double PaymentFinal
		{
			get {return dPaymentFinal;}
			set {dPaymentFinal = value;}
		}
		public double TotalInterest
		{
			get{return dTotalInterest;}
		}

		public double TotalPayments
		{
			get {return dTotalPayments;}
		}
		public DataTable AmortSch
		{
			get {return dtAmortSch;}
			set {dtAmortSch = value;}
		}
		
		//******************  Amort Schedule Functions ********************
		public void ReturnPaymentAmt()
		{
			//change the int rate to a decimal
			dPerIntRate = dIntRate;
			dPerIntRate = dPerIntRate / 100;
			dPerIntRate = dPerIntRate / 12;
			//raise the int rate to the power of the selected payment
			for(int i=0; i<iPayments; i++)
			{
				pow = pow * (1 + dPerIntRate);
			}
			//complete the financial formula; at no interest the principal is split evenly
			if(dPerIntRate == 0)
				dPayment = System.Math.Round(dPrinciple / iPayments, 2);
			else
				dPayment = System.Math.Round((dPrinciple * (pow) * (dPerIntRate)) / (pow - 1), 2);
		}
		/// <summary>
		/// A dry run of the simple-interest schedule that totals the unrounded interest into
		/// d78TotInt. It also sums the rule-of-78 weights n, n−1, …, 1 into i78Total, which equals
		/// n(n+1)/2; for example 12 payments give 78. It leaves iPaymentNum at n+1, so the caller
		/// has to reset it.
		/// </summary>
		private void GetTotalInterestandRule78Info()
		{
			//****** Reset all values related to payment amts and principle balance
			dPrincipleBal = dPrinciple;
			//****** End of values reset
			while(iPaymentNum < (iPayments + 1))
			{
				//*********** Interest, Principle, Principle Balance Amt
				dIntAmount = (dPrincipleBal * dPerIntRate);
				dPrinAmount =  dPayment - (dIntAmount);
				dPrincipleBal = dPrincipleBal - (dPrinAmount);

				//totol interest for the rule 78
				d78TotInt = d78TotInt + dIntAmount;


				//******** Rounding Interest, Principle, Principle Balance Amt
				dIntAmount = System.Math.Round((dIntAmount), 2);
				dPrinAmount = System.Math.Round((dPrinAmount), 2);
				dPrincipleBal = System.Math.Round((dPrincipleBal), 2);
				// Rounds dTIntAmount without adding to it, so it stays at its earlier value.
				dTIntAmount = System.Math.Round((dTIntAmount), 2);
				dPayment = System.Math.Round((dPayment), 2);

				//***** Bulid 78 Column Amts
				i78Total = i78Total + (iPayments - (iPaymentNum - 1));

				//**********  add 1 to the payment number
				iPaymentNum++;
				//**********  End of add 1 to the payment number
			}
		}
		/// <summary>
		/// Needs ReturnPaymentAmt first. Once the balance falls below a payment, that payment is
		/// cut to balance plus one period's interest, which takes the balance to zero. The columns
		/// are added to dtAmortSch, so calling this twice on one instance adds duplicate columns
		/// and throws.
		/// </summary>
		public void ReturnSimpleAmortSchedule() 
		{
			CreateTableColumns();
			//****** Reset all values related to payment amts and principle balance
			dPrincipleBal = dPrinciple;
			//****** End of values reset
			//******** Bulid Schedule
			while(iPaymentNum < (iPayments + 1))
			{
				//****** Stop Breaking When principle paid off
				if (dPrincipleBal < dPayment)
				{
					//find the final payment amt
					dPayment = dPrincipleBal + (dPrincipleBal * dPerIntRate);
				}


				//*********** Interest, Principle, Principle Balance Amt
				dIntAmount = (dPrincipleBal * dPerIntRate);
				dPrinAmount =  dPayment - (dIntAmount);
				dPrincipleBal = dPrincipleBal - (dPrinAmount);

				//******** Total Amts - Principle and Interest
				dTPrinAmount = dTPrinAmount + (dPrinAmount);
				dTIntAmount = dTIntAmount + (dIntAmount);

				//******** Rounding Interest, Principle, Principle Balance Amt
				dIntAmount = System.Math.Round((dIntAmount), 2);
				dPrinAmount = System.Math.Round((dPrinAmount), 2);
				dPrincipleBal = System.Math.Round((dPrincipleBal), 2);
				dTPrinAmount = System.Math.Round((dTPrinAmount), 2);
				dTIntAmount = System.Math.Round((dTIntAmount), 2);
				dPayment = System.Math.Round((dPayment), 2);

				//********* Add data to the schedule
				DataRow drAmortRow = dtAmortSch.NewRow();
				
				//***** Bulid  Column Amts
				drAmortRow["Date Due"] = dStartDate;
				drAmortRow["Payment Number"] = iPaymentNum;
				drAmortRow["Payment Amount"] = dPayment;
				drAmortRow["Principal"] = dPrinAmount;
				drAmortRow["Interest"] = dIntAmount;
				drAmortRow["Total Principal"] = dTPrinAmount;
				drAmortRow["Total Interest"] = dTIntAmount;
				drAmortRow["Principle Balance"] = dPrincipleBal;

				//********** add the payment row to the schedule
				dtAmortSch.Rows.Add(drAmortRow);
				//**********  End of Add the remaining data to schedule

				//**********  add a month to the start date to know when the next payement will take place
				dStartDate = dStartDate.AddMonths(1);
				//**********  End of add a month to the start date to know when the next payement will take place

				//**********  add 1 to the payment number
				iPaymentNum++;
				//**********  End of add 1 to the payment number
			}
			//******** ReEnd of Bulid Schedule
			//get the final payment amt
			//find the final payment amt
			if(dtAmortSch.Rows.Count != 0)
			{
				DataRow drRow = dtAmortSch.Rows[(dtAmortSch.Rows.Count)-1];
				// The schedule columns hold text, so the summary values are parsed back from the
				// stored numbers using the current culture.
				dPaymentFinal = Convert.ToDouble(drRow["Payment Amount"].ToString());
				dFinalDue = Convert.ToDateTime(drRow["Date Due"].ToString());
				dTotalInterest = Convert.ToDouble(drRow["Total Interest"].ToString());
				dTotalPayments = Convert.ToDouble(drRow["Total Principal"].ToString()) + Convert.ToDouble(drRow["Total Interest"].ToString()) ;
				drRow = dtAmortSch.Rows[0];
				dFirstDue = Convert.ToDateTime(drRow["Date Due"].ToString());
			}

		}
		/// <summary>
		/// Rule of 78: the total interest from the simple-interest dry run is spread across the
		/// periods using weights (n−k+1)/i78Total. Example: for n=12, the first period takes 12/78
		/// and the last takes 1/78. This needs ReturnPaymentAmt first, and it uses the same payment
		/// amount.
		/// </summary>
		public void Return78AmortSchedule() 
		{
			csDataFormat myDataFormat = new csDataFormat();
			CreateTableColumns();
			GetTotalInterestandRule78Info();
			//****** Reset all values related to payment amts and principle balance
			dPrincipleBal = dPrinciple;
			//** Total interest will be used as a counter
			dTIntAmount = 0;
			//****** End of values reset
			//********* Reset Payment Number
			iPaymentNum = 1;
			//********* End Of Reset
			//******** Bulid Schedule
			myDataFormat.DataFormat = "Currency";
			//find the final payment amt
			dPaymentFinal = dPayment;
			while(iPaymentNum < (iPayments + 1))
			{
				//****** Stop Breaking When principle paid off
				if (dPrincipleBal < dPayment)
				{
					//find the final payment amt
					dPayment = dPrincipleBal + (d78TotInt * ((iPayments -(iPaymentNum - 1))/i78Total));
					dPaymentFinal = dPayment;
				}
				

				//*********** Interest, Principle, Principle Balance Amt
				dIntAmount = d78TotInt * ((iPayments -(iPaymentNum - 1))/i78Total);
				dPrinAmount =  dPayment - (dIntAmount);
				dPrincipleBal = dPrincipleBal - (dPrinAmount);

				//******** Total Amts - Principle and Interest
				dTPrinAmount = dTPrinAmount + (dPrinAmount);
				dTIntAmount = dTIntAmount + (dIntAmount);

				//******** Rounding Interest, Principle, Principle Balance Amt
				dIntAmount = System.Math.Round((dIntAmount), 2);
				dPrinAmount = System.Math.Round((dPrinAmount), 2);
				dPrincipleBal = System.Math.Round((dPrincipleBal), 2);
				dTPrinAmount = System.Math.Round((dTPrinAmount), 2);
				dTIntAmount = System.Math.Round((dTIntAmount), 2);
				dPayment = System.Math.Round((dPayment), 2);

				//********* Add data to the schedule
				DataRow drAmortRow = dtAmortSch.NewRow();
				
				//***** Bulid  Column Amts
				//	This row will always stay the same based on the start date entered
				drAmortRow["Date Due"] = dStartDate;
				drAmortRow["Payment Number"] = iPaymentNum;
				// Amounts are stored as currency-formatted text through csDataFormat, unlike the
				// simple schedule, which stores the raw doubles.
				myDataFormat.DataIn = dPayment.ToString();
				drAmortRow["Payment Amount"] = myDataFormat.DataOut;
				myDataFormat.DataIn = dPrinAmount.ToString();
				drAmortRow["Principal"] = myDataFormat.DataOut;
				myDataFormat.DataIn = dIntAmount.ToString();
				drAmortRow["Interest"] = myDataFormat.DataOut;
				myDataFormat.DataIn = dTPrinAmount.ToString();
				drAmortRow["Total Principal"] = myDataFormat.DataOut;
				myDataFormat.DataIn = dTIntAmount.ToString();
				drAmortRow["Total Interest"] = myDataFormat.DataOut;
				myDataFormat.DataIn = dPrincipleBal.ToString();
				drAmortRow["Principle Balance"] = myDataFormat.DataOut;

				//********** add the payment row to the schedule
				dtAmortSch.Rows.Add(drAmortRow);
				//**********  End of Add the remaining data to schedule

				//**********  add a month to the start date to know when the next payement will take place
				dStartDate = dStartDate.AddMonths(1);
				//**********  End of add a month to the start date to know when the next payement will take place

				//********************
				
				//**********  add 1 to the payment number
				iPaymentNum++;
				//**********  End of add 1 to the payment number
			}
			//******** ReEnd of Bulid Schedule
			//get the final payment amt
			//find the final payment amt
			if(dtAmortSch.Rows.Count != 0)
			{
				DataRow drRow = dtAmortSch.Rows[(dtAmortSch.Rows.Count)-1];
				dPaymentFinal = Convert.ToDouble(drRow["Payment Amount"].ToString().Replace("$",""));
				dFinalDue = Convert.ToDateTime(drRow["Date Due"].ToString());
				dTotalInterest = dTIntAmount;
				dTotalPayments = dTIntAmount + dTPrinAmount;
				drRow = dtAmortSch.Rows[0];
				dFirstDue = Convert.ToDateTime(drRow["Date Due"].ToString());
			}
			myDataFormat = null;
		}

		/// <summary>
		/// Every money column is typed as String so both schedules can share the table. The simple
		/// schedule's doubles are stored as their text.
		/// </summary>
		private void CreateTableColumns()
		{
			//*********************************  Amortization Schedule *********************************
			//*********** Create date data colume
			DataColumn dycAmortDate = new DataColumn();
			dycAmortDate.DataType = System.Type.GetType("System.DateTime");
			dycAmortDate.ColumnName = "Date Due";
			// Add the Column to the DataColumnCollection.
			dtAmortSch.Columns.Add(dycAmortDate);

			//*********** Create payment number int colume
			DataColumn dycAmortPayNumber = new DataColumn();
			dycAmortPayNumber.DataType = System.Type.GetType("System.Int32");
			dycAmortPayNumber.ColumnName = "Payment Number";
			// Add the Column to the DataColumnCollection.
			dtAmortSch.Columns.Add(dycAmortPayNumber);

			//*********** Create payment Amt double colume
			DataColumn dycAmortPayment = new DataColumn();
			dycAmortPayment.DataType = System.Type.GetType("System.String");
			dycAmortPayment.ColumnName = "Payment Amount";
			// Add the Column to the DataColumnCollection.
			dtAmortSch.Columns.Add(dycAmortPayment);

			//*********** Create Principal Only double colume
			DataColumn dycAmortPrin = new DataColumn();
			dycAmortPrin.DataType = System.Type.GetType("System.String");
			dycAmortPrin.ColumnName = "Principal";
			// Add the Column to the DataColumnCollection.
			dtAmortSch.Columns.Add(dycAmortPrin);

			//*********** Create Interest Only double colume
			DataColumn dycAmortInterest = new DataColumn();
			dycAmortInterest.DataType = System.Type.GetType("System.String");
			dycAmortInterest.ColumnName = "Interest";
			// Add the Column to the DataColumnCollection.
			dtAmortSch.Columns.Add(dycAmortInterest);

			//*********** Create Total Principle double colume
			DataColumn dycAmortTotalPrin = new DataColumn();
			dycAmortTotalPrin.DataType = System.Type.GetType("System.String");
			dycAmortTotalPrin.ColumnName = "Total Principal";
			// Add the Column to the DataColumnCollection.
			dtAmortSch.Columns.Add(dycAmortTotalPrin);

			//*********** Create Total Interest double colume
			DataColumn dycAmortTotalInterest = new DataColumn();
			dycAmortTotalInterest.DataType = System.Type.GetType("System.String");
			dycAmortTotalInterest.ColumnName = "Total Interest";
			// Add the Column to the DataColumnCollection.
			dtAmortSch.Columns.Add(dycAmortTotalInterest);

			//*********** Create Remaining Balance double colume
			DataColumn dycAmortBalance = new DataColumn();
			dycAmortBalance.DataType = System.Type.GetType("System.String");
			dycAmortBalance.ColumnName = "Principle Balance";
			// Add the Column to the DataColumnCollection.
			dtAmortSch.Columns.Add(dycAmortBalance);
			//*********************************  End of Schedule Print Defination ***************************************
		}
		/// <summary>
		/// Replaces AmortSch with the list of allowed terms. It reuses the same property that holds
		/// the schedule, so any schedule in it is discarded.
		/// </summary>
		public void NumberOfPayments()
		{
			DataTable dtTermPayment = new DataTable();
			
			//*********************************  Terms DataTable  *********************************
			//*********** Create frequency column
			DataColumn dcTerms = new DataColumn();
			dcTerms.DataType = System.Type.GetType("System.Int32");
			dcTerms.ColumnName = "Number of Payments";
			// Add the Column to the DataColumnCollection.
			dtTermPayment.Columns.Add(dcTerms);

			DataRow drRow = dtTermPayment.NewRow();

			//1st Term
			drRow["Number of Payments"] = "6";
			dtTermPayment.Rows.Add(drRow);
			//2nd Term
			drRow = dtTermPayment.NewRow();
			drRow["Number of Payments"] = "12";
			dtTermPayment.Rows.Add(drRow);
			//3rd Term
			drRow = dtTermPayment.NewRow();
			drRow["Number of Payments"] = "18";
			dtTermPayment.Rows.Add(drRow);
			//4th Term
			drRow = dtTermPayment.NewRow();
			drRow["Number of Payments"] = "24";
			dtTermPayment.Rows.Add(drRow);
			//5th Term
			drRow = dtTermPayment.NewRow();
			drRow["Number of Payments"] = "36";
			dtTermPayment.Rows.Add(drRow);
			//6th Term
			drRow = dtTermPayment.NewRow();
			drRow["Number of Payments"] = "48";
			dtTermPayment.Rows.Add(drRow);
			//7th Term
			drRow = dtTermPayment.NewRow();
			drRow["Number of Payments"] = "60";
			dtTermPayment.Rows.Add(drRow);
			//8th Term
			drRow = dtTermPayment.NewRow();
			drRow["Number of Payments"] = "72";
			dtTermPayment.Rows.Add(drRow);
			//9th Term
			drRow = dtTermPayment.NewRow();
			drRow["Number of Payments"] = "84";
			dtTermPayment.Rows.Add(drRow);
			//10th Term
			drRow = dtTermPayment.NewRow();
			drRow["Number of Payments"] = "96";
			dtTermPayment.Rows.Add(drRow);
			//11th Term
			drRow = dtTermPayment.NewRow();
			drRow["Number of Payments"] = "108";
			dtTermPayment.Rows.Add(drRow);
			//12th Term
			drRow = dtTermPayment.NewRow();
			drRow["Number of Payments"] = "120";
			dtTermPayment.Rows.Add(drRow);

			dtAmortSch = dtTermPayment;
		}
		/// <summary>
		/// Replaces AmortSch with the list of payment frequency labels. The schedule methods always
		/// step one month regardless of which frequency is chosen.
		/// </summary>
		public void Frequincy()
		{
			DataTable dtFrequency = new DataTable();
			
			//*********************************  Terms DataTable  *********************************
			//*********** Create frequency column
			DataColumn dcFrequency = new DataColumn();
			dcFrequency.DataType = System.Type.GetType("System.String");
			dcFrequency.ColumnName = "Frequency";
			// Add the Column to the DataColumnCollection.
			dtFrequency.Columns.Add(dcFrequency);

			DataRow drRow = dtFrequency.NewRow();

			//1st Term
			drRow["Frequency"] = "Monthly";
			dtFrequency.Rows.Add(drRow);
			//2nd Term
			drRow = dtFrequency.NewRow();
			drRow["Frequency"] = "Semi-Monthly";
			dtFrequency.Rows.Add(drRow);
			//3rd Term
			drRow = dtFrequency.NewRow();
			drRow["Frequency"] = "Weekly";
			dtFrequency.Rows.Add(drRow);
			//4th Term
			drRow = dtFrequency.NewRow();
			drRow["Frequency"] = "Semi-Weekly";
			dtFrequency.Rows.Add(drRow);

			dtAmortSch = dtFrequency;
		}
	}
}
