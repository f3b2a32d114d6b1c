/*
 * Exposes a wrapped control's WMV output settings, several host flags, a handful of methods and
 * seven events through an AxHost subclass, by forwarding each member to the same-named member of
 * the field ocx. Every property and method here except Enabled has the same shape: check ocx,
 * throw InvalidActiveXStateException tagged with the member name and the kind of access, then pass
 * the value or arguments straight through and return the result unchanged. Nothing is validated,
 * converted or stored on this side, so any range checking or side effect belongs to the wrapped
 * control. Enabled instead keeps the host's own state in step with the control. The event
 * accessors only add and remove delegates in backing fields, and nothing in this code invokes
 * them.
 */
using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Windows.Forms;

namespace AxTordaRa
{
    public partial class AxVFVideoEditX : AxHost
    {
        /// <summary>
        /// Hidden serialization keeps the Windows Forms designer from writing this value into
        /// generated initialization code. The DispId ties the property to dispatch id 491 of the
        /// wrapped control's automation interface. Because both the getter and the setter throw
        /// while ocx is null, any value has to be assigned from code at run time, once ocx has been
        /// attached, and not from a property-grid default.
        /// </summary>
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [DispId(491)]
        public virtual string WMV_Custom_Profile_Language
        {
            get
            {
                // The field is null until the underlying control has been created and attached,
                // and again after it is released. In that window every accessor that follows this
                // pattern throws rather than returning a default.
                if (this.ocx == null)
                {
                    // The first argument is a hard-coded copy of the property name and the second
                    // says which accessor failed, so this one reports a PropertyGet and the setter
                    // reports a PropertySet. If the property is renamed, this string has to be
                    // changed by hand for the message to stay accurate.
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Profile_Language", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                // The value comes straight from the wrapped control with no caching on this side,
                // so two reads can differ if the setting changes in the control between them.
                return this.ocx.WMV_Custom_Profile_Language;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Profile_Language", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                // The assignment is passed through untouched. No trimming, null check or length
                // check happens here, so an empty or null string reaches the control's setter
                // exactly as given.
                this.ocx.WMV_Custom_Profile_Language = value;
            }
        }

        /// <summary>
        /// Same forwarding pattern as the language property above, bound to dispatch id 492.
        /// Reading it before ocx is attached throws a PropertyGet exception rather than returning
        /// an empty name.
        /// </summary>
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [DispId(492)]
        public virtual string WMV_Custom_Profile_Name
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Profile_Name", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.WMV_Custom_Profile_Name;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Profile_Name", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.WMV_Custom_Profile_Name = value;
            }
        }

