/*
 * Splits a text stream into words, lines and typed numbers, where blanks, tabs and commas separate
 * words. Each typed reader (double, int, short, single, string, boolean) goes through NextWord.
 * NextWord uses a ReadTypes flag to choose between taking the next word, moving to the next line
 * first, or returning part or all of a line, then cuts the result to a maximum length. NextWord
 * and NextLine share one StreamReader and a flag that records whether the reader sits at a line
 * start; the constructor sets that flag so reading can begin at once.
 */
namespace ContamBase
{
    using System;
    using System.Globalization;
    using System.IO;

    public class clsBribemexReader
    {

        private StreamReader cSrRead;
        /// <summary>
        /// True when the next character read starts a line; the line-skipping read types check it
        /// so they don't discard a line that hasn't been begun.
        /// </summary>
        private bool bolNewLine = false;
        /// <summary>
        /// When true, a word starting with '*' ends the data and NextWord returns null instead of
        /// the word.
        /// </summary>
        private bool endOfFileStar;
        public enum ReadTypes
        {


            /// <summary>
            /// Only marks the reader as at a line start and returns an empty string; nothing is
            /// consumed.
            /// </summary>
            reset = -1,


            /// <summary>
            /// Skips separators and '!' comments, across line ends if needed, and returns the next
            /// word.
            /// </summary>
            nextword = 0,


            /// <summary>
            /// Drops the rest of the current line unless already at a line start, then reads a word
            /// as nextword does.
            /// </summary>
            firstwordnextline = 1,


            /// <summary>
            /// Returns the unread rest of the current line; at a line start nothing is consumed and
            /// an empty string comes back.
            /// </summary>
            restofthisline = 2,


            /// <summary>
            /// Finishes the current line if needed, then returns the next line, passing over lines
            /// whose first character is '!'; an empty line ends the search and is returned.
            /// </summary>
            allofnextline=3,


            /// <summary>
            /// Returns what is left of the current line, or the next line when the reader is at a
            /// line start; blanks don't end it, so a path with spaces comes back whole.
            /// </summary>
            NonBlank=4

        }

        /// <summary>
        /// Throws on a null stream; the reset read only sets the line-start flag, so the first
        /// line-skipping read takes the stream's first line instead of dropping it.
        /// </summary>
        public clsBribemexReader(StreamReader Stream, bool EndOfFileStar)
        {
            this.endOfFileStar = EndOfFileStar;
            this.cSrRead = Stream;
            if (this.cSrRead == null)
            {
                throw new Exception("Cannot have a null stream");
            }
            this.NextWord(ReadTypes.reset, 0);

        }

        /// <summary>
        /// Setting discards the reader's buffered characters so the next read starts at the new
        /// position; the getter reports the underlying stream's position, which counts bytes the
        /// reader has already buffered. The line-start flag is not changed either way.
        /// </summary>
        public long StreamPosition
        {
            get
            {
                return this.cSrRead.BaseStream.Position;
            }
            set
            {
                this.cSrRead.BaseStream.Position = value;
                this.cSrRead.DiscardBufferedData();
            }
        }

        /// <summary>
        /// Seeks to the start and discards buffered characters; the line-start flag keeps its
        /// current value.
        /// </summary>
        public void Rewind()
        {
            this.cSrRead.BaseStream.Seek(0, SeekOrigin.Begin);
            this.cSrRead.DiscardBufferedData();
        }

        public bool EOF()
        {
            return this.cSrRead.EndOfStream;
        }

        public char ReadCharacter()
        {
            // At end of stream '*' is returned without reading; otherwise one character is read.
            if (cSrRead.EndOfStream) return ('*');

            char[] c=new char[1];
            cSrRead.Read(c, 0, 1);
            return(c[0]);
        }

        /// <summary>
        /// Appends characters to Line up to the next '\n', which is consumed but not stored, and
        /// drops a '\r' just before it so CRLF and LF lines give the same text; ends quietly at end
        /// of stream. Line is appended to, not cleared.
        /// </summary>
        private void NextLine(short intMaxLength, System.Text.StringBuilder Line)
        {
            char ch;

            
            while (true)
            {
                if (cSrRead.EndOfStream) break;
                ch = ReadCharacter();
                if (ch == '\n')
                {
                    if ((Line.Length > 0) && (Line[Line.Length - 1] == '\r'))
                    {
                        Line.Remove(Line.Length - 1, 1);
                    }
                    break;
                }
                Line.Append(ch);
            }

        }

