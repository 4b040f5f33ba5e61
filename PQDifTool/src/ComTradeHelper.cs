/*
 * Loads a recording described by a comma-separated configuration file and its matching .dat data
 * file into a DataTable with one row per sample, then computes RMS values over a time window.
 * LoadCfgFile must run first: it reads header lines by position into the public properties and
 * channel lists, gives each channel a plot colour and builds the table columns through InitTable.
 * LoadDataFile then parses the first-sample and trigger timestamps, reads text or binary samples,
 * scales each analog value and adds the rows. CalcRMS fills the per-channel sums of squares and
 * the row count, and getRMSValue reads them afterwards.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text.RegularExpressions;

namespace PQDifTool
{
    public class ComTradeHelper
    {
        public string StationName { get; private set; }
        public string DeviceId { get; private set; }
        public string RecordYear { get; private set; }
        public int TotalChannel { get; private set; }
        public int TotalAnalogChannel { get; private set; }
        public int TotalDigitalChannel { get; private set; }
        /// <summary>
        /// Filled in configuration file order, and LoadDataFile takes analog values from each data
        /// record in this same order, starting at field 2.
        /// </summary>
        public List<AnalogChannel> AnalogChannels { get; private set; }
        public List<DigitalChannel> DigitalChannels { get; private set; }
        public decimal Frequency { get; private set; }
        /// <summary>
        /// Taken from the first field of the line right after the frequency line.
        /// </summary>
        public decimal SampleRate { get; private set; }
        /// <summary>
        /// First field of the line two after the frequency line; divided by Frequency to give
        /// RecordInOneCycle.
        /// </summary>
        public int TotalSampleInSecond { get; private set; }
        /// <summary>
        /// LoadDataFile stops at the end of the file, not at this count.
        /// </summary>
        public int TotalSampleInDataFile { get; private set; }
        public string FirstDataDateString { get; private set; }
        public string FirstDataTimeString { get; private set; }
        public string TriggerPoinDateString { get; private set; }
        public string TriggerPoinTimeString { get; private set; }
        /// <summary>
        /// Set by LoadDataFile, not LoadCfgFile, from the two trigger strings.
        /// </summary>
        public DateTime TriggerPointDateTime { get; private set; }
        /// <summary>
        /// First field of the line six after the frequency line. BINARY or BINARY32 selects binary
        /// reading, in any case and with spaces trimmed; anything else, or null, selects text
        /// lines.
        /// </summary>
        public string DataFileEncoding { get; private set; }
        /// <summary>
        /// Samples per cycle, for example 3200 over 50 gives 64.
        /// </summary>
        public decimal RecordInOneCycle { get; private set; }
        public static string COL_REC_NO = "RecordNo";
        public static string COL_MICROSECONDS = "Microsecond";
        public static string COL_PLOT_VALUE = "PlotValue";
        public static string COL_PLOT_VALUE_RMS = "PlotValueRms";
        public static string COL_DATETIME = "DateTime";
        
        /// <summary>
        /// Null until LoadCfgFile has run; its columns come from InitTable and its rows from
        /// LoadDataFile.
        /// </summary>
        public DataTable MyDataTable { get { return mDataTable; } }


        string mCfgFilepath = string.Empty;
        string mDataFilepath = string.Empty;
        DataTable mDataTable;
        /// <summary>
        /// Keyed by the untrimmed channel id as read from the configuration, unlike the trimmed
        /// table column names; entries stay between CalcRMS calls and each call resets them to
        /// zero.
        /// </summary>
        Dictionary<string, double> SumOfSquares = new Dictionary<string, double>();
        /// <summary>
        /// Number of rows that fell in the last CalcRMS window; the one divisor every channel
        /// shares in getRMSValue.
        /// </summary>
        int RMSCounter;
        /// <summary>
        /// Twelve plot colours handed out by one running index that analog channels use first and
        /// digital channels continue; any channel past the twelfth gets DimGray.
        /// </summary>
        List<Color> mSeriesColor = new List<Color>
        {
            Color.FromArgb(31, 73, 125),
            Color.FromArgb(128, 100, 162),
            Color.FromArgb(247, 150, 70),
            Color.FromArgb(155, 187, 89),
            Color.FromArgb(32, 88, 103),
            Color.FromArgb(229, 185, 183),
            Color.FromArgb(87, 26, 14),
            Color.FromArgb(63, 137, 248),
            Color.FromArgb(126, 17, 130),
            Color.FromArgb(228, 255, 0),
            Color.FromArgb(217, 12, 2),
            Color.FromArgb(79, 97, 40),
        };

        /// <summary>
        /// Only stores paths, and nothing is read until LoadCfgFile. The data file keeps the
        /// directory and base name with a .dat extension, so rec.cfg gives rec.dat.
        /// </summary>
        public ComTradeHelper(string filepath)
        {
            mCfgFilepath = filepath;
            mDataFilepath = Path.Combine(Path.GetDirectoryName(filepath), Path.GetFileNameWithoutExtension(filepath) + ".dat");
        }

        #region DataTable

        /// <summary>
        /// Needs both channel lists filled. Each analog channel gets a decimal value column and a
        /// decimal _RMS column, and each digital channel an int column, all named by trimmed id; a
        /// repeated id, or one equal to a fixed or _RMS column name, makes Columns.Add throw.
        /// </summary>
        void InitTable()
        {
            mDataTable = new DataTable();

            var dc = new DataColumn(COL_REC_NO, typeof(long));
            mDataTable.Columns.Add(dc);
            dc = new DataColumn(COL_MICROSECONDS, typeof(long));
            mDataTable.Columns.Add(dc);
            dc = new DataColumn(COL_DATETIME, typeof(DateTime));
            mDataTable.Columns.Add(dc);

            foreach(var a in AnalogChannels)
            {
                dc = new DataColumn(a.Ch_id.Trim(), typeof(decimal));
                mDataTable.Columns.Add(dc);
                dc = new DataColumn(a.Ch_id.Trim() + "_RMS", typeof(decimal));
                mDataTable.Columns.Add(dc);
            }
            foreach(var d in DigitalChannels)
            {
                dc = new DataColumn(d.Ch_id.Trim(), typeof(int));
                mDataTable.Columns.Add(dc);
            }
        }

        #endregion

        #region CFG File

        /// <summary>
        /// Resets the channel lists and matches each line by a running row counter. Rows after the
        /// channel lines are found at offsets from 2 plus both channel counts, so those counts from
        /// the second line decide where every later field is read.
        /// </summary>
        public void LoadCfgFile()
        {
            int rowCount = 0;
            int channelCount = 0;
            
            AnalogChannels = new List<AnalogChannel>();
            DigitalChannels = new List<DigitalChannel>();

            Stream cfgStream = new FileStream(mCfgFilepath, FileMode.Open, FileAccess.Read);
            using (StreamReader reader = new StreamReader(mCfgFilepath))
            {
                string line;
                while ((line = reader.ReadLine()) != null)
                {
                    // Splitting keeps empty fields, so a line such as a,,b gives three parts.
                    string[] parts = Regex.Split(line, ",");
                    
                    if (rowCount == 0)
                    {
                        // Station and device are required; the third field is optional.
                        if (parts.Count() < 2)
                        {
                            throw new Exception("Cfg first line possible of missing data...");
                        }
                        StationName = parts[0];
                        DeviceId = parts[1];
                        if (parts.Count() > 2)
                        {
                            RecordYear = parts[2];
                        }
                    }
                    else if (rowCount == 1)
                    {
                        // Needs exactly three fields: the total, analog and digital counts. The A
                        // and D suffixes are stripped, so 12,8A,4D gives 12, 8 and 4, and any
                        // other text makes Convert throw.
                        if (parts.Count() != 3)
                        {
                            throw new Exception("Cfg second line possible of missing data...");
                        }
                        TotalChannel = Convert.ToInt32(parts[0], CultureInfo.InvariantCulture);
                        TotalAnalogChannel = Convert.ToInt32(parts[1].Trim().Replace("A", ""), CultureInfo.InvariantCulture);
                        TotalDigitalChannel = Convert.ToInt32(parts[2].Trim().Replace("D", ""), CultureInfo.InvariantCulture);
                    }
                    else if (rowCount == 2 && TotalAnalogChannel > 0)
                    {
                        // Takes in all analog lines in one pass. The first is the current line and
                        // each later one is read inside the loop, but no read follows the last
                        // one, so the outer loop fetches the next line. Each line needs at least
                        // ten fields or indexing throws; fields 11 to 13 are optional.
                        for (int i = 1; i <= TotalAnalogChannel; i++)
                        {
                            parts = Regex.Split(line, ",");

                            AnalogChannel a = new AnalogChannel();
                            a.An = parts[0];
                            a.Ch_id = parts[1];
                            a.ph = parts[2];
                            a.ccbm = parts[3];
                            a.uu = parts[4];
                            a.a = parts[5];
                            a.b = parts[6];
                            a.Skew = parts[7];
                            a.Min = parts[8];
                            a.Max = parts[9];
                            if (parts.Count() >= 11)
                            {
                                a.Primary = parts[10];
                            }
                            if (parts.Count() >= 12)
                            {
                                a.Secondary = parts[11];
                            }
                            if (parts.Count() >= 13)
                            {
                                a.Ps = parts[12];
                            }
                            if (i != TotalAnalogChannel)
                            {
                                line = reader.ReadLine();
                            }
                            // Color
                            if(mSeriesColor.Count > channelCount)
                            {
                                // channelCount is shared with the digital loop, so colours keep
                                // running across both channel kinds.
                                a.MyColor = mSeriesColor[channelCount];
                            }
                            else
                            {
                                a.MyColor = Color.DimGray;
                            }
                            // Cleanup
                            rowCount++;
                            channelCount++;

                            // Add analog channel
                            AnalogChannels.Add(a);
                        }
                        // rowCount grows once per channel above and continue skips the increment
                        // at the bottom. With 8 analog channels it ends at 2 + 8 = 10, the row the
                        // digital check expects.
                        continue;
                    }
                    else if (rowCount == 2 + TotalAnalogChannel && TotalDigitalChannel > 0)
                    {
                        // Same pattern for digital lines, which need at least three fields. With 8
                        // analog channels the first digital one gets the ninth colour.
                        for (int j = 1; j <= TotalDigitalChannel; j++)
                        {
                            parts = Regex.Split(line, ",");

                            DigitalChannel d = new DigitalChannel();
                            d.Dn = parts[0];
                            d.Ch_id = parts[1];
                            d.ph = parts[2];
                            if (parts.Count() >= 4)
                            {
                                d.ccbm = parts[3];
                            }
                            if (parts.Count() >= 5)
                            {
                                d.y = parts[4];
                            }

                            if (j != TotalDigitalChannel)
                            {
                                line = reader.ReadLine();
                            }
                            // Color
                            if (mSeriesColor.Count > channelCount)
                            {
                                d.MyColor = mSeriesColor[channelCount];
                            }
                            else
                            {
                                d.MyColor = Color.DimGray;
                            }
                            // Cleanup
                            rowCount++;
                            channelCount++;

                            // Add digital channel
                            DigitalChannels.Add(d);
                        }
                        continue;
                    }
                    else if(rowCount == 2 + TotalAnalogChannel + TotalDigitalChannel)
                    {
                        // The frequency line follows the last channel line; 8 analog and 4 digital
                        // channels put it at row 14, counting from zero.
                        Frequency = Convert.ToDecimal(parts[0], CultureInfo.InvariantCulture);
                    }
                    else if (rowCount == 3 + TotalAnalogChannel + TotalDigitalChannel)
                    {
                        SampleRate = Convert.ToDecimal(parts[0], CultureInfo.InvariantCulture);
                    }
                    else if (rowCount == 4 + TotalAnalogChannel + TotalDigitalChannel)
                    {
                        TotalSampleInSecond = Convert.ToInt32(parts[0], CultureInfo.InvariantCulture);
                        // Both sample counts come from one line, so it needs at least two fields.
                        TotalSampleInDataFile = Convert.ToInt32(parts[1], CultureInfo.InvariantCulture);
                    }
                    else if (rowCount == 5 + TotalAnalogChannel + TotalDigitalChannel)
                    {
                        // Date and time stay as text here; LoadDataFile parses them.
                        FirstDataDateString = parts[0];
                        FirstDataTimeString = parts[1];
                    }
                    else if (rowCount == 6 + TotalAnalogChannel + TotalDigitalChannel)
                    {
                        TriggerPoinDateString = parts[0];
                        TriggerPoinTimeString = parts[1];
                    }
                    else if (rowCount == 7 + TotalAnalogChannel + TotalDigitalChannel)
                    {
                        DataFileEncoding = parts[0];
                    }

                    rowCount++;
                }
            }
            cfgStream.Close();

            // Decimal division throws DivideByZeroException when no frequency line was read or its
            // value is zero.
            RecordInOneCycle = TotalSampleInSecond / Frequency;

            // Create Table
            InitTable();
        }

        #endregion

        #region DAT File

        /// <summary>
        /// Needs LoadCfgFile first for the date strings, the channel lists and the table. Rows are
        /// appended to the existing table, so a second call adds every sample again.
        /// </summary>
        public void LoadDataFile()
        {
            Stream dataStream = new FileStream(mDataFilepath, FileMode.Open, FileAccess.Read);
            string line = null;
            int rowCount = 1;
            
            // Times must have exactly six fractional second digits to match either format.
            string myDateFormat = "dd/MM/yyyy HH:mm:ss.ffffff";
            // The text from the seventh character on is taken as the year, and two characters
            // switch to a two-digit year format. A date shorter than six characters makes
            // Substring throw.
            var years = FirstDataDateString.Substring(6, FirstDataDateString.Length - 6);
            if (years.Length == 2)
                myDateFormat = "dd/MM/yy HH:mm:ss.ffffff";
            
            // Set FirstDataDateTime
            var firstDataString = FirstDataDateString + " " + FirstDataTimeString;
            var triggerPointString = TriggerPoinDateString + " " + TriggerPoinTimeString;
            DateTime firstDataTime;
            // A failed parse throws, since every row timestamp counts from the first sample time.
            if (!DateTime.TryParseExact(firstDataString, myDateFormat, CultureInfo.InvariantCulture, DateTimeStyles.None, out firstDataTime))
                throw new FormatException("First sample date/time does not match format " + myDateFormat);
            DateTime triggerPointTime = new DateTime();
            if (!DateTime.TryParseExact(triggerPointString, myDateFormat, CultureInfo.InvariantCulture, DateTimeStyles.None, out triggerPointTime))
                throw new FormatException("Trigger date/time does not match format " + myDateFormat);
            TriggerPointDateTime = triggerPointTime;

            // A binary data file holds little-endian records: the sample number and time in 4 bytes
            // each, each analog sample as a signed integer of 2 bytes (4 for BINARY32), then the
            // digital channels as the bits of 2-byte words, lowest bit first.
            var encoding = (DataFileEncoding ?? "").Trim().ToUpperInvariant();
            // Null in text mode; the loop below picks its end test and its field source from this.
            var binaryReader = encoding == "BINARY" || encoding == "BINARY32" ? new BinaryReader(dataStream) : null;

            using (StreamReader reader = new StreamReader(mDataFilepath))
            {
                // Binary mode ends when the stream position reaches its length, and a partial
                // record at the end makes a read throw EndOfStreamException. Text mode ends when
                // ReadLine returns null.
                while (binaryReader != null ? dataStream.Position < dataStream.Length : (line = reader.ReadLine()) != null)
                {
                    string[] parts;
                    if (binaryReader == null)
                    {
                        parts = Regex.Split(line, ",");
                    }
                    else
                    {
                        var fields = new List<long> { binaryReader.ReadUInt32(), binaryReader.ReadUInt32() };
                        foreach (var a in AnalogChannels)
                            fields.Add(encoding == "BINARY32" ? binaryReader.ReadInt32() : binaryReader.ReadInt16());
                        // A new word is read for each group of 16 digital channels; with 20
                        // channels, channel 17 (i = 16) is bit 0 of the second word, and the last
                        // four channels still take up a whole word.
                        int word = 0;
                        for (int i = 0; i < DigitalChannels.Count; i++)
                        {
                            if (i % 16 == 0)
                                word = binaryReader.ReadUInt16();
                            fields.Add((word >> (i % 16)) & 1);
                        }
                        // Binary values are turned into the same invariant strings a text line
                        // gives, so the parsing below serves both modes.
                        parts = fields.Select(f => f.ToString(CultureInfo.InvariantCulture)).ToArray();
                    }
                    
                    // Create add on row
                    var newrow = mDataTable.NewRow();
                    // Field 0 is the sample number and field 1 the time offset in microseconds.
                    newrow[COL_REC_NO] = Convert.ToInt32(parts[0], CultureInfo.InvariantCulture);
                    newrow[COL_MICROSECONDS] = Convert.ToInt32(parts[1], CultureInfo.InvariantCulture);
                    // One microsecond is 10 ticks, so an offset of 1500 adds 15000 ticks, which is
                    // 1.5 ms after the first sample time.
                    newrow[COL_DATETIME] = firstDataTime.AddTicks(Convert.ToInt64(parts[1], CultureInfo.InvariantCulture) * 10);
                    
                    // Cleanup
                    rowCount++;

                    // Fields 0 and 1 are already used, so analog values start at 2 and digital
                    // values follow them in configuration order; a record with fewer fields throws
                    // on indexing.
                    var arrayIndex = 2;
                    foreach (var a in AnalogChannels)
                    {

                        // The ratio branch runs only when Primary is set and Ps is anything other
                        // than P, missing included.
                        if(string.IsNullOrEmpty(a.Primary) || string.Equals((a.Ps ?? "").Trim(), "P", StringComparison.OrdinalIgnoreCase))
                        {
                            // Raw integer times the channel factor a, plus the offset b.
                            // Non-integer raw values make Convert.ToInt32 throw.
                            newrow[a.Ch_id.Trim()] = Convert.ToInt32(parts[arrayIndex], CultureInfo.InvariantCulture) * Convert.ToDecimal(a.a, CultureInfo.InvariantCulture) + Convert.ToDecimal(a.b, CultureInfo.InvariantCulture);
                            // The _RMS column is the instantaneous value divided by the square
                            // root of 2, so 141.42 gives about 100; it is not a windowed RMS.
                            newrow[a.Ch_id.Trim() + "_RMS"] = Convert.ToDecimal(newrow[a.Ch_id.Trim()], CultureInfo.InvariantCulture) / Convert.ToDecimal(Math.Sqrt(2), CultureInfo.InvariantCulture);
                        }
                        else
                        {
                            // With a primary value and secondary-unit samples the scaled sample is multiplied by primary over
                            // secondary, for example 100 raw times 0.01 times 1000 over 1 gives
                            // 1000. A missing or zero secondary throws.
                            newrow[a.Ch_id.Trim()] = (Convert.ToInt32(parts[arrayIndex], CultureInfo.InvariantCulture) * Convert.ToDecimal(a.a, CultureInfo.InvariantCulture) + Convert.ToDecimal(a.b, CultureInfo.InvariantCulture)) * Convert.ToDecimal(a.Primary, CultureInfo.InvariantCulture) / Convert.ToDecimal(a.Secondary, CultureInfo.InvariantCulture);
                            newrow[a.Ch_id.Trim() + "_RMS"] = Convert.ToDecimal(newrow[a.Ch_id.Trim()], CultureInfo.InvariantCulture) / Convert.ToDecimal(Math.Sqrt(2), CultureInfo.InvariantCulture);
                        }
                        
                        arrayIndex++;
                    }
                    foreach (var d in DigitalChannels)
                    {
                        // Digital values are stored as parsed integers, so text files must give
                        // whole numbers here.
                        newrow[d.Ch_id.Trim()] = Convert.ToInt32(parts[arrayIndex], CultureInfo.InvariantCulture);
                        arrayIndex++;
                    }
                    // Add new row to data table
                    mDataTable.Rows.Add(newrow);
                }
                dataStream.Close();
                // Marks the added rows as Unchanged.
                mDataTable.AcceptChanges();
            }
        }

        /// <summary>
        /// Sums the squares of the scaled analog column, not the _RMS column, over rows whose
        /// DateTime lies in the range from startTime to endTime, both ends included, and counts
        /// those rows.
        /// </summary>
        public void CalcRMS(DateTime startTime, DateTime endTime)
        {
            RMSCounter = 0;
            foreach (var channel in AnalogChannels)
            {
                // Resetting to zero keeps a new window from adding to the last one.
                if(SumOfSquares.ContainsKey(channel.Ch_id))
                    SumOfSquares[channel.Ch_id] = 0;
                else
                    SumOfSquares.Add(channel.Ch_id, 0);
            }

            foreach (DataRow row in mDataTable.Rows)
            {
                Double square = 0;
                if(DateTime.Compare(Convert.ToDateTime(row[COL_DATETIME], CultureInfo.InvariantCulture), startTime) >= 0
                    && DateTime.Compare(Convert.ToDateTime(row[COL_DATETIME], CultureInfo.InvariantCulture), endTime) <= 0)
                {
                    foreach (var channel in AnalogChannels)
                    {
                        // The column is looked up by trimmed id, while the sum is keyed by the
                        // untrimmed id.
                        square = Convert.ToDouble(row[channel.Ch_id.Trim()], CultureInfo.InvariantCulture) * Convert.ToDouble(row[channel.Ch_id.Trim()], CultureInfo.InvariantCulture);

                        if(SumOfSquares.ContainsKey(channel.Ch_id))
                            SumOfSquares[channel.Ch_id] += square;
                    }
                    // Counted once per row in the window, not per channel.
                    RMSCounter++;
                }
            }
        }

        /// <summary>
        /// Root of the mean square: for samples 3, -3, 3 and -3 in the window the sum is 36 over 4
        /// rows, and the root of 9 is 3. An id CalcRMS has not seen gives 0, and a window with no
        /// rows divides 0 by 0, giving NaN. The id must match the configuration text untrimmed.
        /// </summary>
        public double getRMSValue(string channel_ID)
        {
            if(SumOfSquares.ContainsKey(channel_ID))
                return Math.Sqrt(SumOfSquares[channel_ID] / RMSCounter);
            return 0;
        }
        #endregion


    }
}
