/*
 * Works backwards from a target monthly payment to the change in one loan value that reaches it.
 * The caller sets the current loan amount, annual rate in percent and term in months through
 * write-only properties, then calls one GetNew...Pmt method, which moves one value a small step at
 * a time and recomputes the payment with CalcPayment until it is at or below the target. Results
 * are read from the New properties. CalcInterestRate, CalcPeriods and CalcResidual solve the same
 * payment formula for rate, number of months or remaining balance.
 */
#region Using directives
using System;

#endregion
/// <summary>
/// Summary description for csRollBack
/// </summary>
/// 

namespace CalvaLia
{
    public class csRollBack
    {
        #region Private Variables
        /// <summary>
        /// Inputs from the caller: rates are annual percents such as 6, terms are months.
        /// </summary>
        double dLoanAmountCur;
        double dInterestRateCur;
        double dDownPaymentCur;
        double dTradeAmountCur;
        double dLoanPaymentCur;
        long lLoanTermCur;

        /// <summary>
        /// Outputs; each search sets only the ones it changes, and dDownPaymentNew, dTradeAmountNew
        /// and lLoanTermNew start from their last value, 0 on a new object.
        /// </summary>
        double dLoanAmountNew;
        double dInterestRateNew;
        double dDownPaymentNew;
        double dTradeAmountNew;
        double dLoanPaymentNew;
        long lLoanTermNew;


        #endregion

        #region Public Definitions - Numerics and Strings ONLY
        public double LoanAmountCur
        {
            set
            {
                dLoanAmountCur = value;
            }
        }
        public double InterestRateCur
        {
            set
            {
                dInterestRateCur = value;
            }
        }
        public double DownPaymentCur
        {
            set
            {
                dDownPaymentCur = value;
            }
        }
        public double TradeAmountCur
        {
            set
            {
                dTradeAmountCur = value;
            }
        }
        public double LoanPaymentCur
        {
            set
            {
                dLoanPaymentCur = value;
            }
        }
        public long LoanTermCur
        {
            set
            {
                lLoanTermCur = value;
            }
        }

        public double LoanAmountNew
        {
            get
            {
                return dLoanAmountNew;
            }
        }
        public double InterestRateNew
        {
            get
            {
                return dInterestRateNew;
            }
        }
        public double DownPaymentNew
        {
            get
            {
                return dDownPaymentNew;
            }
        }
        public double TradeAmountNew
        {
            get
            {
                return dTradeAmountNew;
            }
        }
        public double LoanPaymentNew
        {
            get
            {
                return dLoanPaymentNew;
            }
        }
        public long LoanTermNew
        {
            get
            {
                return lLoanTermNew;
            }
        }
        #endregion




        /// <summary>
        /// Returns a positive monthly payment for a loan of NPV over NumPay months. IntRate is an
        /// annual percent, so 6 becomes a monthly rate of 0.005. For example, 10000 over 60 months
        /// at 6 is about 193.33. A zero IntRate spreads the amount evenly over the months.
        /// </summary>
        private double CalcPayment(int NumPay, double IntRate, double NPV, double FV)
        {
            double dPayment;

            IntRate = IntRate / 1200;
            if (IntRate == 0)
                dPayment = (-NPV + FV) / NumPay;
            else
                dPayment = (( -NPV * System.Math.Pow(1 + IntRate, NumPay) + FV) / ((1 + IntRate * 0) * (((System.Math.Pow(1 + IntRate, NumPay) - 1)) / IntRate)));
            // The formula yields a negative payment for a positive NPV, so the sign is flipped;
            // with a zero rate, 1200 over 12 months gives 100. The (1 + IntRate * 0) factor is 1,
            // which treats payments as due at the end of each month.
            dPayment = dPayment * -1;
            return dPayment;
        }

        private double CalcInterestRate(double NumPay, double Payment, double NPV, double FV)
        {
            // The search starts at a monthly rate of 1/1200, which is 1 percent a year, and moves
            // it by 0.000001 a month until the computed number of months crosses NumPay.
            double IntRate = 0.0008333333333333334;

            double dGetInt;

            NPV = NPV * -1;


            // x = log((Payment + Payment*r*0 - FV*r) / (NPV*r + Payment + Payment*r*0)) / log(1 + r)
            dGetInt = System.Math.Log((Payment + Payment * IntRate * 0 - FV * IntRate) / (NPV * IntRate + Payment + Payment * IntRate * 0)) / System.Math.Log(1 + IntRate);
            // A higher rate needs more months for the same payment, so too many months means the
            // rate must come down.
            if (dGetInt > NumPay)
            {
                //Is too big and reduce the interest rate
                while (dGetInt > NumPay)
                {
                    IntRate += -0.000001;
                    dGetInt = System.Math.Log((Payment + Payment * IntRate * 0 - FV * IntRate) / (NPV * IntRate + Payment + Payment * IntRate * 0)) / System.Math.Log(1 + IntRate);
                }
            }
            else
            {
                //too small so inc the interest rate
                while (dGetInt < NumPay)
                {
                    IntRate += 0.000001;
                    dGetInt = System.Math.Log((Payment + Payment * IntRate * 0 - FV * IntRate) / (NPV * IntRate + Payment + Payment * IntRate * 0)) / System.Math.Log(1 + IntRate);
                }
            }

            return IntRate * 1200;
        }

