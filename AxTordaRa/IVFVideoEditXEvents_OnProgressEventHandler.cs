/*
 * Signature for handlers that receive the control's progress event.
 */
namespace AxTordaRa
{
    public delegate void IVFVideoEditXEvents_OnProgressEventHandler(object sender, IVFVideoEditXEvents_OnProgressEvent e);
}
