// Stand-in for the DigitalPersona U.are.U SDK (DPUruNet) and its reader device: the fingerprint image (Fid) that a
// capture gives, with its views of raw 8-bit grey bytes.
using System.Collections.Generic;

namespace DPUruNet
{
    public class Fid
    {
        public Fid(IEnumerable<Fiv> views)
        {
            Views = new List<Fiv>(views);
        }

        public List<Fiv> Views { get; }

        /// <summary>One fingerprint image view: Width x Height grey bytes, row by row, 0 black to 255 white.</summary>
        public class Fiv
        {
            public Fiv(byte[] rawImage, int width, int height)
            {
                RawImage = rawImage;
                Width = width;
                Height = height;
            }

            public byte[] RawImage { get; }
            public int Width { get; }
            public int Height { get; }
        }
    }
}
