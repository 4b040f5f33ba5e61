/*
 * Holds the text fields of one analog channel line from the configuration file, plus its plot
 * colour. The data loader scales raw samples by a and b, and also by Primary over Secondary unless
 * Ps is P.
 */
using System.Drawing;

namespace PQDifTool
{
    public class AnalogChannel
    {
        public string An { get; set; }
        public string Ch_id { get; set; }
        public string ph { get; set; }
        public string ccbm { get; set; }
        public string uu { get; set; }
        public string a { get; set; }
        public string b { get; set; }
        public string Skew { get; set; }
        public string Min { get; set; }
        public string Max { get; set; }
        public string Primary { get; set; }
        public string Secondary { get; set; }
        public string Ps { get; set; }
        public Color MyColor { get; set; }
    }
}
