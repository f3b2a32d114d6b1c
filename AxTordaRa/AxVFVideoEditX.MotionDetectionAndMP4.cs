/*
 * Exposes the motion-detection, MP4 encoding, output and screen settings of a hosted ActiveX
 * video-edit control as .NET properties on this AxHost wrapper. Every property follows one
 * pattern. Its getter and setter first check the shared ocx reference and throw
 * InvalidActiveXStateException, naming the property and the access kind, when it is null.
 * Otherwise they read or write the member of the same name on ocx, with no conversion, caching or
 * validation. Each property carries a DispId and is hidden from designer serialization, so values
 * are set by code at run time rather than written into generated form code. No property here reads
 * or changes another, so any coupling between settings is left to the component.
 */
using System.Runtime.InteropServices;
using System.ComponentModel;
using System.Windows.Forms;
namespace AxTordaRa
{
	public partial class AxVFVideoEditX : AxHost
	{
		#region  Properties 
		/// <summary>
		/// DispId(419) records the dispatch identifier of the matching member on the control.
		/// DesignerSerializationVisibility.Hidden stops the Windows Forms designer from emitting an
		/// assignment for this property into InitializeComponent.
		/// </summary>
		[DispId(419), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool MotionDetection_Compare_Blue
		{
			get
			{
				// The null check runs before ocx is touched. Using the property while no control
				// instance is attached therefore gives a descriptive InvalidActiveXStateException
				// instead of a NullReferenceException.
				if ((this.ocx == null)) {
					// The property name is a string literal rather than nameof. Renaming the
					// property means editing this text too, or the exception will keep reporting
					// the old name.
					throw new AxHost.InvalidActiveXStateException("MotionDetection_Compare_Blue", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				// The value comes straight from the component on every read. Nothing is cached in
				// the wrapper, so two reads can differ if the component changes the setting in
				// between.
				return this.ocx.MotionDetection_Compare_Blue;
			}
			set
			{
				if ((this.ocx == null)) {
					// PropertySet marks this as a failed write. A handler can then tell it apart
					// from the getter's PropertyGet failure for the same name.
					throw new AxHost.InvalidActiveXStateException("MotionDetection_Compare_Blue", AxHost.ActiveXInvokeKind.PropertySet);
				}
				// The assignment goes straight through. The wrapper keeps no copy and raises no
				// change notification of its own.
				this.ocx.MotionDetection_Compare_Blue = value;
			}
		}
		/// <summary>
		/// Green, Greyscale and Red repeat the Blue pattern under the consecutive DispIds 420 to
		/// 422. Each channel flag is forwarded on its own, with no cross-check among the four.
		/// </summary>
		[DispId(420), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool MotionDetection_Compare_Green
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_Compare_Green", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MotionDetection_Compare_Green;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_Compare_Green", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MotionDetection_Compare_Green = value;
			}
		}
		[DispId(421), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool MotionDetection_Compare_Greyscale
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_Compare_Greyscale", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MotionDetection_Compare_Greyscale;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_Compare_Greyscale", AxHost.ActiveXInvokeKind.PropertySet);
				}
				// Setting Greyscale leaves the Red, Green and Blue flags untouched in this
				// wrapper. Any interaction between them happens inside the component.
				this.ocx.MotionDetection_Compare_Greyscale = value;
			}
		}
		[DispId(422), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool MotionDetection_Compare_Red
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_Compare_Red", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MotionDetection_Compare_Red;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_Compare_Red", AxHost.ActiveXInvokeKind.PropertySet);
				}
				// Like the other channel flags, the value is forwarded as given. Setting all four
				// to false is not prevented here.
				this.ocx.MotionDetection_Compare_Red = value;
			}
		}
		/// <summary>
		/// This boolean switch and its threshold at DispId 424 are separate forwards. Setting one
		/// does not touch the other.
		/// </summary>
		[DispId(423), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool MotionDetection_DropFrames_Enabled
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_DropFrames_Enabled", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MotionDetection_DropFrames_Enabled;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_DropFrames_Enabled", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MotionDetection_DropFrames_Enabled = value;
			}
		}
		/// <summary>
		/// The int passes through unchanged. A value such as -5 or int.MaxValue reaches the
		/// component without clamping, so any range rule is the component's to enforce or reject.
		/// </summary>
		[DispId(424), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int MotionDetection_DropFrames_Threshold
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_DropFrames_Threshold", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MotionDetection_DropFrames_Threshold;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_DropFrames_Threshold", AxHost.ActiveXInvokeKind.PropertySet);
				}
				// If the component rejects the value, the error surfaces from this assignment
				// rather than from the null check above.
				this.ocx.MotionDetection_DropFrames_Threshold = value;
			}
		}
		/// <summary>
		/// This switch at DispId 425 is a plain forward. Enabling it does not itself set the
		/// compare, interval, highlight or matrix values.
		/// </summary>
		[DispId(425), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool MotionDetection_Enabled
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_Enabled", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MotionDetection_Enabled;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_Enabled", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MotionDetection_Enabled = value;
			}
		}
		/// <summary>
		/// The interval is an int handed over as given. For example, 0 or a negative number reaches
		/// the component unchanged.
		/// </summary>
		[DispId(426), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int MotionDetection_FrameInterval
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_FrameInterval", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MotionDetection_FrameInterval;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_FrameInterval", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MotionDetection_FrameInterval = value;
			}
		}
		/// <summary>
		/// The colour is typed int, not System.Drawing.Color. Callers must supply the integer form
		/// the component expects, because the wrapper does no conversion.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(427)]
		public virtual int MotionDetection_Highlight_Color
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_Highlight_Color", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MotionDetection_Highlight_Color;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_Highlight_Color", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MotionDetection_Highlight_Color = value;
			}
		}
		/// <summary>
		/// The attribute order differs from the earlier properties but has no effect. DispId and
		/// serialization visibility apply the same way whichever is listed first.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(428)]
		public virtual bool MotionDetection_Highlight_Enabled
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_Highlight_Enabled", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MotionDetection_Highlight_Enabled;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_Highlight_Enabled", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MotionDetection_Highlight_Enabled = value;
			}
		}
		/// <summary>
		/// The highlight threshold is an int forwarded without limits, like the drop-frames
		/// threshold at DispId 424. The two are distinct members, and setting one does not change
		/// the other.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(429)]
		public virtual int MotionDetection_Highlight_Threshold
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_Highlight_Threshold", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MotionDetection_Highlight_Threshold;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_Highlight_Threshold", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MotionDetection_Highlight_Threshold = value;
			}
		}
		/// <summary>
		/// The matrix height and width are set by separate calls. Between the two assignments, the
		/// component holds a new height alongside the old width.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(430)]
		public virtual int MotionDetection_Matrix_Height
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_Matrix_Height", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MotionDetection_Matrix_Height;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_Matrix_Height", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MotionDetection_Matrix_Height = value;
			}
		}
		/// <summary>
		/// The width, like the height, is an int with no bounds check in the wrapper. A value of 0
		/// reaches the component as is.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(431)]
		public virtual int MotionDetection_Matrix_Width
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_Matrix_Width", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MotionDetection_Matrix_Width;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MotionDetection_Matrix_Width", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MotionDetection_Matrix_Width = value;
			}
		}
		/// <summary>
		/// The bitrate is passed as the bare number given, for example 128 stays 128. Units and
		/// valid values are whatever the component accepts.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(432)]
		public virtual int MP4_Audio_AAC_Bitrate
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Audio_AAC_Bitrate", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MP4_Audio_AAC_Bitrate;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Audio_AAC_Bitrate", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MP4_Audio_AAC_Bitrate = value;
			}
		}
		/// <summary>
		/// The AAC object, output and version properties use enum types from the TordaRa interop
		/// namespace, so their values must come from those enums to stay in step with the
		/// component.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(433)]
		public virtual TordaRa.TxVFAACObject MP4_Audio_AAC_Object
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Audio_AAC_Object", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MP4_Audio_AAC_Object;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Audio_AAC_Object", AxHost.ActiveXInvokeKind.PropertySet);
				}
				// C# lets any integer be cast to this enum type. A value outside the defined
				// members would still be forwarded here unchanged.
				this.ocx.MP4_Audio_AAC_Object = value;
			}
		}
		/// <summary>
		/// The output setting uses its own TxVFAACOutput enum at DispId 434. It follows the same
		/// null-check-then-forward pattern as the object type above.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(434)]
		public virtual TordaRa.TxVFAACOutput MP4_Audio_AAC_Output
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Audio_AAC_Output", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MP4_Audio_AAC_Output;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Audio_AAC_Output", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MP4_Audio_AAC_Output = value;
			}
		}
		/// <summary>
		/// The version setting is independent of the object and output settings. Each of the three
		/// AAC enums is written in its own call.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(435)]
		public virtual TordaRa.TxVFAACVersion MP4_Audio_AAC_Version
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Audio_AAC_Version", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MP4_Audio_AAC_Version;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Audio_AAC_Version", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MP4_Audio_AAC_Version = value;
			}
		}
		/// <summary>
		/// The fixed video bitrate and the BitrateAuto flag at DispId 437 are independent forwards.
		/// Setting either one does not clear or alter the other in this wrapper.
		/// </summary>
		[DispId(436), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int MP4_Video_Bitrate
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_Bitrate", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MP4_Video_Bitrate;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_Bitrate", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MP4_Video_Bitrate = value;
			}
		}
		/// <summary>
		/// BitrateAuto is a plain bool. Reading it reports only the component's flag, not which
		/// bitrate the component ends up using.
		/// </summary>
		[DispId(437), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool MP4_Video_BitrateAuto
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_BitrateAuto", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MP4_Video_BitrateAuto;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_BitrateAuto", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MP4_Video_BitrateAuto = value;
			}
		}
		/// <summary>
		/// This member is typed bool, so it toggles a setting rather than holding a count. The int
		/// period values are set through separate properties.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(438)]
		public virtual bool MP4_Video_GOP
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_GOP", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MP4_Video_GOP;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_GOP", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MP4_Video_GOP = value;
			}
		}
		/// <summary>
		/// The IDR period is an int forwarded unchanged. This wrapper does not compare it with the
		/// P period at DispId 444.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(439)]
		public virtual int MP4_Video_IDR_Period
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_IDR_Period", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MP4_Video_IDR_Period;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_IDR_Period", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MP4_Video_IDR_Period = value;
			}
		}
		/// <summary>
		/// Level, macroblock encoding, picture type, profile, rate control, sequential timing and
		/// target usage all use H.264 enum types from TordaRa, so a new value must exist in those
		/// enums before it can be set.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(440)]
		public virtual TordaRa.TxVFH264Level MP4_Video_Level
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_Level", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MP4_Video_Level;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_Level", AxHost.ActiveXInvokeKind.PropertySet);
				}
				// The H.264 level is written in its own call. Setting it does not change the
				// profile at DispId 443, even when the two must agree for the component.
				this.ocx.MP4_Video_Level = value;
			}
		}
		/// <summary>
		/// The macroblock-encoding enum follows the level at the next DispId. Any enum value,
		/// defined or cast, reaches the component as is.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(441)]
		public virtual TordaRa.TxVFH264MBEncoding MP4_Video_MBEncoding
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_MBEncoding", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MP4_Video_MBEncoding;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_MBEncoding", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MP4_Video_MBEncoding = value;
			}
		}
		/// <summary>
		/// The picture type uses its own enum and is read back from the component on each access,
		/// so it reflects any change the component makes.
		/// </summary>
		[DispId(442), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual TordaRa.TxVFH264PictureType MP4_Video_PictureType
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_PictureType", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MP4_Video_PictureType;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_PictureType", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MP4_Video_PictureType = value;
			}
		}
		/// <summary>
		/// The profile is forwarded alone. Pairing it with a matching level is the caller's or the
		/// component's concern.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(443)]
		public virtual TordaRa.TxVFH264Profile MP4_Video_Profile
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_Profile", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MP4_Video_Profile;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_Profile", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MP4_Video_Profile = value;
			}
		}
		/// <summary>
		/// The P period, like the IDR period, is an int with no range check in the wrapper.
		/// </summary>
		[DispId(444), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int MP4_Video_P_Period
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_P_Period", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MP4_Video_P_Period;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_P_Period", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MP4_Video_P_Period = value;
			}
		}
		/// <summary>
		/// The rate-control mode is separate from MP4_Video_Bitrate and MP4_Video_BitrateAuto.
		/// Changing the mode here leaves those values untouched.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(445)]
		public virtual TordaRa.TxVFH264RateControl MP4_Video_RateControl
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_RateControl", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MP4_Video_RateControl;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_RateControl", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MP4_Video_RateControl = value;
			}
		}
		/// <summary>
		/// Sequential_Timing is typed TxVFH264TimeType. Its value must come from that enum, not
		/// from a plain bool or int.
		/// </summary>
		[DispId(446), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual TordaRa.TxVFH264TimeType MP4_Video_Sequential_Timing
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_Sequential_Timing", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MP4_Video_Sequential_Timing;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_Sequential_Timing", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MP4_Video_Sequential_Timing = value;
			}
		}
		/// <summary>
		/// Target usage is the last H.264 enum in this group, at DispId 447. It uses the same guard
		/// and forward as the others.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(447)]
		public virtual TordaRa.TxVFH264TargetUsage MP4_Video_Target_Usage
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_Target_Usage", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.MP4_Video_Target_Usage;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("MP4_Video_Target_Usage", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.MP4_Video_Target_Usage = value;
			}
		}
		/// <summary>
		/// The file name string is forwarded without any path or existence check. A null value
		/// passes the wrapper and reaches the component unchanged.
		/// </summary>
		[DispId(448), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual string Output_Filename
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("Output_Filename", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.Output_Filename;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("Output_Filename", AxHost.ActiveXInvokeKind.PropertySet);
				}
				// Any error about the path or file comes from the component during this
				// assignment, not from the wrapper.
				this.ocx.Output_Filename = value;
			}
		}
		/// <summary>
		/// The output format enum is set independently of Output_Filename. Changing the format does
		/// not rename the file, and changing the file name does not change the format.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(449)]
		public virtual TordaRa.TxVFOutputFormat Output_Format
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("Output_Format", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.Output_Format;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("Output_Format", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.Output_Format = value;
			}
		}
		/// <summary>
		/// The override flag and the X and Y values are three separate forwards. For example,
		/// asking for 16 by 9 takes one call for X and one for Y, apart from the flag.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(450)]
		public virtual bool Screen_Aspect_Ratio_Override
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("Screen_Aspect_Ratio_Override", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.Screen_Aspect_Ratio_Override;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("Screen_Aspect_Ratio_Override", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.Screen_Aspect_Ratio_Override = value;
			}
		}
		/// <summary>
		/// X is an int passed through as given. Negative or zero values are not filtered here.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(451)]
		public virtual int Screen_Aspect_Ratio_X
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("Screen_Aspect_Ratio_X", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.Screen_Aspect_Ratio_X;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("Screen_Aspect_Ratio_X", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.Screen_Aspect_Ratio_X = value;
			}
		}
		/// <summary>
		/// Y is forwarded like X. The wrapper does not check that Y is nonzero or that the ratio
		/// reduces, so 32 by 18 and 16 by 9 reach the component as different pairs.
		/// </summary>
		[DispId(452), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int Screen_Aspect_Ratio_Y
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("Screen_Aspect_Ratio_Y", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.Screen_Aspect_Ratio_Y;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("Screen_Aspect_Ratio_Y", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.Screen_Aspect_Ratio_Y = value;
			}
		}
		/// <summary>
		/// The horizontal and vertical flip flags are independent bools. Setting both to true is
		/// allowed by the wrapper, and each flag keeps its own value.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(453)]
		public virtual bool Screen_Flip_Horizontal
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("Screen_Flip_Horizontal", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.Screen_Flip_Horizontal;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("Screen_Flip_Horizontal", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.Screen_Flip_Horizontal = value;
			}
		}
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(454)]
		public virtual bool Screen_Flip_Vertical
		{
			get
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("Screen_Flip_Vertical", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.Screen_Flip_Vertical;
			}
			set
			{
				if ((this.ocx == null)) {
					throw new AxHost.InvalidActiveXStateException("Screen_Flip_Vertical", AxHost.ActiveXInvokeKind.PropertySet);
				}
				// This is the last forward in the region. It uses the same null guard and
				// PropertySet kind as every setter above.
				this.ocx.Screen_Flip_Vertical = value;
			}
		}
		#endregion
	}
}
