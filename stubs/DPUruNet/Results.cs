// Stand-in for the DigitalPersona U.are.U SDK (DPUruNet) and its reader device: the results that its calls return.
namespace DPUruNet
{
    public class DataResult<T>
    {
        public DataResult(Constants.ResultCode resultCode, T data)
        {
            ResultCode = resultCode;
            Data = data;
        }

        public Constants.ResultCode ResultCode { get; }
        public T Data { get; }
    }

    /// <summary>One capture of the reader: the fingerprint image and its quality.</summary>
    public class CaptureResult : DataResult<Fid>
    {
        public CaptureResult(Constants.ResultCode resultCode, Fid data, Constants.CaptureQuality quality)
            : base(resultCode, data)
        {
            Quality = quality;
        }

        public Constants.CaptureQuality Quality { get; }
    }
}
