namespace AxTordaRa
{
    using System.Runtime.CompilerServices;

    public class IVFVideoEditXEvents_OnVideoFrameHEvent
    {
        public uint frame;
        public int startTime;
        public int stopTime;

        public IVFVideoEditXEvents_OnVideoFrameHEvent(uint frame, int startTime, int stopTime)
        {
            this.frame = frame;
            this.startTime = startTime;
            this.stopTime = stopTime;
        }
    }
}
