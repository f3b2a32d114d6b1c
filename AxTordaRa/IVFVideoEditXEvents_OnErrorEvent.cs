/*
 * Carries the control's error text to error event handlers.
 */
namespace AxTordaRa
{
    using System.Runtime.CompilerServices;

    public class IVFVideoEditXEvents_OnErrorEvent
    {
        public string errorText;

        public IVFVideoEditXEvents_OnErrorEvent(string errorText)
        {
            this.errorText = errorText;
        }
    }
}