        /// <summary>
        /// Returns the token chosen by Flag, cut to intMaxLength characters, or null when the
        /// stream ends before a word starts or a leading '*' ends the data. Trace for the line "12
        /// 34" plus CR LF with nextword twice: the first call returns "12", ended by the space; the
        /// second returns "34", ended by CR with the line-start flag false, so a later
        /// firstwordnextline consumes only the remaining LF before reading the next line.
        /// </summary>
        private string NextWord(ReadTypes Flag, short intMaxLength)
        {
            System.Text.StringBuilder Word = new System.Text.StringBuilder((int)intMaxLength);
            char ch;

            bool bolReadFG = false;
            if (Flag == ReadTypes.reset)
            {
                this.bolNewLine = true;
                return "";
            }
            if (Flag == ReadTypes.NonBlank)
            {
                // Reads from the current position to the line end whatever the line-start flag
                // says, then sets the flag.
                NextLine(intMaxLength, Word);
                this.bolNewLine = true;
                return Word.ToString(0, Math.Min(Word.Length, intMaxLength));
            }
            if (Flag == ReadTypes.nextword)
            {

            }
            else if (!this.bolNewLine)
            {
                // The line-oriented flags first finish the current line; the text consumed stays
                // in Word, which is what restofthisline returns.
                NextLine(intMaxLength, Word);
                bolNewLine = true;
            }

            if (Flag == ReadTypes.restofthisline)
                return (Word.ToString(0, Math.Min(Word.Length, intMaxLength)));

            if (Flag == ReadTypes.allofnextline)
            {
                do
                {
                    // A fresh builder each pass, so only the accepted line is returned.
                    Word = new System.Text.StringBuilder((int)intMaxLength);
                    NextLine(intMaxLength, Word);

                }
                while (Word.Length != 0 && Word.ToString(0, 1) == "!") ;
                bolNewLine = true;
                return Word.ToString(0, Math.Min(Word.Length, intMaxLength));
            }

            // Word may still hold a skipped line's text here, so it is emptied before the word
            // scan.
            Word = new System.Text.StringBuilder((int)intMaxLength);

            // First scan: skips NUL, tab, CR, LF, space and comma until a character starts the
            // word; line ends crossed here don't set the line-start flag.
            while (bolReadFG == false)
            {
                if (cSrRead.EndOfStream) { return (null); }
                ch = ReadCharacter();
                switch (ch)
                {
                    case '\0':
                        goto cntwo;
                    case '\t':
                        goto cntwo;
                    case '\n':
                        goto cntwo;
                    // Vertical tab, form feed and '+' are not skipped but begin the word, so a
                    // signed value such as +5 keeps its sign.
                    case (char)11: goto cntThree; // ==vbVerticalTab
                    case (char)12 : goto cntThree;	// FormFeed

                    case '\r' : goto cntwo;	// CR

                    case ' ':
                        goto cntwo;
                    case '+':
                        goto cntThree;
                    case ',':
                        goto cntwo;
                    case '!':
                        // A '!' before a word makes the rest of the line a comment: it is read
                        // into Word and then thrown away.
                        NextLine(80, Word);
                        Word = new System.Text.StringBuilder((int)intMaxLength);
                        goto cntwo;
                    case '*':
                        // A leading '*' ends the data only when endOfFileStar is set; otherwise it
                        // begins an ordinary word.
                        if (this.endOfFileStar)
                        {
                            return (null);
                        }
                        else
                        {
                            Word.Append(ch);
                            bolReadFG = true;
                        }
                        break;
                    default:
                        Word.Append(ch);
                        bolReadFG = true;
                        goto cntwo;
                }
                cntwo:;
                continue;
            cntThree:
                Word.Append(ch);
                bolReadFG = true;
                goto cntwo;
            }

            // Second scan: appends until tab, comma, space, CR or LF ends the word, or the stream
            // ends; the ending character is consumed. Only LF marks a line start, so a word ended
            // by CR leaves the LF for the next read.
            bolReadFG = false;
            this.bolNewLine = false;
            while (!(bolReadFG))
            {
                if (cSrRead.EndOfStream) { break; }
                ch = ReadCharacter();
                switch (ch)
                {
                    case '\n':
                        this.bolNewLine = true;
                        bolReadFG = true;
                        break;
                    case '\r':
                        bolReadFG = true;
                        break;
                    case ' ':
                        bolReadFG = true;
                        break;
                    case (char)44: bolReadFG = true; break;
                     case (char)9: bolReadFG = true; break;
                    default:
                        Word.Append(ch);
                        break;
                }
                continue;
            }
            // With intMaxLength 20, a 25-character word comes back as its first 20 characters, the
            // other 5 having still been consumed.
            return (Word.ToString(0, Math.Min(Word.Length, intMaxLength)));

        }

