// Stand-in for the DigitalPersona U.are.U SDK (DPUruNet) and its reader device: the reader collection and one
// stand-in reader. Once opened and asked to CaptureAsync, the reader goes on capturing, as the SDK's does: each
// time a finger touches it (here every DPURUNET_STANDIN_TOUCH_MS milliseconds, 700 by default) it raises
// On_Captured on its own thread with a 357 x 392 grey image at 500 dpi. The image is the file named by
// DPURUNET_STANDIN_IMAGE (any picture System.Drawing reads, made grey) or else a generated fingerprint pattern
// that is placed a little differently on every capture, as a real finger is.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Diagnostics;
using System.Drawing;
using System.Drawing.Imaging;
using System.Runtime.InteropServices;
using System.Threading;

namespace DPUruNet
{
    public class ReaderCollection : IEnumerable<Reader>
    {
        private readonly List<Reader> readers;

        private ReaderCollection(IEnumerable<Reader> readers) { this.readers = new List<Reader>(readers); }

        /// <summary>The readers attached: the one stand-in reader.</summary>
        public static ReaderCollection GetReaders() => new ReaderCollection(new[] { new Reader() });

        public int Count => readers.Count;
        public Reader this[int index] => readers[index];
        public IEnumerator<Reader> GetEnumerator() => readers.GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }

    public class ReaderDescription
    {
        public string Name { get; internal set; }
        public string SerialNumber { get; internal set; }
    }

    public class Capabilities
    {
        public int[] Resolutions { get; internal set; }
    }

    public class Reader
    {
        public const int ImageWidth = 357, ImageHeight = 392, Resolution = 500;

        public delegate void CaptureCallback(CaptureResult result);
        public event CaptureCallback On_Captured;

        private readonly object gate = new object();
        private bool open;
        private Thread captureThread;
        private int captureNumber;

        internal Reader()
        {
            Description = new ReaderDescription { Name = "U.are.U stand-in reader", SerialNumber = "STANDIN-0001" };
            Capabilities = new Capabilities { Resolutions = new[] { Resolution } };
        }

        public ReaderDescription Description { get; }
        public Capabilities Capabilities { get; }

        public Constants.ResultCode Open(Constants.CapturePriority priority)
        {
            lock (gate) open = true;
            return Constants.ResultCode.DP_SUCCESS;
        }

        /// <summary>DP_SUCCESS while the reader is open and working; Reader_NotOperational before it is opened.</summary>
        public Constants.ResultCode GetStatus()
        {
            lock (gate) return open ? Constants.ResultCode.DP_SUCCESS : Constants.ResultCode.Reader_NotOperational;
        }

        public Constants.ResultCode CaptureAsync(Constants.Formats.Fid format, Constants.CaptureProcessing processing, int resolution)
        {
            if (!Enum.IsDefined(typeof(Constants.Formats.Fid), format) || Array.IndexOf(Capabilities.Resolutions, resolution) < 0)
                return Constants.ResultCode.DP_INVALID_PARAMETER;
            lock (gate)
            {
                if (!open) return Constants.ResultCode.Reader_NotOperational;
                if (captureThread != null) return Constants.ResultCode.DP_DEVICE_BUSY;
                captureThread = new Thread(CaptureLoop) { IsBackground = true, Name = "DPUruNet stand-in reader" };
                captureThread.Start();
            }
            return Constants.ResultCode.DP_SUCCESS;
        }

        private void CaptureLoop()
        {
            int touchMs;
            if (!int.TryParse(Environment.GetEnvironmentVariable("DPURUNET_STANDIN_TOUCH_MS"), out touchMs) || touchMs < 1)
                touchMs = 700;
            while (true)
            {
                Thread.Sleep(touchMs);
                var handlers = On_Captured;
                if (handlers == null) continue;
                var fiv = Capture(Interlocked.Increment(ref captureNumber));
                var result = fiv == null
                    ? new CaptureResult(Constants.ResultCode.DP_INVALID_PARAMETER, null, Constants.CaptureQuality.DP_QUALITY_GOOD)
                    : new CaptureResult(Constants.ResultCode.DP_SUCCESS, new Fid(new[] { fiv }), Constants.CaptureQuality.DP_QUALITY_GOOD);
                foreach (CaptureCallback handler in handlers.GetInvocationList())
                {
                    try { handler(result); }
                    catch (Exception ex) { Trace.WriteLine("DPUruNet stand-in: an On_Captured handler threw: " + ex); }
                }
            }
        }

