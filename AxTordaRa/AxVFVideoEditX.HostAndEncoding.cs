/*
 * Wraps a COM object reached through the TordaRa.IVFVideoEditX interface as a Windows Forms AxHost
 * control, and exposes its audio, video and encoder settings as .NET properties. Every property
 * forwards straight to the object held in ocx, and throws AxHost.InvalidActiveXStateException
 * while that field is null, so nothing can be read or set until the object exists. CreateHandle
 * first lets AxHost create and host the control. Only when that raises NotSupportedException does
 * it create the object by ProgID itself, then advise an AxVFVideoEditXEventMulticaster, built with
 * this control, on the object's event connection point. ProcessMnemonic likewise answers false
 * when the base class throws NotImplementedException.
 */
namespace AxTordaRa
{
    using System;
    using System.ComponentModel;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Windows.Forms;
    using Microsoft.VisualBasic;

    [AxHost.Clsid("{40c4275c-aa7f-4b42-a85e-56bb31fcaa14}")]
    [DesignTimeVisible(true)]
    [DefaultEvent("OnError")]
    public partial class AxVFVideoEditX : AxHost
    {
        /// <summary>
        /// The COM object that every property reads and writes through. While it is null, each
        /// getter and setter throws InvalidActiveXStateException naming the property and whether it
        /// was a get or a set. The CreateHandle fallback assigns it, and the early return there
        /// keeps a later call from replacing it.
        /// </summary>
        private TordaRa.IVFVideoEditX ocx;
        /// <summary>
        /// Event sink advised on the object's connection point in the CreateHandle fallback. It is
        /// constructed with a reference to this control, and this field keeps a managed reference
        /// to it for as long as the control itself is reachable.
        /// </summary>
        private AxVFVideoEditXEventMulticaster eventMulticaster;
        /// <summary>
        /// An AxHost.ConnectionPointCookie is the helper type that advises and unadvises a sink on
        /// a connection point. The CreateHandle fallback advises through IConnectionPoint directly
        /// instead.
        /// </summary>
        private AxHost.ConnectionPointCookie cookie;
        /// <summary>
        /// These fields hold the delegates for the control's events, one field per event. The first
        /// five use handler types declared for the IVFVideoEditXEvents interface.
        /// </summary>
        private IVFVideoEditXEvents_OnErrorEventHandler onError;
        private IVFVideoEditXEvents_OnMotionEventHandler onMotion;
        private IVFVideoEditXEvents_OnVideoFrameHEventHandler onVideoFrameH;
        private IVFVideoEditXEvents_OnVideoFrameIEventHandler onVideoFrameI;
        private IVFVideoEditXEvents_OnProgressEventHandler onProgress;
        /// <summary>
        /// onStart and onStop use the standard EventHandler signature of sender and EventArgs,
        /// unlike the five handler types above.
        /// </summary>
        private EventHandler onStart;
        private EventHandler onStop;

        /// <summary>
        /// Passes the same CLSID string that the AxHost.Clsid attribute on the class carries.
        /// AxHost uses it to create the hosted control, so the attribute and this string name the
        /// same class.
        /// </summary>
        public AxVFVideoEditX() :
                base("40c4275c-aa7f-4b42-a85e-56bb31fcaa14")
        {
        }