        /// <summary>
        /// Returns the number of months, possibly fractional, needed to pay off NPV at Payment. The
        /// rate is an annual percent, as in CalcPayment.
        /// </summary>
        private double CalcPeriods(double Payment, double IntRate, double NPV, double FV)
        {
            // For 10000 at 6 with a payment of 193.33 this gives about 60; a payment of 50,
            // exactly one month's interest, divides by zero, and a smaller one makes the log
            // argument negative and the result NaN.
            IntRate = IntRate / 1200;
            NPV = NPV * -1;

            // x = log((Payment + Payment*r*0 - FV*r) / (NPV*r + Payment + Payment*r*0)) / log(1 + r)

            return (System.Math.Log((Payment + Payment * IntRate * 0 - FV * IntRate) / (NPV * IntRate + Payment + Payment * IntRate * 0)) / System.Math.Log(1 + IntRate));
        }

        private double CalcResidual(double Payment, int NumPay, double IntRate, double NPV)
        {
            IntRate = IntRate / 1200;
            // The loan grown by interest minus the grown value of the payments, so 193.33 over 60
            // months on 10000 at 6 leaves about 0; a zero rate gives NaN.
            return -Payment * ((1 + IntRate * 0) * (((System.Math.Pow(1 + IntRate, NumPay) - 1)) / IntRate)) + NPV * System.Math.Pow(1 + IntRate, (NumPay));
        }

        public void GetNewInterestRatePmt(double NewPayment)
        {
            //Initialize values
            dLoanPaymentNew = 1e9;
            // Starting the payment at 1e9 forces at least one pass, and the rate is lowered before
            // the first calculation, so the result is always at least one 0.01 step below the
            // current rate; 10000 over 60 months at 6 with a target of 190 stops near 5.28.
            dInterestRateNew = dInterestRateCur;

            while (NewPayment < dLoanPaymentNew)
            {
                dInterestRateNew = dInterestRateNew - .01;
                dLoanPaymentNew = CalcPayment(Convert.ToInt32(lLoanTermCur), dInterestRateNew, dLoanAmountCur, 0);
            }
        }

        public void GetNewLoanAmountPmt(double NewPayment)
        {
            //Initialize values
            dLoanPaymentNew = 1e9;
            // Lowers the amount a cent at a time; with the same loan and a target of 190 it ends
            // near 9827.8 after roughly 17,000 passes.
            dLoanAmountNew = dLoanAmountCur;

            while (NewPayment < dLoanPaymentNew)
            {

                dLoanAmountNew = dLoanAmountNew - 0.01;
                dLoanPaymentNew = CalcPayment(Convert.ToInt32(lLoanTermCur), dInterestRateCur, dLoanAmountNew, 0);
            }
        }

        public void GetNewDownPaymentPmt(double NewPayment)
        {
            //Initialize values
            dLoanPaymentNew = 1e9;

            while (NewPayment < dLoanPaymentNew)
            {

                // With the same loan, a target of 190 needs about 172.2 down.
                dDownPaymentNew += 0.01;
                dLoanAmountNew = dLoanAmountCur - dDownPaymentNew;

                
                dLoanPaymentNew = CalcPayment(Convert.ToInt32(lLoanTermCur), dInterestRateCur, dLoanAmountNew, 0);
            }
        }

        public void GetNewTermPmt(double NewPayment)
        {
            //Initialize values
            dLoanPaymentNew = 1e9;

            while (NewPayment < dLoanPaymentNew)
            {
                // The first term tried on a new object is one month; 10000 at 6 with a target of
                // 250 stops at 45 months, about 248.7.
                lLoanTermNew++;
                dLoanPaymentNew = CalcPayment(Convert.ToInt32(lLoanTermNew), dInterestRateCur, dLoanAmountCur, 0);
            }
        }

        public void GetNewTradePmt(double NewPayment)
        {
            //Initialize values
            dLoanPaymentNew = 1e9;

            while (NewPayment < dLoanPaymentNew)
            {

                // Works like the down payment search: the trade amount grows a cent at a time and
                // is subtracted from the current loan amount.
                dTradeAmountNew += 0.01;
                dLoanAmountNew = dLoanAmountCur - dTradeAmountNew;

                
                dLoanPaymentNew = CalcPayment(Convert.ToInt32(lLoanTermCur), dInterestRateCur, dLoanAmountNew, 0);
            }
        }




        private void GetNewLoanAmountLoan()
        {

        }



        private void GetNewDownPaymentLoan()
        {

        }


    }




}
