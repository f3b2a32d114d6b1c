/*
 * Signature for handlers that receive the control's error event.
 */
namespace AxTordaRa
{
    public delegate void IVFVideoEditXEvents_OnErrorEventHandler(object sender, IVFVideoEditXEvents_OnErrorEvent e);
}