        /// <summary>
        /// The int is forwarded as it is, so zero or negative values are not rejected on this side.
        /// Whether they are accepted is decided by the wrapped control.
        /// </summary>
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [DispId(493)]
        public virtual int WMV_Custom_Video_Bitrate
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Bitrate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.WMV_Custom_Video_Bitrate;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Bitrate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.WMV_Custom_Video_Bitrate = value;
            }
        }

        /// <summary>
        /// Like the other int settings, this is a direct read and write through ocx. It pairs by
        /// name with WMV_Custom_Video_Buffer_UseDefault below, but this wrapper does not link the
        /// two, so setting one never changes the other here.
        /// </summary>
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [DispId(494)]
        public virtual int WMV_Custom_Video_Buffer_Size
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Buffer_Size", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.WMV_Custom_Video_Buffer_Size;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Buffer_Size", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.WMV_Custom_Video_Buffer_Size = value;
            }
        }

        /// <summary>
        /// A plain bool pass-through. Any interplay with the buffer size value is left to the
        /// wrapped control and is not handled by this accessor.
        /// </summary>
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [DispId(495)]
        public virtual bool WMV_Custom_Video_Buffer_UseDefault
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Buffer_UseDefault", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.WMV_Custom_Video_Buffer_UseDefault;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Buffer_UseDefault", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.WMV_Custom_Video_Buffer_UseDefault = value;
            }
        }

        /// <summary>
        /// The attribute order differs from its neighbours, which has no effect. The string is
        /// passed through in both directions without lookup or validation.
        /// </summary>
        [DispId(496)]
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string WMV_Custom_Video_Codec
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Codec", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.WMV_Custom_Video_Codec;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Codec", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.WMV_Custom_Video_Codec = value;
            }
        }

        /// <summary>
        /// Unlike the integer settings this one is a double, so fractional values such as 29.97
        /// pass through this wrapper without rounding.
        /// </summary>
        [DispId(497)]
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual double WMV_Custom_Video_FrameRate
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_FrameRate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.WMV_Custom_Video_FrameRate;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_FrameRate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.WMV_Custom_Video_FrameRate = value;
            }
        }

        /// <summary>
        /// Height and width are separate int properties with no coupling here, so changing one
        /// leaves the other as it was. A caller wanting a new frame size sets both.
        /// </summary>
        [DispId(498)]
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int WMV_Custom_Video_Height
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Height", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.WMV_Custom_Video_Height;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Height", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.WMV_Custom_Video_Height = value;
            }
        }

        /// <summary>
        /// The Byte type limits this setting to 0 through 255 before it reaches the control. A
        /// larger int has to be cast by the caller, and in an unchecked context (byte)300 silently
        /// becomes 44, so clamping before the cast avoids that wrap.
        /// </summary>
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [DispId(499)]
        public virtual Byte WMV_Custom_Video_KeyFrameInterval
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_KeyFrameInterval", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.WMV_Custom_Video_KeyFrameInterval;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_KeyFrameInterval", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.WMV_Custom_Video_KeyFrameInterval = value;
            }
        }

        /// <summary>
        /// The TordaRa.TxVFWMVStreamMode value is passed through unchanged. A C# enum accepts any
        /// value of its underlying type through a cast, so an undefined member can still be sent to
        /// the control.
        /// </summary>
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [DispId(500)]
        public virtual TordaRa.TxVFWMVStreamMode WMV_Custom_Video_Mode
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Mode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.WMV_Custom_Video_Mode;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Mode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.WMV_Custom_Video_Mode = value;
            }
        }

        /// <summary>
        /// Forwarded as an int with no comparison against WMV_Custom_Video_Bitrate. Any relation
        /// between the peak value and the regular value is left to the control.
        /// </summary>
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [DispId(501)]
        public virtual int WMV_Custom_Video_PeakBitRate
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_PeakBitRate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.WMV_Custom_Video_PeakBitRate;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_PeakBitRate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.WMV_Custom_Video_PeakBitRate = value;
            }
        }

        /// <summary>
        /// Another Byte setting, so it is bounded to 0 through 255 by type alone. The same wrap on
        /// an unchecked cast applies as for the key-frame interval.
        /// </summary>
        [DispId(502)]
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual Byte WMV_Custom_Video_PeakBufferSizeSeconds
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_PeakBufferSizeSeconds", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.WMV_Custom_Video_PeakBufferSizeSeconds;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_PeakBufferSizeSeconds", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.WMV_Custom_Video_PeakBufferSizeSeconds = value;
            }
        }

        /// <summary>
        /// Byte-typed like the other small-range settings. The wrapper adds no scale conversion, so
        /// the number the caller sets is the number the control receives.
        /// </summary>
        [DispId(503)]
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual Byte WMV_Custom_Video_Quality
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Quality", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.WMV_Custom_Video_Quality;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Quality", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.WMV_Custom_Video_Quality = value;
            }
        }

        /// <summary>
        /// A bool forwarded unchanged. When it is true, this wrapper does not clear
        /// WMV_Custom_Video_Width and WMV_Custom_Video_Height; those keep whatever the control
        /// holds.
        /// </summary>
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [DispId(504)]
        public virtual bool WMV_Custom_Video_SizeSameAsInput
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_SizeSameAsInput", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.WMV_Custom_Video_SizeSameAsInput;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_SizeSameAsInput", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.WMV_Custom_Video_SizeSameAsInput = value;
            }
        }

        /// <summary>
        /// The Byte range applies here too. No default is substituted when ocx is missing; the
        /// access throws instead.
        /// </summary>
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [DispId(505)]
        public virtual Byte WMV_Custom_Video_Smoothness
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Smoothness", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.WMV_Custom_Video_Smoothness;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Smoothness", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.WMV_Custom_Video_Smoothness = value;
            }
        }

        /// <summary>
        /// Read and written like the other flags. The wrapper does not check whether other video
        /// settings were filled in before this flag is set.
        /// </summary>
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [DispId(506)]
        public virtual bool WMV_Custom_Video_StreamPresent
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_StreamPresent", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.WMV_Custom_Video_StreamPresent;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_StreamPresent", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.WMV_Custom_Video_StreamPresent = value;
            }
        }

        /// <summary>
        /// Carries a TordaRa.TxVFTVSystem value through unchanged, and as with the stream mode, a
        /// cast integer outside the defined members is not filtered here.
        /// </summary>
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [DispId(507)]
        public virtual TordaRa.TxVFTVSystem WMV_Custom_Video_TVSystem
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_TVSystem", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.WMV_Custom_Video_TVSystem;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_TVSystem", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.WMV_Custom_Video_TVSystem = value;
            }
        }

        /// <summary>
        /// Bound to dispatch id 508, the last of the custom profile block, which runs in
        /// consecutive ids from 491 to 508 in this file.
        /// </summary>
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [DispId(508)]
        public virtual int WMV_Custom_Video_Width
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Width", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.WMV_Custom_Video_Width;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Width", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.WMV_Custom_Video_Width = value;
            }
        }

        /// <summary>
        /// The file name is passed as a plain string. No path is resolved, checked for existence or
        /// made absolute on this side, so a relative name is interpreted however the control
        /// interprets it.
        /// </summary>
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [DispId(509)]
        public virtual string WMV_External_Profile_File_Name
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_External_Profile_File_Name", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.WMV_External_Profile_File_Name;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_External_Profile_File_Name", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.WMV_External_Profile_File_Name = value;
            }
        }

        /// <summary>
        /// A string pass-through bound to id 510. The wrapper keeps no list of valid names, so an
        /// unknown name is not caught here.
        /// </summary>
        [DispId(510)]
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string WMV_Internal_Profile_Name
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Internal_Profile_Name", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.WMV_Internal_Profile_Name;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Internal_Profile_Name", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.WMV_Internal_Profile_Name = value;
            }
        }

        /// <summary>
        /// Carries a TordaRa.TxVFWMVMode value. The profile-name and custom properties in this file
        /// are independent forwards, so this wrapper does not reset any of them when the mode
        /// changes.
        /// </summary>
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [DispId(511)]
        public virtual TordaRa.TxVFWMVMode WMV_Mode
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Mode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.WMV_Mode;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_Mode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.WMV_Mode = value;
            }
        }

        /// <summary>
        /// The last of the WMV settings, id 512. Like the other profile names, it is forwarded
        /// without validation.
        /// </summary>
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [DispId(512)]
        public virtual string WMV_V8_Profile_Name
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_V8_Profile_Name", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.WMV_V8_Profile_Name;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("WMV_V8_Profile_Name", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.WMV_V8_Profile_Name = value;
            }
        }

        /// <summary>
        /// Browsable(false) together with Hidden serialization keeps this flag out of both the
        /// property grid and generated designer code. It is only reachable from code at run time,
        /// after ocx is attached.
        /// </summary>
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [DispId(513)]
        [Browsable(false)]
        public virtual bool ParentBackground
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ParentBackground", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.ParentBackground;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ParentBackground", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.ParentBackground = value;
            }
        }

        /// <summary>
        /// Control already has a protected DoubleBuffered. This public member is separate and goes
        /// only to ocx, so setting it does not change the host window's own double buffering.
        /// </summary>
        [Browsable(false)]
        [DispId(514)]
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool DoubleBuffered
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("DoubleBuffered", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.DoubleBuffered;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("DoubleBuffered", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.DoubleBuffered = value;
            }
        }

        /// <summary>
        /// Read-only: there is no setter, so assigning it is a compile error. Reading it still
        /// requires ocx to be attached.
        /// </summary>
        [Browsable(false)]
        [DispId(515)]
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool AlignDisabled
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("AlignDisabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.AlignDisabled;
            }
        }

        /// <summary>
        /// Also read-only. The int count comes straight from the wrapped control and is never
        /// computed from the host's own child controls.
        /// </summary>
        [Browsable(false)]
        [DispId(516)]
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int VisibleDockClientCount
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("VisibleDockClientCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.VisibleDockClientCount;
            }
        }

        /// <summary>
        /// The value -514 is the standard automation dispatch id for the stock Enabled property.
        /// Unlike the other members in this file, Enabled overrides the base Control property and
        /// never throws when ocx is null.
        /// </summary>
        [Browsable(false)]
        [DispId(-514)]
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public override bool Enabled
        {
            get
            {
                // The control's value is used only when ocx exists and PropsValid() also returns
                // true. Otherwise the getter falls back to the host's own Enabled, so reading it
                // early in the control's life does not throw.
                if (this.ocx != null && this.PropsValid())
                {
                    return this.ocx.Enabled;
                }

                return base.Enabled;
            }
            set
            {
                // The base value is written first and unconditionally, so a value set before ocx
                // is attached is kept by the host and is what the getter returns through its
                // fallback. For example, setting false while ocx is null stores false in
                // base.Enabled, and a later read returns false.
                base.Enabled = value;

                // Once ocx exists, the same value is pushed to the control too. Without this step
                // the getter, which prefers ocx, could report a different value from the one just
                // set.
                if (this.ocx != null)
                {
                    this.ocx.Enabled = value;
                }
            }
        }

        /// <summary>
        /// Named CtlVisible because Control already defines Visible for the host window. This
        /// property reads and writes the wrapped control's Visible instead, so it can differ from
        /// the host's Visible.
        /// </summary>
        [Browsable(false)]
        [DispId(522)]
        [DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool CtlVisible
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CtlVisible", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }

                return this.ocx.Visible;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CtlVisible", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }

                this.ocx.Visible = value;
            }
        }

        /// <summary>
        /// Each event keeps its handlers in a private delegate field: subscribing combines into
        /// that field and unsubscribing removes from it. Nothing here invokes the field.
        /// </summary>
        public event IVFVideoEditXEvents_OnErrorEventHandler OnError
        {
            // Synchronized locks on this instance for the duration of the accessor. Two threads
            // adding or removing handlers at once therefore cannot overwrite each other's change
            // to onError.
            [MethodImpl(MethodImplOptions.Synchronized)]
            add
            {
                // Delegate.Combine returns value itself when onError is null, so the first handler
                // needs no special case. Subscribing the same handler twice adds it twice, and it
                // then runs twice.
                this.onError = (IVFVideoEditXEvents_OnErrorEventHandler)System.Delegate.Combine(this.onError, value);
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove
            {
                // Delegate.Remove takes out only the last matching entry, and it returns null once
                // the list is empty. Removing a handler that was never added leaves onError
                // unchanged. For example, add A, add A, then remove A leaves one A.
                this.onError = (IVFVideoEditXEvents_OnErrorEventHandler)System.Delegate.Remove(this.onError, value);
            }
        }

        /// <summary>
        /// Same synchronized combine-and-remove pattern as OnError, with the handlers kept in
        /// onMotion.
        /// </summary>
        public event IVFVideoEditXEvents_OnMotionEventHandler OnMotion
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add
            {
                this.onMotion = (IVFVideoEditXEvents_OnMotionEventHandler)System.Delegate.Combine(this.onMotion, value);
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove
            {
                this.onMotion = (IVFVideoEditXEvents_OnMotionEventHandler)System.Delegate.Remove(this.onMotion, value);
            }
        }

        /// <summary>
        /// OnVideoFrameH and OnVideoFrameI use separate delegate types and separate fields, so a
        /// handler on one is never called for the other.
        /// </summary>
        public event IVFVideoEditXEvents_OnVideoFrameHEventHandler OnVideoFrameH
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add
            {
                this.onVideoFrameH = (IVFVideoEditXEvents_OnVideoFrameHEventHandler)System.Delegate.Combine(this.onVideoFrameH, value);
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove
            {
                this.onVideoFrameH = (IVFVideoEditXEvents_OnVideoFrameHEventHandler)System.Delegate.Remove(this.onVideoFrameH, value);
            }
        }

        public event IVFVideoEditXEvents_OnVideoFrameIEventHandler OnVideoFrameI
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add
            {
                this.onVideoFrameI = (IVFVideoEditXEvents_OnVideoFrameIEventHandler)System.Delegate.Combine(this.onVideoFrameI, value);
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove
            {
                this.onVideoFrameI = (IVFVideoEditXEvents_OnVideoFrameIEventHandler)System.Delegate.Remove(this.onVideoFrameI, value);
            }
        }

        public event IVFVideoEditXEvents_OnProgressEventHandler OnProgress
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add
            {
                this.onProgress = (IVFVideoEditXEvents_OnProgressEventHandler)System.Delegate.Combine(this.onProgress, value);
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove
            {
                this.onProgress = (IVFVideoEditXEvents_OnProgressEventHandler)System.Delegate.Remove(this.onProgress, value);
            }
        }

        /// <summary>
        /// OnStart and OnStop use the standard EventHandler type rather than a control-specific
        /// handler type. Subscription works the same way, under the instance lock.
        /// </summary>
        public event EventHandler OnStart
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add
            {
                this.onStart = (EventHandler)System.Delegate.Combine(this.onStart, value);
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove
            {
                this.onStart = (EventHandler)System.Delegate.Remove(this.onStart, value);
            }
        }

        public event EventHandler OnStop
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add
            {
                this.onStop = (EventHandler)System.Delegate.Combine(this.onStop, value);
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove
            {
                this.onStop = (EventHandler)System.Delegate.Remove(this.onStop, value);
            }
        }

        /// <summary>
        /// Returns whatever int the wrapped control computes. MethodInvoke is the access kind here,
        /// which tells method failures apart from property failures in the exception.
        /// </summary>
        public virtual int DrawTextBiDiModeFlagsReadingOnly()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("DrawTextBiDiModeFlagsReadingOnly", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return this.ocx.DrawTextBiDiModeFlagsReadingOnly();
        }

        /// <summary>
        /// A void call with no arguments. The wrapper returns as soon as the control's method
        /// returns, and any exception from the control reaches the caller because nothing here
        /// catches it.
        /// </summary>
        public virtual void InitiateAction()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("InitiateAction", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            this.ocx.InitiateAction();
        }

        /// <summary>
        /// This and the two bool queries after it go straight to the control, with no fallback to
        /// the host's own RightToLeft setting, so each throws while ocx is null.
        /// </summary>
        public virtual bool IsRightToLeft()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("IsRightToLeft", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return this.ocx.IsRightToLeft();
        }

        public virtual bool UseRightToLeftReading()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("UseRightToLeftReading", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return this.ocx.UseRightToLeftReading();
        }

        public virtual bool UseRightToLeftScrollBar()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("UseRightToLeftScrollBar", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return this.ocx.UseRightToLeftScrollBar();
        }

        /// <summary>
        /// The flag is passed through as given. Nothing here records it, so the host has no copy to
        /// report back afterwards.
        /// </summary>
        public virtual void SetSubComponent(bool isSubComponent)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("SetSubComponent", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            this.ocx.SetSubComponent(isSubComponent);
        }

        /// <summary>
        /// Start time, stop time and the id are handed over in that order. Nothing checks that
        /// startTime precedes stopTime or that the id is known, and the call returns nothing, so
        /// this wrapper gives the caller no result to inspect.
        /// </summary>
        public virtual void Video_Transition_Add(int startTime, int stopTime, int iD)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Video_Transition_Add", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            this.ocx.Video_Transition_Add(startTime, stopTime, iD);
        }

        /// <summary>
        /// The extended form forwards all twelve ints in declaration order, so callers must match
        /// positions exactly. borderColor is a signed int, so a color value above 0x7FFFFFFF needs
        /// an unchecked cast to pass.
        /// </summary>
        public virtual void Video_Transition_Add_Ext(int startTime, int stopTime, int iD, int borderColor, int borderSoftness, int borderWidth, int offsetX, int offsetY, int replicateX, int replicateY, int scaleX, int scaleY)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Video_Transition_Add_Ext", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            this.ocx.Video_Transition_Add_Ext(startTime, stopTime, iD, borderColor, borderSoftness, borderWidth, offsetX, offsetY, replicateX, replicateY, scaleX, scaleY);
        }

        /// <summary>
        /// Here color is a uint, unlike borderColor above, so any 32-bit value fits without a cast.
        /// startPerc and stopPerc are plain ints and are not clamped on this side.
        /// </summary>
        public virtual void Video_Transition_Add_FadeIn(int startTime, int stopTime, uint color, int startPerc, int stopPerc)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Video_Transition_Add_FadeIn", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            this.ocx.Video_Transition_Add_FadeIn(startTime, stopTime, color, startPerc, stopPerc);
        }

        /// <summary>
        /// Same signature and forwarding as the fade-in; the only difference is which control
        /// method receives the arguments.
        /// </summary>
        public virtual void Video_Transition_Add_FadeOut(int startTime, int stopTime, uint color, int startPerc, int stopPerc)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Video_Transition_Add_FadeOut", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            this.ocx.Video_Transition_Add_FadeOut(startTime, stopTime, color, startPerc, stopPerc);
        }

        /// <summary>
        /// Ten ints are forwarded in order: the two times, then the left, top, width and height
        /// group, then the src group in the same order. No rectangle is clipped or checked for a
        /// non-negative size here.
        /// </summary>
        public virtual void Video_Transition_Add_PIP_Ext(int startTime, int stopTime, int left, int top, int width, int height, int srcLeft, int srcTop, int srcWidth, int srcHeight)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Video_Transition_Add_PIP_Ext", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            this.ocx.Video_Transition_Add_PIP_Ext(startTime, stopTime, left, top, width, height, srcLeft, srcTop, srcWidth, srcHeight);
        }
    }
}
