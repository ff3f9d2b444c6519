/*
 * Stand-ins for OLE's standard font and picture objects (outside code that this machine lacks):
 * small objects of their own that implement stdole's StdFont and StdPicture, so the host
 * stand-in can convert both ways and the control stand-in can draw them. A picture's Handle
 * identifies its image, as an OLE picture handle would.
 */
namespace AxSonicClickProButton
{
    using System;
    using System.Collections.Generic;
    using System.Drawing;
    using stdole;
    using Font = System.Drawing.Font;

    #pragma warning disable 67 // FontChanged: nothing here listens to it

    internal class OleFont : StdFont
    {
        public OleFont(Font font)
        {
            Name = font.Name;
            Size = (decimal)font.SizeInPoints;
            Bold = font.Bold;
            Italic = font.Italic;
            Underline = font.Underline;
            Strikethrough = font.Strikeout;
            Charset = font.GdiCharSet;
        }

        public event FontEvents_FontChangedEventHandler FontChanged;

        public string Name { get; set; }

        public decimal Size { get; set; }

        public bool Bold { get; set; }

        public bool Italic { get; set; }

        public bool Underline { get; set; }

        public bool Strikethrough { get; set; }

        public short Charset { get; set; }

        public short Weight
        {
            get { return (short)(Bold ? 700 : 400); }
            set { Bold = value >= 600; }
        }

        public static Font ToFont(StdFont font)
        {
            FontStyle style = (font.Bold ? FontStyle.Bold : 0) | (font.Italic ? FontStyle.Italic : 0)
                | (font.Underline ? FontStyle.Underline : 0) | (font.Strikethrough ? FontStyle.Strikeout : 0);
            return new Font(font.Name, (float)font.Size, style, GraphicsUnit.Point, (byte)font.Charset);
        }
    }

    internal class OlePicture : StdPicture
    {
        private static readonly Dictionary<int, Image> Images = new Dictionary<int, Image>();

        public OlePicture(Image image)
        {
            lock (Images)
            {
                Handle = Images.Count + 1;
                Images[Handle] = image;
            }
        }

        public int Handle { get; }

        public int hPal { get; set; }

        /// <summary>1: a bitmap.</summary>
        public short Type => 1;

        /// <summary>In HIMETRIC units, as OLE measures pictures.</summary>
        public int Width => Find(Handle).Width * 2540 / 96;

        public int Height => Find(Handle).Height * 2540 / 96;

        public void Render(int hdc, int x, int y, int cx, int cy, int xSrc, int ySrc, int cxSrc, int cySrc, IntPtr prcWBounds)
        {
            throw new NotSupportedException("The stand-in picture draws through its image, not a device context.");
        }

        /// <summary>The image a handle identifies, or null for a handle no picture gave out.</summary>
        public static Image Find(int handle)
        {
            lock (Images)
            {
                Image image;
                return Images.TryGetValue(handle, out image) ? image : null;
            }
        }
    }
}
