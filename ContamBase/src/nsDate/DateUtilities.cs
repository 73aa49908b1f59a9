/*
 * Converts between day-of-year numbers in a 365-day year and text forms ("m/d", a three-letter
 * month followed by a two-digit day, and "Mon d"), and gives a day's month name or its day within
 * the month. The methods stand alone but all use the same counts of days before each month, either
 * as a table or as hard-coded ranges. February always has 28 days, so February 29 is rejected.
 */
using System;

namespace ContamBase.nsDate
{
    public class DateUtilities
    {
        /// <summary>
        /// Finds the first month whose count of preceding days reaches Date, then subtracts the
        /// previous month's count: for 60 the loop stops at m = 3 because 90 &gt;= 60, giving 60 -
        /// 59 = 1 and "3/1". A Date above 334 ends the loop with m at 12, in December.
        /// </summary>
        public static string IntDateXToStringDateX(Int16 Date)
        {
            string d;
            int m;
            int r = 0;
            int[] DaysInMonth = { 0, 31, 59, 90, 120, 151, 181, 212, 243, 273, 304, 334 }; //2001 is non-leap year (365 days)

            for (m = 1; m < 12; m++)
            {
                if (DaysInMonth[m] >= Date) break;
            }

            r = Date - DaysInMonth[m - 1];
            d = m.ToString() + "/" + r.ToString();

            return d;
        }

        /// <summary>
        /// Parses "m/d" into a day number, so "3/1" gives 59 + 1 = 60; a month outside 1 to 12 or a
        /// day beyond that month's length throws, and parts that are not whole numbers fail in
        /// Convert.ToInt16.
        /// </summary>
        public static Int16 StringDateXToIntDateX(string Date)
        {
            Int16 i;
            Int16 month = 0;
            Int16 day = 0;
            Int16[] ndays = { 31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31 };
            Int16[] cday = { 0, 31, 59, 90, 120, 151, 181, 212, 243, 273, 304, 334 };

            i = (Int16)Date.IndexOf("/", 0, Date.Length);
            month = Convert.ToInt16(Date.Substring(0, i));
            day = Convert.ToInt16(Date.Substring(i + 1, Date.Length - (i + 1)));
            if (month < 1 || month > 12 || day < 1 || day > ndays[month - 1]) throw new Exception("Invalid date string given: " + Date);
            else return (Int16)(cday[month - 1] + day);
        }

        /// <summary>
        /// Formats a day number as the three-letter month name followed by the day padded to two
        /// digits with no space, so 60 becomes "Mar01" and 45 becomes "Feb14".
        /// </summary>
        public static string IntDateToStringDate(Int16 intDate)
        {
            string s;
            int i;
            int months;
            string[] cms = { "Jan", "Feb", "Mar", "Apr", "May", "Jun",
                             "Jul", "Aug", "Sep", "Oct", "Nov", "Dec" };
            int[] cday = { 0, 31, 59, 90, 120, 151, 181, 212, 243, 273, 304, 334 };
            for (i = 1; i < 12; i++)
            {
                if (cday[i] >= intDate)
                    break;
            }
            
            // The loop stops at the month after the one holding the day, so stepping back indexes
            // that month's name and count; for 31 it stops at 1 and gives Jan with 31.
            i = i - 1;
            
            months = intDate - cday[i];
            
            s = cms[i];
            if (months < 10)
                s = s + "0";
            s = s + months.ToString();

            return s;
        }

        /// <summary>
        /// Parses a month name and a day in either order, such as "feb 28" or "28 FEB", and returns
        /// "ok" with DateNumber set; on failure it returns an error message and DateNumber stays 1.
        /// The month letters become one capital followed by lower case, so any letter case matches.
        /// </summary>
        public static string StringDateToIntDate(string DateString, out Int16 DateNumber)
        {
            DateNumber = 1;
            int i, nndigits;
            int ndigits = 0;
            int nalphas = 0;
            int day = 0;
            string month = "";
            string[] months = { "Jan", "Feb", "Mar", "Apr", "May", "Jun",
                             "Jul", "Aug", "Sep", "Oct", "Nov", "Dec" };
            int[] days = { 0, 31, 59, 90, 120, 151, 181, 212, 243, 273, 304, 334 };
            int[] ndays = { 31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31 };

            for (i = 0; i < DateString.Length; i++)
            {
                // Letters and digits are collected separately wherever they occur; a fourth
                // letter, a third digit, or any character other than a letter, digit or space ends
                // parsing with the error message.
                if (Char.IsLetter(DateString, i))
                {
                    if (nalphas > 0)
                        month = month + Char.ToLower(DateString[i]);
                    else
                        month = month + Char.ToUpper(DateString[i]);
                    if (++nalphas > 3) return "Invalid date string given: " + DateString;
                }
                else if (Char.IsNumber(DateString, i))
                {
                    if (++ndigits > 2) return "Invalid date string given: " + DateString;
                    day = day * 10 + (Convert.ToInt32(DateString[i]) - '0');
                }
                else if (DateString[i] == ' ');
                else return "Invalid date string given: " + DateString;
            }
            
            ndigits = 0;
            // ndigits is reused here as the month index; after the loop, 12 means no name matched.
            for (; ndigits < 12; ndigits++)         // insure legal months
            {
                if (month == months[ndigits])
                    break;
            }
            
            if (ndigits == 12 || day < 1 || day > ndays[ndigits]) return "Invalid date string given: " + DateString;
            
            nndigits = ndigits;
            // For "feb 28" the index is 1, giving 31 + 28 = 59.
            DateNumber = (Int16)(days[(int)nndigits] + day);

            return "ok";

        }

