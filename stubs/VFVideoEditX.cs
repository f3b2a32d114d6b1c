// STAND-IN: not the video-edit control. These machines lack the real engine and renderer, so this
// plain class takes its place under its ProgID. It keeps what is set, records what is added, and on
// Start writes a plain-text report of the job to Output_Filename instead of media.
using System;
using System.Collections.Generic;
using System.IO;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Text;
using System.Windows.Forms;

namespace TordaRa
{
    [ProgId("TordaRa.VFVideoEditX")]
    [Guid("40c4275c-aa7f-4b42-a85e-56bb31fcaa14")]
    [ClassInterface(ClassInterfaceType.None)]
    public class VFVideoEditX : IVFVideoEditX, IConnectionPointContainer, IConnectionPoint
    {
        static readonly string[] VideoCodecs = { "MJPEG Compressor", "DV Video Encoder", "Uncompressed" };
        static readonly string[] AudioCodecs = { "PCM", "MPEG Layer-3", "GSM 6.10" };
        static readonly string[] Filters = { "AVI Mux", "File writer", "Matroska Muxer", "Color Space Converter" };
        static readonly string[] V9Profiles = { "Video for broadband (256 Kbps)", "Video for LAN (1 Mbps)" };
        static readonly string[] V8Profiles = { "Video for dial-up modems", "Video for broadband (NTSC, 700 Kbps)" };
        static readonly string[] V8Descriptions = { "28.8 Kbps modem, 160x120", "700 Kbps, 320x240" };
        static readonly string[] WMVVideoCodecs = { "Windows Media Video 9", "Windows Media Video 9 Screen" };
        static readonly string[][] WMVAudioCodecs =
        {
            new[] { "Windows Media Audio 9", "64 kbps, 44 kHz, stereo", "128 kbps, 44 kHz, stereo" },
            new[] { "Windows Media Audio Voice 9", "16 kbps, 16 kHz, mono" },
        };
        static readonly string[] Transitions = { "Fade", "Wipe left", "Wipe right", "Iris" };
        static readonly string[] EqualizerPresets = { "Default", "Classical", "Rock", "Pop" };
        static readonly string[] DeinterlaceModes = { "Bob vertical stretch", "Median filtering" };
        // The entries that have a settings page, and which page.
        static readonly Dictionary<string, TxVFPropertyPage> Dialogs = new Dictionary<string, TxVFPropertyPage>
        {
            { "MJPEG Compressor", TxVFPropertyPage.vfpConfig }, { "DV Video Encoder", TxVFPropertyPage.vfpConfig },
            { "MPEG Layer-3", TxVFPropertyPage.vfpConfig }, { "PCM", TxVFPropertyPage.vfpSource },
            { "AVI Mux", TxVFPropertyPage.vfpConfig }, { "Matroska Muxer", TxVFPropertyPage.vfpConfig },
        };

        readonly Dictionary<int, IVFVideoEditXEvents> sinks = new Dictionary<int, IVFVideoEditXEvents>();
        int nextCookie;
        readonly List<string> inputs = new List<string>(), transitions = new List<string>(),
            videoEffects = new List<string>(), audioEffects = new List<string>();
        string[] deinterlaceModes = new string[0];
        Timer timer;
        int progress;

        void Raise(Action<IVFVideoEditXEvents> call)
        {
            foreach (IVFVideoEditXEvents sink in new List<IVFVideoEditXEvents>(sinks.Values))
                call(sink);
        }

        static void Record(List<string> list, string member, params object[] args)
        {
            list.Add(member + "(" + string.Join(", ", args) + ")");
        }

        public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP)
        {
            if (riid != typeof(IVFVideoEditXEvents).GUID)
                throw new COMException("No connection point for " + riid, unchecked((int)0x80040200));
            ppCP = this;
        }

