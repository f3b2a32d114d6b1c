/*
 * Signature for handlers that receive the control's motion event.
 */
namespace AxTordaRa
{
    public delegate void IVFVideoEditXEvents_OnMotionEventHandler(object sender, IVFVideoEditXEvents_OnMotionEvent e);
}
