// Stand-in for the OLE font object (stdole.StdFont) that COM would hand across; AxHost's
// GetIFontFromFont makes one and GetFontFromIFont reads it back.
namespace System.Windows.Forms
{
    internal sealed class OleFont : stdole.StdFont
    {
        public OleFont(string name, decimal size, bool bold, bool italic, bool underline, bool strikethrough)
        {
            Name = name;
            Size = size;
            Bold = bold;
            Italic = italic;
            Underline = underline;
            Strikethrough = strikethrough;
        }

        public event stdole.FontEvents_FontChangedEventHandler FontChanged;

        public string Name { get; set; }

        public decimal Size { get; set; }

        public bool Bold { get; set; }

        public bool Italic { get; set; }

        public bool Underline { get; set; }

        public bool Strikethrough { get; set; }

        public short Weight
        {
            get { return (short)(Bold ? 700 : 400); }
            set { Bold = value >= 600; }
        }

        public short Charset { get; set; }
    }
}