        /// <summary>
        /// Hands back null here, where a COM connection-point container hands back an enumerator of
        /// its connection points. EnumConnections below does the same.
        /// </summary>
        public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum) { ppEnum = null; }
        public void GetConnectionInterface(out Guid pIID) { pIID = typeof(IVFVideoEditXEvents).GUID; }
        public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC) { ppCPC = this; }
        public void EnumConnections(out IEnumConnections ppEnum) { ppEnum = null; }

        public void Advise(object pUnkSink, out int pdwCookie)
        {
            pdwCookie = ++nextCookie;
            // A sink that lacks the event interface makes this cast throw InvalidCastException,
            // rather than the refusal a COM connection point returns for such a sink.
            sinks.Add(pdwCookie, (IVFVideoEditXEvents)pUnkSink);
        }

        public void Unadvise(int dwCookie) { sinks.Remove(dwCookie); }

        public string Control_Version { get; } = "stand-in";

        public int Video_Codecs_GetCount() => VideoCodecs.Length;
        public string Video_Codecs_GetItem(int Index) => VideoCodecs[Index];
        public int Audio_Codecs_GetCount() => AudioCodecs.Length;
        public string Audio_Codecs_GetItem(int Index) => AudioCodecs[Index];
        public int DirectShow_Filters_GetCount() => Filters.Length;
        public string DirectShow_Filters_GetItem(int Index) => Filters[Index];
        public int WMV_Internal_Profiles_GetCount() => V9Profiles.Length;
        public string WMV_Internal_Profiles_GetItem(int Index) => V9Profiles[Index];
        public int WMV_V8_Profiles_GetCount() => V8Profiles.Length;
        public string WMV_V8_Profiles_GetName(int Index) => V8Profiles[Index];
        public string WMV_V8_Profiles_GetDescription(int Index) => V8Descriptions[Index];
        public int WMV_Custom_Video_Codecs_GetCount() => WMVVideoCodecs.Length;
        public string WMV_Custom_Video_Codecs_GetItem(int Index) => WMVVideoCodecs[Index];
        public int WMV_Custom_Audio_Codecs_GetCount() => WMVAudioCodecs.Length;
        public string WMV_Custom_Audio_Codecs_GetItem(int Index) => WMVAudioCodecs[Index][0];
        public int WMV_Custom_Audio_Formats_GetCount(string CodecName) => Formats(CodecName).Length - 1;
        public string WMV_Custom_Audio_Formats_GetItem(string CodecName, int Index) => Formats(CodecName)[Index + 1];

        static string[] Formats(string codecName)
        {
            return Array.Find(WMVAudioCodecs, c => c[0] == codecName) ?? new[] { codecName };
        }

        public int Video_Transition_Name_List_GetCount() => Transitions.Length;
        public string Video_Transition_Name_List_GetItem(int Index) => Transitions[Index];
        public int Video_Transition_GetIDFromName(string name) => Array.IndexOf(Transitions, name);
        public int Audio_Effects_Equalizer_Presets_GetCount() => EqualizerPresets.Length;
        public string Audio_Effects_Equalizer_Presets_GetItem(int Index) => EqualizerPresets[Index];

        public void Video_Renderer_Deinterlace_Modes_Fill()
        {
            bool hasModes = Video_Renderer == TxVFVideoRenderer.vfvrVideoMixingRenderer9 || Video_Renderer == TxVFVideoRenderer.vfvrEnhancedVideoRenderer;
            deinterlaceModes = hasModes ? DeinterlaceModes : new string[0];
        }

        public int Video_Renderer_Deinterlace_Modes_GetCount() => deinterlaceModes.Length;
        public string Video_Renderer_Deinterlace_Modes_GetItem(int Index) => deinterlaceModes[Index];

        bool HasDialog(string[] list, string name, TxVFPropertyPage pageType)
        {
            TxVFPropertyPage page;
            return Array.IndexOf(list, name) >= 0 && Dialogs.TryGetValue(name, out page) && page == pageType;
        }

        static void ShowDialog(string name, TxVFPropertyPage pageType)
        {
            new Form { Text = name + (pageType == TxVFPropertyPage.vfpConfig ? " - config page" : " - source page") }.Show();
        }

        public bool Video_Codec_Has_Dialog(string Name, TxVFPropertyPage PageType) => HasDialog(VideoCodecs, Name, PageType);
        public void Video_Codec_Show_Dialog(string Name, TxVFPropertyPage PageType) => ShowDialog(Name, PageType);
        public bool Audio_Codec_Has_Dialog(string Name, TxVFPropertyPage PageType) => HasDialog(AudioCodecs, Name, PageType);
        public void Audio_Codec_Show_Dialog(string Name, TxVFPropertyPage PageType) => ShowDialog(Name, PageType);
        public bool DirectShow_Filter_Has_Dialog(string Name, TxVFPropertyPage PageType) => HasDialog(Filters, Name, PageType);
        public void DirectShow_Filter_Show_Dialog(string Name, TxVFPropertyPage PageType) => ShowDialog(Name, PageType);

        public void Input_Clear_List() { inputs.Clear(); }
        public void Video_Effects_Clear() { videoEffects.Clear(); }
        public void Audio_Effects_Clear(int Stream) { audioEffects.Clear(); }
        public void Video_Transition_ClearList() { transitions.Clear(); }

        public void Start()
        {
            if (string.IsNullOrEmpty(Output_Filename))
            {
                Raise(s => s.OnError("Output file name is empty"));
                return;
            }
            progress = 0;
            // A Start during a job starts it over; the old timer would otherwise tick on unstopped.
            if (timer != null)
                timer.Dispose();
            timer = new Timer { Interval = 50 };
            timer.Tick += Step;
            Raise(s => s.OnStart());
            timer.Start();
        }

        void Step(object sender, EventArgs e)
        {
            progress += 25;
            Raise(s => s.OnProgress(progress));
            if (progress < 100)
                return;
            try
            {
                File.WriteAllText(Output_Filename, Report());
            }
            catch (Exception ex)
            {
                Raise(s => s.OnError(ex.Message));
            }
            Stop();
        }

        string Report()
        {
            StringBuilder report = new StringBuilder();
            foreach (System.Reflection.PropertyInfo property in typeof(IVFVideoEditX).GetProperties())
                report.AppendLine(property.Name + " = " + property.GetValue(this));
            foreach (List<string> list in new[] { inputs, transitions, videoEffects, audioEffects })
                list.ForEach(line => report.AppendLine(line));
            return report.ToString();
        }

        public void Stop()
        {
            if (timer == null)
                return;
            timer.Dispose();
            timer = null;
            Raise(s => s.OnStop());
        }

        public void Pause() { if (timer != null) timer.Stop(); }
        public void Resume() { if (timer != null) timer.Start(); }
        public int Progress() => progress;

        public void Audio_Effects_Amplify(int Stream, int ID, int Volume, bool Separate) => Record(audioEffects, nameof(Audio_Effects_Amplify), Stream, ID, Volume, Separate);
        public void Audio_Effects_Fades(int Stream, int ID, int StartVolume, int StopVolume, bool Separate) => Record(audioEffects, nameof(Audio_Effects_Fades), Stream, ID, StartVolume, StopVolume, Separate);
        public void Audio_Effects_BandPass(int Stream, int ID, double CutoffHigh, double CutoffLow, bool Separate) => Record(audioEffects, nameof(Audio_Effects_BandPass), Stream, ID, CutoffHigh, CutoffLow, Separate);
        public void Audio_Effects_ChannelOrder(int Stream, int ID, int Order) => Record(audioEffects, nameof(Audio_Effects_ChannelOrder), Stream, ID, Order);
        public void Audio_Effects_Compressor(int Stream, int ID, double AttackTime, double DecayTime, double GainDB, double Ratio, double Threshold) => Record(audioEffects, nameof(Audio_Effects_Compressor), Stream, ID, AttackTime, DecayTime, GainDB, Ratio, Threshold);
        public int Audio_Effects_Count(int Stream) => default(int);
        public void Audio_Effects_DS_Chorus(int Stream, int ID, double Delay, double Depth, double Feedback, double Frequency, int Phase, bool Waveform_Triangle, double WetDryMix) => Record(audioEffects, nameof(Audio_Effects_DS_Chorus), Stream, ID, Delay, Depth, Feedback, Frequency, Phase, Waveform_Triangle, WetDryMix);
        public void Audio_Effects_DS_Compressor(int Stream, int ID, double Attack, double Gain, double PreDelay, double Ratio, double Release, double Threshold) => Record(audioEffects, nameof(Audio_Effects_DS_Compressor), Stream, ID, Attack, Gain, PreDelay, Ratio, Release, Threshold);
        public void Audio_Effects_DS_Distortion(int Stream, int ID, double Edge, double Gain, double PostEQBandwidth, double PostEQCenterFrequency, double PreLowpassCutoff) => Record(audioEffects, nameof(Audio_Effects_DS_Distortion), Stream, ID, Edge, Gain, PostEQBandwidth, PostEQCenterFrequency, PreLowpassCutoff);
        public void Audio_Effects_DS_Echo(int Stream, int ID, double Feedback, double LeftDelay, double RightDelay, double PanDelay, bool PanDelay_UseMax, double WetDryMix) => Record(audioEffects, nameof(Audio_Effects_DS_Echo), Stream, ID, Feedback, LeftDelay, RightDelay, PanDelay, PanDelay_UseMax, WetDryMix);
        public void Audio_Effects_DS_Flanger(int Stream, int ID, double Delay, double Depth, double Feedback, double Frequency, int Phase, bool Waveform_Triangle, double WetDryMix) => Record(audioEffects, nameof(Audio_Effects_DS_Flanger), Stream, ID, Delay, Depth, Feedback, Frequency, Phase, Waveform_Triangle, WetDryMix);
        public void Audio_Effects_DS_Gargle(int Stream, int ID, int RateHz, bool Waveform_Triangle) => Record(audioEffects, nameof(Audio_Effects_DS_Gargle), Stream, ID, RateHz, Waveform_Triangle);
        public void Audio_Effects_DS_ParamEQ(int Stream, int ID, double Bandwidth, double Center, double Gain) => Record(audioEffects, nameof(Audio_Effects_DS_ParamEQ), Stream, ID, Bandwidth, Center, Gain);
        public void Audio_Effects_DS_Reverb(int Stream, int ID, double DecayHFRatio, double DecayTime, double Density, double Diffusion, double HFReference, string Preset, int ReverbStream, int Quality, int Reflections, double ReflectionsDelay, int Reverb, double ReverbDelay, int Room, int RoomHF, double RoomRolloffFactor) => Record(audioEffects, nameof(Audio_Effects_DS_Reverb), Stream, ID, DecayHFRatio, DecayTime, Density, Diffusion, HFReference, Preset, ReverbStream, Quality, Reflections, ReflectionsDelay, Reverb, ReverbDelay, Room, RoomHF, RoomRolloffFactor);
        public void Audio_Effects_DS_WavesReverb(int Stream, int ID, double HighFreqRTRatio, double InGain, double ReverbMix, double ReverbTime) => Record(audioEffects, nameof(Audio_Effects_DS_WavesReverb), Stream, ID, HighFreqRTRatio, InGain, ReverbMix, ReverbTime);
        public void Audio_Effects_DynamicAmplify(int Stream, int ID, int AttackTime, int MaxAmplification, int ReleaseTime) => Record(audioEffects, nameof(Audio_Effects_DynamicAmplify), Stream, ID, AttackTime, MaxAmplification, ReleaseTime);
        public double Audio_Effects_DynamicAmplify_GetCurrentAmp(int Stream, int ID) => default(double);
        public void Audio_Effects_EchoDelay(int Stream, int ID, int DelayAmp, int Delay, bool Highpass, bool KillMain, int NumDelays) => Record(audioEffects, nameof(Audio_Effects_EchoDelay), Stream, ID, DelayAmp, Delay, Highpass, KillMain, NumDelays);
        public void Audio_Effects_Enable(int Stream, int ID, bool Enable) => Record(audioEffects, nameof(Audio_Effects_Enable), Stream, ID, Enable);
        public int Audio_Effects_Equalizer_Band_Get(int Stream, int ID, int Index) => default(int);
        public void Audio_Effects_Equalizer_Band_Set(int Stream, int ID, int Index, int Value) => Record(audioEffects, nameof(Audio_Effects_Equalizer_Band_Set), Stream, ID, Index, Value);
        public void Audio_Effects_Equalizer_Preset_Set(int Stream, int ID, string name) => Record(audioEffects, nameof(Audio_Effects_Equalizer_Preset_Set), Stream, ID, name);
        public void Audio_Effects_Flanger(int Stream, int ID, double Delay, double Frequency, bool PhaseInvert, bool Separate) => Record(audioEffects, nameof(Audio_Effects_Flanger), Stream, ID, Delay, Frequency, PhaseInvert, Separate);
        public void Audio_Effects_HighPass(int Stream, int ID, int Cutoff, bool Separate) => Record(audioEffects, nameof(Audio_Effects_HighPass), Stream, ID, Cutoff, Separate);
        public void Audio_Effects_LowPass(int Stream, int ID, int Cutoff, bool Separate) => Record(audioEffects, nameof(Audio_Effects_LowPass), Stream, ID, Cutoff, Separate);
        public void Audio_Effects_Notch(int Stream, int ID, int Cutoff, bool Separate) => Record(audioEffects, nameof(Audio_Effects_Notch), Stream, ID, Cutoff, Separate);
        public void Audio_Effects_ParametricEQ(int Stream, int ID, double Frequency, double Gain, double Q, bool Separate) => Record(audioEffects, nameof(Audio_Effects_ParametricEQ), Stream, ID, Frequency, Gain, Q, Separate);
        public void Audio_Effects_PhaseInvert(int Stream, int ID, bool Invert, bool Separate) => Record(audioEffects, nameof(Audio_Effects_PhaseInvert), Stream, ID, Invert, Separate);
        public void Audio_Effects_Phaser(int Stream, int ID, int Depth, int DryWetRatio, int Feedback, double Frequency, bool Separate, int Stages, double StartPhase) => Record(audioEffects, nameof(Audio_Effects_Phaser), Stream, ID, Depth, DryWetRatio, Feedback, Frequency, Separate, Stages, StartPhase);
        public void Audio_Effects_PitchShift(int Stream, int ID, int Pitch) => Record(audioEffects, nameof(Audio_Effects_PitchShift), Stream, ID, Pitch);
        public void Audio_Effects_SetCurrentChannel(int Stream, int ID, int Channel) => Record(audioEffects, nameof(Audio_Effects_SetCurrentChannel), Stream, ID, Channel);
        public void Audio_Effects_Sound3D(int Stream, int ID, int Volume) => Record(audioEffects, nameof(Audio_Effects_Sound3D), Stream, ID, Volume);
        public void Audio_Effects_Tempo(int Stream, int ID, int Tempo) => Record(audioEffects, nameof(Audio_Effects_Tempo), Stream, ID, Tempo);
        public void Audio_Effects_TrebleEnhancer(int Stream, int ID, int Frequency, bool Separate, int Volume) => Record(audioEffects, nameof(Audio_Effects_TrebleEnhancer), Stream, ID, Frequency, Separate, Volume);
        public void Audio_Effects_TrueBass(int Stream, int ID, int Frequency, bool Separate, int Volume) => Record(audioEffects, nameof(Audio_Effects_TrueBass), Stream, ID, Frequency, Separate, Volume);
        public void Audio_Fades_Add(int Stream, int StartTime, int StopTime, int StartValue, int StopValue) { }
        public void Audio_Fades_Clear() { }
        public void Audio_Preview_SetVolume(int Volume) { }
        public void Background_Image_Clear() { }
        public bool Background_Image_Set_FromFile(string Filename) => default(bool);
        public void DirectShow_Filters_EventWatcher_Add(string name) { }
        public void DirectShow_Filters_EventWatcher_Clear() { }
        public void DirectShow_Filters_ProblemFilters_Fill() { }
        public int DirectShow_Filters_ProblemFilters_GetCount() => default(int);
        public string DirectShow_Filters_ProblemFilters_GetItem(int Index) => default(string);
        public int DirectShow_Filter_Merit_Get(string name) => default(int);
        public bool DirectShow_Filter_Merit_Set(string name, int Merit) => default(bool);
        public int Duration() => default(int);
        public bool Filter_Exists_FLV_Output() => default(bool);
        public bool Filter_Exists_Matroska_Muxer() => default(bool);
        public bool Filter_Exists_OGG_Muxer() => default(bool);
        public bool Filter_Exists_Vorbis_Encoder() => default(bool);
        public bool Filter_Supported_EVR() => default(bool);
        public bool Filter_Supported_VMR9() => default(bool);
        public void Get_File_Length(string Filename, ref int Video, ref int Audio1, ref int Audio2, ref int Audio3, ref int Audio4, ref int Audio5) { }
        public void Input_Add_Audio_File(string Filename, string ConnectedVideoFile) => Record(inputs, nameof(Input_Add_Audio_File), Filename, ConnectedVideoFile);
        public void Input_Add_Audio_File_Ext(string Filename, int FileBeginTime, int FileEndTime, int TimelineInsertTime, string ConnectedVideoFile, int SourceStream, int TargetStream, double rate) => Record(inputs, nameof(Input_Add_Audio_File_Ext), Filename, FileBeginTime, FileEndTime, TimelineInsertTime, ConnectedVideoFile, SourceStream, TargetStream, rate);
        public void Input_Add_Video_File(string Filename) => Record(inputs, nameof(Input_Add_Video_File), Filename);
        public void Input_Add_Video_Fake(int Duration, int TimelineInsertTime, int VideoWidth, int VideoHeight) => Record(inputs, nameof(Input_Add_Video_Fake), Duration, TimelineInsertTime, VideoWidth, VideoHeight);
        public void LoadTrustedFilters() { }
        public void MotionDetection_Update() { }
        public void Video_Transition_Add_PIP(int StartTime, int StopTime, int Left, int Top, int Width, int Height) => Record(transitions, nameof(Video_Transition_Add_PIP), StartTime, StopTime, Left, Top, Width, Height);
        public int Position_Get() => default(int);
        public void Position_Set(int Position) { }
        public void RefreshLists(bool Codecs, bool Filters) { }
        public void Screen_Update() { }
        public void SetLicenseKey(string LicenseKey) { }
        public void Test() { }
        public void Video_Effects_Deinterlace_Blend(int ID, int StartTime, int StopTime, bool Enabled, int Threshold1, int Threshold2, double Constants1, double Constants2) => Record(videoEffects, nameof(Video_Effects_Deinterlace_Blend), ID, StartTime, StopTime, Enabled, Threshold1, Threshold2, Constants1, Constants2);
        public void Video_Effects_Deinterlace_CAVT(int ID, int StartTime, int StopTime, bool Enabled, int Threshold) => Record(videoEffects, nameof(Video_Effects_Deinterlace_CAVT), ID, StartTime, StopTime, Enabled, Threshold);
        public void Video_Effects_Deinterlace_Triangle(int ID, int StartTime, int StopTime, bool Enabled, int Weight) => Record(videoEffects, nameof(Video_Effects_Deinterlace_Triangle), ID, StartTime, StopTime, Enabled, Weight);
        public void Video_Effects_Denoise_Adaptive(int ID, int StartTime, int StopTime, bool Enabled, int Threshold, int BlurMode) => Record(videoEffects, nameof(Video_Effects_Denoise_Adaptive), ID, StartTime, StopTime, Enabled, Threshold, BlurMode);
        public void Video_Effects_Denoise_CAST(int ID, int StartTime, int StopTime, bool Enabled) => Record(videoEffects, nameof(Video_Effects_Denoise_CAST), ID, StartTime, StopTime, Enabled);
        public void Video_Effects_Denoise_CAST_Params(int ID, int TemporalDifferenceThreshold, int NumberOfMotionPixelsThreshold, int StrongEdgeThreshold, int BlockWidth, int BlockHeight, int EdgePixelWeight, int NonEdgePixelWeight, int GaussianThresholdY, int GaussianThresholdUV, int HistoryWeight) => Record(videoEffects, nameof(Video_Effects_Denoise_CAST_Params), ID, TemporalDifferenceThreshold, NumberOfMotionPixelsThreshold, StrongEdgeThreshold, BlockWidth, BlockHeight, EdgePixelWeight, NonEdgePixelWeight, GaussianThresholdY, GaussianThresholdUV, HistoryWeight);
        public void Video_Effects_Denoise_Mosquito(int ID, int StartTime, int StopTime, bool Enabled) => Record(videoEffects, nameof(Video_Effects_Denoise_Mosquito), ID, StartTime, StopTime, Enabled);
        public void Video_Effects_Pan(int ID, int StartTime, int StopTime, bool Enabled, int StartX, int StartY, int StartWidth, int StartHeight, int StopX, int StopY, int StopWidth, int StopHeight) => Record(videoEffects, nameof(Video_Effects_Pan), ID, StartTime, StopTime, Enabled, StartX, StartY, StartWidth, StartHeight, StopX, StopY, StopWidth, StopHeight);
        public void Video_Effects_Picture_Logo(string sFilename, int ID, int StartTime, int StopTime, bool Enabled, int x, int y) => Record(videoEffects, nameof(Video_Effects_Picture_Logo), sFilename, ID, StartTime, StopTime, Enabled, x, y);
        public void Video_Effects_Picture_Logo_Ex(string sFilename, int ID, int StartTime, int StopTime, bool Enabled, int x, int y, uint hBmp, int TranspLevel, uint ColorKey, bool UseColorKey) => Record(videoEffects, nameof(Video_Effects_Picture_Logo_Ex), sFilename, ID, StartTime, StopTime, Enabled, x, y, hBmp, TranspLevel, ColorKey, UseColorKey);
        public void Video_Effects_Picture_Logo_ExI(string sFilename, int ID, int StartTime, int StopTime, bool Enabled, int x, int y, int hBmp, int TranspLevel, uint ColorKey, bool UseColorKey) => Record(videoEffects, nameof(Video_Effects_Picture_Logo_ExI), sFilename, ID, StartTime, StopTime, Enabled, x, y, hBmp, TranspLevel, ColorKey, UseColorKey);
        public void Video_Effects_Remove(int ID) => Record(videoEffects, nameof(Video_Effects_Remove), ID);
        public void Video_Effects_Text_Logo(int ID, int StartTime, int StopTime, bool Enabled, string text, int x, int y, bool TransparentBG, string Font_Name, int Font_Height, int Font_Width, bool Font_Bold, bool Font_Italic, bool Font_Underline, bool Font_Strike_Out, uint Font_Color, uint BG_Color) => Record(videoEffects, nameof(Video_Effects_Text_Logo), ID, StartTime, StopTime, Enabled, text, x, y, TransparentBG, Font_Name, Font_Height, Font_Width, Font_Bold, Font_Italic, Font_Underline, Font_Strike_Out, Font_Color, BG_Color);
        public void Video_Effects_Text_Logo_Plus(int ID, int StartTime, int StopTime, bool Enabled, string text, int x, int y, string Font_Name, int Font_Size, bool Bold, bool Italic, bool Underline, bool Strike_Out, int Font_Color) => Record(videoEffects, nameof(Video_Effects_Text_Logo_Plus), ID, StartTime, StopTime, Enabled, text, x, y, Font_Name, Font_Size, Bold, Italic, Underline, Strike_Out, Font_Color);
        public void Video_Effects_Text_Logo_Plus_Params_Rect(int ID, bool Rect_Enabled, int Rect_Width, int Rect_Height) => Record(videoEffects, nameof(Video_Effects_Text_Logo_Plus_Params_Rect), ID, Rect_Enabled, Rect_Width, Rect_Height);
        public void Video_Effects_Text_Logo_Plus_Params_Transparency(int ID, int Transparency) => Record(videoEffects, nameof(Video_Effects_Text_Logo_Plus_Params_Transparency), ID, Transparency);
        public void Video_Effects_Text_Logo_Plus_Params_DateTimeMode(int ID, bool enabled_, string mask) => Record(videoEffects, nameof(Video_Effects_Text_Logo_Plus_Params_DateTimeMode), ID, enabled_, mask);
        public void Video_Effects_Text_Logo_Plus_Params_Update(int ID, bool Enabled) => Record(videoEffects, nameof(Video_Effects_Text_Logo_Plus_Params_Update), ID, Enabled);
        public void Video_Effects_Zoom(int ID, int StartTime, int StopTime, bool Enabled, double ZoomX, double ZoomY, int ShiftX, int ShiftY) => Record(videoEffects, nameof(Video_Effects_Zoom), ID, StartTime, StopTime, Enabled, ZoomX, ZoomY, ShiftX, ShiftY);
        public bool Video_Filters_Add(string name) => default(bool);
        public void Video_Filters_Clear() { }
        public bool Video_Filters_Delete(string name) => default(bool);
        public void Video_Transition_Add(int StartTime, int StopTime, int ID) => Record(transitions, nameof(Video_Transition_Add), StartTime, StopTime, ID);
        public void Video_Transition_Add_Ext(int StartTime, int StopTime, int ID, int BorderColor, int BorderSoftness, int BorderWidth, int OffsetX, int OffsetY, int ReplicateX, int ReplicateY, int ScaleX, int ScaleY) => Record(transitions, nameof(Video_Transition_Add_Ext), StartTime, StopTime, ID, BorderColor, BorderSoftness, BorderWidth, OffsetX, OffsetY, ReplicateX, ReplicateY, ScaleX, ScaleY);
        public void Video_Transition_Add_FadeIn(int StartTime, int StopTime, uint Color, int StartPerc, int StopPerc) => Record(transitions, nameof(Video_Transition_Add_FadeIn), StartTime, StopTime, Color, StartPerc, StopPerc);
        public void Video_Transition_Add_FadeOut(int StartTime, int StopTime, uint Color, int StartPerc, int StopPerc) => Record(transitions, nameof(Video_Transition_Add_FadeOut), StartTime, StopTime, Color, StartPerc, StopPerc);
        public void Video_Transition_Add_PIP_Ext(int StartTime, int StopTime, int Left, int Top, int Width, int Height, int SrcLeft, int SrcTop, int SrcWidth, int SrcHeight) => Record(transitions, nameof(Video_Transition_Add_PIP_Ext), StartTime, StopTime, Left, Top, Width, Height, SrcLeft, SrcTop, SrcWidth, SrcHeight);
        public void WMV_Custom_Profile_Save_To_File(string Filename) { }
        public int DrawTextBiDiModeFlagsReadingOnly() => default(int);
        public void InitiateAction() { }
        public bool IsRightToLeft() => default(bool);
        public bool UseRightToLeftReading() => default(bool);
        public bool UseRightToLeftScrollBar() => default(bool);
        public void SetSubComponent(bool IsSubComponent) { }
        public bool Enabled { get; set; }
        public TxVFChromaColor ChromaKey_Color { get; set; }
        public int ChromaKey_ContrastHigh { get; set; }
        public int ChromaKey_ContrastLow { get; set; }
        public bool ChromaKey_Enabled { get; set; }
        public string ChromaKey_ImageFilename { get; set; }
        public string Custom_Output_Audio_Codec { get; set; }
        public bool Custom_Output_Audio_Codec_Use_Filters_Category { get; set; }
        public bool Custom_Output_Mux_Filter_Is_Encoder { get; set; }
        public string Custom_Output_Mux_Filter_Name { get; set; }
        public string Custom_Output_Special_FileWriter_Filter_Name { get; set; }
        public bool Custom_Output_Special_FileWriter_Needed { get; set; }
        public string Custom_Output_Video_Codec { get; set; }
        public bool Custom_Output_Video_Codec_Use_Filters_Category { get; set; }
        public string Debug_Dir { get; set; }
        public bool Debug_Mode { get; set; }
        public int DV_Audio_Channels { get; set; }
        public int DV_Audio_SampleRate { get; set; }
        public bool DV_Type2 { get; set; }
        public TxVFDVVideoFormat DV_Video_Format { get; set; }
        public string Encryption_Password { get; set; }
        public int FFMPEG_AspectRatioH { get; set; }
        public int FFMPEG_AspectRatioW { get; set; }
        public int FFMPEG_AudioBitrate { get; set; }
        public int FFMPEG_AudioChannels { get; set; }
        public int FFMPEG_AudioSampleRate { get; set; }
        public bool FFMPEG_Interlace { get; set; }
        public TxVFFFMPEGOutputFormat FFMPEG_OutputFormat { get; set; }
        public TxVFFFMPEGTVSystem FFMPEG_TVSystem { get; set; }
        public int FFMPEG_VideoBitrate { get; set; }
        public int FFMPEG_VideoBufferSize { get; set; }
        public int FFMPEG_VideoHeight { get; set; }
        public int FFMPEG_VideoMaxBitrate { get; set; }
        public int FFMPEG_VideoMinBitrate { get; set; }
        public int FFMPEG_VideoWidth { get; set; }
        public TxVFMode Mode { get; set; }
        public bool MotionDetection_Compare_Blue { get; set; }
        public bool MotionDetection_Compare_Green { get; set; }
        public bool MotionDetection_Compare_Greyscale { get; set; }
        public bool MotionDetection_Compare_Red { get; set; }
        public bool MotionDetection_DropFrames_Enabled { get; set; }
        public int MotionDetection_DropFrames_Threshold { get; set; }
        public bool MotionDetection_Enabled { get; set; }
        public int MotionDetection_FrameInterval { get; set; }
        public int MotionDetection_Highlight_Color { get; set; }
        public bool MotionDetection_Highlight_Enabled { get; set; }
        public int MotionDetection_Highlight_Threshold { get; set; }
        public int MotionDetection_Matrix_Height { get; set; }
        public int MotionDetection_Matrix_Width { get; set; }
        public int MP4_Audio_AAC_Bitrate { get; set; }
        public TxVFAACObject MP4_Audio_AAC_Object { get; set; }
        public TxVFAACOutput MP4_Audio_AAC_Output { get; set; }
        public TxVFAACVersion MP4_Audio_AAC_Version { get; set; }
        public int MP4_Video_Bitrate { get; set; }
        public bool MP4_Video_BitrateAuto { get; set; }
        public bool MP4_Video_GOP { get; set; }
        public int MP4_Video_IDR_Period { get; set; }
        public TxVFH264Level MP4_Video_Level { get; set; }
        public TxVFH264MBEncoding MP4_Video_MBEncoding { get; set; }
        public TxVFH264PictureType MP4_Video_PictureType { get; set; }
        public TxVFH264Profile MP4_Video_Profile { get; set; }
        public int MP4_Video_P_Period { get; set; }
        public TxVFH264RateControl MP4_Video_RateControl { get; set; }
        public TxVFH264TimeType MP4_Video_Sequential_Timing { get; set; }
        public TxVFH264TargetUsage MP4_Video_Target_Usage { get; set; }
        public string Output_Filename { get; set; }
        public TxVFOutputFormat Output_Format { get; set; }
        public bool Screen_Aspect_Ratio_Override { get; set; }
        public int Screen_Aspect_Ratio_X { get; set; }
        public int Screen_Aspect_Ratio_Y { get; set; }
        public bool Screen_Flip_Horizontal { get; set; }
        public bool Screen_Flip_Vertical { get; set; }
        public string WMV_Custom_Profile_Language { get; set; }
        public string WMV_Custom_Profile_Name { get; set; }
        public int WMV_Custom_Video_Bitrate { get; set; }
        public int WMV_Custom_Video_Buffer_Size { get; set; }
        public bool WMV_Custom_Video_Buffer_UseDefault { get; set; }
        public string WMV_Custom_Video_Codec { get; set; }
        public double WMV_Custom_Video_FrameRate { get; set; }
        public int WMV_Custom_Video_Height { get; set; }
        public byte WMV_Custom_Video_KeyFrameInterval { get; set; }
        public TxVFWMVStreamMode WMV_Custom_Video_Mode { get; set; }
        public int WMV_Custom_Video_PeakBitRate { get; set; }
        public byte WMV_Custom_Video_PeakBufferSizeSeconds { get; set; }
        public byte WMV_Custom_Video_Quality { get; set; }
        public bool WMV_Custom_Video_SizeSameAsInput { get; set; }
        public byte WMV_Custom_Video_Smoothness { get; set; }
        public bool WMV_Custom_Video_StreamPresent { get; set; }
        public TxVFTVSystem WMV_Custom_Video_TVSystem { get; set; }
        public int WMV_Custom_Video_Width { get; set; }
        public string WMV_External_Profile_File_Name { get; set; }
        public string WMV_Internal_Profile_Name { get; set; }
        public TxVFWMVMode WMV_Mode { get; set; }
        public string WMV_V8_Profile_Name { get; set; }
        public bool ParentBackground { get; set; }
        public bool DoubleBuffered { get; set; }
        public bool AlignDisabled { get; }
        public int VisibleDockClientCount { get; }
        public bool Visible { get; set; }
        public void Video_Effects_Text_Logo_Plus_Params_Effect(int ID, TxVFTextEffectMode Mode, int InnerColor, int OuterColor, int InnerSize, int OuterSize) => Record(videoEffects, nameof(Video_Effects_Text_Logo_Plus_Params_Effect), ID, Mode, InnerColor, OuterColor, InnerSize, OuterSize);
        public void Video_Effects_Text_Logo_Plus_Params_Gradient(int ID, bool Gradient_Enabled, TxVFTextGradientMode Mode, int Color1, int Color2) => Record(videoEffects, nameof(Video_Effects_Text_Logo_Plus_Params_Gradient), ID, Gradient_Enabled, Mode, Color1, Color2);
        public void Video_Effects_Text_Logo_Plus_Params_Rotate(int ID, TxVFTextRotationMode RotationMode, TxVFTextFlipMode FlipMode) => Record(videoEffects, nameof(Video_Effects_Text_Logo_Plus_Params_Rotate), ID, RotationMode, FlipMode);
        public void Video_Effects_Text_Logo_Plus_Params_Shape(int ID, bool Shape_Enabled, TxVFTextShapeType Type_, int X, int Y, int Width, int Height, int Color) => Record(videoEffects, nameof(Video_Effects_Text_Logo_Plus_Params_Shape), ID, Shape_Enabled, Type_, X, Y, Width, Height, Color);
        public void Video_Effects_Text_Logo_Plus_Params_Text(int ID, bool BG_Transparent, int BG_Color, bool Vertical, bool RightToLeft, TxVFTextAlign Align, TxVFTextAntialiasingMode Antialiasing, TxVFTextDrawMode DrawMode) => Record(videoEffects, nameof(Video_Effects_Text_Logo_Plus_Params_Text), ID, BG_Transparent, BG_Color, Vertical, RightToLeft, Align, Antialiasing, DrawMode);
        public void Video_Effect_Ex(int ID, int StartTime, int StopTime, bool Enabled, TxVFEffectType Effect, double Amount, string Additional_params) => Record(videoEffects, nameof(Video_Effect_Ex), ID, StartTime, StopTime, Enabled, Effect, Amount, Additional_params);
        public void Input_Add_Image_File(string Filename, int Duration, int TimelineInsertTime, TxVFVideoStretchMode StretchMode) => Record(inputs, nameof(Input_Add_Image_File), Filename, Duration, TimelineInsertTime, StretchMode);
        public void Input_Add_Video_File_Ext(string Filename, int FileBeginTime, int FileEndTime, int TimelineInsertTime, TxVFVideoStretchMode StretchMode, double Rate) => Record(inputs, nameof(Input_Add_Video_File_Ext), Filename, FileBeginTime, FileEndTime, TimelineInsertTime, StretchMode, Rate);
        public bool IsFilePlayable(string Filename, ref TxVFFilePlayError ErrorCode, ref string ErrorText) => default(bool);
        public void Audio_Effects_PitchScale(int Stream, int ID, TxVFFFTSize FFTSize, int Pitch, int Quality, bool Separate) => Record(audioEffects, nameof(Audio_Effects_PitchScale), Stream, ID, FFTSize, Pitch, Quality, Separate);
        public void Audio_Effects_Add(int Stream, TxVFAudioEffectType Type_, bool Enabled, int StartTime, int StopTime) => Record(audioEffects, nameof(Audio_Effects_Add), Stream, Type_, Enabled, StartTime, StopTime);
        public void Audio_Effects_Equalizer(int Stream, int ID, TxVFFFTSize FFTSize, bool Separate) => Record(audioEffects, nameof(Audio_Effects_Equalizer), Stream, ID, FFTSize, Separate);
        public int Audio_Codec_BPS { get; set; }
        public int Audio_Codec_Channels { get; set; }
        public int Audio_Codec_SampleRate { get; set; }
        public string Audio_Codec_Name { get; set; }
        public string Video_Codec_Name { get; set; }
        public bool Audio_Effects_Enabled { get; set; }
        public bool Video_Effects_Enabled { get; set; }
        public bool Audio_Preview_Enabled { get; set; }
        public bool Screen_Stretch { get; set; }
        public int Audio_LAME_CBR_Bitrate { get; set; }
        public int Audio_LAME_Encoding_Quality { get; set; }
        public int Audio_LAME_Sample_Rate { get; set; }
        public int Audio_LAME_VBR_Max_Bitrate { get; set; }
        public int Audio_LAME_VBR_Min_Bitrate { get; set; }
        public int Audio_LAME_VBR_Quality { get; set; }
        public bool Audio_LAME_CRC_Protected { get; set; }
        public bool Audio_LAME_Copyright { get; set; }
        public bool Audio_LAME_Disable_Short_Blocks { get; set; }
        public bool Audio_LAME_Enable_Xing_VBR_Tag { get; set; }
        public bool Audio_LAME_Force_Mono { get; set; }
        public bool Audio_LAME_Keep_All_Frequencies { get; set; }
        public bool Audio_LAME_Mode_Fixed { get; set; }
        public bool Audio_LAME_Original { get; set; }
        public bool Audio_LAME_Strict_ISO_Compilance { get; set; }
        public bool Audio_LAME_Strictly_Enforce_VBR_Min_Bitrate { get; set; }
        public bool Audio_LAME_UseInAVI { get; set; }
        public bool Audio_LAME_VBR_Mode { get; set; }
        public bool Audio_LAME_Voice_Encoding_Mode { get; set; }
        public TxVFLameChannelsMode Audio_LAME_Channels_Mode { get; set; }
        public int Audio_OggVorbis_AvgBitRate { get; set; }
        public int Audio_OggVorbis_MaxBitRate { get; set; }
        public int Audio_OggVorbis_MinBitRate { get; set; }
        public double Audio_OggVorbis_Quality { get; set; }
        public TxVFVorbisMode Audio_OggVorbis_Mode { get; set; }
        public TxVFVorbisMode WebM_Audio_Mode { get; set; }
        public int WebM_Audio_AvgBitRate { get; set; }
        public int WebM_Audio_MaxBitRate { get; set; }
        public int WebM_Audio_MinBitRate { get; set; }
        public int WebM_Audio_Quality { get; set; }
        public double Video_FrameRate { get; set; }
        public TxVFVideoRenderer Video_Renderer { get; set; }
        public string Video_Renderer_Deinterlace_Mode { get; set; }
        public bool Video_Renderer_Deinterlace_UseDefault { get; set; }
        public bool Video_Resize { get; set; }
        public int Video_Resize_Height { get; set; }
        public int Video_Resize_Width { get; set; }
        public string WMV_Custom_Audio_Codec { get; set; }
        public string WMV_Custom_Audio_Format { get; set; }
        public TxVFWMVStreamMode WMV_Custom_Audio_Mode { get; set; }
        public int WMV_Custom_Audio_PeakBitrate { get; set; }
        public bool WMV_Custom_Audio_StreamPresent { get; set; }
    }
}
