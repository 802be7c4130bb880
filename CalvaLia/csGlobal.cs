/*
 * Builds the connection string passed to csData: "Data Source = " followed by the application's
 * base directory and a Data subfolder, rebuilt on every read of Conn.
 */
using System;

namespace CalvaLia
{
    public class csGlobal
    {
        string sConn = "";
        //  Property Get Returns Conn
        public string Conn
        {
            get
            {
                GetConn();
                return sConn;
            }
        }

        //  Procedure To Set Conn Value
        private void GetConn()
        {
            sConn = "Data Source = ";
            sConn += System.AppDomain.CurrentDomain.BaseDirectory;
            sConn += "\\Data\\";
        }
    }
}
