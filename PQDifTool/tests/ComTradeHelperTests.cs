using System;
using System.Data;
using System.Drawing;
using System.IO;
using System.Linq;
using Xunit;

// The form tests open windows; one thread at a time keeps Mono's WinForms driver happy.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace PQDifTool.Tests
{
    public class ComTradeHelperTests : IDisposable
    {
        // Two analog channels (IA without primary/secondary, VA with 1000/1 and values already in
        // primary units) and one digital channel.
        const string Cfg = "Bay 1,Relay 2,1999\n3,2A,1D\n"
            + "1,IA,A,,A,0.5,0,0,-999,999\n2,VA,A,,V,0.01,0,0,-999,999,1000,1,P\n1,TRIP,,,0\n"
            + "50\n1\n1000,3\n01/02/2024,00:00:00.000000\n01/02/2024,00:00:00.001000\nASCII\n";
        const string Dat = "1,0,6,100,0\n2,1000,-6,200,1\n3,2000,20,300,1\n";

        readonly string dir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName());

        public ComTradeHelperTests() { Directory.CreateDirectory(dir); }

        public void Dispose() { Directory.Delete(dir, true); }

        ComTradeHelper Load(string cfg, string dat = Dat, byte[] binaryDat = null)
        {
            File.WriteAllText(Path.Combine(dir, "rec.cfg"), cfg);
            if (binaryDat != null)
                File.WriteAllBytes(Path.Combine(dir, "rec.dat"), binaryDat);
            else
                File.WriteAllText(Path.Combine(dir, "rec.dat"), dat);
            var helper = new ComTradeHelper(Path.Combine(dir, "rec.cfg"));
            helper.LoadCfgFile();
            helper.LoadDataFile();
            return helper;
        }

        [Fact]
        public void LoadGivesStationChannelsAndScaledRows()
        {
            var h = Load(Cfg);

            Assert.Equal("Bay 1", h.StationName);
            Assert.Equal(new[] { "IA", "VA" }, h.AnalogChannels.Select(a => a.Ch_id));
            Assert.Equal(Color.FromArgb(31, 73, 125), h.AnalogChannels[0].MyColor);
            Assert.Equal(Color.FromArgb(128, 100, 162), h.AnalogChannels[1].MyColor);
            Assert.Equal("TRIP", h.DigitalChannels.Single().Ch_id);
            Assert.Equal(Color.FromArgb(247, 150, 70), h.DigitalChannels[0].MyColor);

            Assert.Equal(3, h.MyDataTable.Rows.Count);
            var row = h.MyDataTable.Rows[1];
            Assert.Equal(2L, row[ComTradeHelper.COL_REC_NO]);
            Assert.Equal(new DateTime(2024, 2, 1, 0, 0, 0, 1), row[ComTradeHelper.COL_DATETIME]);
            Assert.Equal(-3m, row["IA"]);
            Assert.Equal(2m, row["VA"]);
            Assert.Equal(2 / Math.Sqrt(2), (double)(decimal)row["VA_RMS"], 6);
            Assert.Equal(1, row["TRIP"]);
        }

        [Fact]
        public void RmsCoversOnlyTheRowsInRange()
        {
            var h = Load(Cfg);
            var start = new DateTime(2024, 2, 1);

            h.CalcRMS(start, start.AddMilliseconds(1));

            Assert.Equal(3.0, h.getRMSValue("IA"), 9);
            Assert.Equal(Math.Sqrt((1.0 * 1 + 2.0 * 2) / 2), h.getRMSValue("VA"), 6);
        }

        [Fact]
        public void SecondaryValuesTakeTheOffsetThenTheRatio()
        {
            var h = Load(Cfg.Replace("0.01,0,0,-999,999,1000,1,P", "0.01,1,0,-999,999,1000,1,S"));

            Assert.Equal(3000m, h.MyDataTable.Rows[1]["VA"]);
        }

        [Fact]
        public void FirstSampleTimeOutOfFormatThrows()
        {
            Assert.Throws<FormatException>(() => Load(Cfg.Replace("01/02/2024,00:00:00.000000", "02/13/2024,00:00:00.000000")));
        }

        [Fact]
        public void BinaryDataFileGivesTheRowsOfItsTextForm()
        {
            var text = Load(Cfg).MyDataTable.Rows.Cast<DataRow>().Select(r => r.ItemArray).ToList();
            // Each record: sample number and time in 4 bytes each, the analog samples in 2 bytes
            // each, then the digital channels as the bits of a 2-byte word, little-endian.
            var bytes = new MemoryStream();
            var writer = new BinaryWriter(bytes);
            foreach (var r in Dat.Split('\n').Where(l => l != "").Select(l => l.Split(',').Select(int.Parse).ToArray()))
            {
                writer.Write(r[0]); writer.Write(r[1]); writer.Write((short)r[2]); writer.Write((short)r[3]); writer.Write((ushort)r[4]);
            }
            var h = Load(Cfg.Replace("ASCII", "BINARY"), binaryDat: bytes.ToArray());

            Assert.Equal(text, h.MyDataTable.Rows.Cast<DataRow>().Select(r => r.ItemArray).ToList());
        }

        [Fact]
        public void UnknownChannelRmsIsZero()
        {
            var h = Load(Cfg);
            h.CalcRMS(DateTime.MinValue, DateTime.MaxValue);

            Assert.Equal(0.0, h.getRMSValue("IB"));
        }

        [Theory]
        [InlineData("Bay 1\n3,2A,1D\n")]
        [InlineData("Bay 1,Relay 2,1999\n3,2A\n")]
        public void CfgHeaderWithMissingFieldsThrows(string cfg)
        {
            Assert.Throws<Exception>(() => Load(cfg));
        }
    }
}