        /// <summary>
        /// Where AxHost cannot host an ActiveX control (Mono throws NotSupportedException), the
        /// control is created by its ProgID and joined here as AxHost and ConnectionPointCookie do
        /// on Windows. A control that cannot be created fails as a missing control does there.
        /// </summary>
        protected override void CreateHandle()
        {
            // Only NotSupportedException leads into the fallback. Any other exception from
            // base.CreateHandle passes straight to the caller.
            try
            {
                // On a runtime that can host ActiveX controls, this call creates the window handle
                // and lets AxHost bring up the hosted control, and the method ends here.
                base.CreateHandle();
            }
            catch (NotSupportedException)
            {
                // A later call to CreateHandle, such as when the handle is recreated, finds ocx
                // already set and returns. The object is then not created twice and the sink is
                // not advised a second time.
                if (this.ocx != null)
                {
                    return;
                }
                // Interaction.CreateObject creates the object by ProgID through late binding. If
                // the ProgID cannot be resolved, CreateObject throws. If the object lacks
                // TordaRa.IVFVideoEditX, the cast throws InvalidCastException. Either way, ocx
                // stays null and every property keeps throwing.
                this.ocx = (TordaRa.IVFVideoEditX)Interaction.CreateObject("TordaRa.VFVideoEditX");
                // Not CreateSink: Mono's ConnectionPointCookie throws in its constructor and again
                // in its finalizer, which ends the process. The sink is advised directly instead.
                this.eventMulticaster = new AxVFVideoEditXEventMulticaster(this);
                // The GUID of IVFVideoEditXEvents names the outgoing interface whose connection
                // point is wanted. FindConnectionPoint takes it by ref, hence the local copy.
                Guid iid = typeof(TordaRa.IVFVideoEditXEvents).GUID;
                // The cast to IConnectionPointContainer throws InvalidCastException if the object
                // does not implement it. A failing HRESULT from FindConnectionPoint is turned into
                // an exception by the runtime rather than leaving point unset.
                IConnectionPoint point;
                ((IConnectionPointContainer)this.ocx).FindConnectionPoint(ref iid, out point);
                // Advise fills this in with the cookie that identifies the new connection on the
                // connection point.
                int adviseCookie;
                // Advise registers the multicaster as the sink. The object accepts it only if it
                // answers for the events interface, and from then on the object calls the
                // multicaster for each event it raises.
                point.Advise(this.eventMulticaster, out adviseCookie);
            }
        }

        /// <summary>
        /// Where AxHost cannot answer a mnemonic (Mono throws NotImplementedException), the control
        /// has no mnemonic of its own and the key is not taken.
        /// </summary>
        protected override bool ProcessMnemonic(char charCode)
        {
            // Only NotImplementedException is turned into a result. Any other exception from the
            // base call still propagates.
            try
            {
                return base.ProcessMnemonic(charCode);
            }
            catch (NotImplementedException)
            {
                // Returning false tells Windows Forms the character was not a mnemonic of this
                // control, so mnemonic processing goes on to other controls.
                return false;
            }
        }

        /// <summary>
        /// DispId 700 is this property's dispatch id. The ids run one per property from 700 here to
        /// 750 at WMV_Custom_Audio_StreamPresent. Hidden keeps the value out of designer-generated
        /// code, so settings must be made in code once ocx has been assigned.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(700)]
        public virtual int Audio_Codec_BPS
        {
            get
            {
                if ((this.ocx == null))
                {
                    // The exception carries the property name and PropertyGet, so a caller can
                    // tell which member was touched before the object existed and that it was a
                    // read.
                    throw new AxHost.InvalidActiveXStateException("Audio_Codec_BPS", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_Codec_BPS;
            }
            set
            {
                if ((this.ocx == null))
                {
                    // Nothing is stored on this side. When ocx is null the assignment throws, and
                    // the value is not kept for a later retry.
                    throw new AxHost.InvalidActiveXStateException("Audio_Codec_BPS", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // No range check happens here. Any int, including zero or a negative number, goes
                // to the object unchanged, and any validation is the object's own.
                this.ocx.Audio_Codec_BPS = value;
            }
        }

        /// <summary>
        /// DispId 701, same forward-or-throw body. A read returns whatever the object reports at
        /// the moment of the call, since this class caches no copy.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(701)]
        public virtual int Audio_Codec_Channels
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_Codec_Channels", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_Codec_Channels;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_Codec_Channels", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_Codec_Channels = value;
            }
        }

        /// <summary>
        /// DispId 702. The setter hands the int over as is, so a value such as 44100 or 0 reaches
        /// the object untouched and the object alone decides whether to accept it.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(702)]
        public virtual int Audio_Codec_SampleRate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_Codec_SampleRate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_Codec_SampleRate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_Codec_SampleRate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_Codec_SampleRate = value;
            }
        }

