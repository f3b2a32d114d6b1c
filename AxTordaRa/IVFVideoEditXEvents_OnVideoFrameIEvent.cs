/*
 * Carries a signed frame value with start and stop times, all stored unchanged as public fields.
 */
namespace AxTordaRa
{
    using System.Runtime.CompilerServices;

    public class IVFVideoEditXEvents_OnVideoFrameIEvent
    {
        public int frame;
        public int startTime;
        public int stopTime;

        public IVFVideoEditXEvents_OnVideoFrameIEvent(int frame, int startTime, int stopTime)
        {
            this.frame = frame;
            this.startTime = startTime;
            this.stopTime = stopTime;
        }
    }
}
