/*
 * Exposes the hosted ActiveX control's methods as virtual members of an AxHost wrapper, forwarding
 * each call to the object held in the ocx field. Each method first checks that ocx is not null
 * and, if it is, throws AxHost.InvalidActiveXStateException carrying that method's own name and
 * the MethodInvoke kind, so no argument ever reaches the control. Otherwise the arguments go
 * through unchanged and in the same order, and any return value or ref output comes back
 * unchanged. The methods keep no state of their own and none calls another, so any ordering
 * between them, such as reading a count before reading items, rests with the caller and the
 * control.
 */
namespace AxTordaRa {
    
    
    public partial class AxVFVideoEditX : System.Windows.Forms.AxHost {
        
        /// <summary>
        /// Hands a string to the control and returns its int answer as is. No lookup, trimming or
        /// null test of the name happens here, so an unknown or null name reaches the control
        /// exactly as given. Because the method is virtual, an override that does not call the base
        /// method also skips the null check below.
        /// </summary>
        public virtual int Video_Transition_GetIDFromName(string name) {
            if ((this.ocx == null)) {
                // The exception carries this method's own name and the MethodInvoke kind, so a
                // failure report points at the exact call that was made. The same pattern repeats
                // in every method in this file, each with its own name. For example, calling
                // Progress while ocx is null throws with the name "Progress" and never touches the
                // control.
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Transition_GetIDFromName", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The name is forwarded first and only then is the result returned, so any exception
            // the control raises surfaces from this line rather than from the null check above.
            return this.ocx.Video_Transition_GetIDFromName(name);
        }
        
        /// <summary>
        /// Count half of a count and item pair used with Video_Transition_Name_List_GetItem.
        /// Nothing is cached here, so every call asks the control again, and the count can differ
        /// between calls if the control's list changes.
        /// </summary>
        public virtual int Video_Transition_Name_List_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Transition_Name_List_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_Transition_Name_List_GetCount();
        }
        
        /// <summary>
        /// The index is passed through with no range check, so the range of valid indexes comes
        /// from the control, not from this class. A caller typically bounds its loop by the count
        /// returned just above.
        /// </summary>
        public virtual string Video_Transition_Name_List_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Transition_Name_List_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_Transition_Name_List_GetItem(index);
        }
        
