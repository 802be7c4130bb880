/*
 * Turns an exception into a short message for display. Concurrency conflicts and SQL Server errors
 * get fixed wording, and any other exception is reported with its own message text.
 */
using System;
using System.Text;
using System.Data;
using System.Data.SqlClient;

namespace CalvaLia
{
	public class csErrorHandle
	{
		private StringBuilder errorMsg = new StringBuilder();
		
        public static string DisplayMessage(Exception ex)
        {
            // Delegates to the two-argument overload with an empty user name.
            return DisplayMessage(ex, "");
        }

        public static string DisplayMessage(Exception ex, string userName)
        {
            StringBuilder msg = new StringBuilder();

            if (ex is DBConcurrencyException)
            {
                msg.Append("Concurrency Error: One or more people have updated this data since your last request.");
            }
            else if (ex is SqlException)
            {
                msg.Append("Database Error: ");
                // Only error numbers 547, 2601 and 2627 add wording after the prefix. Any other
                // SQL error number yields just "Database Error: ".
                switch (((SqlException)ex).Number)
                {
                    case 547:
                        msg.Append("There is a constraint on the items you tried to modify. Please try again.");
                        break;
                    case 2601:
                        msg.Append("Cannot insert duplicate values into the database.");
                        break;
                    case 2627:
                        msg.Append("Cannot insert duplicate values into the database.");
                        break;
                    default:
                        break;
                }
            }
            else
            {
                // A null exception matches neither type test, so it reaches this branch and throws
                // when reading Message.
                msg.Append("Unexpected Error: " + ex.Message);
            }

            return msg.ToString();
        }
	}
}
