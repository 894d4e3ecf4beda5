// Stand-in for the DigitalPersona U.are.U SDK (DPUruNet) and its reader device: the constants that 008 GarbeRex uses.
// The format numbers are the SDK's own (CBEFF format owner and type); the other values are the stand-in's.
namespace DPUruNet
{
    public class Constants
    {
        public enum ResultCode
        {
            DP_SUCCESS = 0,
            DP_DEVICE_BUSY = 0x05BA000B,
            DP_INVALID_PARAMETER = 0x05BA0014,
            Reader_NotOperational = 0x05BA00FF,
        }

        public class Formats
        {
            public enum Fid { ISO = 0x01010007 }
            public enum Fmd { ANSI = 0x001B0001, ISO = 0x01010001 }
        }

        public enum CaptureProcessing { DP_IMG_PROC_DEFAULT = 0 }

        public enum CapturePriority { DP_PRIORITY_COOPERATIVE = 2 }

        public enum CaptureQuality { DP_QUALITY_GOOD = 0 }
    }
}
