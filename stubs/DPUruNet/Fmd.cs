// Stand-in for the DigitalPersona U.are.U SDK (DPUruNet) and its reader device: fingerprint minutiae data (Fmd),
// feature extraction from an image and enrolment of several of them. The SDK's own minutiae extractor is native
// code that is not here; this one computes, for each 16 x 16 block of the image, its mean grey, its ridge
// orientation and how clear that orientation is (from the image gradients). Enrolment averages those blocks
// over the FMDs it is given.
//
// Bytes: "FMR\0", the format (4 bytes, big-endian), width and height (2 bytes each), block size, blocks across,
// blocks down, number of captures combined (1 byte each), then per block: mean grey, orientation
// (0..255 for -90..+90 degrees), clarity (0..255).
using System;
using System.Collections.Generic;

namespace DPUruNet
{
    public class Fmd
    {
        internal const int HeaderLength = 16;
        internal const int BlockSize = 16;

        public Fmd(byte[] bytes, Constants.Formats.Fmd format)
        {
            Bytes = bytes;
            Format = format;
        }

        public byte[] Bytes { get; }
        public Constants.Formats.Fmd Format { get; }

        internal int Width => (Bytes[8] << 8) | Bytes[9];
        internal int Height => (Bytes[10] << 8) | Bytes[11];
        internal int BlocksAcross => Bytes[13];
        internal int BlocksDown => Bytes[14];
        internal int CapturesCombined => Bytes[15];

        public static string SerializeXml(Fmd fmd)
        {
            if (fmd == null) throw new ArgumentNullException(nameof(fmd));
            return "<?xml version=\"1.0\" encoding=\"UTF-8\"?><Fmd><Bytes>" + Convert.ToBase64String(fmd.Bytes) +
                   "</Bytes><Format>" + (int)fmd.Format + "</Format><Version>1.0.0</Version></Fmd>";
        }

        internal static byte[] Header(Constants.Formats.Fmd format, int width, int height, int across, int down, int captures)
        {
            var format32 = (int)format;
            return new byte[]
            {
                (byte)'F', (byte)'M', (byte)'R', 0,
                (byte)(format32 >> 24), (byte)(format32 >> 16), (byte)(format32 >> 8), (byte)format32,
                (byte)(width >> 8), (byte)width, (byte)(height >> 8), (byte)height,
                BlockSize, (byte)across, (byte)down, (byte)Math.Min(captures, 255),
            };
        }

        internal bool IsWellFormed =>
            Bytes != null && Bytes.Length >= HeaderLength && Bytes[0] == 'F' && Bytes[1] == 'M' && Bytes[2] == 'R' && CapturesCombined > 0 &&
            Bytes.Length == HeaderLength + 3 * BlocksAcross * BlocksDown;
    }