        /// <summary>
        /// DispId 703, a string. Null or an empty string is passed through the interop call as
        /// given, with no trimming or checking here, and the getter returns the object's string as
        /// received.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(703)]
        public virtual string Audio_Codec_Name
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_Codec_Name", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_Codec_Name;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_Codec_Name", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_Codec_Name = value;
            }
        }

        /// <summary>
        /// DispId 704, with the same string handling as Audio_Codec_Name. The two are separate
        /// members on the object, and setting one does nothing to the other in this wrapper.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(704)]
        public virtual string Video_Codec_Name
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Video_Codec_Name", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Codec_Name;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Video_Codec_Name", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Codec_Name = value;
            }
        }

        /// <summary>
        /// DispId 705, a boolean passed straight to the object. Reading it after a set shows the
        /// object's current state rather than a remembered value.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(705)]
        public virtual bool Audio_Effects_Enabled
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_Effects_Enabled", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_Effects_Enabled;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_Effects_Enabled", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_Effects_Enabled = value;
            }
        }

        /// <summary>
        /// DispId 706, paired by name with Audio_Effects_Enabled. Each flag goes through its own
        /// call, so turning one on changes nothing here for the other.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(706)]
        public virtual bool Video_Effects_Enabled
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Video_Effects_Enabled", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Effects_Enabled;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Video_Effects_Enabled", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Effects_Enabled = value;
            }
        }

        /// <summary>
        /// DispId 707. Like every property here it is virtual, so a derived control can override
        /// the get or set, for example to add checks before calling the base accessor.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(707)]
        public virtual bool Audio_Preview_Enabled
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_Preview_Enabled", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_Preview_Enabled;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_Preview_Enabled", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_Preview_Enabled = value;
            }
        }

        /// <summary>
        /// DispId 708. Setting it before ocx has been assigned throws with PropertySet as the
        /// invoke kind, so code that configures the control must run after that assignment.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(708)]
        public virtual bool Screen_Stretch
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Stretch", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Screen_Stretch;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Stretch", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Screen_Stretch = value;
            }
        }

        /// <summary>
        /// DispId 709, the first of twenty Audio_LAME_ properties that run through DispId 728. Each
        /// one forwards to the member of the same name on TordaRa.IVFVideoEditX.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(709)]
        public virtual int Audio_LAME_CBR_Bitrate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_CBR_Bitrate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_LAME_CBR_Bitrate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_CBR_Bitrate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_LAME_CBR_Bitrate = value;
            }
        }

        /// <summary>
        /// DispId 710. The int is forwarded without clamping, and this class enforces no range for
        /// it.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(710)]
        public virtual int Audio_LAME_Encoding_Quality
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Encoding_Quality", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_LAME_Encoding_Quality;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Encoding_Quality", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_LAME_Encoding_Quality = value;
            }
        }

        /// <summary>
        /// DispId 711. This is distinct from Audio_Codec_SampleRate at DispId 702, and this wrapper
        /// never copies one into the other.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(711)]
        public virtual int Audio_LAME_Sample_Rate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Sample_Rate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_LAME_Sample_Rate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Sample_Rate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_LAME_Sample_Rate = value;
            }
        }

        /// <summary>
        /// DispId 712. Neither this setter nor the one for Audio_LAME_VBR_Min_Bitrate compares the
        /// two values, so a maximum of 64 set against a minimum of 128 is passed on as is.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(712)]
        public virtual int Audio_LAME_VBR_Max_Bitrate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_VBR_Max_Bitrate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_LAME_VBR_Max_Bitrate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_VBR_Max_Bitrate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_LAME_VBR_Max_Bitrate = value;
            }
        }

        /// <summary>
        /// DispId 713. The minimum and maximum are independent calls that can be made in either
        /// order here. No rule linking them, or linking them to
        /// Audio_LAME_Strictly_Enforce_VBR_Min_Bitrate, is applied by this wrapper.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(713)]
        public virtual int Audio_LAME_VBR_Min_Bitrate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_VBR_Min_Bitrate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_LAME_VBR_Min_Bitrate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_VBR_Min_Bitrate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_LAME_VBR_Min_Bitrate = value;
            }
        }

        /// <summary>
        /// DispId 714, an int forwarded unchanged. Like the other VBR values, this wrapper does not
        /// tie it to Audio_LAME_VBR_Mode.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(714)]
        public virtual int Audio_LAME_VBR_Quality
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_VBR_Quality", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_LAME_VBR_Quality;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_VBR_Quality", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_LAME_VBR_Quality = value;
            }
        }

        /// <summary>
        /// DispId 715, the first of thirteen boolean Audio_LAME_ flags that run through DispId 727.
        /// Each uses the same forward-or-throw body.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(715)]
        public virtual bool Audio_LAME_CRC_Protected
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_CRC_Protected", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_LAME_CRC_Protected;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_CRC_Protected", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_LAME_CRC_Protected = value;
            }
        }

        /// <summary>
        /// DispId 716. A read returns the object's value at the time of the call, not the value
        /// last written through this property.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(716)]
        public virtual bool Audio_LAME_Copyright
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Copyright", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_LAME_Copyright;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Copyright", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_LAME_Copyright = value;
            }
        }

        /// <summary>
        /// DispId 717. The name in the exception is a string literal, so it has to be changed by
        /// hand when the property is renamed, since nothing ties the two together at compile time.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(717)]
        public virtual bool Audio_LAME_Disable_Short_Blocks
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Disable_Short_Blocks", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_LAME_Disable_Short_Blocks;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Disable_Short_Blocks", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_LAME_Disable_Short_Blocks = value;
            }
        }

        /// <summary>
        /// DispId 718. Setting the same value twice makes two calls to the object, because nothing
        /// here checks whether the value changed.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(718)]
        public virtual bool Audio_LAME_Enable_Xing_VBR_Tag
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Enable_Xing_VBR_Tag", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_LAME_Enable_Xing_VBR_Tag;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Enable_Xing_VBR_Tag", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_LAME_Enable_Xing_VBR_Tag = value;
            }
        }

        /// <summary>
        /// DispId 719. This flag and Audio_LAME_Channels_Mode are set through separate calls, and
        /// the wrapper does not reconcile them.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(719)]
        public virtual bool Audio_LAME_Force_Mono
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Force_Mono", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_LAME_Force_Mono;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Force_Mono", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_LAME_Force_Mono = value;
            }
        }

        /// <summary>
        /// DispId 720, a boolean forwarded with no local state.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(720)]
        public virtual bool Audio_LAME_Keep_All_Frequencies
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Keep_All_Frequencies", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_LAME_Keep_All_Frequencies;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Keep_All_Frequencies", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_LAME_Keep_All_Frequencies = value;
            }
        }

        /// <summary>
        /// DispId 721. The setter returns as soon as the object's setter returns; how the object
        /// applies the flag is decided there, not here.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(721)]
        public virtual bool Audio_LAME_Mode_Fixed
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Mode_Fixed", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_LAME_Mode_Fixed;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Mode_Fixed", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_LAME_Mode_Fixed = value;
            }
        }

        /// <summary>
        /// DispId 722, a boolean pass-through that throws the usual PropertyGet or PropertySet
        /// exception while ocx is null.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(722)]
        public virtual bool Audio_LAME_Original
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Original", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_LAME_Original;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Original", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_LAME_Original = value;
            }
        }

        /// <summary>
        /// DispId 723, a boolean forwarded to the member of the same name on TordaRa.IVFVideoEditX.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(723)]
        public virtual bool Audio_LAME_Strict_ISO_Compilance
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Strict_ISO_Compilance", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_LAME_Strict_ISO_Compilance;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Strict_ISO_Compilance", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_LAME_Strict_ISO_Compilance = value;
            }
        }

        /// <summary>
        /// DispId 724. Whether this flag changes how Audio_LAME_VBR_Min_Bitrate is used is up to
        /// the object; the wrapper passes both values on separately.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(724)]
        public virtual bool Audio_LAME_Strictly_Enforce_VBR_Min_Bitrate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Strictly_Enforce_VBR_Min_Bitrate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_LAME_Strictly_Enforce_VBR_Min_Bitrate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Strictly_Enforce_VBR_Min_Bitrate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_LAME_Strictly_Enforce_VBR_Min_Bitrate = value;
            }
        }

        /// <summary>
        /// DispId 725, a boolean pass-through.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(725)]
        public virtual bool Audio_LAME_UseInAVI
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_UseInAVI", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_LAME_UseInAVI;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_UseInAVI", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_LAME_UseInAVI = value;
            }
        }

        /// <summary>
        /// DispId 726. This is a bool, while Audio_OggVorbis_Mode and WebM_Audio_Mode use
        /// TordaRa.TxVFVorbisMode, and each type follows the object's interface.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(726)]
        public virtual bool Audio_LAME_VBR_Mode
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_VBR_Mode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_LAME_VBR_Mode;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_VBR_Mode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_LAME_VBR_Mode = value;
            }
        }

        /// <summary>
        /// DispId 727, the last boolean of the Audio_LAME_ group.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(727)]
        public virtual bool Audio_LAME_Voice_Encoding_Mode
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Voice_Encoding_Mode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_LAME_Voice_Encoding_Mode;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Voice_Encoding_Mode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_LAME_Voice_Encoding_Mode = value;
            }
        }

        /// <summary>
        /// DispId 728, closing the Audio_LAME_ group. A C# enum variable can hold any value of its
        /// underlying type, so a cast number matching no named member of
        /// TordaRa.TxVFLameChannelsMode is still forwarded; there is no Enum.IsDefined check here.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(728)]
        public virtual TordaRa.TxVFLameChannelsMode Audio_LAME_Channels_Mode
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Channels_Mode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_LAME_Channels_Mode;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Channels_Mode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_LAME_Channels_Mode = value;
            }
        }

        /// <summary>
        /// DispId 729, the first of five Audio_OggVorbis_ settings through DispId 733: three int
        /// bitrates, a double quality and an enum mode.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(729)]
        public virtual int Audio_OggVorbis_AvgBitRate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_OggVorbis_AvgBitRate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_OggVorbis_AvgBitRate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_OggVorbis_AvgBitRate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_OggVorbis_AvgBitRate = value;
            }
        }

        /// <summary>
        /// DispId 730. As with the Audio_LAME_ VBR pair, this wrapper does not check that the
        /// maximum is at least Audio_OggVorbis_MinBitRate or the average.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(730)]
        public virtual int Audio_OggVorbis_MaxBitRate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_OggVorbis_MaxBitRate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_OggVorbis_MaxBitRate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_OggVorbis_MaxBitRate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_OggVorbis_MaxBitRate = value;
            }
        }

        /// <summary>
        /// DispId 731, an int forwarded unchanged. Setting the three bitrates in any order makes
        /// the same calls, one per property.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(731)]
        public virtual int Audio_OggVorbis_MinBitRate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_OggVorbis_MinBitRate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_OggVorbis_MinBitRate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_OggVorbis_MinBitRate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_OggVorbis_MinBitRate = value;
            }
        }

        /// <summary>
        /// DispId 732, a double. Fractional values such as 0.5 pass through exactly as given, and
        /// so would NaN or infinity, since nothing here tests the number.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(732)]
        public virtual double Audio_OggVorbis_Quality
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_OggVorbis_Quality", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_OggVorbis_Quality;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_OggVorbis_Quality", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_OggVorbis_Quality = value;
            }
        }

        /// <summary>
        /// DispId 733. It shares the TordaRa.TxVFVorbisMode type with WebM_Audio_Mode, but the two
        /// are separate members on the object, so setting one here leaves the other alone.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(733)]
        public virtual TordaRa.TxVFVorbisMode Audio_OggVorbis_Mode
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_OggVorbis_Mode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_OggVorbis_Mode;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_OggVorbis_Mode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_OggVorbis_Mode = value;
            }
        }

        /// <summary>
        /// DispId 734, the first of five WebM_Audio_ settings through DispId 738. They mirror the
        /// Audio_OggVorbis_ names, except that WebM_Audio_Quality is an int rather than a double.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(734)]
        public virtual TordaRa.TxVFVorbisMode WebM_Audio_Mode
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WebM_Audio_Mode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WebM_Audio_Mode;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WebM_Audio_Mode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WebM_Audio_Mode = value;
            }
        }

        /// <summary>
        /// DispId 735, an int pass-through.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(735)]
        public virtual int WebM_Audio_AvgBitRate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WebM_Audio_AvgBitRate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WebM_Audio_AvgBitRate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WebM_Audio_AvgBitRate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WebM_Audio_AvgBitRate = value;
            }
        }

        /// <summary>
        /// DispId 736. No relation to WebM_Audio_MinBitRate or WebM_Audio_AvgBitRate is checked
        /// here.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(736)]
        public virtual int WebM_Audio_MaxBitRate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WebM_Audio_MaxBitRate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WebM_Audio_MaxBitRate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WebM_Audio_MaxBitRate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WebM_Audio_MaxBitRate = value;
            }
        }

        /// <summary>
        /// DispId 737, an int pass-through with the same null-state check.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(737)]
        public virtual int WebM_Audio_MinBitRate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WebM_Audio_MinBitRate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WebM_Audio_MinBitRate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WebM_Audio_MinBitRate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WebM_Audio_MinBitRate = value;
            }
        }

        /// <summary>
        /// DispId 738. Being an int, it cannot take a value such as 0.5. A caller copying
        /// Audio_OggVorbis_Quality must cast the double explicitly, because C# has no implicit
        /// double-to-int conversion.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(738)]
        public virtual int WebM_Audio_Quality
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WebM_Audio_Quality", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WebM_Audio_Quality;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WebM_Audio_Quality", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WebM_Audio_Quality = value;
            }
        }

        /// <summary>
        /// DispId 739, a double, so a rate like 29.97 keeps its fraction on the way to the object.
        /// This setter does not refuse zero or negative values.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(739)]
        public virtual double Video_FrameRate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Video_FrameRate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_FrameRate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Video_FrameRate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_FrameRate = value;
            }
        }

        /// <summary>
        /// DispId 740, typed as TordaRa.TxVFVideoRenderer. Any value of the enum, named or not,
        /// reaches the object.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(740)]
        public virtual TordaRa.TxVFVideoRenderer Video_Renderer
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Video_Renderer", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Renderer;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Video_Renderer", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Renderer = value;
            }
        }

        /// <summary>
        /// DispId 741. The mode is a free string rather than an enum, so a misspelled value is
        /// caught, if at all, only by the object.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(741)]
        public virtual string Video_Renderer_Deinterlace_Mode
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Video_Renderer_Deinterlace_Mode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Renderer_Deinterlace_Mode;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Video_Renderer_Deinterlace_Mode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Renderer_Deinterlace_Mode = value;
            }
        }

        /// <summary>
        /// DispId 742. Setting this flag does not touch Video_Renderer_Deinterlace_Mode in this
        /// wrapper, and both keep whatever the object holds.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(742)]
        public virtual bool Video_Renderer_Deinterlace_UseDefault
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Video_Renderer_Deinterlace_UseDefault", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Renderer_Deinterlace_UseDefault;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Video_Renderer_Deinterlace_UseDefault", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Renderer_Deinterlace_UseDefault = value;
            }
        }

        /// <summary>
        /// DispId 743. The flag and Video_Resize_Height and Video_Resize_Width are each set through
        /// their own call, so they can be given in any order as far as this wrapper is concerned.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(743)]
        public virtual bool Video_Resize
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Video_Resize", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Resize;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Video_Resize", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Resize = value;
            }
        }

        /// <summary>
        /// DispId 744. The value is forwarded unchanged: for a 1280 by 720 target this receives 720
        /// and Video_Resize_Width receives 1280, with no check of sign or aspect here.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(744)]
        public virtual int Video_Resize_Height
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Video_Resize_Height", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Resize_Height;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Video_Resize_Height", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Resize_Height = value;
            }
        }

        /// <summary>
        /// DispId 745, an int pass-through. Width and height are not validated against each other.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(745)]
        public virtual int Video_Resize_Width
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Video_Resize_Width", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Resize_Width;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Video_Resize_Width", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Resize_Width = value;
            }
        }

        /// <summary>
        /// DispId 746, the first of five WMV_Custom_Audio_ settings that end at DispId 750: two
        /// strings, a stream mode, a peak bitrate and a presence flag.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(746)]
        public virtual string WMV_Custom_Audio_Codec
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Codec", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Audio_Codec;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Codec", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Audio_Codec = value;
            }
        }

        /// <summary>
        /// DispId 747, a string forwarded as given. Any pairing between it and
        /// WMV_Custom_Audio_Codec is not checked here.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(747)]
        public virtual string WMV_Custom_Audio_Format
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Format", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Audio_Format;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Format", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Audio_Format = value;
            }
        }

        /// <summary>
        /// DispId 748, typed as TordaRa.TxVFWMVStreamMode. Undefined enum values are not filtered
        /// before the call.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(748)]
        public virtual TordaRa.TxVFWMVStreamMode WMV_Custom_Audio_Mode
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Mode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Audio_Mode;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Mode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Audio_Mode = value;
            }
        }

        /// <summary>
        /// DispId 749, an int pass-through. Whether it matters under the chosen
        /// WMV_Custom_Audio_Mode is not decided in this class.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(749)]
        public virtual int WMV_Custom_Audio_PeakBitrate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_PeakBitrate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Audio_PeakBitrate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_PeakBitrate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Audio_PeakBitrate = value;
            }
        }

        /// <summary>
        /// DispId 750, the last property. Clearing it sends no change to the other
        /// WMV_Custom_Audio_ values, because each property is written only when its own setter
        /// runs.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(750)]
        public virtual bool WMV_Custom_Audio_StreamPresent
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_StreamPresent", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Audio_StreamPresent;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_StreamPresent", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Audio_StreamPresent = value;
            }
        }
    }
}
