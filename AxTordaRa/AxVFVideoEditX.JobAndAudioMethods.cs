/*
 * Exposes a batch of the hosted ActiveX editing control's methods as virtual members of this
 * Windows Forms AxHost wrapper. They cover list refreshing, job control, codec and DirectShow
 * filter enumeration and dialogs, the background image, and per-stream audio effects, fades and
 * equalizer settings. Every method has the same shape. It checks the shared ocx field and throws
 * AxHost.InvalidActiveXStateException, naming itself, when that field is null. Otherwise it
 * forwards its arguments unchanged and returns the control's result as is. Nothing here validates,
 * converts or caches, so ranges, indexes, identifiers and failures are decided by the control
 * behind ocx.
 */
namespace AxTordaRa
{
    using System.Runtime.CompilerServices;
    using System.Security.Permissions;
    using System.Windows.Forms;
    using TordaRa;

    public partial class AxVFVideoEditX : AxHost
    {
        public virtual void RefreshLists(bool codecs, bool filters)
        {
            // The guard runs before ocx is touched, and every method below repeats it. A call made
            // while ocx is null therefore fails with a descriptive Windows Forms exception rather
            // than a NullReferenceException, and nothing reaches the control.
            if (this.ocx == null)
            {
                // The literal is what the exception reports, so it has to be kept in step with the
                // member's name if the method is renamed. MethodInvoke marks the failure as a
                // method call rather than a property get or set.
                throw new AxHost.InvalidActiveXStateException("RefreshLists", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Both flags go to the control untouched. The wrapper keeps no copy of any list, so
            // the count and item methods further down read straight from the control rather than
            // from anything stored by this class.
            this.ocx.RefreshLists(codecs, filters);
        }

        /// <summary>
        /// Resume, Start, Stop and Test take no arguments and return nothing. A failure inside the
        /// control can only reach the caller as an exception thrown through the ocx call, never as
        /// a return value from here.
        /// </summary>
        public virtual void Resume()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Resume", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Resume();
        }

        public virtual void Screen_Update()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Screen_Update", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Screen_Update();
        }

        /// <summary>
        /// The key string is forwarded exactly as given, null included. This class neither checks
        /// nor keeps it, so each call simply hands the current argument to the control.
        /// </summary>
        public virtual void SetLicenseKey(string licenseKey)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("SetLicenseKey", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetLicenseKey(licenseKey);
        }

        /// <summary>
        /// No state is tracked here, so a second Start, or a Stop with no Start before it, is
        /// passed to the control as is. What such a sequence does is decided by the control alone.
        /// </summary>
        public virtual void Start()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Start", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Start();
        }

