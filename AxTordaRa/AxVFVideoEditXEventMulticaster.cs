using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Security.Permissions;
using System.Windows.Forms;
using TordaRa;
using ComTypes = System.Runtime.InteropServices.ComTypes;

namespace AxTordaRa
{
    /// <summary>
    /// With no class interface, COM sees this object only through IVFVideoEditXEvents, the event
    /// interface it implements.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public class AxVFVideoEditXEventMulticaster : IVFVideoEditXEvents
    {

        private AxTordaRa.AxVFVideoEditX parent;

        /// <summary>
        /// Every callback dereferences parent, so a null parent makes each event throw
        /// NullReferenceException.
        /// </summary>
        public AxVFVideoEditXEventMulticaster(AxTordaRa.AxVFVideoEditX parent)
        {
            this.parent = parent;
        }

        public virtual void OnError(string errorText)
        {
            AxTordaRa.IVFVideoEditXEvents_OnErrorEvent e = new IVFVideoEditXEvents_OnErrorEvent(errorText);
            // The hosting control, not this multicaster, is passed as sender, so handlers see the
            // control they subscribed to.
            parent.RaiseOnOnError(parent, e);
        }
        public virtual void OnMotion(int level, string matrix)
        {
            AxTordaRa.IVFVideoEditXEvents_OnMotionEvent e = new IVFVideoEditXEvents_OnMotionEvent(level, matrix);
            parent.RaiseOnOnMotion(parent, e);
        }
        public virtual void OnVideoFrameH(uint frame, int startTime, int stopTime)
        {
            AxTordaRa.IVFVideoEditXEvents_OnVideoFrameHEvent e = new IVFVideoEditXEvents_OnVideoFrameHEvent(frame, startTime, stopTime);
            parent.RaiseOnOnVideoFrameH(parent, e);
        }
        public virtual void OnVideoFrameI(int frame, int startTime, int stopTime)
        {
            AxTordaRa.IVFVideoEditXEvents_OnVideoFrameIEvent e = new IVFVideoEditXEvents_OnVideoFrameIEvent(frame, startTime, stopTime);
            parent.RaiseOnOnVideoFrameI(parent, e);
        }
        public virtual void OnProgress(int progress)
        {
            AxTordaRa.IVFVideoEditXEvents_OnProgressEvent e = new IVFVideoEditXEvents_OnProgressEvent(progress);
            parent.RaiseOnOnProgress(parent, e);
        }
        public virtual void OnStart()
        {
            // Start and stop carry no data, so a bare EventArgs is raised.
            System.EventArgs e = new System.EventArgs();
            parent.RaiseOnOnStart(parent, e);
        }
        public virtual void OnStop()
        {
            System.EventArgs e = new System.EventArgs();
            parent.RaiseOnOnStop(parent, e);
        }

    }
}
