#pragma warning disable 1591

namespace AxTordaRa
{
    using System;
    using System.ComponentModel;
    using System.Runtime.InteropServices;
    using System.Windows.Forms;


    public partial class AxVFVideoEditX : AxHost
    {
        /// <summary>
        /// Every property here carries the same two attributes. Hidden stops the Windows Forms
        /// designer from writing the value into generated InitializeComponent code, so none of
        /// these settings survive in the form's source and all must be set at run time. DispId
        /// records the dispatch identifier for the member, 383 for this one. The identifiers run
        /// consecutively through the file.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(383)]
        public virtual TordaRa.TxVFChromaColor ChromaKey_Color
        {
            // Each getter has the same two steps: guard against a null ocx, then read the member
            // of the same name from ocx and return it unchanged.
            get
            {
                // The guard must come before the member access. Reading through a null ocx would
                // otherwise raise a NullReferenceException that says nothing about which property
                // was touched.
                if ((this.ocx == null))
                {
                    // The property name is a string literal, not nameof, so renaming the property
                    // without editing this literal leaves the exception reporting the old name.
                    // PropertyGet tells the caller the failure happened on a read.
                    throw new AxHost.InvalidActiveXStateException("ChromaKey_Color", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Whatever enum value the component reports is returned as is. A value outside
                // TxVFChromaColor's declared members still comes back without error.
                return this.ocx.ChromaKey_Color;
            }
            // Each setter mirrors the getter: the same null guard, then a single assignment to
            // ocx.
            set
            {
                if ((this.ocx == null))
                {
                    // The only difference from the getter's guard is PropertySet, which lets a
                    // handler of the exception tell a failed write from a failed read.
                    throw new AxHost.InvalidActiveXStateException("ChromaKey_Color", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The wrapper never reads the value back after assigning it. If the component
                // rejects or adjusts a value, the caller sees that only by reading the property
                // again.
                this.ocx.ChromaKey_Color = value;
            }
        }

        /// <summary>
        /// ChromaKey_ContrastHigh and ChromaKey_ContrastLow are independent Int32 properties.
        /// Nothing here compares them, so setting High to 50 and Low to 80 forwards both numbers
        /// unchanged, and any rule relating the two is left to the component.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(384)]
        public virtual System.Int32 ChromaKey_ContrastHigh
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ChromaKey_ContrastHigh", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ChromaKey_ContrastHigh;
            }
            // Any Int32 is forwarded, including zero, negative values and Int32.MaxValue. No
            // arithmetic is done here, so nothing can overflow on this side.
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ChromaKey_ContrastHigh", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ChromaKey_ContrastHigh = value;
            }
        }

        /// <summary>
        /// Each of these two properties is a separate call into the component. If both are being
        /// changed, the component briefly holds one new value alongside one old value between the
        /// two assignments.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(385)]
        public virtual System.Int32 ChromaKey_ContrastLow
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ChromaKey_ContrastLow", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ChromaKey_ContrastLow;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ChromaKey_ContrastLow", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ChromaKey_ContrastLow = value;
            }
        }