        /// <summary>
        /// Full month names, with index 0 for January, used by MonthOfYear.
        /// </summary>
        public static string[] Months = { "January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December" };

        /// <summary>
        /// Each branch covers one month's range of day numbers, so 60 returns "Mar 1" with no
        /// padding; anything outside 1 to 365 throws.
        /// </summary>
        public static string DayOfYear(Int32 Date)
        {
            if (Date > 0 && Date < 32)
            {
                return "Jan " + (Date).ToString();
            }
            else if (Date > 31 && Date < 60)
            {
                return "Feb " + (Date - 31).ToString();
            }
            else if (Date > 59 && Date < 91)
            {
                return "Mar " + (Date - 59).ToString();
            }
            else if (Date > 90 && Date < 121)
            {
                return "Apr " + (Date - 90).ToString();
            }
            else if (Date > 120 && Date < 152)
            {
                return "May " + (Date - 120).ToString();
            }
            else if (Date > 151 && Date < 182)
            {
                return "June " + (Date - 151).ToString();
            }
            else if (Date > 181 && Date < 213)
            {
                return "Jul " + (Date - 181).ToString();
            }
            else if (Date > 212 && Date < 244)
            {
                return "Aug " + (Date - 212).ToString();
            }
            else if (Date > 243 && Date < 274)
            {
                return "Sep " + (Date - 243).ToString();
            }
            else if (Date > 273 && Date < 305)
            {
                return "Oct " + (Date - 273).ToString();
            }
            else if (Date > 304 && Date < 335)
            {
                return "Nov " + (Date - 304).ToString();
            }
            else if (Date > 334 && Date < 366)
            {
                return "Dec " + (Date - 334).ToString();
            }
            else throw (new Exception("Invalid day of year"));
        }

        /// <summary>
        /// Returns the day within its month, so 60 gives 1 and 365 gives 31; values outside 1 to
        /// 365 throw.
        /// </summary>
        public static Int16 DayOfMonth(Int16 Date)
        {
            if (Date > 0 && Date < 32)
            {
                return (Date);
            }
            else if (Date > 31 && Date < 60)
            {
                return (Int16)(Date - 31);
            }
            else if (Date > 59 && Date < 91)
            {
                return (Int16)(Date - 59);
            }
            else if (Date > 90 && Date < 121)
            {
                return (Int16)(Date - 90);
            }
            else if (Date > 120 && Date < 152)
            {
                return (Int16)(Date - 120);
            }
            else if (Date > 151 && Date < 182)
            {
                return (Int16)(Date - 151);
            }
            else if (Date > 181 && Date < 213)
            {
                return (Int16)(Date - 181);
            }
            else if (Date > 212 && Date < 244)
            {
                return (Int16)(Date - 212);
            }
            else if (Date > 243 && Date < 274)
            {
                return (Int16)(Date - 243);
            }
            else if (Date > 273 && Date < 305)
            {
                return (Int16)(Date - 273);
            }
            else if (Date > 304 && Date < 335)
            {
                return (Int16)(Date - 304);
            }
            else if (Date > 334 && Date < 366)
            {
                return (Int16)(Date - 334);
            }
            else throw (new Exception("Invalid day of year"));
        }

        /// <summary>
        /// Returns the full month name from Months for a day number, throwing outside 1 to 365.
        /// </summary>
        public static string MonthOfYear(Int16 Date)
        {
            if (Date > 0 && Date < 32)
            {
                return Months[0];
            }
            else if (Date > 31 && Date < 60)
            {
                return Months[1];
            }
            else if (Date > 59 && Date < 91)
            {
                return Months[2];
            }
            else if (Date > 90 && Date < 121)
            {
                return Months[3];
            }
            else if (Date > 120 && Date < 152)
            {
                return Months[4];
            }
            else if (Date > 151 && Date < 182)
            {
                return Months[5];
            }
            else if (Date > 181 && Date < 213)
            {
                return Months[6];
            }
            else if (Date > 212 && Date < 244)
            {
                return Months[7];
            }
            else if (Date > 243 && Date < 274)
            {
                return Months[8];
            }
            else if (Date > 273 && Date < 305)
            {
                return Months[9];
            }
            else if (Date > 304 && Date < 335)
            {
                return Months[10];
            }
            else if (Date > 334 && Date < 366)
            {
                return Months[11];
            }
            else throw (new Exception("Invalid day of year"));
        }
    }
}
