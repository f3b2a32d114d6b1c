/*
 * Wraps an ActiveX video editing control in a Windows Forms AxHost. It forwards a method call to
 * the control's COM interface and relays the control's COM events to .NET event handlers.
 * AttachInterfaces stores the control's COM object in ocx, and CreateSink then connects an event
 * multicaster to it and keeps the returned cookie. DetachSink uses that cookie to disconnect. Each
 * RaiseOn method passes an event on to its stored delegate, but only when a handler is subscribed.
 */
using Microsoft.Win32;
using System;
using System.Windows.Forms;

namespace AxTordaRa
{
    public partial class AxVFVideoEditX : AxHost
    {
        public virtual void Audio_Effects_Flanger(int stream, int iD, double delay, double frequency, bool phaseInvert, bool separate)
        {
            // ocx is null until AttachInterfaces succeeds, and it stays null if the cast failed,
            // so calling this early gives an invalid-state exception rather than a null
            // dereference.
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_Flanger", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Audio_Effects_Flanger(stream, iD, delay, frequency, phaseInvert, separate);
        }

        protected override void CreateSink()
        {
            try
            {
                this.eventMulticaster = new AxVFVideoEditXEventMulticaster(this);
                // The cookie ties the multicaster to the control's IVFVideoEditXEvents connection
                // point. If this throws, the exception is swallowed, no events are relayed, and
                // cookie stays unset.
                this.cookie = new AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(TordaRa.IVFVideoEditXEvents));
            }
            catch (Exception)
            {
            }
        }

        protected override void DetachSink()
        {
            try
            {
                // If CreateSink never set cookie, this throws, and the empty catch absorbs it.
                this.cookie.Disconnect();
            }
            catch (Exception)
            {
            }
        }

        protected override void AttachInterfaces()
        {
            try
            {
                // A failed cast is swallowed here, which leaves ocx null for the checks in
                // forwarding methods.
                this.ocx = (TordaRa.IVFVideoEditX)base.GetOcx();
            }
            catch (Exception)
            {
            }
        }

        internal void RaiseOnOnError(object sender, IVFVideoEditXEvents_OnErrorEvent e)
        {
            // The null check skips the call when nothing has subscribed, so the event is simply
            // dropped.
            if (this.onError != null)
            {
                this.onError(sender, e);
            }
        }

        internal void RaiseOnOnMotion(object sender, IVFVideoEditXEvents_OnMotionEvent e)
        {
            if (this.onMotion != null)
            {
                this.onMotion(sender, e);
            }
        }

        internal void RaiseOnOnVideoFrameH(object sender, IVFVideoEditXEvents_OnVideoFrameHEvent e)
        {
            if (this.onVideoFrameH != null)
            {
                this.onVideoFrameH(sender, e);
            }
        }

        internal void RaiseOnOnVideoFrameI(object sender, IVFVideoEditXEvents_OnVideoFrameIEvent e)
        {
            if (this.onVideoFrameI != null)
            {
                this.onVideoFrameI(sender, e);
            }
        }

        internal void RaiseOnOnProgress(object sender, IVFVideoEditXEvents_OnProgressEvent e)
        {
            if (this.onProgress != null)
            {
                this.onProgress(sender, e);
            }
        }

        internal void RaiseOnOnStart(object sender, EventArgs e)
        {
            if (this.onStart != null)
            {
                this.onStart(sender, e);
            }
        }

        internal void RaiseOnOnStop(object sender, EventArgs e)
        {
            if (this.onStop != null)
            {
                this.onStop(sender, e);
            }
        }
    }
}