        /// <summary>
        /// Returns the control's count for its audio codec list and pairs with
        /// WMV_Custom_Audio_Codecs_GetItem. The result is returned without any adjustment, so zero
        /// or any other value comes straight from the control.
        /// </summary>
        public virtual int WMV_Custom_Audio_Codecs_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Codecs_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMV_Custom_Audio_Codecs_GetCount();
        }
        
        /// <summary>
        /// Forwards the index unchanged and returns the string as the control produced it, which
        /// may be empty or null depending on the control.
        /// </summary>
        public virtual string WMV_Custom_Audio_Codecs_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Codecs_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMV_Custom_Audio_Codecs_GetItem(index);
        }
        
        /// <summary>
        /// Unlike the plain codec count, this count takes a codecName, so the number returned
        /// depends on which name the caller passes. The same name is then expected by
        /// WMV_Custom_Audio_Formats_GetItem.
        /// </summary>
        public virtual int WMV_Custom_Audio_Formats_GetCount(string codecName) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Formats_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMV_Custom_Audio_Formats_GetCount(codecName);
        }
        
        /// <summary>
        /// Takes both the codecName and the index and forwards them in that order. The wrapper does
        /// not remember the name used for the matching count call, so the caller must pass the same
        /// name to both calls itself.
        /// </summary>
        public virtual string WMV_Custom_Audio_Formats_GetItem(string codecName, int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Formats_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMV_Custom_Audio_Formats_GetItem(codecName, index);
        }
        
        /// <summary>
        /// Returns nothing, so success or failure of the save is seen here only as an exception
        /// from the control. The filename is not checked for null, existence or a valid path before
        /// it is forwarded.
        /// </summary>
        public virtual void WMV_Custom_Profile_Save_To_File(string filename) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Custom_Profile_Save_To_File", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.WMV_Custom_Profile_Save_To_File(filename);
        }
        
        /// <summary>
        /// Count for the video codec list, used together with WMV_Custom_Video_Codecs_GetItem in
        /// the same count and item pattern as the audio codec methods above.
        /// </summary>
        public virtual int WMV_Custom_Video_Codecs_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Custom_Video_Codecs_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMV_Custom_Video_Codecs_GetCount();
        }
        
        /// <summary>
        /// Forwards the index with no bounds check; an index outside the control's range is
        /// handled, or rejected, by the control alone.
        /// </summary>
        public virtual string WMV_Custom_Video_Codecs_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Custom_Video_Codecs_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMV_Custom_Video_Codecs_GetItem(index);
        }
        
        /// <summary>
        /// Count for the control's internal profile list, paired with
        /// WMV_Internal_Profiles_GetItem. Nothing is cached, so the control is asked again on every
        /// call.
        /// </summary>
        public virtual int WMV_Internal_Profiles_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Internal_Profiles_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMV_Internal_Profiles_GetCount();
        }
        
        /// <summary>
        /// Returns the profile string at the given index exactly as the control returns it.
        /// </summary>
        public virtual string WMV_Internal_Profiles_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Internal_Profiles_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMV_Internal_Profiles_GetItem(index);
        }
        
        /// <summary>
        /// This count serves two item readers, WMV_V8_Profiles_GetDescription and
        /// WMV_V8_Profiles_GetName, which take the same index, so one loop up to this count can
        /// read both strings for each entry.
        /// </summary>
        public virtual int WMV_V8_Profiles_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_V8_Profiles_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMV_V8_Profiles_GetCount();
        }
        
        /// <summary>
        /// Uses the same index space as WMV_V8_Profiles_GetName, and both calls are forwarded
        /// independently of each other.
        /// </summary>
        public virtual string WMV_V8_Profiles_GetDescription(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_V8_Profiles_GetDescription", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMV_V8_Profiles_GetDescription(index);
        }
        
        /// <summary>
        /// Mirrors WMV_V8_Profiles_GetDescription with the same argument shape, returning a
        /// different string for the same index.
        /// </summary>
        public virtual string WMV_V8_Profiles_GetName(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_V8_Profiles_GetName", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMV_V8_Profiles_GetName(index);
        }
        
        /// <summary>
        /// Takes no arguments, whereas Video_Effects_Remove takes a single iD, so this call cannot
        /// aim at one effect; its result depends entirely on the control.
        /// </summary>
        public virtual void Video_Effects_Clear() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Clear", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Clear();
        }
        
        /// <summary>
        /// Most effect setters below share the leading shape of iD, startTime, stopTime and
        /// enabled, followed by effect-specific values. Here two int thresholds come first and then
        /// two doubles, and all eight arguments are forwarded in declaration order.
        /// </summary>
        public virtual void Video_Effects_Deinterlace_Blend(int iD, int startTime, int stopTime, bool enabled, int threshold1, int threshold2, double constants1, double constants2) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Deinterlace_Blend", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Deinterlace_Blend(iD, startTime, stopTime, enabled, threshold1, threshold2, constants1, constants2);
        }
        
        /// <summary>
        /// Uses the same leading four arguments as the other effect setters, plus a single int
        /// threshold.
        /// </summary>
        public virtual void Video_Effects_Deinterlace_CAVT(int iD, int startTime, int stopTime, bool enabled, int threshold) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Deinterlace_CAVT", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Deinterlace_CAVT(iD, startTime, stopTime, enabled, threshold);
        }
        
        /// <summary>
        /// Same leading shape as the other effect setters, with one int weight as the only
        /// effect-specific value.
        /// </summary>
        public virtual void Video_Effects_Deinterlace_Triangle(int iD, int startTime, int stopTime, bool enabled, int weight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Deinterlace_Triangle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Deinterlace_Triangle(iD, startTime, stopTime, enabled, weight);
        }
        
        /// <summary>
        /// After the shared leading four arguments come threshold and then blurMode, both ints,
        /// forwarded in that order without any range checks.
        /// </summary>
        public virtual void Video_Effects_Denoise_Adaptive(int iD, int startTime, int stopTime, bool enabled, int threshold, int blurMode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Denoise_Adaptive", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Denoise_Adaptive(iD, startTime, stopTime, enabled, threshold, blurMode);
        }
        
        /// <summary>
        /// Carries only the shared iD, time and enabled arguments; the tuning values go through
        /// Video_Effects_Denoise_CAST_Params instead.
        /// </summary>
        public virtual void Video_Effects_Denoise_CAST(int iD, int startTime, int stopTime, bool enabled) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Denoise_CAST", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Denoise_CAST(iD, startTime, stopTime, enabled);
        }
        
        /// <summary>
        /// Takes iD but no times or enabled flag, followed by ten int tuning values. Since this
        /// class keeps no state, any link between this call and Video_Effects_Denoise_CAST under
        /// the same iD is made by the control alone. Swapping two ints of the same type would still
        /// compile, so the argument order must match the declaration exactly.
        /// </summary>
        public virtual void Video_Effects_Denoise_CAST_Params(int iD, int temporalDifferenceThreshold, int numberOfMotionPixelsThreshold, int strongEdgeThreshold, int blockWidth, int blockHeight, int edgePixelWeight, int nonEdgePixelWeight, int gaussianThresholdY, int gaussianThresholdUV, int historyWeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Denoise_CAST_Params", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Denoise_CAST_Params(iD, temporalDifferenceThreshold, numberOfMotionPixelsThreshold, strongEdgeThreshold, blockWidth, blockHeight, edgePixelWeight, nonEdgePixelWeight, gaussianThresholdY, gaussianThresholdUV, historyWeight);
        }
        
        /// <summary>
        /// Same argument shape as Video_Effects_Denoise_CAST: the shared leading four arguments and
        /// no effect-specific values.
        /// </summary>
        public virtual void Video_Effects_Denoise_Mosquito(int iD, int startTime, int stopTime, bool enabled) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Denoise_Mosquito", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Denoise_Mosquito(iD, startTime, stopTime, enabled);
        }
        
        /// <summary>
        /// After the shared leading four arguments come two rectangles of four ints each, start (x,
        /// y, width, height) and then stop in the same order. All twelve arguments are ints or a
        /// bool, so a misordered call still compiles and is passed straight through.
        /// </summary>
        public virtual void Video_Effects_Pan(int iD, int startTime, int stopTime, bool enabled, int startX, int startY, int startWidth, int startHeight, int stopX, int stopY, int stopWidth, int stopHeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Pan", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Pan(iD, startTime, stopTime, enabled, startX, startY, startWidth, startHeight, stopX, stopY, stopWidth, stopHeight);
        }
        
        /// <summary>
        /// The filename comes before iD here, unlike the other effect setters where iD leads. It is
        /// followed by the shared time and enabled arguments and then x and y.
        /// </summary>
        public virtual void Video_Effects_Picture_Logo(string sFilename, int iD, int startTime, int stopTime, bool enabled, int x, int y) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Picture_Logo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Picture_Logo(sFilename, iD, startTime, stopTime, enabled, x, y);
        }
        
        /// <summary>
        /// Extends Video_Effects_Picture_Logo with hBmp as a UInt32, a transparency level, a UInt32
        /// colorKey and a flag choosing whether that key is used. All eleven arguments are
        /// forwarded in order.
        /// </summary>
        public virtual void Video_Effects_Picture_Logo_Ex(string sFilename, int iD, int startTime, int stopTime, bool enabled, int x, int y, System.UInt32 hBmp, int transpLevel, System.UInt32 colorKey, bool useColorKey) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Picture_Logo_Ex", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Picture_Logo_Ex(sFilename, iD, startTime, stopTime, enabled, x, y, hBmp, transpLevel, colorKey, useColorKey);
        }
        
        /// <summary>
        /// Identical to Video_Effects_Picture_Logo_Ex except that hBmp is an int rather than a
        /// UInt32. The two methods let callers pass the same argument as either type without a
        /// cast; no conversion happens in this wrapper.
        /// </summary>
        public virtual void Video_Effects_Picture_Logo_ExI(string sFilename, int iD, int startTime, int stopTime, bool enabled, int x, int y, int hBmp, int transpLevel, System.UInt32 colorKey, bool useColorKey) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Picture_Logo_ExI", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Picture_Logo_ExI(sFilename, iD, startTime, stopTime, enabled, x, y, hBmp, transpLevel, colorKey, useColorKey);
        }
        
        /// <summary>
        /// Passes only the iD, the same value the effect setters take as their identifying
        /// argument.
        /// </summary>
        public virtual void Video_Effects_Remove(int iD) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Remove", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Remove(iD);
        }
        
        /// <summary>
        /// The longest argument list here: the shared leading four, then text, position, a
        /// background flag, font name, size and style flags, and two UInt32 colors. Each style flag
        /// is its own bool, so their order matters and is not checked by the compiler.
        /// </summary>
        public virtual void Video_Effects_Text_Logo(int iD, int startTime, int stopTime, bool enabled, string text, int x, int y, bool transparentBG, string font_Name, int font_Height, int font_Width, bool font_Bold, bool font_Italic, bool font_Underline, bool font_Strike_Out, System.UInt32 font_Color, System.UInt32 bG_Color) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo(iD, startTime, stopTime, enabled, text, x, y, transparentBG, font_Name, font_Height, font_Width, font_Bold, font_Italic, font_Underline, font_Strike_Out, font_Color, bG_Color);
        }
        
        /// <summary>
        /// Compared with Video_Effects_Text_Logo this variant has a single font_Size, no background
        /// arguments and an int font_Color instead of a UInt32. The further settings are supplied
        /// through the Video_Effects_Text_Logo_Plus_Params_ methods, which take the same iD.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus(int iD, int startTime, int stopTime, bool enabled, string text, int x, int y, string font_Name, int font_Size, bool bold, bool italic, bool underline, bool strike_Out, int font_Color) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus(iD, startTime, stopTime, enabled, text, x, y, font_Name, font_Size, bold, italic, underline, strike_Out, font_Color);
        }
        
        /// <summary>
        /// The first of the Text_Logo_Plus parameter methods; each takes the iD first and then one
        /// group of settings, here a TxVFTextEffectMode value followed by two int colors and two
        /// int sizes.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Params_Effect(int iD, TordaRa.TxVFTextEffectMode mode, int innerColor, int outerColor, int innerSize, int outerSize) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Params_Effect", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Params_Effect(iD, mode, innerColor, outerColor, innerSize, outerSize);
        }
        
        /// <summary>
        /// An enabled flag and a TxVFTextGradientMode value are followed by two int colors,
        /// forwarded unchanged.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Params_Gradient(int iD, bool gradient_Enabled, TordaRa.TxVFTextGradientMode mode, int color1, int color2) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Params_Gradient", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Params_Gradient(iD, gradient_Enabled, mode, color1, color2);
        }
        
        /// <summary>
        /// An enable flag plus a width and height for the iD given; no relation between these sizes
        /// and the text position is checked here.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Params_Rect(int iD, bool rect_Enabled, int rect_Width, int rect_Height) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Params_Rect", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Params_Rect(iD, rect_Enabled, rect_Width, rect_Height);
        }
        
        /// <summary>
        /// Takes two enum values, rotation and flip, after the iD, and forwards them unchanged.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Params_Rotate(int iD, TordaRa.TxVFTextRotationMode rotationMode, TordaRa.TxVFTextFlipMode flipMode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Params_Rotate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Params_Rotate(iD, rotationMode, flipMode);
        }
        
        /// <summary>
        /// The parameter type_ carries an underscore, and its TxVFTextShapeType value is followed
        /// by a rectangle and an int color.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Params_Shape(int iD, bool shape_Enabled, TordaRa.TxVFTextShapeType type_, int x, int y, int width, int height, int color) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Params_Shape", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Params_Shape(iD, shape_Enabled, type_, x, y, width, height, color);
        }
        
        /// <summary>
        /// Mixes bools and enums after the iD: background transparency and color, then vertical and
        /// right-to-left flags, then alignment, antialiasing and draw mode enums, all in that
        /// order.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Params_Text(int iD, bool bG_Transparent, int bG_Color, bool vertical, bool rightToLeft, TordaRa.TxVFTextAlign align, TordaRa.TxVFTextAntialiasingMode antialiasing, TordaRa.TxVFTextDrawMode drawMode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Params_Text", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Params_Text(iD, bG_Transparent, bG_Color, vertical, rightToLeft, align, antialiasing, drawMode);
        }
        
        /// <summary>
        /// A single int transparency for the iD given; its range is not checked here and is defined
        /// by the control.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Params_Transparency(int iD, int transparency) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Params_Transparency", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Params_Transparency(iD, transparency);
        }
        
        /// <summary>
        /// An enable flag and a mask string for the iD given. The mask is forwarded unparsed, so
        /// its format is whatever the control accepts.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Params_DateTimeMode(int iD, bool enabled_, string mask) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Params_DateTimeMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Params_DateTimeMode(iD, enabled_, mask);
        }
        
        /// <summary>
        /// Takes only the iD and an enabled flag. Because the methods here hold no state, any
        /// effect on earlier Params_ calls under the same iD comes from the control.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Params_Update(int iD, bool enabled) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Params_Update", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Params_Update(iD, enabled);
        }
        
        /// <summary>
        /// After the shared leading four arguments come two doubles for zoomX and zoomY and two
        /// ints for shiftX and shiftY.
        /// </summary>
        public virtual void Video_Effects_Zoom(int iD, int startTime, int stopTime, bool enabled, double zoomX, double zoomY, int shiftX, int shiftY) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Zoom", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Zoom(iD, startTime, stopTime, enabled, zoomX, zoomY, shiftX, shiftY);
        }
        
        /// <summary>
        /// Chooses the effect through a TxVFEffectType value instead of a dedicated method, with
        /// one double amount and a free-form additional_params string that is forwarded unparsed.
        /// </summary>
        public virtual void Video_Effect_Ex(int iD, int startTime, int stopTime, bool enabled, TordaRa.TxVFEffectType effect, double amount, string additional_params) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effect_Ex", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effect_Ex(iD, startTime, stopTime, enabled, effect, amount, additional_params);
        }
        
        /// <summary>
        /// Returns the control's bool result unchanged, so a false return, and not an exception,
        /// can be how a failed add shows up to the caller.
        /// </summary>
        public virtual bool Video_Filters_Add(string name) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Filters_Add", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_Filters_Add(name);
        }
        
        /// <summary>
        /// Takes no arguments; whether Video_Filters_Delete is needed afterwards is decided by the
        /// control, since this class tracks no filter names.
        /// </summary>
        public virtual void Video_Filters_Clear() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Filters_Clear", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Filters_Clear();
        }
        
        /// <summary>
        /// Like Video_Filters_Add, reports through a bool return; no local list of names is
        /// consulted before forwarding the call.
        /// </summary>
        public virtual bool Video_Filters_Delete(string name) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Filters_Delete", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_Filters_Delete(name);
        }
        
        /// <summary>
        /// Returns nothing and takes no arguments. Together with the count and item methods below
        /// it forms a group, but the wrappers do not enforce calling this one first.
        /// </summary>
        public virtual void Video_Renderer_Deinterlace_Modes_Fill() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Renderer_Deinterlace_Modes_Fill", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Renderer_Deinterlace_Modes_Fill();
        }
        
        /// <summary>
        /// Count used with Video_Renderer_Deinterlace_Modes_GetItem, returned exactly as the
        /// control reports it.
        /// </summary>
        public virtual int Video_Renderer_Deinterlace_Modes_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Renderer_Deinterlace_Modes_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_Renderer_Deinterlace_Modes_GetCount();
        }
        
        /// <summary>
        /// Forwards the index with no bounds check and returns the control's string.
        /// </summary>
        public virtual string Video_Renderer_Deinterlace_Modes_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Renderer_Deinterlace_Modes_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_Renderer_Deinterlace_Modes_GetItem(index);
        }
        
        /// <summary>
        /// Each of these four checks takes no arguments and returns the control's bool unchanged,
        /// so callers can branch on the result with no exception expected unless ocx is null.
        /// </summary>
        public virtual bool Filter_Exists_OGG_Muxer() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Filter_Exists_OGG_Muxer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Filter_Exists_OGG_Muxer();
        }
        
        /// <summary>
        /// Same bool-returning check shape as Filter_Exists_OGG_Muxer.
        /// </summary>
        public virtual bool Filter_Exists_Vorbis_Encoder() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Filter_Exists_Vorbis_Encoder", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Filter_Exists_Vorbis_Encoder();
        }
        
        /// <summary>
        /// Same bool-returning check shape as the two Filter_Exists_ methods above.
        /// </summary>
        public virtual bool Filter_Supported_EVR() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Filter_Supported_EVR", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Filter_Supported_EVR();
        }
        
        /// <summary>
        /// Same bool-returning check shape as the two Filter_Exists_ methods above.
        /// </summary>
        public virtual bool Filter_Supported_VMR9() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Filter_Supported_VMR9", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Filter_Supported_VMR9();
        }
        
        /// <summary>
        /// Returns its results through six ref ints rather than a return value. Since C# requires
        /// ref arguments to be assigned before the call, callers usually pass zeros, and after the
        /// call each variable holds whatever the control wrote, or the caller's original value if
        /// the control left it alone.
        /// </summary>
        public virtual void Get_File_Length(string filename, ref int video, ref int audio1, ref int audio2, ref int audio3, ref int audio4, ref int audio5) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Get_File_Length", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Get_File_Length(filename, ref video, ref audio1, ref audio2, ref audio3, ref audio4, ref audio5);
        }
        
        /// <summary>
        /// Takes a second filename, connectedVideoFile, forwarded along with the audio filename;
        /// neither is checked for null or existence here.
        /// </summary>
        public virtual void Input_Add_Audio_File(string filename, string connectedVideoFile) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Input_Add_Audio_File", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Input_Add_Audio_File(filename, connectedVideoFile);
        }
        
        /// <summary>
        /// Extends Input_Add_Audio_File with begin and end times within the file, an insert time,
        /// source and target stream numbers and a double rate, forwarded in that order. The
        /// connectedVideoFile argument sits in the middle of the list here rather than at the end.
        /// </summary>
        public virtual void Input_Add_Audio_File_Ext(string filename, int fileBeginTime, int fileEndTime, int timelineInsertTime, string connectedVideoFile, int sourceStream, int targetStream, double rate) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Input_Add_Audio_File_Ext", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Input_Add_Audio_File_Ext(filename, fileBeginTime, fileEndTime, timelineInsertTime, connectedVideoFile, sourceStream, targetStream, rate);
        }
        
        /// <summary>
        /// Takes a duration and an insert time instead of begin and end times, plus a
        /// TxVFVideoStretchMode value.
        /// </summary>
        public virtual void Input_Add_Image_File(string filename, int duration, int timelineInsertTime, TordaRa.TxVFVideoStretchMode stretchMode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Input_Add_Image_File", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Input_Add_Image_File(filename, duration, timelineInsertTime, stretchMode);
        }
        
        /// <summary>
        /// The single-argument form; Input_Add_Video_File_Ext takes the same filename plus times, a
        /// stretch mode and a rate.
        /// </summary>
        public virtual void Input_Add_Video_File(string filename) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Input_Add_Video_File", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Input_Add_Video_File(filename);
        }
        
        /// <summary>
        /// Argument order follows Input_Add_Audio_File_Ext for the times, then a stretch mode and a
        /// double rate, with no stream numbers.
        /// </summary>
        public virtual void Input_Add_Video_File_Ext(string filename, int fileBeginTime, int fileEndTime, int timelineInsertTime, TordaRa.TxVFVideoStretchMode stretchMode, double rate) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Input_Add_Video_File_Ext", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Input_Add_Video_File_Ext(filename, fileBeginTime, fileEndTime, timelineInsertTime, stretchMode, rate);
        }
        
        /// <summary>
        /// Takes no filename, only a duration, an insert time and a width and height, forwarded as
        /// four ints with no range checks.
        /// </summary>
        public virtual void Input_Add_Video_Fake(int duration, int timelineInsertTime, int videoWidth, int videoHeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Input_Add_Video_Fake", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Input_Add_Video_Fake(duration, timelineInsertTime, videoWidth, videoHeight);
        }
        
        /// <summary>
        /// Takes no arguments; the wrapper keeps no copy of the inputs that were added, so nothing
        /// local has to be reset.
        /// </summary>
        public virtual void Input_Clear_List() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Input_Clear_List", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Input_Clear_List();
        }
        
        /// <summary>
        /// Reports through both the bool return and two ref arguments. The caller must assign
        /// errorCode and errorText before the call, and after it they hold whatever the control
        /// wrote.
        /// </summary>
        public virtual bool IsFilePlayable(string filename, ref TordaRa.TxVFFilePlayError errorCode, ref string errorText) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IsFilePlayable", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.IsFilePlayable(filename, ref errorCode, ref errorText);
        }
        
        /// <summary>
        /// Takes no arguments and returns nothing; only the null check runs on this side of the
        /// call.
        /// </summary>
        public virtual void LoadTrustedFilters() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LoadTrustedFilters", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.LoadTrustedFilters();
        }
        
        /// <summary>
        /// Takes no arguments and returns nothing; any settings it acts on live in the control, not
        /// in this class.
        /// </summary>
        public virtual void MotionDetection_Update() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MotionDetection_Update", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.MotionDetection_Update();
        }
        
        /// <summary>
        /// Forwards with no arguments; no playing state is tracked here, so calling it in any state
        /// is passed straight to the control.
        /// </summary>
        public virtual void Pause() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Pause", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Pause();
        }
        
        /// <summary>
        /// Takes a time span and a rectangle of left, top, width and height, all ints. Unlike the
        /// effect setters there is no iD or enabled flag.
        /// </summary>
        public virtual void Video_Transition_Add_PIP(int startTime, int stopTime, int left, int top, int width, int height) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Transition_Add_PIP", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Transition_Add_PIP(startTime, stopTime, left, top, width, height);
        }
        
        /// <summary>
        /// Takes no arguments and forwards the call directly to the control.
        /// </summary>
        public virtual void Video_Transition_ClearList() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Transition_ClearList", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Transition_ClearList();
        }
        
        /// <summary>
        /// Returns the control's int position unchanged; its unit is whatever the control uses,
        /// which is also what Position_Set expects.
        /// </summary>
        public virtual int Position_Get() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Position_Get", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Position_Get();
        }
        
        /// <summary>
        /// Forwards the int position with no range check against any length held here.
        /// </summary>
        public virtual void Position_Set(int position) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Position_Set", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Position_Set(position);
        }
        
        /// <summary>
        /// Returns the control's int unchanged. It is a method call, so each read asks the control
        /// again rather than reading a stored value.
        /// </summary>
        public virtual int Progress() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Progress", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Progress();
        }
    }
}