    public static class FeatureExtraction
    {
        public static DataResult<Fmd> CreateFmdFromFid(Fid fid, Constants.Formats.Fmd format)
        {
            if (fid == null || fid.Views == null || fid.Views.Count == 0)
                return new DataResult<Fmd>(Constants.ResultCode.DP_INVALID_PARAMETER, null);
            var view = fid.Views[0];
            int w = view.Width, h = view.Height;
            if (view.RawImage == null || w < Fmd.BlockSize || h < Fmd.BlockSize || w > 4080 || h > 4080 ||
                view.RawImage.Length < w * h)
                return new DataResult<Fmd>(Constants.ResultCode.DP_INVALID_PARAMETER, null);

            int across = w / Fmd.BlockSize, down = h / Fmd.BlockSize;
            var bytes = new List<byte>(Fmd.Header(format, w, h, across, down, 1));
            var img = view.RawImage;
            for (int by = 0; by < down; by++)
            {
                for (int bx = 0; bx < across; bx++)
                {
                    double sum = 0, gxx = 0, gyy = 0, gxy = 0;
                    for (int y = by * Fmd.BlockSize; y < (by + 1) * Fmd.BlockSize; y++)
                    {
                        for (int x = bx * Fmd.BlockSize; x < (bx + 1) * Fmd.BlockSize; x++)
                        {
                            sum += img[y * w + x];
                            double gx = img[y * w + Math.Min(x + 1, w - 1)] - img[y * w + Math.Max(x - 1, 0)];
                            double gy = img[Math.Min(y + 1, h - 1) * w + x] - img[Math.Max(y - 1, 0) * w + x];
                            gxx += gx * gx;
                            gyy += gy * gy;
                            gxy += gx * gy;
                        }
                    }
                    // Ridges run across the strongest gradient: their orientation is 90 degrees from it.
                    double theta = 0.5 * Math.Atan2(2 * gxy, gxx - gyy) + Math.PI / 2;
                    if (theta > Math.PI / 2) theta -= Math.PI;
                    double energy = gxx + gyy;
                    double clarity = energy > 0 ? Math.Sqrt((gxx - gyy) * (gxx - gyy) + 4 * gxy * gxy) / energy : 0;
                    bytes.Add((byte)Math.Round(sum / (Fmd.BlockSize * Fmd.BlockSize)));
                    bytes.Add(Enrollment.OrientationByte(theta));
                    bytes.Add((byte)Math.Round(clarity * 255));
                }
            }
            return new DataResult<Fmd>(Constants.ResultCode.DP_SUCCESS, new Fmd(bytes.ToArray(), format));
        }
    }

    public static class Enrollment
    {
        /// <summary>
        /// Enrolment here succeeds for any non-empty list of well-formed FMDs that share one image
        /// size, even a single FMD, and blends them by each one's capture count; the SDK's
        /// enrolment instead needs several captures of a finger and reports that it is not ready
        /// until it has enough.
        /// </summary>
        public static DataResult<Fmd> CreateEnrollmentFmd(Constants.Formats.Fmd format, List<Fmd> fmds)
        {
            if (fmds == null || fmds.Count == 0 || fmds.Exists(f => f == null || !f.IsWellFormed))
                return new DataResult<Fmd>(Constants.ResultCode.DP_INVALID_PARAMETER, null);
            var first = fmds[0];
            if (fmds.Exists(f => f.Width != first.Width || f.Height != first.Height))
                return new DataResult<Fmd>(Constants.ResultCode.DP_INVALID_PARAMETER, null);

            int blocks = first.BlocksAcross * first.BlocksDown, captures = 0;
            fmds.ForEach(f => captures += f.CapturesCombined);
            var bytes = new List<byte>(Fmd.Header(format, first.Width, first.Height, first.BlocksAcross, first.BlocksDown, captures));
            for (int b = 0; b < blocks; b++)
            {
                int at = Fmd.HeaderLength + 3 * b;
                double grey = 0, clarity = 0, cos2 = 0, sin2 = 0;
                foreach (var f in fmds)
                {
                    double weight = f.CapturesCombined, c = f.Bytes[at + 2] / 255.0;
                    double theta = OrientationAngle(f.Bytes[at + 1]);
                    grey += weight * f.Bytes[at];
                    clarity += weight * c;
                    // Orientations are averaged as doubled angles, so that +89 and -89 degrees average to 90.
                    cos2 += weight * (c + 1e-6) * Math.Cos(2 * theta);
                    sin2 += weight * (c + 1e-6) * Math.Sin(2 * theta);
                }
                bytes.Add((byte)Math.Round(grey / captures));
                bytes.Add(OrientationByte(0.5 * Math.Atan2(sin2, cos2)));
                bytes.Add((byte)Math.Round(clarity / captures * 255));
            }
            return new DataResult<Fmd>(Constants.ResultCode.DP_SUCCESS, new Fmd(bytes.ToArray(), format));
        }

        internal static byte OrientationByte(double theta) =>
            (byte)Math.Round((Math.Max(-Math.PI / 2, Math.Min(Math.PI / 2, theta)) + Math.PI / 2) / Math.PI * 255);

        internal static double OrientationAngle(byte b) => b / 255.0 * Math.PI - Math.PI / 2;
    }
}
