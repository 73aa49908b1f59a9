/*
 * Converts between a count of seconds and "HH:MM:SS" text, and extracts each part as a number or
 * as two-digit text. Parsing reads fixed character positions and reports failure as -1. A
 * validator builds on that parser. A search helper lists every formatted time in a day that
 * contains the user's partial input, with or without colons.
 */
using System;
using System.Collections.Generic;

namespace ContamBase.nsTime
{
    public class TimeUtilities
    {
        /// <summary>
        /// converts from the object's time format {a count of seconds of type int} to a Contam compatible time format 
        /// the format is HH:MM:SS
        /// </summary>
        /// <param name="time"></param>
        /// <returns></returns>
        public static string IntTimeToStringTime(int time)
        {
            //hours
            string sHours, sSeconds, sMinutes;
            // Example: 3725 gives iMinutes 62 and iSeconds 5, then iHours 1 and iMinutes 2, so the
            // result is "01:02:05". Hours are not wrapped at 24, so 90000 gives "25:00:00".
            int iMinutes = time / 60;
            int iSeconds = time % 60;
            int iHours = iMinutes / 60;
            iMinutes %= 60;
            //add any zero buffers
            if (iHours < 10)
            {
                sHours = "0" + iHours.ToString();
            }
            else{
                sHours = iHours.ToString();
            }
            if (iSeconds < 10)
            {
                sSeconds = "0" + iSeconds.ToString();
            }
            else{
                sSeconds = iSeconds.ToString();
            }
            if (iMinutes < 10)
            {
                sMinutes = "0" + iMinutes.ToString();
            }
            else
            {
                sMinutes = iMinutes.ToString();
            }
            return sHours + ":" + sMinutes + ":" + sSeconds;
        }

        public static int StringTimeToIntTime(string value)
        {
            try {
                // The characters at positions 2 and 5 are skipped without being checked.
                // "01:02:05" gives (1·60 + 2)·60 + 5 = 3725. Null, short or non-numeric input is
                // caught and returns -1.
                int hours = Convert.ToInt32(value.Substring(0,2));
                int minutes = Convert.ToInt32(value.Substring(3, 2));
                int seconds = Convert.ToInt32(value.Substring(6,2));
                return (((hours * 60) + minutes ) * 60) + seconds;
            }
            catch{
                return -1;
            }

        }

        //for easy conversion from an integer count of 
        //seconds of a day to the time format Contam uses.
        public static string HourString(int Time)
        {
            
            string sHours;
            // Hours are not reduced modulo 24, so Time 90000 gives "25".
            int iHours = Time / 3600;
            if (iHours < 10)
            {
                sHours = "0" + iHours.ToString();
            }
            else{
                sHours = iHours.ToString();
            }
            return sHours;
        }

        //begin static hour calc functions
        public static int Hour(int Time)
        {
            return Time / 3600;
        }

        public static string MinuteString(int Time)
        {
            string sMinutes;
            int iMinutes = Time / 60;
            iMinutes %= 60;
            if (iMinutes < 10){
                sMinutes = "0" + iMinutes.ToString();
            }
            else{
                sMinutes = iMinutes.ToString();
            }
            return sMinutes;
        }

        public static int Minutes(int Time)
        {
            int iMinutes = Time / 60;
            iMinutes %= 60;
            return iMinutes;
        }

        public static string SecondString(int Time)
        {
            string sSeconds;
            int iSeconds = Time % 60;
            if (iSeconds < 10){
                sSeconds = "0" + iSeconds.ToString();
            }
            else{
                sSeconds = iSeconds.ToString();
            }
            return sSeconds;
        }

        public static int Seconds(int Time)
        {
            return Time % 60;
        }
        //end static hours calc functions
        
        public static List<string> ListPossibleTimes(string UserInput)
        {
            List<string> possibleTimes = new List<string>();
            string strSearch = UserInput.Replace(" ", "");
            // The inclusive bound covers 86401 values, so "24:00:00" can appear in the results.
            for (int i = 0; i <= 86400; i++)
            {
                // When the input contains a colon, it is matched against the full "HH:MM:SS" text.
                // Otherwise it is matched against the digits only.
                if (strSearch.Contains(":"))
                {
                    string strTime = IntTimeToStringTime(i);
                    if (strTime.Contains(strSearch)) { possibleTimes.Add(strTime); }
                }
                else
                {
                    string strTime = IntTimeToStringTime(i);
                    // The first Remove drops the colon at index 2. The string then reads
                    // "HHMM:SS", so the second colon now sits at index 4. For input "1230",
                    // "012300" matches, so "01:23:00" is listed along with "12:30:xx".
                    string strTime0 = strTime.Remove(2, 1);
                    strTime0 = strTime0.Remove(4, 1);
                    if (strTime0.Contains(strSearch)) { possibleTimes.Add(strTime); }
                }
            }
            return possibleTimes;
        }

        public static bool ValidateTimeString(string TimeString)
        {
            // The length check applies before parsing. The parser's -1 failure and any value
            // beyond 86400 are both rejected, so "24:00:00" passes and "24:00:01" does not.
            if (TimeString.Length != 8) { return false; }
            try
            {
                int value = StringTimeToIntTime(TimeString);
                if (value < 0) { return false; }
                else if (value > 86400) { return false; }
                //it is positive and less than or equal to the number of seconds in a day - valid string time
                else { return true; }
            }
            catch
            {
                //an exception was caught - string time is invalid
                return false;
            }
        }

    }
}