        public virtual void Stop()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Stop", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Stop();
        }

        public virtual void Test()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Test", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Test();
        }

        /// <summary>
        /// Video_Codecs_GetCount and Video_Codecs_GetItem form an enumeration pair: the count
        /// bounds the indexes a caller loops over. The wrapper does no bounds check, so an index
        /// the control does not accept is handled entirely by the control.
        /// </summary>
        public virtual int Video_Codecs_GetCount()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Video_Codecs_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_Codecs_GetCount();
        }

        /// <summary>
        /// The returned string is the control's value, with no trimming and no substitution for
        /// null or empty.
        /// </summary>
        public virtual string Video_Codecs_GetItem(int index)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Video_Codecs_GetItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_Codecs_GetItem(index);
        }

        /// <summary>
        /// Has_Dialog and Show_Dialog take the same name and pageType pair, so a caller can ask
        /// first and then show. The wrapper does not chain the two, and Show_Dialog is forwarded
        /// even if no check was made.
        /// </summary>
        public virtual bool Video_Codec_Has_Dialog(string name, TxVFPropertyPage pageType)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Video_Codec_Has_Dialog", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_Codec_Has_Dialog(name, pageType);
        }

        /// <summary>
        /// Returns nothing, so whether a dialog actually appeared cannot be learned from this call.
        /// Pairing it with Video_Codec_Has_Dialog is the only check this wrapper offers.
        /// </summary>
        public virtual void Video_Codec_Show_Dialog(string name, TxVFPropertyPage pageType)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Video_Codec_Show_Dialog", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Codec_Show_Dialog(name, pageType);
        }

        /// <summary>
        /// The effect setters all lead with a stream and iD pair that picks the target. The wrapper
        /// keeps no record of which effects exist, so an unknown pair is forwarded just the same as
        /// a known one.
        /// </summary>
        public virtual void Audio_Effects_HighPass(int stream, int iD, int cutoff, bool separate)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_HighPass", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // cutoff is an int and reaches the control with no unit conversion. The separate flag
            // is passed through unchanged, as in every effect setter that has one.
            this.ocx.Audio_Effects_HighPass(stream, iD, cutoff, separate);
        }

        public virtual void Audio_Effects_LowPass(int stream, int iD, int cutoff, bool separate)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_LowPass", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_LowPass(stream, iD, cutoff, separate);
        }

        /// <summary>
        /// Same four-argument shape as HighPass and LowPass: stream, iD, int cutoff, separate.
        /// </summary>
        public virtual void Audio_Effects_Notch(int stream, int iD, int cutoff, bool separate)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_Notch", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Notch(stream, iD, cutoff, separate);
        }

        /// <summary>
        /// Unlike the int cutoff of the simpler filters, frequency, gain and q are doubles. Three
        /// doubles in a row means a swapped pair still compiles, so their order must match the ocx
        /// signature exactly.
        /// </summary>
        public virtual void Audio_Effects_ParametricEQ(int stream, int iD, double frequency, double gain, double q, bool separate)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_ParametricEQ", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_ParametricEQ(stream, iD, frequency, gain, q, separate);
        }

        public virtual void Audio_Effects_PhaseInvert(int stream, int iD, bool invert, bool separate)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_PhaseInvert", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_PhaseInvert(stream, iD, invert, separate);
        }

        /// <summary>
        /// Nine arguments in a fixed order, with depth, dryWetRatio and feedback as adjacent ints
        /// and frequency and startPhase as doubles. A swap between same-typed neighbours compiles
        /// silently, so this argument list must stay in the ocx's order.
        /// </summary>
        public virtual void Audio_Effects_Phaser(int stream, int iD, int depth, int dryWetRatio, int feedback, double frequency, bool separate, int stages, double startPhase)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_Phaser", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Phaser(stream, iD, depth, dryWetRatio, feedback, frequency, separate, stages, startPhase);
        }

        /// <summary>
        /// fFTSize is the TxVFFFTSize enum and is passed straight through. pitch and quality are
        /// adjacent ints, so their order matters in the same way.
        /// </summary>
        public virtual void Audio_Effects_PitchScale(int stream, int iD, TxVFFFTSize fFTSize, int pitch, int quality, bool separate)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_PitchScale", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_PitchScale(stream, iD, fFTSize, pitch, quality, separate);
        }

        /// <summary>
        /// Takes only stream, iD and pitch, with no separate flag and no FFT size, unlike
        /// Audio_Effects_PitchScale.
        /// </summary>
        public virtual void Audio_Effects_PitchShift(int stream, int iD, int pitch)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_PitchShift", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_PitchShift(stream, iD, pitch);
        }

        /// <summary>
        /// channel is forwarded as an int with no range check against the stream's channel count.
        /// </summary>
        public virtual void Audio_Effects_SetCurrentChannel(int stream, int iD, int channel)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_SetCurrentChannel", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_SetCurrentChannel(stream, iD, channel);
        }

        public virtual void Audio_Effects_Sound3D(int stream, int iD, int volume)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_Sound3D", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Sound3D(stream, iD, volume);
        }

        /// <summary>
        /// tempo is passed as a plain int. Any scale or limits belong to the control.
        /// </summary>
        public virtual void Audio_Effects_Tempo(int stream, int iD, int tempo)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_Tempo", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Tempo(stream, iD, tempo);
        }

        /// <summary>
        /// TrebleEnhancer and TrueBass share one parameter order: frequency, then the separate
        /// flag, then volume. The bool between the two ints keeps a frequency and volume swap from
        /// compiling unnoticed only here, so keep that order.
        /// </summary>
        public virtual void Audio_Effects_TrebleEnhancer(int stream, int iD, int frequency, bool separate, int volume)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_TrebleEnhancer", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_TrebleEnhancer(stream, iD, frequency, separate, volume);
        }

        public virtual void Audio_Effects_TrueBass(int stream, int iD, int frequency, bool separate, int volume)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_TrueBass", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_TrueBass(stream, iD, frequency, separate, volume);
        }

        /// <summary>
        /// The four ints go over in the given order with no checks. For example, (0, 0, 2000, 0,
        /// 100) reaches the control as exactly those five values, and a stopTime below startTime is
        /// not swapped or rejected.
        /// </summary>
        public virtual void Audio_Fades_Add(int stream, int startTime, int stopTime, int startValue, int stopValue)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Fades_Add", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Fades_Add(stream, startTime, stopTime, startValue, stopValue);
        }

        /// <summary>
        /// Takes no stream, unlike Audio_Effects_Clear(int stream), so the argument list gives no
        /// way to limit the clear to a single stream.
        /// </summary>
        public virtual void Audio_Fades_Clear()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Fades_Clear", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Fades_Clear();
        }

        /// <summary>
        /// The volume int is forwarded with no clamping.
        /// </summary>
        public virtual void Audio_Preview_SetVolume(int volume)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Preview_SetVolume", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Preview_SetVolume(volume);
        }

        /// <summary>
        /// Background_Image_Clear and Background_Image_Set_FromFile work on the same setting in the
        /// control. The wrapper stores no image or path of its own.
        /// </summary>
        public virtual void Background_Image_Clear()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Background_Image_Clear", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Background_Image_Clear();
        }

        /// <summary>
        /// The filename is not checked for existence or format here. The bool result is the
        /// control's answer, returned unchanged.
        /// </summary>
        public virtual bool Background_Image_Set_FromFile(string filename)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Background_Image_Set_FromFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Background_Image_Set_FromFile(filename);
        }

        /// <summary>
        /// Adding and clearing watched names happen only in the control. Adding the same name twice
        /// is forwarded twice, with no de-duplication here.
        /// </summary>
        public virtual void DirectShow_Filters_EventWatcher_Add(string name)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("DirectShow_Filters_EventWatcher_Add", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.DirectShow_Filters_EventWatcher_Add(name);
        }

        public virtual void DirectShow_Filters_EventWatcher_Clear()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("DirectShow_Filters_EventWatcher_Clear", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.DirectShow_Filters_EventWatcher_Clear();
        }

        /// <summary>
        /// The DirectShow filter count and item pair works like the codec pair above: a count
        /// followed by indexed reads, with no bounds check in this class.
        /// </summary>
        public virtual int DirectShow_Filters_GetCount()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("DirectShow_Filters_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DirectShow_Filters_GetCount();
        }

        public virtual string DirectShow_Filters_GetItem(int index)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("DirectShow_Filters_GetItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DirectShow_Filters_GetItem(index);
        }

        /// <summary>
        /// Fill returns nothing. The problem-filter list is read back only through the separate
        /// GetCount and GetItem methods that follow.
        /// </summary>
        public virtual void DirectShow_Filters_ProblemFilters_Fill()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("DirectShow_Filters_ProblemFilters_Fill", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.DirectShow_Filters_ProblemFilters_Fill();
        }

        public virtual int DirectShow_Filters_ProblemFilters_GetCount()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("DirectShow_Filters_ProblemFilters_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DirectShow_Filters_ProblemFilters_GetCount();
        }

        /// <summary>
        /// index is forwarded unchanged. The returned string comes from the control's
        /// problem-filter list.
        /// </summary>
        public virtual string DirectShow_Filters_ProblemFilters_GetItem(int index)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("DirectShow_Filters_ProblemFilters_GetItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DirectShow_Filters_ProblemFilters_GetItem(index);
        }

        /// <summary>
        /// Mirrors the codec dialog pair, taking a filter name and a TxVFPropertyPage value. The
        /// result is the control's bool.
        /// </summary>
        public virtual bool DirectShow_Filter_Has_Dialog(string name, TxVFPropertyPage pageType)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("DirectShow_Filter_Has_Dialog", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DirectShow_Filter_Has_Dialog(name, pageType);
        }

        /// <summary>
        /// Merit_Get returns the control's int as is. Merit_Set forwards the name and the new value
        /// and passes back the control's bool, so a false result is the only sign a set did not
        /// take.
        /// </summary>
        public virtual int DirectShow_Filter_Merit_Get(string name)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("DirectShow_Filter_Merit_Get", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DirectShow_Filter_Merit_Get(name);
        }

        public virtual bool DirectShow_Filter_Merit_Set(string name, int merit)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("DirectShow_Filter_Merit_Set", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DirectShow_Filter_Merit_Set(name, merit);
        }

        public virtual void DirectShow_Filter_Show_Dialog(string name, TxVFPropertyPage pageType)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("DirectShow_Filter_Show_Dialog", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.DirectShow_Filter_Show_Dialog(name, pageType);
        }

        /// <summary>
        /// Returns the control's int unchanged. No conversion to TimeSpan or any other unit happens
        /// here.
        /// </summary>
        public virtual int Duration()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Duration", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Duration();
        }

        /// <summary>
        /// Both Filter_Exists methods take no arguments and return the control's bool unchanged.
        /// </summary>
        public virtual bool Filter_Exists_FLV_Output()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Filter_Exists_FLV_Output", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Filter_Exists_FLV_Output();
        }

        public virtual bool Filter_Exists_Matroska_Muxer()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Filter_Exists_Matroska_Muxer", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Filter_Exists_Matroska_Muxer();
        }

        /// <summary>
        /// The audio codec count, item and dialog methods mirror the video codec ones, with the
        /// same absence of bounds or name checks.
        /// </summary>
        public virtual int Audio_Codecs_GetCount()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Codecs_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_Codecs_GetCount();
        }

        public virtual string Audio_Codecs_GetItem(int index)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Codecs_GetItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_Codecs_GetItem(index);
        }

        public virtual bool Audio_Codec_Has_Dialog(string name, TxVFPropertyPage pageType)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Codec_Has_Dialog", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_Codec_Has_Dialog(name, pageType);
        }

        public virtual void Audio_Codec_Show_Dialog(string name, TxVFPropertyPage pageType)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Codec_Show_Dialog", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Codec_Show_Dialog(name, pageType);
        }

        /// <summary>
        /// Takes the effect type as TxVFAudioEffectType and returns nothing. The iD that the
        /// per-effect setters expect is therefore not handed back by this call.
        /// </summary>
        public virtual void Audio_Effects_Add(int stream, TxVFAudioEffectType type_, bool enabled, int startTime, int stopTime)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_Add", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // startTime and stopTime are forwarded as given, along with the enabled flag.
            this.ocx.Audio_Effects_Add(stream, type_, enabled, startTime, stopTime);
        }

        public virtual void Audio_Effects_Amplify(int stream, int iD, int volume, bool separate)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_Amplify", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Amplify(stream, iD, volume, separate);
        }

        /// <summary>
        /// startVolume and stopVolume are adjacent ints, and the bool separate comes last.
        /// </summary>
        public virtual void Audio_Effects_Fades(int stream, int iD, int startVolume, int stopVolume, bool separate)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_Fades", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Fades(stream, iD, startVolume, stopVolume, separate);
        }

        /// <summary>
        /// cutoffHigh is passed before cutoffLow. Swapping them still compiles because both are
        /// doubles.
        /// </summary>
        public virtual void Audio_Effects_BandPass(int stream, int iD, double cutoffHigh, double cutoffLow, bool separate)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_BandPass", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_BandPass(stream, iD, cutoffHigh, cutoffLow, separate);
        }

        public virtual void Audio_Effects_ChannelOrder(int stream, int iD, int order)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_ChannelOrder", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_ChannelOrder(stream, iD, order);
        }

        /// <summary>
        /// Clears by stream only, so every effect addressed by that stream number is in scope of
        /// the call, not a single iD.
        /// </summary>
        public virtual void Audio_Effects_Clear(int stream)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_Clear", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Clear(stream);
        }

        /// <summary>
        /// Five doubles in a row (attackTime, decayTime, gainDB, ratio, threshold). This argument
        /// list must keep the ocx's order, since the compiler cannot catch a swap.
        /// </summary>
        public virtual void Audio_Effects_Compressor(int stream, int iD, double attackTime, double decayTime, double gainDB, double ratio, double threshold)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_Compressor", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Compressor(stream, iD, attackTime, decayTime, gainDB, ratio, threshold);
        }

        /// <summary>
        /// The count for one stream comes straight from the control. The wrapper holds no tally of
        /// its own.
        /// </summary>
        public virtual int Audio_Effects_Count(int stream)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_Count", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_Effects_Count(stream);
        }

        /// <summary>
        /// DS_Chorus and DS_Flanger share the same nine-parameter signature and forward it
        /// identically, including the int phase and the bool waveform_Triangle.
        /// </summary>
        public virtual void Audio_Effects_DS_Chorus(int stream, int iD, double delay, double depth, double feedback, double frequency, int phase, bool waveform_Triangle, double wetDryMix)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_DS_Chorus", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_DS_Chorus(stream, iD, delay, depth, feedback, frequency, phase, waveform_Triangle, wetDryMix);
        }

        public virtual void Audio_Effects_DS_Compressor(int stream, int iD, double attack, double gain, double preDelay, double ratio, double release, double threshold)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_DS_Compressor", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_DS_Compressor(stream, iD, attack, gain, preDelay, ratio, release, threshold);
        }

        public virtual void Audio_Effects_DS_Distortion(int stream, int iD, double edge, double gain, double postEQBandwidth, double postEQCenterFrequency, double preLowpassCutoff)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_DS_Distortion", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_DS_Distortion(stream, iD, edge, gain, postEQBandwidth, postEQCenterFrequency, preLowpassCutoff);
        }

        /// <summary>
        /// panDelay is a double followed by the bool panDelay_UseMax. Both are forwarded as given.
        /// </summary>
        public virtual void Audio_Effects_DS_Echo(int stream, int iD, double feedback, double leftDelay, double rightDelay, double panDelay, bool panDelay_UseMax, double wetDryMix)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_DS_Echo", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_DS_Echo(stream, iD, feedback, leftDelay, rightDelay, panDelay, panDelay_UseMax, wetDryMix);
        }

        public virtual void Audio_Effects_DS_Flanger(int stream, int iD, double delay, double depth, double feedback, double frequency, int phase, bool waveform_Triangle, double wetDryMix)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_DS_Flanger", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_DS_Flanger(stream, iD, delay, depth, feedback, frequency, phase, waveform_Triangle, wetDryMix);
        }

        public virtual void Audio_Effects_DS_Gargle(int stream, int iD, int rateHz, bool waveform_Triangle)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_DS_Gargle", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_DS_Gargle(stream, iD, rateHz, waveform_Triangle);
        }

        public virtual void Audio_Effects_DS_ParamEQ(int stream, int iD, double bandwidth, double center, double gain)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_DS_ParamEQ", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_DS_ParamEQ(stream, iD, bandwidth, center, gain);
        }

        /// <summary>
        /// Seventeen arguments with doubles, ints and the preset string interleaved. The forward
        /// below lists them in the declared order, and any edit to either side must keep the two
        /// lists aligned.
        /// </summary>
        public virtual void Audio_Effects_DS_Reverb(int stream, int iD, double decayHFRatio, double decayTime, double density, double diffusion, double hFReference, string preset, int reverbStream, int quality, int reflections, double reflectionsDelay, int reverb, double reverbDelay, int room, int roomHF, double roomRolloffFactor)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_DS_Reverb", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_DS_Reverb(stream, iD, decayHFRatio, decayTime, density, diffusion, hFReference, preset, reverbStream, quality, reflections, reflectionsDelay, reverb, reverbDelay, room, roomHF, roomRolloffFactor);
        }

        public virtual void Audio_Effects_DS_WavesReverb(int stream, int iD, double highFreqRTRatio, double inGain, double reverbMix, double reverbTime)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_DS_WavesReverb", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_DS_WavesReverb(stream, iD, highFreqRTRatio, inGain, reverbMix, reverbTime);
        }

        public virtual void Audio_Effects_DynamicAmplify(int stream, int iD, int attackTime, int maxAmplification, int releaseTime)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_DynamicAmplify", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_DynamicAmplify(stream, iD, attackTime, maxAmplification, releaseTime);
        }

        /// <summary>
        /// Returns the control's double as is. It is the only call in this group that reads a value
        /// back for a specific stream and iD pair.
        /// </summary>
        public virtual double Audio_Effects_DynamicAmplify_GetCurrentAmp(int stream, int iD)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_DynamicAmplify_GetCurrentAmp", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_Effects_DynamicAmplify_GetCurrentAmp(stream, iD);
        }

        /// <summary>
        /// highpass and killMain are adjacent bools, so swapping them compiles without warning.
        /// </summary>
        public virtual void Audio_Effects_EchoDelay(int stream, int iD, int delayAmp, int delay, bool highpass, bool killMain, int numDelays)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_EchoDelay", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_EchoDelay(stream, iD, delayAmp, delay, highpass, killMain, numDelays);
        }

        /// <summary>
        /// Switches an existing stream and iD target on or off through the control. Nothing here
        /// checks that the effect exists.
        /// </summary>
        public virtual void Audio_Effects_Enable(int stream, int iD, bool enable)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_Enable", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Enable(stream, iD, enable);
        }

        public virtual void Audio_Effects_Equalizer(int stream, int iD, TxVFFFTSize fFTSize, bool separate)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_Equalizer", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Equalizer(stream, iD, fFTSize, separate);
        }

        /// <summary>
        /// Band_Get and Band_Set address a band by stream, iD and index. A Set followed by a Get
        /// with the same triple reports whatever the control then holds.
        /// </summary>
        public virtual int Audio_Effects_Equalizer_Band_Get(int stream, int iD, int index)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_Equalizer_Band_Get", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_Effects_Equalizer_Band_Get(stream, iD, index);
        }

        public virtual void Audio_Effects_Equalizer_Band_Set(int stream, int iD, int index, int value)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_Equalizer_Band_Set", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Equalizer_Band_Set(stream, iD, index, value);
        }

        /// <summary>
        /// The preset count and item pair lists names from the control. A name read through GetItem
        /// is the kind of string Audio_Effects_Equalizer_Preset_Set accepts.
        /// </summary>
        public virtual int Audio_Effects_Equalizer_Presets_GetCount()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_Equalizer_Presets_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_Effects_Equalizer_Presets_GetCount();
        }

        public virtual string Audio_Effects_Equalizer_Presets_GetItem(int index)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_Equalizer_Presets_GetItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_Effects_Equalizer_Presets_GetItem(index);
        }

        /// <summary>
        /// The preset name is forwarded as is. Whether an unknown or null name is accepted is left
        /// to the control.
        /// </summary>
        public virtual void Audio_Effects_Equalizer_Preset_Set(int stream, int iD, string name)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("Audio_Effects_Equalizer_Preset_Set", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Equalizer_Preset_Set(stream, iD, name);
        }
    }
}