        private static Fid.Fiv Capture(int number)
        {
            var path = Environment.GetEnvironmentVariable("DPURUNET_STANDIN_IMAGE");
            return string.IsNullOrEmpty(path) ? GeneratedFinger(number) : ImageFromFile(path);
        }

        /// <summary>The picture in the file, fitted to the reader's image size and made grey; null if it cannot be read.</summary>
        private static Fid.Fiv ImageFromFile(string path)
        {
            try
            {
                using (var picture = Image.FromFile(path))
                using (var bmp = new Bitmap(ImageWidth, ImageHeight, PixelFormat.Format24bppRgb))
                {
                    using (var g = Graphics.FromImage(bmp))
                    {
                        g.Clear(Color.White);
                        g.DrawImage(picture, 0, 0, ImageWidth, ImageHeight);
                    }
                    var data = bmp.LockBits(new Rectangle(0, 0, ImageWidth, ImageHeight), ImageLockMode.ReadOnly, PixelFormat.Format24bppRgb);
                    var row = new byte[data.Stride];
                    var grey = new byte[ImageWidth * ImageHeight];
                    for (int y = 0; y < ImageHeight; y++)
                    {
                        Marshal.Copy(IntPtr.Add(data.Scan0, y * data.Stride), row, 0, data.Stride);
                        for (int x = 0; x < ImageWidth; x++)
                            grey[y * ImageWidth + x] = (byte)((row[3 * x + 2] * 299 + row[3 * x + 1] * 587 + row[3 * x] * 114) / 1000);
                    }
                    bmp.UnlockBits(data);
                    return new Fid.Fiv(grey, ImageWidth, ImageHeight);
                }
            }
            catch (Exception ex)
            {
                Trace.WriteLine("DPUruNet stand-in: cannot read " + path + ": " + ex.Message);
                return null;
            }
        }

        /// <summary>
        /// A whorl of dark ridges about 9 pixels apart on a white ground, inside an oval finger-tip. Each capture moves
        /// the core, turns the finger and changes the pressure a little (seeded by the capture number).
        /// </summary>
        private static Fid.Fiv GeneratedFinger(int number)
        {
            var rnd = new Random(number * 7919);
            double cx = ImageWidth / 2.0 + rnd.Next(-15, 16), cy = ImageHeight / 2.0 + rnd.Next(-15, 16);
            double turn = (rnd.NextDouble() - 0.5) * 0.3, pressure = 0.75 + rnd.NextDouble() * 0.25, period = 9.0;
            double ax = ImageWidth * 0.42, ay = ImageHeight * 0.46;
            var grey = new byte[ImageWidth * ImageHeight];
            for (int y = 0; y < ImageHeight; y++)
            {
                for (int x = 0; x < ImageWidth; x++)
                {
                    double dx = x - cx, dy = y - cy;
                    double u = dx * Math.Cos(turn) + dy * Math.Sin(turn), v = -dx * Math.Sin(turn) + dy * Math.Cos(turn);
                    double edge = (u / ax) * (u / ax) + (v / ay) * (v / ay);
                    double value = 255;
                    if (edge < 1)
                    {
                        double r = Math.Sqrt(u * u + (v / 1.25) * (v / 1.25));
                        double phase = 2 * Math.PI * r / period + Math.Atan2(v, u);
                        double ridge = 0.5 + 0.5 * Math.Sin(phase);
                        double fade = Math.Min(1, (1 - edge) * 6) * pressure;
                        value = 255 - 210 * ridge * fade + (rnd.NextDouble() - 0.5) * 20;
                    }
                    grey[y * ImageWidth + x] = (byte)Math.Max(0, Math.Min(255, Math.Round(value)));
                }
            }
            return new Fid.Fiv(grey, ImageWidth, ImageHeight);
        }
    }
}
