/*
 * Holds the text fields of one digital channel line from the configuration file and its plot
 * colour.
 */
using System.Drawing;

namespace PQDifTool
{
    public class DigitalChannel
    {
        public string Dn { get; set; }
        public string Ch_id { get; set; }
        public string ph { get; set; }
        public string ccbm { get; set; }
        public string y { get; set; }
        public Color MyColor { get; set; }
    }
}