        /// <summary>
        /// Reads a word of at most 20 characters and parses it with the invariant culture, so '.'
        /// is the decimal point. A parse failure is rethrown with strFieldTitle, plus
        /// strFieldContainer when that is not empty, the word read and the original message.
        /// </summary>
        public double ReadDouble(ReadTypes Flag, string strFieldTitle, string strFieldContainer)
        {
            double dbl;
            string Word;

            Word = this.NextWord(Flag, 20);
            try
            {
                dbl = Convert.ToDouble(Word, CultureInfo.InvariantCulture);
            }
            catch (Exception e)
            {
                if (strFieldContainer == "")
                {
                    throw new Exception("A double precision float was expected for the " + strFieldTitle + " but [" + Word + "] was read." + Environment.NewLine + e.Message);
                }
                else
                {
                    throw new Exception("A double precision float was expected for the " + strFieldTitle + " of " + strFieldContainer + " but [" + Word + "] was read." + Environment.NewLine + e.Message);
                }
            }
            return (dbl);
        }

        /// <summary>
        /// Same pattern as ReadDouble, but Convert.ToInt32 gets no culture, so the current
        /// culture's number format applies; an int overflow is wrapped like a format error.
        /// </summary>
        public int ReadInteger(ReadTypes Flag = ReadTypes.nextword, string strFieldTitle = "", string strFieldContainer = "")
        {
            int i;
            string Word;

            Word = this.NextWord(Flag, 20);
            try
            {
                i = Convert.ToInt32(Word);
            }
            catch (Exception e)
            {
                if (strFieldContainer == "")
                {
                    throw new Exception("An integer was expected for the " + strFieldTitle + " but [" + Word + "] was read." + Environment.NewLine + e.Message);
                }
                else
                {
                    throw new Exception("An integer was expected for the " + strFieldTitle + " of " + strFieldContainer + " but [" + Word + "] was read." + Environment.NewLine + e.Message);
                }
            }
            return (i);
        }

        /// <summary>
        /// A word outside -32768..32767, such as 40000, overflows Int16 and is reported with the
        /// integer message.
        /// </summary>
        public short ReadShort(ReadTypes Flag = ReadTypes.nextword, string strFieldTitle = "", string strFieldContainer = "")
        {
            short i;
            string Word;

            Word = this.NextWord(Flag, 20);
            try
            {
                i = Convert.ToInt16(Word);
            }
            catch (Exception e)
            {
                if (strFieldContainer == "")
                {
                    throw new Exception("An integer was expected for the " + strFieldTitle + " but [" + Word + "] was read." + Environment.NewLine + e.Message);
                }
                else
                {
                    throw new Exception("An integer was expected for the " + strFieldTitle + " of " + strFieldContainer + " but [" + Word + "] was read." + Environment.NewLine + e.Message);
                }
            }
            return (i);
        }

        /// <summary>
        /// Parsed with the invariant culture, as ReadDouble does.
        /// </summary>
        public float ReadSingle(ReadTypes Flag = ReadTypes.nextword, string strFieldTitle = "", string strFieldContainer = "")
        {
            float flt;
            string Word;

            Word = this.NextWord(Flag, 20);
            try
            {
                flt = Convert.ToSingle(Word, CultureInfo.InvariantCulture);
            }
            catch (Exception e)
            {
                if (strFieldContainer == "")
                {
                    throw new Exception("A single was expected for the " + strFieldTitle + " but [" + Word + "] was read." + Environment.NewLine + e.Message);
                }
                else
                {
                    throw new Exception("A single was expected for the " + strFieldTitle + " of " + strFieldContainer + " but [" + Word + "] was read." + Environment.NewLine + e.Message);
                }
            }
            return (flt);
        }

        /// <summary>
        /// Allows up to 512 characters; the word-reading flags give null at end of stream.
        /// </summary>
        public string ReadString(ReadTypes Flag = ReadTypes.nextword)
        {
            return (this.NextWord(Flag, 512));
        }


        /// <summary>
        /// Any integer other than 0 gives true. A word that isn't an integer throws the conversion
        /// exception unwrapped, with no field name.
        /// </summary>
        public bool ReadBoolean(ReadTypes Flag)
        {
            bool dummy;
            int i = Convert.ToInt32(this.NextWord(Flag, 160), CultureInfo.InvariantCulture);
            if (i == 0)
            {
                dummy = false;
            }
            else
            {
                dummy = true;
            }
            return (dummy);
        }

        /// <summary>
        /// Reads straight from the StreamReader: the rest of the current line, or the next one at a
        /// line start; the line-start flag is not updated.
        /// </summary>
        public string ReadLine()
        {

            return cSrRead.ReadLine();
        }

