/*
 * Signature for handlers that receive the H video frame event.
 */
namespace AxTordaRa
{
    public delegate void IVFVideoEditXEvents_OnVideoFrameHEventHandler(object sender, IVFVideoEditXEvents_OnVideoFrameHEvent e);
}