        /// <summary>
        /// Boolean flag forwarded in both directions with no side effects in the wrapper. Toggling
        /// it changes nothing else on this class.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(386)]
        public virtual bool ChromaKey_Enabled
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ChromaKey_Enabled", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ChromaKey_Enabled;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ChromaKey_Enabled", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ChromaKey_Enabled = value;
            }
        }

        /// <summary>
        /// ChromaKey_ImageFilename is a plain string. The wrapper does not check that the path
        /// exists, is non-empty or is non-null; each of those reaches the component unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(387)]
        public virtual string ChromaKey_ImageFilename
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ChromaKey_ImageFilename", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ChromaKey_ImageFilename;
            }
            // A null string is assigned through as null, not turned into an empty string, so what
            // the component does with it is up to the component.
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ChromaKey_ImageFilename", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ChromaKey_ImageFilename = value;
            }
        }

        /// <summary>
        /// Control_Version has only a get accessor. Assigning to it is a compile-time error rather
        /// than a run-time exception, and reading it still throws when ocx is null.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(388)]
        public virtual string Control_Version
        {
            // The returned string is whatever the component reports. The wrapper neither parses
            // nor caches it, so each read makes a new call into the component.
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Control_Version", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Control_Version;
            }
        }

        /// <summary>
        /// The Custom_Output_* properties are codec and filter names (strings) alongside boolean
        /// switches. Each is forwarded on its own, and the wrapper enforces no link between a name
        /// and its related flag.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(389)]
        public virtual string Custom_Output_Audio_Codec
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Custom_Output_Audio_Codec", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Custom_Output_Audio_Codec;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Custom_Output_Audio_Codec", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Custom_Output_Audio_Codec = value;
            }
        }

        /// <summary>
        /// This flag and Custom_Output_Audio_Codec are separate calls. Setting one does not reset
        /// or check the other, so callers set each as needed, in whatever order the component
        /// expects.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(390)]
        public virtual bool Custom_Output_Audio_Codec_Use_Filters_Category
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Custom_Output_Audio_Codec_Use_Filters_Category", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Custom_Output_Audio_Codec_Use_Filters_Category;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Custom_Output_Audio_Codec_Use_Filters_Category", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Custom_Output_Audio_Codec_Use_Filters_Category = value;
            }
        }

        /// <summary>
        /// Boolean forwarded unchanged. The wrapper does not tie it to
        /// Custom_Output_Mux_Filter_Name, which can be set before or after it.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(391)]
        public virtual bool Custom_Output_Mux_Filter_Is_Encoder
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Custom_Output_Mux_Filter_Is_Encoder", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Custom_Output_Mux_Filter_Is_Encoder;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Custom_Output_Mux_Filter_Is_Encoder", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Custom_Output_Mux_Filter_Is_Encoder = value;
            }
        }

        /// <summary>
        /// String name forwarded as is. An empty string and null are both passed on without being
        /// replaced by a default.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(392)]
        public virtual string Custom_Output_Mux_Filter_Name
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Custom_Output_Mux_Filter_Name", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Custom_Output_Mux_Filter_Name;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Custom_Output_Mux_Filter_Name", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Custom_Output_Mux_Filter_Name = value;
            }
        }

        /// <summary>
        /// The name here and the Custom_Output_Special_FileWriter_Needed flag below are separate
        /// settings. The wrapper accepts a name while the flag is false, and a true flag with no
        /// name.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(393)]
        public virtual string Custom_Output_Special_FileWriter_Filter_Name
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Custom_Output_Special_FileWriter_Filter_Name", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Custom_Output_Special_FileWriter_Filter_Name;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Custom_Output_Special_FileWriter_Filter_Name", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Custom_Output_Special_FileWriter_Filter_Name = value;
            }
        }

        /// <summary>
        /// Boolean forwarded unchanged. Reading it returns the component's current value, not a
        /// value cached by this class.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(394)]
        public virtual bool Custom_Output_Special_FileWriter_Needed
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Custom_Output_Special_FileWriter_Needed", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Custom_Output_Special_FileWriter_Needed;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Custom_Output_Special_FileWriter_Needed", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Custom_Output_Special_FileWriter_Needed = value;
            }
        }

        /// <summary>
        /// Video codec name string, handled the same way as the audio codec name: no lookup,
        /// trimming or validation happens here.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(395)]
        public virtual string Custom_Output_Video_Codec
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Custom_Output_Video_Codec", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Custom_Output_Video_Codec;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Custom_Output_Video_Codec", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Custom_Output_Video_Codec = value;
            }
        }

        /// <summary>
        /// Boolean forwarded unchanged. It pairs by name with Custom_Output_Video_Codec, but the
        /// wrapper keeps no relation between them.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(396)]
        public virtual bool Custom_Output_Video_Codec_Use_Filters_Category
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Custom_Output_Video_Codec_Use_Filters_Category", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Custom_Output_Video_Codec_Use_Filters_Category;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Custom_Output_Video_Codec_Use_Filters_Category", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Custom_Output_Video_Codec_Use_Filters_Category = value;
            }
        }

        /// <summary>
        /// Debug_Dir is a string path forwarded without checking that the directory exists or is
        /// writable.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(397)]
        public virtual string Debug_Dir
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Debug_Dir", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Debug_Dir;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Debug_Dir", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Debug_Dir = value;
            }
        }

        /// <summary>
        /// Debug_Mode is a boolean forwarded as is. The wrapper does not require Debug_Dir to be
        /// set first.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(398)]
        public virtual bool Debug_Mode
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Debug_Mode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Debug_Mode;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Debug_Mode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Debug_Mode = value;
            }
        }

        /// <summary>
        /// DV_Audio_Channels is an Int32 passed straight through, so a count of 0 or a negative
        /// number reaches the component unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(399)]
        public virtual System.Int32 DV_Audio_Channels
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("DV_Audio_Channels", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DV_Audio_Channels;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("DV_Audio_Channels", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DV_Audio_Channels = value;
            }
        }

        /// <summary>
        /// DV_Audio_SampleRate is an Int32 taken as given: setting 48000 sends 48000, and setting 0
        /// sends 0, with no list of allowed rates checked here.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(400)]
        public virtual System.Int32 DV_Audio_SampleRate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("DV_Audio_SampleRate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DV_Audio_SampleRate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("DV_Audio_SampleRate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DV_Audio_SampleRate = value;
            }
        }

        /// <summary>
        /// Boolean forwarded unchanged, like the other flags.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(401)]
        public virtual bool DV_Type2
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("DV_Type2", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DV_Type2;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("DV_Type2", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DV_Type2 = value;
            }
        }

        /// <summary>
        /// The enum types come from the imported TordaRa library. An integer cast to the enum that
        /// is outside its defined members is still passed through unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(402)]
        public virtual TordaRa.TxVFDVVideoFormat DV_Video_Format
        {
            // The getter returns the component's current TxVFDVVideoFormat, reading it fresh on
            // every call.
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("DV_Video_Format", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DV_Video_Format;
            }
            // The setter assigns the enum in one step, after the usual null guard.
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("DV_Video_Format", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DV_Video_Format = value;
            }
        }

        /// <summary>
        /// Encryption_Password is a plain string in both directions. The getter returns the
        /// component's current value to any caller that can read this property.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(403)]
        public virtual string Encryption_Password
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Encryption_Password", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Encryption_Password;
            }
            // A null or empty string is forwarded as given. The wrapper does not trim, hash or
            // copy the value into any field of its own.
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Encryption_Password", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Encryption_Password = value;
            }
        }

        /// <summary>
        /// FFMPEG_AspectRatioH and FFMPEG_AspectRatioW are two separate Int32 values, not a reduced
        /// fraction. Setting W to 16 and then H to 9 makes two calls, and between them the
        /// component holds a mix of the old and new pair.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(404)]
        public virtual System.Int32 FFMPEG_AspectRatioH
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_AspectRatioH", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FFMPEG_AspectRatioH;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_AspectRatioH", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FFMPEG_AspectRatioH = value;
            }
        }

        /// <summary>
        /// Same guard-then-forward pattern. A width part of 0 is passed on unchanged, because the
        /// wrapper never divides by it or checks it.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(405)]
        public virtual System.Int32 FFMPEG_AspectRatioW
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_AspectRatioW", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FFMPEG_AspectRatioW;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_AspectRatioW", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FFMPEG_AspectRatioW = value;
            }
        }

        /// <summary>
        /// FFMPEG_AudioBitrate is an Int32 forwarded unchanged. Whatever unit the component
        /// expects, the wrapper does not scale or convert it.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(406)]
        public virtual System.Int32 FFMPEG_AudioBitrate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_AudioBitrate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FFMPEG_AudioBitrate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_AudioBitrate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FFMPEG_AudioBitrate = value;
            }
        }

        /// <summary>
        /// Channel count passed through with no range check. Like DV_Audio_Channels, it is a
        /// separate property, and the wrapper does not copy one into the other.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(407)]
        public virtual System.Int32 FFMPEG_AudioChannels
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_AudioChannels", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FFMPEG_AudioChannels;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_AudioChannels", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FFMPEG_AudioChannels = value;
            }
        }

        /// <summary>
        /// Sample rate Int32 forwarded as given. For example, 44100 set here is not validated
        /// against FFMPEG_OutputFormat by this class.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(408)]
        public virtual System.Int32 FFMPEG_AudioSampleRate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_AudioSampleRate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FFMPEG_AudioSampleRate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_AudioSampleRate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FFMPEG_AudioSampleRate = value;
            }
        }

        /// <summary>
        /// Boolean forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(409)]
        public virtual bool FFMPEG_Interlace
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_Interlace", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FFMPEG_Interlace;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_Interlace", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FFMPEG_Interlace = value;
            }
        }

        /// <summary>
        /// FFMPEG_OutputFormat and FFMPEG_TVSystem are enums from TordaRa. How they interact with
        /// the other FFMPEG values is decided by the component.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(410)]
        public virtual TordaRa.TxVFFFMPEGOutputFormat FFMPEG_OutputFormat
        {
            // The getter reads the current TxVFFFMPEGOutputFormat from the component on each call.
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_OutputFormat", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FFMPEG_OutputFormat;
            }
            // The assignment goes straight to ocx. Changing it does not touch any other FFMPEG_*
            // property on this wrapper.
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_OutputFormat", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FFMPEG_OutputFormat = value;
            }
        }

        /// <summary>
        /// FFMPEG_TVSystem uses the same null-guarded forwarding. Its enum value is passed through
        /// and is not checked against FFMPEG_VideoWidth or FFMPEG_VideoHeight here.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(411)]
        public virtual TordaRa.TxVFFFMPEGTVSystem FFMPEG_TVSystem
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_TVSystem", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FFMPEG_TVSystem;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_TVSystem", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FFMPEG_TVSystem = value;
            }
        }

        /// <summary>
        /// FFMPEG_VideoBitrate is an Int32 forwarded unchanged. It is not compared with
        /// FFMPEG_VideoMinBitrate or FFMPEG_VideoMaxBitrate.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(412)]
        public virtual System.Int32 FFMPEG_VideoBitrate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoBitrate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FFMPEG_VideoBitrate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoBitrate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FFMPEG_VideoBitrate = value;
            }
        }

        /// <summary>
        /// Buffer size Int32 forwarded unchanged, with zero and negative values included.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(413)]
        public virtual System.Int32 FFMPEG_VideoBufferSize
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoBufferSize", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FFMPEG_VideoBufferSize;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoBufferSize", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FFMPEG_VideoBufferSize = value;
            }
        }

        /// <summary>
        /// FFMPEG_VideoHeight and FFMPEG_VideoWidth are set by separate calls. Changing a frame
        /// size such as 720 by 576 takes two assignments, and the component sees the intermediate
        /// pair in between.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(414)]
        public virtual System.Int32 FFMPEG_VideoHeight
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoHeight", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FFMPEG_VideoHeight;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoHeight", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FFMPEG_VideoHeight = value;
            }
        }

        /// <summary>
        /// FFMPEG_VideoMaxBitrate and FFMPEG_VideoMinBitrate carry no ordering rule here. Setting
        /// Max to 1000 and Min to 5000 forwards both values as given.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(415)]
        public virtual System.Int32 FFMPEG_VideoMaxBitrate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoMaxBitrate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FFMPEG_VideoMaxBitrate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoMaxBitrate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FFMPEG_VideoMaxBitrate = value;
            }
        }

        /// <summary>
        /// Min bitrate Int32 forwarded unchanged, handled the same way as the max bitrate above.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(416)]
        public virtual System.Int32 FFMPEG_VideoMinBitrate
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoMinBitrate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FFMPEG_VideoMinBitrate;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoMinBitrate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FFMPEG_VideoMinBitrate = value;
            }
        }

        /// <summary>
        /// Width Int32 forwarded unchanged. Odd or zero widths are not rejected by the wrapper.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(417)]
        public virtual System.Int32 FFMPEG_VideoWidth
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoWidth", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FFMPEG_VideoWidth;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoWidth", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FFMPEG_VideoWidth = value;
            }
        }

        /// <summary>
        /// Mode selects the component's working mode through the TordaRa.TxVFMode enum. Like every
        /// other property here, it fails with InvalidActiveXStateException until the control is
        /// created.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(418)]
        public virtual TordaRa.TxVFMode Mode
        {
            // Reading Mode makes a fresh call to the component each time, so it reflects any
            // change the component made on its own side.
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Mode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Mode;
            }
            // Assigning Mode forwards the enum in one call. This class changes no other property
            // in response, so any related settings are the caller's job.
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Mode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Mode = value;
            }
        }
    }
}
