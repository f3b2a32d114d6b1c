/*
 * Declares the managed view of the component's main COM interface, which a caller uses to add
 * inputs, set effects, transitions and encoder and output settings, and run processing. A
 * ComImport interface with no InterfaceType attribute is treated as dual. Early-bound calls go
 * through vtable slots taken from declaration order, and late-bound callers use each member's
 * DispId. Strings cross as BSTRs and the enum types cross as 32-bit ints. No member uses
 * PreserveSig, so a failing HRESULT from the component arrives as a managed exception, not as a
 * return value.
 */
namespace TordaRa {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The runtime binds this interface to the component by the IID in the Guid attribute, so that
    /// IID must not change. The type-library flags value 4160 is FDual (0x40) plus FDispatchable
    /// (0x1000). The interface therefore carries both a vtable and dispatch IDs.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("D979D3B1-5966-4F6F-B796-0B4C9AE06303")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4160)))]
    public interface IVFVideoEditX {
        
        /// <summary>
        /// Pairs with Audio_Codecs_GetItem: the count bounds the index loop. Listing every name
        /// takes Count + 1 calls into the component, so 5 codecs take 6 round trips.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(201)]
        int Audio_Codecs_GetCount();
        
        /// <summary>
        /// The returned BSTR is copied into a managed string and the native copy is freed by the
        /// marshaller, so the caller has nothing to release. The same applies to every BStr return
        /// in this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(202)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Audio_Codecs_GetItem([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// In COM interop, bool parameters marshal as VARIANT_BOOL by default: true is -1 and false
        /// is 0. The same applies to every bool parameter and return in this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(206)]
        void Audio_Effects_Amplify([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int Volume, [System.Runtime.InteropServices.InAttribute()] bool Separate);
        
        /// <summary>
        /// Declaration order sets the vtable slot for early-bound calls. If this method moves away
        /// from its place between Audio_Effects_Amplify and Audio_Effects_BandPass, every later
        /// slot shifts, even though its DispId stays 207.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(207)]
        void Audio_Effects_Fades([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int StartVolume, [System.Runtime.InteropServices.InAttribute()] int StopVolume, [System.Runtime.InteropServices.InAttribute()] bool Separate);
        
        /// <summary>
        /// CutoffHigh comes before CutoffLow. Both are doubles, so passing them in the wrong order
        /// still compiles; naming the arguments at the call site guards against a swap.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(208)]
        void Audio_Effects_BandPass([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] double CutoffHigh, [System.Runtime.InteropServices.InAttribute()] double CutoffLow, [System.Runtime.InteropServices.InAttribute()] bool Separate);
        
        [System.Runtime.InteropServices.DispIdAttribute(209)]
        void Audio_Effects_ChannelOrder([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int Order);
        
        /// <summary>
        /// Takes only Stream. The effect setters around it also take an ID.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(210)]
        void Audio_Effects_Clear([System.Runtime.InteropServices.InAttribute()] int Stream);
        
        /// <summary>
        /// All five tuning values cross as 8-byte doubles, while Stream and ID cross as 32-bit
        /// ints.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(211)]
        void Audio_Effects_Compressor([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] double AttackTime, [System.Runtime.InteropServices.InAttribute()] double DecayTime, [System.Runtime.InteropServices.InAttribute()] double GainDB, [System.Runtime.InteropServices.InAttribute()] double Ratio, [System.Runtime.InteropServices.InAttribute()] double Threshold);
        
        /// <summary>
        /// Because PreserveSig is absent, the native method carries this count as a final out
        /// parameter plus an HRESULT. The marshaller turns the out parameter into this return value
        /// and throws if the HRESULT reports failure.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(212)]
        int Audio_Effects_Count([System.Runtime.InteropServices.InAttribute()] int Stream);
        
        /// <summary>
        /// Phase is an int and Waveform_Triangle a bool, placed among the doubles. Arguments are
        /// positional on both the vtable and the dispatch path, so their order must match the
        /// declaration exactly.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(213)]
        void Audio_Effects_DS_Chorus([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] double Delay, [System.Runtime.InteropServices.InAttribute()] double Depth, [System.Runtime.InteropServices.InAttribute()] double Feedback, [System.Runtime.InteropServices.InAttribute()] double Frequency, [System.Runtime.InteropServices.InAttribute()] int Phase, [System.Runtime.InteropServices.InAttribute()] bool Waveform_Triangle, [System.Runtime.InteropServices.InAttribute()] double WetDryMix);
        
        /// <summary>
        /// Shares the word Compressor with Audio_Effects_Compressor but has its own DispId, 214,
        /// and its own list of six doubles, so the two calls cannot stand in for each other.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(214)]
        void Audio_Effects_DS_Compressor([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] double Attack, [System.Runtime.InteropServices.InAttribute()] double Gain, [System.Runtime.InteropServices.InAttribute()] double PreDelay, [System.Runtime.InteropServices.InAttribute()] double Ratio, [System.Runtime.InteropServices.InAttribute()] double Release, [System.Runtime.InteropServices.InAttribute()] double Threshold);
        
        /// <summary>
        /// Five doubles follow ID, in the order Edge, Gain, PostEQBandwidth, PostEQCenterFrequency,
        /// PreLowpassCutoff. All have the same type, so a swapped pair compiles without warning.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(215)]
        void Audio_Effects_DS_Distortion([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] double Edge, [System.Runtime.InteropServices.InAttribute()] double Gain, [System.Runtime.InteropServices.InAttribute()] double PostEQBandwidth, [System.Runtime.InteropServices.InAttribute()] double PostEQCenterFrequency, [System.Runtime.InteropServices.InAttribute()] double PreLowpassCutoff);
        
        [System.Runtime.InteropServices.DispIdAttribute(216)]
        void Audio_Effects_DS_Echo([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] double Feedback, [System.Runtime.InteropServices.InAttribute()] double LeftDelay, [System.Runtime.InteropServices.InAttribute()] double RightDelay, [System.Runtime.InteropServices.InAttribute()] double PanDelay, [System.Runtime.InteropServices.InAttribute()] bool PanDelay_UseMax, [System.Runtime.InteropServices.InAttribute()] double WetDryMix);
        
        /// <summary>
        /// Takes the same nine parameters in the same order as Audio_Effects_DS_Chorus, so one set
        /// of argument values fits both calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(217)]
        void Audio_Effects_DS_Flanger([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] double Delay, [System.Runtime.InteropServices.InAttribute()] double Depth, [System.Runtime.InteropServices.InAttribute()] double Feedback, [System.Runtime.InteropServices.InAttribute()] double Frequency, [System.Runtime.InteropServices.InAttribute()] int Phase, [System.Runtime.InteropServices.InAttribute()] bool Waveform_Triangle, [System.Runtime.InteropServices.InAttribute()] double WetDryMix);
        
        /// <summary>
        /// RateHz is an int here, while the chorus and flanger calls take their Frequency as a
        /// double. A double value must be cast explicitly before it is passed.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(218)]
        void Audio_Effects_DS_Gargle([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int RateHz, [System.Runtime.InteropServices.InAttribute()] bool Waveform_Triangle);
        
        /// <summary>
        /// Bandwidth, Center and Gain are doubles. Audio_Effects_ParametricEQ instead takes
        /// Frequency, Gain and Q and adds a Separate flag.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(219)]
        void Audio_Effects_DS_ParamEQ([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] double Bandwidth, [System.Runtime.InteropServices.InAttribute()] double Center, [System.Runtime.InteropServices.InAttribute()] double Gain);
        
        /// <summary>
        /// Preset crosses as a BSTR. The interop marshaller allocates it for the call and frees it
        /// afterwards, and the same holds for every BStr input in this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(220)]
        void Audio_Effects_DS_Reverb([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] double DecayHFRatio, [System.Runtime.InteropServices.InAttribute()] double DecayTime, [System.Runtime.InteropServices.InAttribute()] double Density, [System.Runtime.InteropServices.InAttribute()] double Diffusion, [System.Runtime.InteropServices.InAttribute()] double HFReference, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Preset, [System.Runtime.InteropServices.InAttribute()] int ReverbStream, [System.Runtime.InteropServices.InAttribute()] int Quality, [System.Runtime.InteropServices.InAttribute()] int Reflections, [System.Runtime.InteropServices.InAttribute()] double ReflectionsDelay, [System.Runtime.InteropServices.InAttribute()] int Reverb, [System.Runtime.InteropServices.InAttribute()] double ReverbDelay, [System.Runtime.InteropServices.InAttribute()] int Room, [System.Runtime.InteropServices.InAttribute()] int RoomHF, [System.Runtime.InteropServices.InAttribute()] double RoomRolloffFactor);
        
        /// <summary>
        /// Four doubles follow Stream and ID, with no BSTR argument, unlike
        /// Audio_Effects_DS_Reverb.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(221)]
        void Audio_Effects_DS_WavesReverb([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] double HighFreqRTRatio, [System.Runtime.InteropServices.InAttribute()] double InGain, [System.Runtime.InteropServices.InAttribute()] double ReverbMix, [System.Runtime.InteropServices.InAttribute()] double ReverbTime);
        
        /// <summary>
        /// Its three settings are ints, while Audio_Effects_DynamicAmplify_GetCurrentAmp returns a
        /// double for the same Stream and ID pair.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(222)]
        void Audio_Effects_DynamicAmplify([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int AttackTime, [System.Runtime.InteropServices.InAttribute()] int MaxAmplification, [System.Runtime.InteropServices.InAttribute()] int ReleaseTime);
        
        /// <summary>
        /// Reads a current value, so each call is a separate round trip: polling it N times costs N
        /// calls into the component.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(223)]
        double Audio_Effects_DynamicAmplify_GetCurrentAmp([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID);
        
        /// <summary>
        /// Highpass and KillMain are adjacent bools, and DelayAmp, Delay and NumDelays are ints.
        /// Swapping either pair still compiles, so naming the arguments at the call site guards
        /// against a silent mix-up.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(224)]
        void Audio_Effects_EchoDelay([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int DelayAmp, [System.Runtime.InteropServices.InAttribute()] int Delay, [System.Runtime.InteropServices.InAttribute()] bool Highpass, [System.Runtime.InteropServices.InAttribute()] bool KillMain, [System.Runtime.InteropServices.InAttribute()] int NumDelays);
        
        /// <summary>
        /// Switches one effect, chosen by Stream and ID. The separate bool property
        /// Audio_Effects_Enabled, at DispId 705, takes neither a Stream nor an ID.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(225)]
        void Audio_Effects_Enable([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] bool Enable);
        
        /// <summary>
        /// Index picks a band within the effect named by Stream and ID.
        /// Audio_Effects_Equalizer_Band_Set takes the same three keys plus Value, and both sides
        /// are ints.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(227)]
        int Audio_Effects_Equalizer_Band_Get([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(228)]
        void Audio_Effects_Equalizer_Band_Set([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int Index, [System.Runtime.InteropServices.InAttribute()] int Value);
        
        /// <summary>
        /// Takes no Stream or ID, so this count does not vary with any particular stream or effect.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(229)]
        int Audio_Effects_Equalizer_Presets_GetCount();
        
        [System.Runtime.InteropServices.DispIdAttribute(230)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Audio_Effects_Equalizer_Presets_GetItem([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// The preset is chosen by name string rather than by index. The name must match one
        /// returned by Audio_Effects_Equalizer_Presets_GetItem.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(231)]
        void Audio_Effects_Equalizer_Preset_Set([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string name);
        
        /// <summary>
        /// A different call from Audio_Effects_DS_Flanger. This one takes two doubles and two bools
        /// after ID and has DispId 232.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(232)]
        void Audio_Effects_Flanger([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] double Delay, [System.Runtime.InteropServices.InAttribute()] double Frequency, [System.Runtime.InteropServices.InAttribute()] bool PhaseInvert, [System.Runtime.InteropServices.InAttribute()] bool Separate);
        
        /// <summary>
        /// HighPass, LowPass and Notch share one shape: Stream, ID, an int Cutoff and Separate.
        /// They differ only in DispId and vtable slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(233)]
        void Audio_Effects_HighPass([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int Cutoff, [System.Runtime.InteropServices.InAttribute()] bool Separate);
        
        [System.Runtime.InteropServices.DispIdAttribute(234)]
        void Audio_Effects_LowPass([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int Cutoff, [System.Runtime.InteropServices.InAttribute()] bool Separate);
        
        [System.Runtime.InteropServices.DispIdAttribute(235)]
        void Audio_Effects_Notch([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int Cutoff, [System.Runtime.InteropServices.InAttribute()] bool Separate);
        
        [System.Runtime.InteropServices.DispIdAttribute(236)]
        void Audio_Effects_ParametricEQ([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] double Frequency, [System.Runtime.InteropServices.InAttribute()] double Gain, [System.Runtime.InteropServices.InAttribute()] double Q, [System.Runtime.InteropServices.InAttribute()] bool Separate);
        
        [System.Runtime.InteropServices.DispIdAttribute(237)]
        void Audio_Effects_PhaseInvert([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] bool Invert, [System.Runtime.InteropServices.InAttribute()] bool Separate);
        
        /// <summary>
        /// Mixes ints and doubles. Depth, DryWetRatio, Feedback and Stages are ints, while
        /// Frequency and StartPhase are doubles. An int converts to a double implicitly, but a
        /// double passed for an int parameter does not compile without a cast.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(238)]
        void Audio_Effects_Phaser([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int Depth, [System.Runtime.InteropServices.InAttribute()] int DryWetRatio, [System.Runtime.InteropServices.InAttribute()] int Feedback, [System.Runtime.InteropServices.InAttribute()] double Frequency, [System.Runtime.InteropServices.InAttribute()] bool Separate, [System.Runtime.InteropServices.InAttribute()] int Stages, [System.Runtime.InteropServices.InAttribute()] double StartPhase);
        
        /// <summary>
        /// Takes a single int Pitch. Audio_Effects_PitchScale also takes an FFT size, a quality and
        /// Separate.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(240)]
        void Audio_Effects_PitchShift([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int Pitch);
        
        [System.Runtime.InteropServices.DispIdAttribute(241)]
        void Audio_Effects_SetCurrentChannel([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int Channel);
        
        [System.Runtime.InteropServices.DispIdAttribute(242)]
        void Audio_Effects_Sound3D([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int Volume);
        
        [System.Runtime.InteropServices.DispIdAttribute(243)]
        void Audio_Effects_Tempo([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int Tempo);
        
        /// <summary>
        /// TrebleEnhancer and TrueBass share the order Frequency, Separate, Volume. HighPass,
        /// LowPass and Notch instead end with Separate.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(244)]
        void Audio_Effects_TrebleEnhancer([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int Frequency, [System.Runtime.InteropServices.InAttribute()] bool Separate, [System.Runtime.InteropServices.InAttribute()] int Volume);
        
        [System.Runtime.InteropServices.DispIdAttribute(245)]
        void Audio_Effects_TrueBass([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int Frequency, [System.Runtime.InteropServices.InAttribute()] bool Separate, [System.Runtime.InteropServices.InAttribute()] int Volume);
        
        /// <summary>
        /// StartTime, StopTime, StartValue and StopValue are four ints in a row, so swapping a time
        /// with a value compiles without warning.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(246)]
        void Audio_Fades_Add([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime, [System.Runtime.InteropServices.InAttribute()] int StartValue, [System.Runtime.InteropServices.InAttribute()] int StopValue);
        
        /// <summary>
        /// Takes no Stream, unlike Audio_Fades_Add, so nothing in its signature limits it to one
        /// stream.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(247)]
        void Audio_Fades_Clear();
        
        /// <summary>
        /// A method, not a property, so this interface offers no call that reads the preview volume
        /// back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(248)]
        void Audio_Preview_SetVolume([System.Runtime.InteropServices.InAttribute()] int Volume);
        
        [System.Runtime.InteropServices.DispIdAttribute(249)]
        void Background_Image_Clear();
        
        /// <summary>
        /// Returns a bool marshalled from VARIANT_BOOL. Per the method signature, the component
        /// reports its outcome through this value rather than through an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(250)]
        bool Background_Image_Set_FromFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Filename);
        
        /// <summary>
        /// Filters are named by string. The matching clear call takes no argument, and no call here
        /// removes a single watcher.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(251)]
        void DirectShow_Filters_EventWatcher_Add([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string name);
        
        [System.Runtime.InteropServices.DispIdAttribute(252)]
        void DirectShow_Filters_EventWatcher_Clear();
        
        [System.Runtime.InteropServices.DispIdAttribute(253)]
        int DirectShow_Filters_GetCount();
        
        [System.Runtime.InteropServices.DispIdAttribute(254)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string DirectShow_Filters_GetItem([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(255)]
        void DirectShow_Filters_ProblemFilters_Fill();
        
        [System.Runtime.InteropServices.DispIdAttribute(256)]
        int DirectShow_Filters_ProblemFilters_GetCount();
        
        [System.Runtime.InteropServices.DispIdAttribute(257)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string DirectShow_Filters_ProblemFilters_GetItem([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// Returns the merit as a signed int, the same type DirectShow_Filter_Merit_Set takes, so a
        /// value read here can be passed back unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(259)]
        int DirectShow_Filter_Merit_Get([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string name);
        
        /// <summary>
        /// Merit is passed as a signed int. The bool result is the component's report of whether
        /// the merit was applied.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(260)]
        bool DirectShow_Filter_Merit_Set([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string name, [System.Runtime.InteropServices.InAttribute()] int Merit);
        
        [System.Runtime.InteropServices.DispIdAttribute(262)]
        int Duration();
        
        [System.Runtime.InteropServices.DispIdAttribute(263)]
        bool Filter_Exists_FLV_Output();
        
        [System.Runtime.InteropServices.DispIdAttribute(264)]
        bool Filter_Exists_Matroska_Muxer();
        
        [System.Runtime.InteropServices.DispIdAttribute(265)]
        bool Filter_Exists_OGG_Muxer();
        
        [System.Runtime.InteropServices.DispIdAttribute(266)]
        bool Filter_Exists_Vorbis_Encoder();
        
        [System.Runtime.InteropServices.DispIdAttribute(267)]
        bool Filter_Supported_EVR();
        
        [System.Runtime.InteropServices.DispIdAttribute(268)]
        bool Filter_Supported_VMR9();
        
        /// <summary>
        /// Every out value is passed In/Out by reference, so each variable must be definitely
        /// assigned before the call. The component writes results back into the same variables. A
        /// value the component leaves untouched keeps whatever the caller passed in.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(269)]
        void Get_File_Length([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Filename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int Video, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int Audio1, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int Audio2, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int Audio3, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int Audio4, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int Audio5);
        
        /// <summary>
        /// Both arguments are BSTRs and there are no others. Start, end and insert times, stream
        /// numbers and rate are set only through Input_Add_Audio_File_Ext.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(270)]
        void Input_Add_Audio_File([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Filename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ConnectedVideoFile);
        
        /// <summary>
        /// rate is the only floating-point parameter among the input-adding methods. Times are
        /// passed as 32-bit ints.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(271)]
        void Input_Add_Audio_File_Ext([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Filename, [System.Runtime.InteropServices.InAttribute()] int FileBeginTime, [System.Runtime.InteropServices.InAttribute()] int FileEndTime, [System.Runtime.InteropServices.InAttribute()] int TimelineInsertTime, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ConnectedVideoFile, [System.Runtime.InteropServices.InAttribute()] int SourceStream, [System.Runtime.InteropServices.InAttribute()] int TargetStream, [System.Runtime.InteropServices.InAttribute()] double rate);
        
        /// <summary>
        /// Takes only a file name. Begin and end times, insert time, stretch mode and rate need
        /// Input_Add_Video_File_Ext, DispId 607.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(273)]
        void Input_Add_Video_File([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Filename);
        
        /// <summary>
        /// Adds a video segment of the given size and duration at TimelineInsertTime, without
        /// naming any source file.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(275)]
        void Input_Add_Video_Fake([System.Runtime.InteropServices.InAttribute()] int Duration, [System.Runtime.InteropServices.InAttribute()] int TimelineInsertTime, [System.Runtime.InteropServices.InAttribute()] int VideoWidth, [System.Runtime.InteropServices.InAttribute()] int VideoHeight);
        
        [System.Runtime.InteropServices.DispIdAttribute(276)]
        void Input_Clear_List();
        
        [System.Runtime.InteropServices.DispIdAttribute(278)]
        void LoadTrustedFilters();
        
        [System.Runtime.InteropServices.DispIdAttribute(279)]
        void MotionDetection_Update();
        
        /// <summary>
        /// Pause, Resume, Start and Stop take no arguments and return nothing. A failure the
        /// component reports as an HRESULT reaches the caller as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(280)]
        void Pause();
        
        /// <summary>
        /// Takes StartTime and StopTime, then a rectangle as Left, Top, Width and Height.
        /// Video_Transition_Add_PIP_Ext takes the same six values and adds SrcLeft, SrcTop,
        /// SrcWidth and SrcHeight.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(281)]
        void Video_Transition_Add_PIP([System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime, [System.Runtime.InteropServices.InAttribute()] int Left, [System.Runtime.InteropServices.InAttribute()] int Top, [System.Runtime.InteropServices.InAttribute()] int Width, [System.Runtime.InteropServices.InAttribute()] int Height);
        
        [System.Runtime.InteropServices.DispIdAttribute(282)]
        void Video_Transition_ClearList();
        
        /// <summary>
        /// Position_Get and Position_Set are separate methods, not one property, and both use a
        /// 32-bit int, so a value read can be written back unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(283)]
        int Position_Get();
        
        [System.Runtime.InteropServices.DispIdAttribute(284)]
        void Position_Set([System.Runtime.InteropServices.InAttribute()] int Position);
        
        /// <summary>
        /// Returns an int on request. The events interface delivers an int progress through
        /// OnProgress as well.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(285)]
        int Progress();
        
        [System.Runtime.InteropServices.DispIdAttribute(286)]
        void RefreshLists([System.Runtime.InteropServices.InAttribute()] bool Codecs, [System.Runtime.InteropServices.InAttribute()] bool Filters);
        
        [System.Runtime.InteropServices.DispIdAttribute(287)]
        void Resume();
        
        [System.Runtime.InteropServices.DispIdAttribute(288)]
        void Screen_Update();
        
        [System.Runtime.InteropServices.DispIdAttribute(289)]
        void SetLicenseKey([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string LicenseKey);
        
        [System.Runtime.InteropServices.DispIdAttribute(290)]
        void Start();
        
        [System.Runtime.InteropServices.DispIdAttribute(291)]
        void Stop();
        
        [System.Runtime.InteropServices.DispIdAttribute(292)]
        void Test();
        
        /// <summary>
        /// Codec names listed here are strings, the same type the Video_Codec_Name property and the
        /// Name parameter of Video_Codec_Has_Dialog take.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(293)]
        int Video_Codecs_GetCount();
        
        [System.Runtime.InteropServices.DispIdAttribute(294)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Video_Codecs_GetItem([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// Takes no ID, while Video_Effects_Remove takes one, so nothing in this signature limits
        /// it to one effect.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(297)]
        void Video_Effects_Clear();
        
        /// <summary>
        /// Begins with ID, StartTime, StopTime and Enabled, the same leading four as the other
        /// deinterlace and denoise setters except Video_Effects_Denoise_CAST_Params.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(298)]
        void Video_Effects_Deinterlace_Blend([System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime, [System.Runtime.InteropServices.InAttribute()] bool Enabled, [System.Runtime.InteropServices.InAttribute()] int Threshold1, [System.Runtime.InteropServices.InAttribute()] int Threshold2, [System.Runtime.InteropServices.InAttribute()] double Constants1, [System.Runtime.InteropServices.InAttribute()] double Constants2);
        
        [System.Runtime.InteropServices.DispIdAttribute(299)]
        void Video_Effects_Deinterlace_CAVT([System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime, [System.Runtime.InteropServices.InAttribute()] bool Enabled, [System.Runtime.InteropServices.InAttribute()] int Threshold);
        
        [System.Runtime.InteropServices.DispIdAttribute(300)]
        void Video_Effects_Deinterlace_Triangle([System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime, [System.Runtime.InteropServices.InAttribute()] bool Enabled, [System.Runtime.InteropServices.InAttribute()] int Weight);
        
        [System.Runtime.InteropServices.DispIdAttribute(301)]
        void Video_Effects_Denoise_Adaptive([System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime, [System.Runtime.InteropServices.InAttribute()] bool Enabled, [System.Runtime.InteropServices.InAttribute()] int Threshold, [System.Runtime.InteropServices.InAttribute()] int BlurMode);
        
        /// <summary>
        /// Sets only the ID, timing and Enabled. The tuning values for this effect go through
        /// Video_Effects_Denoise_CAST_Params, which takes an ID but no times.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(302)]
        void Video_Effects_Denoise_CAST([System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime, [System.Runtime.InteropServices.InAttribute()] bool Enabled);
        
        /// <summary>
        /// Ten int thresholds and weights follow ID, with no timing. With this many positional ints
        /// of the same type, an argument placed one slot off still compiles, so the order must be
        /// checked against the declaration.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(303)]
        void Video_Effects_Denoise_CAST_Params([System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int TemporalDifferenceThreshold, [System.Runtime.InteropServices.InAttribute()] int NumberOfMotionPixelsThreshold, [System.Runtime.InteropServices.InAttribute()] int StrongEdgeThreshold, [System.Runtime.InteropServices.InAttribute()] int BlockWidth, [System.Runtime.InteropServices.InAttribute()] int BlockHeight, [System.Runtime.InteropServices.InAttribute()] int EdgePixelWeight, [System.Runtime.InteropServices.InAttribute()] int NonEdgePixelWeight, [System.Runtime.InteropServices.InAttribute()] int GaussianThresholdY, [System.Runtime.InteropServices.InAttribute()] int GaussianThresholdUV, [System.Runtime.InteropServices.InAttribute()] int HistoryWeight);
        
        [System.Runtime.InteropServices.DispIdAttribute(304)]
        void Video_Effects_Denoise_Mosquito([System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime, [System.Runtime.InteropServices.InAttribute()] bool Enabled);
        
        /// <summary>
        /// Takes two rectangles, Start and Stop, each as X, Y, Width, Height, after the usual ID,
        /// times and Enabled. Eight ints in a row mean a misplaced argument still compiles.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(305)]
        void Video_Effects_Pan([System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime, [System.Runtime.InteropServices.InAttribute()] bool Enabled, [System.Runtime.InteropServices.InAttribute()] int StartX, [System.Runtime.InteropServices.InAttribute()] int StartY, [System.Runtime.InteropServices.InAttribute()] int StartWidth, [System.Runtime.InteropServices.InAttribute()] int StartHeight, [System.Runtime.InteropServices.InAttribute()] int StopX, [System.Runtime.InteropServices.InAttribute()] int StopY, [System.Runtime.InteropServices.InAttribute()] int StopWidth, [System.Runtime.InteropServices.InAttribute()] int StopHeight);
        
        /// <summary>
        /// Unlike the timed effects around it, sFilename comes first and ID second.
        /// Video_Effects_Picture_Logo_Ex and Video_Effects_Picture_Logo_ExI keep that order.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(306)]
        void Video_Effects_Picture_Logo([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sFilename, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime, [System.Runtime.InteropServices.InAttribute()] bool Enabled, [System.Runtime.InteropServices.InAttribute()] int x, [System.Runtime.InteropServices.InAttribute()] int y);
        
        /// <summary>
        /// hBmp is declared as a 32-bit unsigned value here but as a 32-bit signed value in
        /// Video_Effects_Picture_Logo_ExI. A handle given to either method must fit in 32 bits as
        /// the signature states.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(307)]
        void Video_Effects_Picture_Logo_Ex([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sFilename, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime, [System.Runtime.InteropServices.InAttribute()] bool Enabled, [System.Runtime.InteropServices.InAttribute()] int x, [System.Runtime.InteropServices.InAttribute()] int y, [System.Runtime.InteropServices.InAttribute()] uint hBmp, [System.Runtime.InteropServices.InAttribute()] int TranspLevel, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint ColorKey, [System.Runtime.InteropServices.InAttribute()] bool UseColorKey);
        
        /// <summary>
        /// Same shape as Video_Effects_Picture_Logo_Ex, except hBmp is a signed int. Each method
        /// has its own dispatch ID and vtable slot, so the two cannot be merged or swapped.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(308)]
        void Video_Effects_Picture_Logo_ExI([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sFilename, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime, [System.Runtime.InteropServices.InAttribute()] bool Enabled, [System.Runtime.InteropServices.InAttribute()] int x, [System.Runtime.InteropServices.InAttribute()] int y, [System.Runtime.InteropServices.InAttribute()] int hBmp, [System.Runtime.InteropServices.InAttribute()] int TranspLevel, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint ColorKey, [System.Runtime.InteropServices.InAttribute()] bool UseColorKey);
        
        [System.Runtime.InteropServices.DispIdAttribute(309)]
        void Video_Effects_Remove([System.Runtime.InteropServices.InAttribute()] int ID);
        
        /// <summary>
        /// Font_Color and BG_Color are OLE_COLOR values in 0x00BBGGRR order. For example, white is
        /// 0x00FFFFFF and green is 0x0000FF00.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(310)]
        void Video_Effects_Text_Logo([System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime, [System.Runtime.InteropServices.InAttribute()] bool Enabled, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string text, [System.Runtime.InteropServices.InAttribute()] int x, [System.Runtime.InteropServices.InAttribute()] int y, [System.Runtime.InteropServices.InAttribute()] bool TransparentBG, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Font_Name, [System.Runtime.InteropServices.InAttribute()] int Font_Height, [System.Runtime.InteropServices.InAttribute()] int Font_Width, [System.Runtime.InteropServices.InAttribute()] bool Font_Bold, [System.Runtime.InteropServices.InAttribute()] bool Font_Italic, [System.Runtime.InteropServices.InAttribute()] bool Font_Underline, [System.Runtime.InteropServices.InAttribute()] bool Font_Strike_Out, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint Font_Color, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint BG_Color);
        
        /// <summary>
        /// Unlike Video_Effects_Text_Logo, Font_Color here is a plain signed int with no OLE_COLOR
        /// alias. Any conversion from a colour type must produce that int directly.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(311)]
        void Video_Effects_Text_Logo_Plus([System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime, [System.Runtime.InteropServices.InAttribute()] bool Enabled, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string text, [System.Runtime.InteropServices.InAttribute()] int x, [System.Runtime.InteropServices.InAttribute()] int y, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Font_Name, [System.Runtime.InteropServices.InAttribute()] int Font_Size, [System.Runtime.InteropServices.InAttribute()] bool Bold, [System.Runtime.InteropServices.InAttribute()] bool Italic, [System.Runtime.InteropServices.InAttribute()] bool Underline, [System.Runtime.InteropServices.InAttribute()] bool Strike_Out, [System.Runtime.InteropServices.InAttribute()] int Font_Color);
        
        /// <summary>
        /// Takes no StartTime or StopTime: only ID, a bool and two int sizes cross.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(314)]
        void Video_Effects_Text_Logo_Plus_Params_Rect([System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] bool Rect_Enabled, [System.Runtime.InteropServices.InAttribute()] int Rect_Width, [System.Runtime.InteropServices.InAttribute()] int Rect_Height);
        
        [System.Runtime.InteropServices.DispIdAttribute(318)]
        void Video_Effects_Text_Logo_Plus_Params_Transparency([System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int Transparency);
        
        /// <summary>
        /// mask crosses as a BSTR. The bool before it is named enabled_ and is a separate argument
        /// from the Enabled taken by Video_Effects_Text_Logo_Plus.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(319)]
        void Video_Effects_Text_Logo_Plus_Params_DateTimeMode([System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] bool enabled_, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string mask);
        
        [System.Runtime.InteropServices.DispIdAttribute(320)]
        void Video_Effects_Text_Logo_Plus_Params_Update([System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] bool Enabled);
        
        /// <summary>
        /// ZoomX and ZoomY are doubles, but ShiftX and ShiftY are ints. A fractional shift must be
        /// converted explicitly, and a plain (int) cast truncates, so 2.7 becomes 2.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(321)]
        void Video_Effects_Zoom([System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime, [System.Runtime.InteropServices.InAttribute()] bool Enabled, [System.Runtime.InteropServices.InAttribute()] double ZoomX, [System.Runtime.InteropServices.InAttribute()] double ZoomY, [System.Runtime.InteropServices.InAttribute()] int ShiftX, [System.Runtime.InteropServices.InAttribute()] int ShiftY);
        
        /// <summary>
        /// The result is a VARIANT_BOOL converted to bool. The filter is identified by its name
        /// string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(323)]
        bool Video_Filters_Add([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string name);
        
        [System.Runtime.InteropServices.DispIdAttribute(324)]
        void Video_Filters_Clear();
        
        /// <summary>
        /// Deletion is by name, so the string must match the one used with Video_Filters_Add.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(325)]
        bool Video_Filters_Delete([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string name);
        
        [System.Runtime.InteropServices.DispIdAttribute(326)]
        void Video_Renderer_Deinterlace_Modes_Fill();
        
        /// <summary>
        /// Count and item are separate calls, so reading all mode names takes Count + 1 round
        /// trips; 4 modes take 5.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(327)]
        int Video_Renderer_Deinterlace_Modes_GetCount();
        
        [System.Runtime.InteropServices.DispIdAttribute(328)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Video_Renderer_Deinterlace_Modes_GetItem([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// ID comes last here, after the two times, while the Video_Effects_ setters such as Pan
        /// and Zoom put ID first. All three are ints, so a misordered call still compiles.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(329)]
        void Video_Transition_Add([System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime, [System.Runtime.InteropServices.InAttribute()] int ID);
        
        /// <summary>
        /// BorderColor is a signed int with no OLE_COLOR alias, unlike the fade transitions, which
        /// take a uint color.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(330)]
        void Video_Transition_Add_Ext([System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int BorderColor, [System.Runtime.InteropServices.InAttribute()] int BorderSoftness, [System.Runtime.InteropServices.InAttribute()] int BorderWidth, [System.Runtime.InteropServices.InAttribute()] int OffsetX, [System.Runtime.InteropServices.InAttribute()] int OffsetY, [System.Runtime.InteropServices.InAttribute()] int ReplicateX, [System.Runtime.InteropServices.InAttribute()] int ReplicateY, [System.Runtime.InteropServices.InAttribute()] int ScaleX, [System.Runtime.InteropServices.InAttribute()] int ScaleY);
        
        /// <summary>
        /// Color is an OLE_COLOR in 0x00BBGGRR order, so black is 0x00000000.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(331)]
        void Video_Transition_Add_FadeIn([System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint Color, [System.Runtime.InteropServices.InAttribute()] int StartPerc, [System.Runtime.InteropServices.InAttribute()] int StopPerc);
        
        /// <summary>
        /// Color is an OLE_COLOR in 0x00BBGGRR order, the same layout as in
        /// Video_Transition_Add_FadeIn.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(332)]
        void Video_Transition_Add_FadeOut([System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint Color, [System.Runtime.InteropServices.InAttribute()] int StartPerc, [System.Runtime.InteropServices.InAttribute()] int StopPerc);
        
        [System.Runtime.InteropServices.DispIdAttribute(333)]
        void Video_Transition_Add_PIP_Ext([System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime, [System.Runtime.InteropServices.InAttribute()] int Left, [System.Runtime.InteropServices.InAttribute()] int Top, [System.Runtime.InteropServices.InAttribute()] int Width, [System.Runtime.InteropServices.InAttribute()] int Height, [System.Runtime.InteropServices.InAttribute()] int SrcLeft, [System.Runtime.InteropServices.InAttribute()] int SrcTop, [System.Runtime.InteropServices.InAttribute()] int SrcWidth, [System.Runtime.InteropServices.InAttribute()] int SrcHeight);
        
        /// <summary>
        /// Returns the ID for a transition name. That ID is the value Video_Transition_Add and
        /// Video_Transition_Add_Ext take as their ID parameter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(334)]
        int Video_Transition_GetIDFromName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string name);
        
        /// <summary>
        /// The names listed here are strings. Video_Transition_GetIDFromName turns a name into the
        /// ID the add calls take, because the listing itself returns names, not IDs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(335)]
        int Video_Transition_Name_List_GetCount();
        
        [System.Runtime.InteropServices.DispIdAttribute(336)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Video_Transition_Name_List_GetItem([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// Returns how many codec names are listed. The format calls that follow take a codec name
        /// string as CodecName, and the WMV_Custom_Audio_Codec property is a string too.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(337)]
        int WMV_Custom_Audio_Codecs_GetCount();
        
        [System.Runtime.InteropServices.DispIdAttribute(338)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WMV_Custom_Audio_Codecs_GetItem([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// The count applies only to the codec named by CodecName.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(339)]
        int WMV_Custom_Audio_Formats_GetCount([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string CodecName);
        
        /// <summary>
        /// Formats are listed per codec, so CodecName must be given on both the count and the item
        /// call for the same list.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(340)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WMV_Custom_Audio_Formats_GetItem([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string CodecName, [System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(341)]
        void WMV_Custom_Profile_Save_To_File([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Filename);
        
        [System.Runtime.InteropServices.DispIdAttribute(342)]
        int WMV_Custom_Video_Codecs_GetCount();
        
        [System.Runtime.InteropServices.DispIdAttribute(343)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WMV_Custom_Video_Codecs_GetItem([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// Names read from this list are strings, the same type as the WMV_Internal_Profile_Name
        /// property.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(344)]
        int WMV_Internal_Profiles_GetCount();
        
        [System.Runtime.InteropServices.DispIdAttribute(345)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WMV_Internal_Profiles_GetItem([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// One count serves two item calls, WMV_V8_Profiles_GetDescription and
        /// WMV_V8_Profiles_GetName, which take the same Index. Reading both for 4 profiles takes 1
        /// + 4 + 4 = 9 calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(346)]
        int WMV_V8_Profiles_GetCount();
        
        [System.Runtime.InteropServices.DispIdAttribute(347)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WMV_V8_Profiles_GetDescription([System.Runtime.InteropServices.InAttribute()] int Index);
        
        [System.Runtime.InteropServices.DispIdAttribute(348)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WMV_V8_Profiles_GetName([System.Runtime.InteropServices.InAttribute()] int Index);
        
        /// <summary>
        /// Dispatch IDs from 517 upward sit outside the 201–348 range used by the editing members.
        /// They belong to the same vtable, so their position at the end of the declaration still
        /// matters.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(517)]
        int DrawTextBiDiModeFlagsReadingOnly();
        
        [System.Runtime.InteropServices.DispIdAttribute(518)]
        void InitiateAction();
        
        [System.Runtime.InteropServices.DispIdAttribute(519)]
        bool IsRightToLeft();
        
        [System.Runtime.InteropServices.DispIdAttribute(520)]
        bool UseRightToLeftReading();
        
        [System.Runtime.InteropServices.DispIdAttribute(521)]
        bool UseRightToLeftScrollBar();
        
        /// <summary>
        /// This is the last vtable slot declared. Any new member must be appended after it to keep
        /// the earlier slots in place.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(523)]
        void SetSubComponent([System.Runtime.InteropServices.InAttribute()] bool IsSubComponent);
        
        /// <summary>
        /// DispId -514 is the standard dispatch ID for an Enabled property, so containers that look
        /// the property up by that ID find this one. As a get/set property it takes two vtable
        /// slots, getter then setter, in the order the accessors are written.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-514)]
        bool Enabled { get; set; }
        
        /// <summary>
        /// Crosses as a 32-bit int: vfcRed is 0, vfcGreen is 1 and vfcBlue is 2.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(383)]
        TordaRa.TxVFChromaColor ChromaKey_Color { get; set; }
        
        /// <summary>
        /// System.Int32 is the same type as int used elsewhere, so the different spelling makes no
        /// difference to marshalling.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(384)]
        System.Int32 ChromaKey_ContrastHigh { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(385)]
        System.Int32 ChromaKey_ContrastLow { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(386)]
        bool ChromaKey_Enabled { get; set; }
        
        /// <summary>
        /// A string property with no MarshalAs. In a COM interface a string defaults to a BSTR, so
        /// it marshals the same way as the parameters marked BStr explicitly.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(387)]
        string ChromaKey_ImageFilename { get; set; }
        
        /// <summary>
        /// Get-only, so it takes a single vtable slot. Adding a setter would shift every slot after
        /// it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(388)]
        string Control_Version { get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(389)]
        string Custom_Output_Audio_Codec { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(390)]
        bool Custom_Output_Audio_Codec_Use_Filters_Category { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(391)]
        bool Custom_Output_Mux_Filter_Is_Encoder { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(392)]
        string Custom_Output_Mux_Filter_Name { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(393)]
        string Custom_Output_Special_FileWriter_Filter_Name { get; set; }
        
        /// <summary>
        /// This bool and the filter name at DispId 393 are separate properties, and nothing in
        /// these declarations links them, so each must be set on its own.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(394)]
        bool Custom_Output_Special_FileWriter_Needed { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(395)]
        string Custom_Output_Video_Codec { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(396)]
        bool Custom_Output_Video_Codec_Use_Filters_Category { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(397)]
        string Debug_Dir { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(398)]
        bool Debug_Mode { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(399)]
        System.Int32 DV_Audio_Channels { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(400)]
        System.Int32 DV_Audio_SampleRate { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(401)]
        bool DV_Type2 { get; set; }
        
        /// <summary>
        /// Takes TxVFDVVideoFormat, where dvvfPAL and vfPAL both send 0 and dvvfNTSC and vfNTSC
        /// both send 1.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(402)]
        TordaRa.TxVFDVVideoFormat DV_Video_Format { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(403)]
        string Encryption_Password { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(404)]
        System.Int32 FFMPEG_AspectRatioH { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(405)]
        System.Int32 FFMPEG_AspectRatioW { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(406)]
        System.Int32 FFMPEG_AudioBitrate { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(407)]
        System.Int32 FFMPEG_AudioChannels { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(408)]
        System.Int32 FFMPEG_AudioSampleRate { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(409)]
        bool FFMPEG_Interlace { get; set; }
        
        /// <summary>
        /// Uses TxVFFFMPEGOutputFormat, an enum separate from TxVFOutputFormat with values set by
        /// position. ofMKV is 0 there but 1 in TxVFOutputFormat, so a value from one enum must not
        /// be cast into the other.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(410)]
        TordaRa.TxVFFFMPEGOutputFormat FFMPEG_OutputFormat { get; set; }
        
        /// <summary>
        /// ffmpeg_TVSystemAuto and ts_Custom share 0. PAL is 1 in this enum but 0 in TxVFTVSystem.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(411)]
        TordaRa.TxVFFFMPEGTVSystem FFMPEG_TVSystem { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(412)]
        System.Int32 FFMPEG_VideoBitrate { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(413)]
        System.Int32 FFMPEG_VideoBufferSize { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(414)]
        System.Int32 FFMPEG_VideoHeight { get; set; }
        
        /// <summary>
        /// FFMPEG_VideoMaxBitrate and FFMPEG_VideoMinBitrate are separate ints. Nothing in these
        /// declarations keeps the minimum at or below the maximum.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(415)]
        System.Int32 FFMPEG_VideoMaxBitrate { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(416)]
        System.Int32 FFMPEG_VideoMinBitrate { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(417)]
        System.Int32 FFMPEG_VideoWidth { get; set; }
        
        /// <summary>
        /// Crosses as a 32-bit int: vfmConvert sends 0, and both vfmJoin and vfmEdit send 1.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(418)]
        TordaRa.TxVFMode Mode { get; set; }
        
        /// <summary>
        /// Four separate bools pick the compared channels: Blue, Green, Greyscale and Red. Each is
        /// set by its own call, so turning on two takes two calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(419)]
        bool MotionDetection_Compare_Blue { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(420)]
        bool MotionDetection_Compare_Green { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(421)]
        bool MotionDetection_Compare_Greyscale { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(422)]
        bool MotionDetection_Compare_Red { get; set; }
        
        /// <summary>
        /// The bool and the int MotionDetection_DropFrames_Threshold at DispId 424 are separate
        /// properties, each its own round trip.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(423)]
        bool MotionDetection_DropFrames_Enabled { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(424)]
        int MotionDetection_DropFrames_Threshold { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(425)]
        bool MotionDetection_Enabled { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(426)]
        int MotionDetection_FrameInterval { get; set; }
        
        /// <summary>
        /// A signed int with no OLE_COLOR alias. A colour held as a uint, such as 0x00FFFFFF, needs
        /// an explicit cast, which keeps the same bits.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(427)]
        int MotionDetection_Highlight_Color { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(428)]
        bool MotionDetection_Highlight_Enabled { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(429)]
        int MotionDetection_Highlight_Threshold { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(430)]
        int MotionDetection_Matrix_Height { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(431)]
        int MotionDetection_Matrix_Width { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(432)]
        int MP4_Audio_AAC_Bitrate { get; set; }
        
        /// <summary>
        /// TxVFAACObject has no named members, so any value here is an int cast into the type and
        /// is sent unchanged. The same holds for MP4_Audio_AAC_Output and MP4_Audio_AAC_Version.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(433)]
        TordaRa.TxVFAACObject MP4_Audio_AAC_Object { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(434)]
        TordaRa.TxVFAACOutput MP4_Audio_AAC_Output { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(435)]
        TordaRa.TxVFAACVersion MP4_Audio_AAC_Version { get; set; }
        
        /// <summary>
        /// MP4_Video_Bitrate is an int and MP4_Video_BitrateAuto a separate bool. The interface
        /// does not link the two, so each is set by its own call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(436)]
        int MP4_Video_Bitrate { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(437)]
        bool MP4_Video_BitrateAuto { get; set; }
        
        /// <summary>
        /// A bool, while the neighbouring MP4_Video_IDR_Period and MP4_Video_P_Period are ints.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(438)]
        bool MP4_Video_GOP { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(439)]
        int MP4_Video_IDR_Period { get; set; }
        
        /// <summary>
        /// Using the named TxVFH264Level members, the level crosses as an int from 0, eh264l_None,
        /// to 16, H264Level51.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(440)]
        TordaRa.TxVFH264Level MP4_Video_Level { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(441)]
        TordaRa.TxVFH264MBEncoding MP4_Video_MBEncoding { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(442)]
        TordaRa.TxVFH264PictureType MP4_Video_PictureType { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(443)]
        TordaRa.TxVFH264Profile MP4_Video_Profile { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(444)]
        int MP4_Video_P_Period { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(445)]
        TordaRa.TxVFH264RateControl MP4_Video_RateControl { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(446)]
        TordaRa.TxVFH264TimeType MP4_Video_Sequential_Timing { get; set; }
        
        /// <summary>
        /// Named values run from tuNoTarget at 0 to eh264tu_Fastest at 4.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(447)]
        TordaRa.TxVFH264TargetUsage MP4_Video_Target_Usage { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(448)]
        string Output_Filename { get; set; }
        
        /// <summary>
        /// Takes TxVFOutputFormat, whose paired names share values. FFMPEG_OutputFormat uses its
        /// own, differently numbered enum.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(449)]
        TordaRa.TxVFOutputFormat Output_Format { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(450)]
        bool Screen_Aspect_Ratio_Override { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(451)]
        int Screen_Aspect_Ratio_X { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(452)]
        int Screen_Aspect_Ratio_Y { get; set; }
        
        /// <summary>
        /// The horizontal and vertical flips are independent bools, so all four combinations can be
        /// set, one call each.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(453)]
        bool Screen_Flip_Horizontal { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(454)]
        bool Screen_Flip_Vertical { get; set; }
        
        /// <summary>
        /// DispIds jump from 454 to 491 here. Late-bound callers need each ID to match the
        /// component, not the IDs to be consecutive.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(491)]
        string WMV_Custom_Profile_Language { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(492)]
        string WMV_Custom_Profile_Name { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(493)]
        int WMV_Custom_Video_Bitrate { get; set; }
        
        /// <summary>
        /// An int size alongside the bool WMV_Custom_Video_Buffer_UseDefault at DispId 495. The two
        /// are separate properties and are set by separate calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(494)]
        int WMV_Custom_Video_Buffer_Size { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(495)]
        bool WMV_Custom_Video_Buffer_UseDefault { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(496)]
        string WMV_Custom_Video_Codec { get; set; }
        
        /// <summary>
        /// A double, so a fractional rate such as 29.97 can be set. Video_FrameRate at DispId 739
        /// is also a double.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(497)]
        double WMV_Custom_Video_FrameRate { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(498)]
        int WMV_Custom_Video_Height { get; set; }
        
        /// <summary>
        /// A byte property that holds 0 to 255. An int of 300 cast to byte in an unchecked context
        /// becomes 44, because only the low 8 bits are kept.
        /// WMV_Custom_Video_PeakBufferSizeSeconds, WMV_Custom_Video_Quality and
        /// WMV_Custom_Video_Smoothness have the same range.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(499)]
        byte WMV_Custom_Video_KeyFrameInterval { get; set; }
        
        /// <summary>
        /// TxVFWMVStreamMode is numbered by position: wvsmCBR 0, wvsmVBR 1, wvsmVBRPeak 2,
        /// wvsmQuality 3. WMV_Custom_Audio_Mode uses the same enum.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(500)]
        TordaRa.TxVFWMVStreamMode WMV_Custom_Video_Mode { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(501)]
        int WMV_Custom_Video_PeakBitRate { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(502)]
        byte WMV_Custom_Video_PeakBufferSizeSeconds { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(503)]
        byte WMV_Custom_Video_Quality { get; set; }
        
        /// <summary>
        /// A bool next to the int WMV_Custom_Video_Width and WMV_Custom_Video_Height at DispIds 508
        /// and 498. The interface does not link them.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(504)]
        bool WMV_Custom_Video_SizeSameAsInput { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(505)]
        byte WMV_Custom_Video_Smoothness { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(506)]
        bool WMV_Custom_Video_StreamPresent { get; set; }
        
        /// <summary>
        /// Uses TxVFTVSystem, not TxVFFFMPEGTVSystem: vtvsPAL is 0 here, while PAL is 1 in the
        /// other enum.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(507)]
        TordaRa.TxVFTVSystem WMV_Custom_Video_TVSystem { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(508)]
        int WMV_Custom_Video_Width { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(509)]
        string WMV_External_Profile_File_Name { get; set; }
        
        /// <summary>
        /// A string, the same type returned by WMV_Internal_Profiles_GetItem.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(510)]
        string WMV_Internal_Profile_Name { get; set; }
        
        /// <summary>
        /// TxVFWMVMode values come from position: wmvProfileV9 0, wmvProfileV8 1, wmvProfileFile 2,
        /// wmvCustom 3.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(511)]
        TordaRa.TxVFWMVMode WMV_Mode { get; set; }
        
        /// <summary>
        /// A string, the same type returned by WMV_V8_Profiles_GetName.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(512)]
        string WMV_V8_Profile_Name { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(513)]
        bool ParentBackground { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(514)]
        bool DoubleBuffered { get; set; }
        
        /// <summary>
        /// Get-only, like VisibleDockClientCount, so each of the two takes one vtable slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(515)]
        bool AlignDisabled { get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(516)]
        int VisibleDockClientCount { get; }
        
        /// <summary>
        /// DispId 522 falls between UseRightToLeftScrollBar at 521 and SetSubComponent at 523, but
        /// the vtable slot comes from this property's place in the declaration, not from the ID.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(522)]
        bool Visible { get; set; }
        
        /// <summary>
        /// The members from DispId 600 onward come after all the property slots above, so inserting
        /// a property anywhere earlier moves each of these slots. Mode is an empty enum, so it
        /// carries a raw int, and both colours are plain ints.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(600)]
        void Video_Effects_Text_Logo_Plus_Params_Effect([System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] TordaRa.TxVFTextEffectMode Mode, [System.Runtime.InteropServices.InAttribute()] int InnerColor, [System.Runtime.InteropServices.InAttribute()] int OuterColor, [System.Runtime.InteropServices.InAttribute()] int InnerSize, [System.Runtime.InteropServices.InAttribute()] int OuterSize);
        
        /// <summary>
        /// Color1 and Color2 are signed ints with no OLE_COLOR alias. Mode is an empty enum, so a
        /// mode value is an int cast into TxVFTextGradientMode.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(601)]
        void Video_Effects_Text_Logo_Plus_Params_Gradient([System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] bool Gradient_Enabled, [System.Runtime.InteropServices.InAttribute()] TordaRa.TxVFTextGradientMode Mode, [System.Runtime.InteropServices.InAttribute()] int Color1, [System.Runtime.InteropServices.InAttribute()] int Color2);
        
        /// <summary>
        /// Both arguments after ID are empty enums, so callers pass casts such as
        /// (TxVFTextRotationMode)1, and the int is sent as it is.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(602)]
        void Video_Effects_Text_Logo_Plus_Params_Rotate([System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] TordaRa.TxVFTextRotationMode RotationMode, [System.Runtime.InteropServices.InAttribute()] TordaRa.TxVFTextFlipMode FlipMode);
        
        /// <summary>
        /// Five ints follow Type_, with Color last. As in the other Params calls, Color is a plain
        /// int with no OLE_COLOR alias.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(603)]
        void Video_Effects_Text_Logo_Plus_Params_Shape([System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] bool Shape_Enabled, [System.Runtime.InteropServices.InAttribute()] TordaRa.TxVFTextShapeType Type_, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y, [System.Runtime.InteropServices.InAttribute()] int Width, [System.Runtime.InteropServices.InAttribute()] int Height, [System.Runtime.InteropServices.InAttribute()] int Color);
        
        /// <summary>
        /// The last three arguments, Align, Antialiasing and DrawMode, are empty enums, so each is
        /// an int cast into its type. BG_Color is a plain int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(604)]
        void Video_Effects_Text_Logo_Plus_Params_Text([System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] bool BG_Transparent, [System.Runtime.InteropServices.InAttribute()] int BG_Color, [System.Runtime.InteropServices.InAttribute()] bool Vertical, [System.Runtime.InteropServices.InAttribute()] bool RightToLeft, [System.Runtime.InteropServices.InAttribute()] TordaRa.TxVFTextAlign Align, [System.Runtime.InteropServices.InAttribute()] TordaRa.TxVFTextAntialiasingMode Antialiasing, [System.Runtime.InteropServices.InAttribute()] TordaRa.TxVFTextDrawMode DrawMode);
        
        /// <summary>
        /// Effect takes TxVFEffectType, where Darken and Gamma both send 3 and Brighten and
        /// Brightness both send 0. Amount is a double and Additional_params a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(605)]
        void Video_Effect_Ex([System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime, [System.Runtime.InteropServices.InAttribute()] bool Enabled, [System.Runtime.InteropServices.InAttribute()] TordaRa.TxVFEffectType Effect, [System.Runtime.InteropServices.InAttribute()] double Amount, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Additional_params);
        
        /// <summary>
        /// The only named StretchMode is vsmStretch, 0, which is also the default value of the
        /// type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(606)]
        void Input_Add_Image_File([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Filename, [System.Runtime.InteropServices.InAttribute()] int Duration, [System.Runtime.InteropServices.InAttribute()] int TimelineInsertTime, [System.Runtime.InteropServices.InAttribute()] TordaRa.TxVFVideoStretchMode StretchMode);
        
        /// <summary>
        /// Rate is a double, the same type as rate in Input_Add_Audio_File_Ext. Both file times and
        /// the insert time are ints.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(607)]
        void Input_Add_Video_File_Ext([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Filename, [System.Runtime.InteropServices.InAttribute()] int FileBeginTime, [System.Runtime.InteropServices.InAttribute()] int FileEndTime, [System.Runtime.InteropServices.InAttribute()] int TimelineInsertTime, [System.Runtime.InteropServices.InAttribute()] TordaRa.TxVFVideoStretchMode StretchMode, [System.Runtime.InteropServices.InAttribute()] double Rate);
        
        /// <summary>
        /// ErrorCode and ErrorText are passed In/Out by reference, so both must be assigned before
        /// the call. For ErrorText the marshaller sends a BSTR copy of the current string. After
        /// the call it builds a new managed string from the BSTR that comes back and frees that
        /// BSTR. TxVFFilePlayError has no named members, so a returned code is compared as an int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(608)]
        bool IsFilePlayable([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Filename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref TordaRa.TxVFFilePlayError ErrorCode, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string ErrorText);
        
        /// <summary>
        /// Video_Codec_Has_Dialog and Video_Codec_Show_Dialog take the same arguments, Name then
        /// PageType, so one pair of values fits both. PageType 0 and 1 each have three names in
        /// TxVFPropertyPage.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(609)]
        bool Video_Codec_Has_Dialog([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name, [System.Runtime.InteropServices.InAttribute()] TxVFPropertyPage PageType);
        
        [System.Runtime.InteropServices.DispIdAttribute(610)]
        void Video_Codec_Show_Dialog([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name, [System.Runtime.InteropServices.InAttribute()] TxVFPropertyPage PageType);
        
        /// <summary>
        /// FFTSize is an empty enum, so it carries a raw int. Pitch and Quality are plain ints.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(611)]
        void Audio_Effects_PitchScale([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] TxVFFFTSize FFTSize, [System.Runtime.InteropServices.InAttribute()] int Pitch, [System.Runtime.InteropServices.InAttribute()] int Quality, [System.Runtime.InteropServices.InAttribute()] bool Separate);
        
        /// <summary>
        /// The same Name-and-PageType shape serves video codecs, DirectShow filters and audio
        /// codecs. Each pair has its own DispIds in the 609 to 615 range, with 611 used by
        /// Audio_Effects_PitchScale.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(612)]
        bool DirectShow_Filter_Has_Dialog([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name, [System.Runtime.InteropServices.InAttribute()] TxVFPropertyPage PageType);
        
        [System.Runtime.InteropServices.DispIdAttribute(613)]
        void DirectShow_Filter_Show_Dialog([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name, [System.Runtime.InteropServices.InAttribute()] TxVFPropertyPage PageType);
        
        [System.Runtime.InteropServices.DispIdAttribute(614)]
        bool Audio_Codec_Has_Dialog([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name, [System.Runtime.InteropServices.InAttribute()] TxVFPropertyPage PageType);
        
        [System.Runtime.InteropServices.DispIdAttribute(615)]
        void Audio_Codec_Show_Dialog([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name, [System.Runtime.InteropServices.InAttribute()] TxVFPropertyPage PageType);
        
        /// <summary>
        /// Type_ takes TxVFAudioEffectType, where each pair of names, such as Amplify and
        /// vfaeVolume, sends the same value, 0 in that case. The method returns nothing, so no ID
        /// for the added effect comes back from this call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(616)]
        void Audio_Effects_Add([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] TxVFAudioEffectType Type_, [System.Runtime.InteropServices.InAttribute()] bool Enabled, [System.Runtime.InteropServices.InAttribute()] int StartTime, [System.Runtime.InteropServices.InAttribute()] int StopTime);
        
        /// <summary>
        /// Unlike the band and preset calls, this one takes an FFTSize, passed as an int cast into
        /// the empty TxVFFFTSize.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(617)]
        void Audio_Effects_Equalizer([System.Runtime.InteropServices.InAttribute()] int Stream, [System.Runtime.InteropServices.InAttribute()] int ID, [System.Runtime.InteropServices.InAttribute()] TxVFFFTSize FFTSize, [System.Runtime.InteropServices.InAttribute()] bool Separate);
        
        /// <summary>
        /// From DispId 700 the members are properties again, declared after the 600-range methods,
        /// so their vtable slots follow those methods.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(700)]
        int Audio_Codec_BPS { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(701)]
        int Audio_Codec_Channels { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(702)]
        int Audio_Codec_SampleRate { get; set; }
        
        /// <summary>
        /// A string, the same type Audio_Codecs_GetItem returns, so a listed name can be assigned
        /// directly.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(703)]
        string Audio_Codec_Name { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(704)]
        string Video_Codec_Name { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(705)]
        bool Audio_Effects_Enabled { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(706)]
        bool Video_Effects_Enabled { get; set; }
        
        /// <summary>
        /// A bool property. The preview volume is set through the method Audio_Preview_SetVolume,
        /// and no call here reads it back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(707)]
        bool Audio_Preview_Enabled { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(708)]
        bool Screen_Stretch { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(709)]
        int Audio_LAME_CBR_Bitrate { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(710)]
        int Audio_LAME_Encoding_Quality { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(711)]
        int Audio_LAME_Sample_Rate { get; set; }
        
        /// <summary>
        /// Audio_LAME_VBR_Max_Bitrate and Audio_LAME_VBR_Min_Bitrate are separate ints. Nothing in
        /// these declarations keeps the minimum at or below the maximum.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(712)]
        int Audio_LAME_VBR_Max_Bitrate { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(713)]
        int Audio_LAME_VBR_Min_Bitrate { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(714)]
        int Audio_LAME_VBR_Quality { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(715)]
        bool Audio_LAME_CRC_Protected { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(716)]
        bool Audio_LAME_Copyright { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(717)]
        bool Audio_LAME_Disable_Short_Blocks { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(718)]
        bool Audio_LAME_Enable_Xing_VBR_Tag { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(719)]
        bool Audio_LAME_Force_Mono { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(720)]
        bool Audio_LAME_Keep_All_Frequencies { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(721)]
        bool Audio_LAME_Mode_Fixed { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(722)]
        bool Audio_LAME_Original { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(723)]
        bool Audio_LAME_Strict_ISO_Compilance { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(724)]
        bool Audio_LAME_Strictly_Enforce_VBR_Min_Bitrate { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(725)]
        bool Audio_LAME_UseInAVI { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(726)]
        bool Audio_LAME_VBR_Mode { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(727)]
        bool Audio_LAME_Voice_Encoding_Mode { get; set; }
        
        /// <summary>
        /// Values 0 to 3 run stereo, joint stereo, dual channel, mono, each under two names in
        /// TxVFLameChannelsMode.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(728)]
        TordaRa.TxVFLameChannelsMode Audio_LAME_Channels_Mode { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(729)]
        int Audio_OggVorbis_AvgBitRate { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(730)]
        int Audio_OggVorbis_MaxBitRate { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(731)]
        int Audio_OggVorbis_MinBitRate { get; set; }
        
        /// <summary>
        /// A double here, while WebM_Audio_Quality at DispId 738 is an int, although both sit
        /// beside a TxVFVorbisMode setting.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(732)]
        double Audio_OggVorbis_Quality { get; set; }
        
        /// <summary>
        /// vvmQuality and vmQuality send 0, and vvmBitRate and vmBitRate send 1. WebM_Audio_Mode
        /// takes the same enum.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(733)]
        TordaRa.TxVFVorbisMode Audio_OggVorbis_Mode { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(734)]
        TordaRa.TxVFVorbisMode WebM_Audio_Mode { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(735)]
        int WebM_Audio_AvgBitRate { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(736)]
        int WebM_Audio_MaxBitRate { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(737)]
        int WebM_Audio_MinBitRate { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(738)]
        int WebM_Audio_Quality { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(739)]
        double Video_FrameRate { get; set; }
        
        /// <summary>
        /// vfvrSystemDefault and vrVMR7Windowless both send 0, so a value read back as 0 does not
        /// show which name was set.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(740)]
        TordaRa.TxVFVideoRenderer Video_Renderer { get; set; }
        
        /// <summary>
        /// A string, the same type as the items returned by
        /// Video_Renderer_Deinterlace_Modes_GetItem.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(741)]
        string Video_Renderer_Deinterlace_Mode { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(742)]
        bool Video_Renderer_Deinterlace_UseDefault { get; set; }
        
        /// <summary>
        /// The bool and the two int sizes are separate properties, each its own round trip, so
        /// setting all three takes three calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(743)]
        bool Video_Resize { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(744)]
        int Video_Resize_Height { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(745)]
        int Video_Resize_Width { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(746)]
        string WMV_Custom_Audio_Codec { get; set; }
        
        /// <summary>
        /// A string, the same type returned by WMV_Custom_Audio_Formats_GetItem.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(747)]
        string WMV_Custom_Audio_Format { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(748)]
        TordaRa.TxVFWMVStreamMode WMV_Custom_Audio_Mode { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(749)]
        int WMV_Custom_Audio_PeakBitrate { get; set; }
        
        /// <summary>
        /// Declared last, so its getter and setter hold the final two vtable slots.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(750)]
        bool WMV_Custom_Audio_StreamPresent { get; set; }
    }
}
