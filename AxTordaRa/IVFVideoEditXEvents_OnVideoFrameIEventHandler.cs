namespace AxTordaRa
{
    public delegate void IVFVideoEditXEvents_OnVideoFrameIEventHandler(object sender, IVFVideoEditXEvents_OnVideoFrameIEvent e);
}
