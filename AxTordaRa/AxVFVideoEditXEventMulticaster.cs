/*
 * Receives callbacks through the IVFVideoEditXEvents interface and forwards each one to the
 * matching RaiseOn method of the AxVFVideoEditX it was built with. Callback arguments are wrapped
 * in the corresponding event object, and the parent itself is passed as the sender.
 */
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
    /// With ClassInterfaceType.None, COM sees only the implemented event interface and no generated
    /// class interface.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public class AxVFVideoEditXEventMulticaster : IVFVideoEditXEvents
    {

        /// <summary>
        /// Set once in the constructor and used by every callback, so a null parent throws on the
        /// first event.
        /// </summary>
        private AxTordaRa.AxVFVideoEditX parent;

        public AxVFVideoEditXEventMulticaster(AxTordaRa.AxVFVideoEditX parent)
        {
            this.parent = parent;
        }

        public virtual void OnError(string errorText)
        {
            parent.RaiseOnOnError(parent, new IVFVideoEditXEvents_OnErrorEvent(errorText));
        }
        public virtual void OnMotion(int level, string matrix)
        {
            parent.RaiseOnOnMotion(parent, new IVFVideoEditXEvents_OnMotionEvent(level, matrix));
        }
        public virtual void OnVideoFrameH(uint frame, int startTime, int stopTime)
        {
            // The frame number here is uint, while OnVideoFrameI takes an int.
            parent.RaiseOnOnVideoFrameH(parent, new IVFVideoEditXEvents_OnVideoFrameHEvent(frame, startTime, stopTime));
        }
        public virtual void OnVideoFrameI(int frame, int startTime, int stopTime)
        {
            parent.RaiseOnOnVideoFrameI(parent, new IVFVideoEditXEvents_OnVideoFrameIEvent(frame, startTime, stopTime));
        }
        public virtual void OnProgress(int progress)
        {
            parent.RaiseOnOnProgress(parent, new IVFVideoEditXEvents_OnProgressEvent(progress));
        }
        public virtual void OnStart()
        {
            // Start and stop carry no data, so each gets a new empty EventArgs.
            parent.RaiseOnOnStart(parent, new System.EventArgs());
        }
        public virtual void OnStop()
        {
            parent.RaiseOnOnStop(parent, new System.EventArgs());
        }

    }
}