        /// <summary>
        /// Consumes whole lines until intSections of them have begun with "-999"; with 2, reading
        /// stops just after the second such line. Only the first four characters are compared, so
        /// "-9990" also counts; zero or less reads nothing.
        /// </summary>
        public void SkipSection(int intSections)
        {
            string str;
            int i;

            i = 0;
            while (i < intSections)
            {
                str = cSrRead.ReadLine();
                if ((str.Length > 3) && (str.Substring(0, 4) == "-999"))
                {
                    ++i;
                }
            }
        }


        /// <summary>
        /// Returns true with i set to 0 when the text is not an int or lies outside -32768..32767
        /// (for example "40000"); otherwise returns false with i holding the value.
        /// </summary>
        private bool intcon(string str, ref short i)
        {
            int lng;
            bool dummy;

            lng = 0;
            dummy = false;
            if (longcon(str, ref lng))
            {
                dummy = true;
            }
            if (lng > 32767)
            {
                dummy = true;
            }
            if (lng < -32768)
            {
                dummy = true;
            }
            if (dummy)
            {
                i = 0;
            }
            else
            {
                i = (short)lng;
            }
            return (dummy);
        }

        /// <summary>
        /// Returns true and sets i to 0 when the invariant-culture conversion throws; otherwise
        /// false with the parsed value.
        /// </summary>
        private bool longcon(string str, ref int i)
        {

            bool dummy;
            dummy = false;
            try
            {
                i = Convert.ToInt32(str, CultureInfo.InvariantCulture);
            }
            catch
            {
                dummy = true;
                i = 0;
            }
            return (dummy);

        }

        /// <summary>
        /// Turns "month/day" text into a day of the year with no leap day: "3/15" gives 59 + 15 =
        /// 74. Returns true with 0 for a month outside 1..12 or a day past the month's length, such
        /// as "2/29"; conversion exceptions are not caught.
        /// </summary>
        private bool datxcon(string s, ref int day_of_year)
        {
            int i;
            int day = 0;
            int month = 0;
            int[] maxday = { 31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31 };
            // Days in all months before each month of a non-leap year.
            int[] cumday = { 0, 31, 59, 90, 120, 151, 181, 212, 243, 273, 304, 334 };

            i = s.IndexOf("/", 0, s.Length);
            month = Convert.ToInt32(s.Substring(0, i), CultureInfo.InvariantCulture);
            day = Convert.ToInt32(s.Substring(i + 1, s.Length - (i + 1)), CultureInfo.InvariantCulture);

            if (((month < 1) || (month > 12)) || ((day < 1) || (day > maxday[month - 1])))
            {
                day_of_year = 0;
                return (true);
            }
            else
            {
                day_of_year = cumday[month - 1] + day;
            }
            return (false);

        }

        /// <summary>
        /// Turns a month abbreviation followed by up to two digits, as in "Mar15" or "Mar 15", into
        /// a day of the year: letters are recased to "Mar", matched at index 2, giving 59 + 15 =
        /// 74. Returns true with day_of_year set to 1 for a fourth letter, a third digit, an
        /// unknown month or a day outside the month.
        /// </summary>
        private bool datecon(string s, ref int day_of_year)
        {
            int i;
            int ci;
            int cn;
            int day = 0;
            string monthname = "";
            string[] months ={ "Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec" };
            int[] cumday = { 0, 31, 59, 90, 120, 151, 181,212, 243, 273, 304, 334 };
            int[] maxday ={ 31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31 };


            ci = 0;
            cn = 0;
            for (i = 0; i < s.Length; i++)
            {
                if (char.IsLetter(s, i))
                {
                    if (ci > 0)
                    {
                        monthname = monthname + char.ToLower(s[ci++]);
                    }
                    else
                    {
                        monthname = monthname + char.ToUpper(s[ci++]);
                    }
                    if (ci > 3)
                    {
                        day_of_year = 1;
                        return (true);
                    }
                }
                else if (char.IsNumber(s, i))
                {
                    if (++cn > 2)
                    {
                        day_of_year = 1;
                        return (true);
                    }
                    // The day is built digit by digit from each character code minus 48, the code
                    // of '0'.
                    day = 10 * day + (Convert.ToInt32(s[i]) - 48);
                }
                else if (s[ci] != ' ')
                {
                    day_of_year = 1;
                    return (true);
                }
            }

            ci = 0;
            for (; ci < 12; ci++)
            {
                if (monthname == months[ci])
                {
                    break;
                }
            }
            if ((ci == 12) || ((day < 1) || (day > maxday[ci])))
            {
                day_of_year = 1;
                return (true);
            }
            else
            {
                day_of_year = cumday[ci] + day;
            }
            return (false);

        }

    }

}
