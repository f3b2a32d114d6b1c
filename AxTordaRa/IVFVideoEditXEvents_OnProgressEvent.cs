/*
 * Carries the progress value of the control's progress event.
 */
namespace AxTordaRa
{
    using System.Runtime.CompilerServices;

    public class IVFVideoEditXEvents_OnProgressEvent
    {
        public int progress;

        public IVFVideoEditXEvents_OnProgressEvent(int progress)
        {
            this.progress = progress;
        }
    }
}
