/*
 * Connects the form's controls to the VideoEdit1 engine object. On load it fills the option combos
 * from the engine's count-and-item lists. It passes engine progress and error events to the
 * progress bar and the log. Its handlers copy control values into engine properties and effect
 * calls. FillWMVSettings picks one of four WMV modes from the radio buttons and sets only that
 * mode's properties. The audio and text-logo handlers send every parameter of an effect again
 * whenever any one of its controls changes. Numeric text boxes are parsed with Convert each time
 * they are read, so bad text throws from whichever handler reads it.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using TordaRa;

namespace VideoEdit_CS_Demo
{
    public partial class Form1 : Form
    {
        /// <summary>
        /// Calls item for each index from 0 to count-1 and appends the results, so calling it twice
        /// on one box lists every entry twice. The first entry is selected only if the box holds
        /// any items at all; with a count of 0 and an empty box, SelectedIndex stays -1.
        /// </summary>
        private static void FillList(ComboBox box, int count, Func<int, string> item)
        {
            for (int i = 0; i < count; i++)
                box.Items.Add(item(i));
            if (box.Items.Count > 0)
                box.SelectedIndex = 0;
        }

        private void Form1_Load(object sender, EventArgs e)
        {
            // The combos whose text goes to the engine as a name are filled from the engine's lists.
            FillList(cbVideoCodec, VideoEdit1.Video_Codecs_GetCount(), VideoEdit1.Video_Codecs_GetItem);
            // This box and cbVideoCodec get the same list but keep separate selections; the audio
            // codec boxes below work the same way.
            FillList(cbCustomVideoCodec, VideoEdit1.Video_Codecs_GetCount(), VideoEdit1.Video_Codecs_GetItem);
            FillList(cbAudioCodec, VideoEdit1.Audio_Codecs_GetCount(), VideoEdit1.Audio_Codecs_GetItem);
            FillList(cbAudioCodecs2, VideoEdit1.Audio_Codecs_GetCount(), VideoEdit1.Audio_Codecs_GetItem);
            FillList(cbCustomAudioCodec, VideoEdit1.Audio_Codecs_GetCount(), VideoEdit1.Audio_Codecs_GetItem);
            // Each of the four filter boxes queries the filter count again and receives the full
            // filter list.
            foreach (ComboBox box in new[] { cbCustomDSFilterV, cbCustomDSFilterA, cbCustomMuxer, cbCustomFilewriter })
                FillList(box, VideoEdit1.DirectShow_Filters_GetCount(), VideoEdit1.DirectShow_Filters_GetItem);
            FillList(cbTransitionName, VideoEdit1.Video_Transition_Name_List_GetCount(), VideoEdit1.Video_Transition_Name_List_GetItem);
            FillList(cbWMVInternalProfile9, VideoEdit1.WMV_Internal_Profiles_GetCount(), VideoEdit1.WMV_Internal_Profiles_GetItem);
            // Version 8 profiles are listed by name; the name is also what FillWMVSettings later
            // sends back as WMV_V8_Profile_Name.
            FillList(cbWMVInternalProfile8, VideoEdit1.WMV_V8_Profiles_GetCount(), VideoEdit1.WMV_V8_Profiles_GetName);
            FillList(cbWMVVideoCodec, VideoEdit1.WMV_Custom_Video_Codecs_GetCount(), VideoEdit1.WMV_Custom_Video_Codecs_GetItem);
            FillList(cbWMVAudioCodec, VideoEdit1.WMV_Custom_Audio_Codecs_GetCount(), VideoEdit1.WMV_Custom_Audio_Codecs_GetItem);
            // This must run after the audio codec box is filled: FillList has just selected its
            // first entry, so Text is that codec. If the list was empty, Text is the empty string
            // and the formats are requested for an empty name.
            string codec = cbWMVAudioCodec.Text;
            // The lambda uses the codec captured above, so every format item comes from the same
            // codec the count was taken for.
            FillList(cbWMVAudioFormat, VideoEdit1.WMV_Custom_Audio_Formats_GetCount(codec), i => VideoEdit1.WMV_Custom_Audio_Formats_GetItem(codec, i));
        }

        private void VideoEdit1_OnProgress(object sender, AxTordaRa.IVFVideoEditXEvents_OnProgressEvent e)
        {
            // The event value goes straight into the bar; a value outside the bar's Minimum to
            // Maximum range makes the setter throw ArgumentOutOfRangeException.
            ProgressBar1.Value = e.progress;
        }

        private void VideoEdit1_OnError(object sender, AxTordaRa.IVFVideoEditXEvents_OnErrorEvent e)
        {
            // Each error becomes one line appended to the log, in the order the events arrive.
            mmLog.AppendText(e.errorText + Environment.NewLine);
        }

        /// <summary>
        /// The radio buttons are checked in order (V9, V8, external file), and the first checked
        /// one wins; if none of them is checked, custom mode is used.
        /// </summary>
        private void FillWMVSettings()
        {
            if (rbWMVInternal9.Checked)
            {
                VideoEdit1.WMV_Mode = TxVFWMVMode.wmvProfileV9;
                // When no profile is selected, the engine's profile name is left as it was, and
                // only the mode changes.
                if (cbWMVInternalProfile9.SelectedIndex != -1)
                    VideoEdit1.WMV_Internal_Profile_Name = cbWMVInternalProfile9.Text;
            }
            else if (rbWMVInternal8.Checked)
            {
                VideoEdit1.WMV_Mode = TxVFWMVMode.wmvProfileV8;
                if (cbWMVInternalProfile8.SelectedIndex != -1)
                    VideoEdit1.WMV_V8_Profile_Name = cbWMVInternalProfile8.Text;
            }
            else if (rbWMVExternal.Checked)
            {
                VideoEdit1.WMV_Mode = TxVFWMVMode.wmvProfileFile;
                // The path is passed exactly as typed; an empty box sends an empty file name.
                VideoEdit1.WMV_External_Profile_File_Name = edWMVProfile.Text;
            }
            else
            {
                VideoEdit1.WMV_Mode = TxVFWMVMode.wmvCustom;

                VideoEdit1.WMV_Custom_Audio_Codec = cbWMVAudioCodec.Text;
                VideoEdit1.WMV_Custom_Audio_Format = cbWMVAudioFormat.Text;
                // Properties are assigned one at a time. If a Convert call throws (FormatException
                // for text such as "" or "abc", OverflowException for values out of range), the
                // properties set before it keep their new values and the ones after it keep their
                // old values.
                VideoEdit1.WMV_Custom_Audio_PeakBitrate = Convert.ToInt32(edWMVAudioPeakBitrate.Text);
                VideoEdit1.WMV_Custom_Audio_Mode = StreamMode(cbWMVAudioMode.Text);
                VideoEdit1.WMV_Custom_Audio_StreamPresent = cbWMVAudioEnabled.Checked;

                VideoEdit1.WMV_Custom_Video_Codec = cbWMVVideoCodec.Text;
                VideoEdit1.WMV_Custom_Video_Width = Convert.ToInt32(edWMVWidth.Text);
                VideoEdit1.WMV_Custom_Video_Height = Convert.ToInt32(edWMVHeight.Text);
                VideoEdit1.WMV_Custom_Video_SizeSameAsInput = cbWMVSizeSameAsInput.Checked;
                VideoEdit1.WMV_Custom_Video_FrameRate = Convert.ToDouble(edWMVFrameRate.Text);
                // Convert.ToByte accepts only 0 to 255; "300" throws OverflowException. The
                // quality box below has the same limit.
                VideoEdit1.WMV_Custom_Video_KeyFrameInterval = Convert.ToByte(edWMVKeyFrameInterval.Text);
                VideoEdit1.WMV_Custom_Video_Bitrate = Convert.ToInt32(edWMVVideoBitrate.Text);
                VideoEdit1.WMV_Custom_Video_Quality = Convert.ToByte(edWMVVideoQuality.Text);
                VideoEdit1.WMV_Custom_Video_Mode = StreamMode(cbWMVVideoMode.Text);

                // Only the exact strings "PAL" and "NTSC" are recognised; any other text,
                // including an empty box, selects progressive.
                if (cbWMVTVFormat.Text == "PAL")
                    VideoEdit1.WMV_Custom_Video_TVSystem = TxVFTVSystem.vtvsPAL;
                else if (cbWMVTVFormat.Text == "NTSC")
                    VideoEdit1.WMV_Custom_Video_TVSystem = TxVFTVSystem.vtvsNTSC;
                else
                    VideoEdit1.WMV_Custom_Video_TVSystem = TxVFTVSystem.vtvsProgressive;

                VideoEdit1.WMV_Custom_Video_StreamPresent = cbWMVVideoEnabled.Checked;
                // The custom profile always gets this fixed name, whatever the other settings are.
                VideoEdit1.WMV_Custom_Profile_Name = "My_Profile_1";
            }
        }

        /// <summary>
        /// Matches the combo text exactly and case-sensitively. For example, "VBR (Peak)" gives the
        /// peak mode, while "vbr", an empty string or any unknown text falls through to the quality
        /// mode.
        /// </summary>
        private static TxVFWMVStreamMode StreamMode(string text)
        {
            switch (text)
            {
                case "CBR":
                    return TxVFWMVStreamMode.wvsmCBR;
                case "VBR":
                    return TxVFWMVStreamMode.wvsmVBR;
                case "VBR (Peak)":
                    return TxVFWMVStreamMode.wvsmVBRPeak;
                default:
                    return TxVFWMVStreamMode.wvsmQuality;
            }
        }

        public uint Get24bColorAsUInt(Color color)
        {
            // Packs red into the low byte, then green, then blue, and drops alpha. For example,
            // R=255, G=128, B=0 gives 255 + 128*256 + 0 = 33023 (0x0080FF). The largest result is
            // 16777215, so callers that cast it to int never get a negative value.
            return color.R + 256u * color.G + 65536u * color.B;
        }

        // The audio effects sit where btStart adds them: Amplify 0, Equalizer 1, DynamicAmplify 2,
        // Echo 3, Sound3D 4, TrueBass 5.
        private void tbAudAmplifyAmp_Scroll(object sender, EventArgs e)
        {
            VideoEdit1.Audio_Effects_Amplify(-1, 0, tbAudAmplifyAmp.Value, false);
        }

        private void tbAudDynAmp_Scroll(object sender, EventArgs e)
        {
            // Dynamic amplify takes all three trackbars in one call, so a change to any of them
            // must send the other two again with their current values.
            VideoEdit1.Audio_Effects_DynamicAmplify(-1, 2, tbAudAttack.Value, tbAudDynAmp.Value, tbAudRelease.Value);
        }

        private void tbAudAttack_Scroll(object sender, EventArgs e)
        {
            // Forwarding to the dynamic amplify handler sends the new attack value together with
            // the current amplification and release values.
            tbAudDynAmp_Scroll(sender, e);
        }

        private void tbAudRelease_Scroll(object sender, EventArgs e)
        {
            tbAudDynAmp_Scroll(sender, e);
        }

        private void tbAudDelay_Scroll(object sender, EventArgs e)
        {
            // The echo count is parsed on every call, so a non-numeric echo count makes even a
            // trackbar scroll or a checkbox click throw FormatException.
            VideoEdit1.Audio_Effects_EchoDelay(-1, 3, tbAudDelayGain.Value, tbAudDelay.Value, cbAudEchoHighPass.Checked, cbAudKillMain.Checked, Convert.ToInt32(edAudNumEchos.Text));
        }

        private void tbAudDelayGain_Scroll(object sender, EventArgs e)
        {
            // Gain and the two echo checkboxes all forward here, so every echo change sends the
            // full set of echo parameters.
            tbAudDelay_Scroll(sender, e);
        }

        private void cbAudKillMain_CheckedChanged(object sender, EventArgs e)
        {
            tbAudDelay_Scroll(sender, e);
        }

        private void cbAudEchoHighPass_CheckedChanged(object sender, EventArgs e)
        {
            tbAudDelay_Scroll(sender, e);
        }

        private void tbAud3DSound_Scroll(object sender, EventArgs e)
        {
            VideoEdit1.Audio_Effects_Sound3D(-1, 4, tbAud3DSound.Value);
        }

        private void tbAudTrueBass_Scroll(object sender, EventArgs e)
        {
            // Only the volume comes from the trackbar; the frequency is fixed at 200 and Separate
            // is always false.
            VideoEdit1.Audio_Effects_TrueBass(-1, 5, 200, false, tbAudTrueBass.Value);
        }

        private void SetEqualizerBand(int index, TrackBar band)
        {
            // Sets one band of the equalizer in effect slot 1 to the trackbar's current value.
            VideoEdit1.Audio_Effects_Equalizer_Band_Set(-1, 1, index, band.Value);
        }

        /// <summary>
        /// Each of the ten handlers passes its own band number and trackbar, so tbAudEqN always
        /// sets band N.
        /// </summary>
        private void tbAudEq0_Scroll(object sender, EventArgs e) { SetEqualizerBand(0, tbAudEq0); }
        private void tbAudEq1_Scroll(object sender, EventArgs e) { SetEqualizerBand(1, tbAudEq1); }
        private void tbAudEq2_Scroll(object sender, EventArgs e) { SetEqualizerBand(2, tbAudEq2); }
        private void tbAudEq3_Scroll(object sender, EventArgs e) { SetEqualizerBand(3, tbAudEq3); }
        private void tbAudEq4_Scroll(object sender, EventArgs e) { SetEqualizerBand(4, tbAudEq4); }
        private void tbAudEq5_Scroll(object sender, EventArgs e) { SetEqualizerBand(5, tbAudEq5); }
        private void tbAudEq6_Scroll(object sender, EventArgs e) { SetEqualizerBand(6, tbAudEq6); }
        private void tbAudEq7_Scroll(object sender, EventArgs e) { SetEqualizerBand(7, tbAudEq7); }
        private void tbAudEq8_Scroll(object sender, EventArgs e) { SetEqualizerBand(8, tbAudEq8); }
        private void tbAudEq9_Scroll(object sender, EventArgs e) { SetEqualizerBand(9, tbAudEq9); }

        private void cbAudAmplifyEnabled_CheckedChanged(object sender, EventArgs e)
        {
            // Each enable checkbox toggles the effect in the same slot that its parameter handler
            // writes to, so slot numbers must stay matched between the two.
            VideoEdit1.Audio_Effects_Enable(-1, 0, cbAudAmplifyEnabled.Checked);
        }

        private void cbAudEqualizerEnabled_CheckedChanged(object sender, EventArgs e)
        {
            VideoEdit1.Audio_Effects_Enable(-1, 1, cbAudEqualizerEnabled.Checked);
        }

        private void cbAudDynamicAmplifyEnabled_CheckedChanged(object sender, EventArgs e)
        {
            VideoEdit1.Audio_Effects_Enable(-1, 2, cbAudDynamicAmplifyEnabled.Checked);
        }

        private void cbAudEchoEnabled_CheckedChanged(object sender, EventArgs e)
        {
            VideoEdit1.Audio_Effects_Enable(-1, 3, cbAudEchoEnabled.Checked);
        }

        private void cbAudSound3DEnabled_CheckedChanged(object sender, EventArgs e)
        {
            VideoEdit1.Audio_Effects_Enable(-1, 4, cbAudSound3DEnabled.Checked);
        }

        private void cbAudTrueBassEnabled_CheckedChanged(object sender, EventArgs e)
        {
            VideoEdit1.Audio_Effects_Enable(-1, 5, cbAudTrueBassEnabled.Checked);
        }

        private void btTextLogoUpdateParams_Click(object sender, EventArgs e)
        {
            // 17 is the text logo's effect number: deinterlace uses 1, denoise 2, colors 11 to 16, the picture logo 18.
            const int id = 17;
            Font font = edTextLogo.Font;
            // The logo has start and stop times of 0 and is passed as enabled. Font.Size is
            // truncated to a whole number in the font's own unit, so 10.5 becomes 10.
            VideoEdit1.Video_Effects_Text_Logo_Plus(id, 0, 0, true, edTextLogo.Text, Convert.ToInt32(edTextLogoLeft.Text), Convert.ToInt32(edTextLogoTop.Text),
                font.Name, (int)font.Size, font.Bold, font.Italic, font.Underline, font.Strikeout, (int)Get24bColorAsUInt(edTextLogo.ForeColor));
            // The three combos' SelectedIndex values are cast directly to enums, so each combo's
            // item order must follow the order of its enum's values.
            VideoEdit1.Video_Effects_Text_Logo_Plus_Params_Text(id, cbTextLogoTranspBG.Checked, (int)Get24bColorAsUInt(pnTextLogoBGColor.BackColor),
                cbTextLogoVertical.Checked, cbTextLogoRightToLeft.Checked, (TxVFTextAlign)cbTextLogoAlign.SelectedIndex,
                (TxVFTextAntialiasingMode)cbTextLogoAntialiasing.SelectedIndex, (TxVFTextDrawMode)cbTextLogoDrawMode.SelectedIndex);
            VideoEdit1.Video_Effects_Text_Logo_Plus_Params_Gradient(id, cbTextLogoGradientEnabled.Checked, (TxVFTextGradientMode)cbTextLogoGradMode.SelectedIndex,
                (int)Get24bColorAsUInt(pnTextLogoGradColor1.BackColor), (int)Get24bColorAsUInt(pnTextLogoGradColor2.BackColor));
            VideoEdit1.Video_Effects_Text_Logo_Plus_Params_Rect(id, cbTextLogoUseRect.Checked, Convert.ToInt32(edTextLogoWidth.Text), Convert.ToInt32(edTextLogoHeight.Text));
            VideoEdit1.Video_Effects_Text_Logo_Plus_Params_Effect(id, (TxVFTextEffectMode)cbTextLogoEffectrMode.SelectedIndex,
                (int)Get24bColorAsUInt(pnTextLogoInnerColor.BackColor), (int)Get24bColorAsUInt(pnTextLogoOuterColor.BackColor),
                Convert.ToInt32(edTextLogoInnerSize.Text), Convert.ToInt32(edTextLogoOuterSize.Text));
            // The first checked radio wins. For example, with 180 degrees checked the value is 2;
            // with none of the three checked it is 0. Flip is mapped the same way.
            int rotation = rbTextLogoDegree90.Checked ? 1 : rbTextLogoDegree180.Checked ? 2 : rbTextLogoDegree270.Checked ? 3 : 0;
            int flip = rbTextLogoFlipX.Checked ? 1 : rbTextLogoFlipY.Checked ? 2 : rbTextLogoFlipXY.Checked ? 3 : 0;
            VideoEdit1.Video_Effects_Text_Logo_Plus_Params_Rotate(id, (TxVFTextRotationMode)rotation, (TxVFTextFlipMode)flip);
            VideoEdit1.Video_Effects_Text_Logo_Plus_Params_Shape(id, cbTextLogoShapeEnabled.Checked, (TxVFTextShapeType)cbTextLogoShapeType.SelectedIndex,
                Convert.ToInt32(edTextLogoShapeLeft.Text), Convert.ToInt32(edTextLogoShapeTop.Text), Convert.ToInt32(edTextLogoShapeWidth.Text),
                Convert.ToInt32(edTextLogoShapeHeight.Text), (int)Get24bColorAsUInt(pnTextLogoShapeColor.BackColor));
            VideoEdit1.Video_Effects_Text_Logo_Plus_Params_Transparency(id, tbTextLogoTransp.Value);
            // The update call comes after every parameter call, and it alone takes the enable
            // state from the cbTextLogo checkbox.
            VideoEdit1.Video_Effects_Text_Logo_Plus_Params_Update(id, cbTextLogo.Checked);
        }

        private void btMotDetUpdateSettings_Click(object sender, EventArgs e)
        {
            VideoEdit1.MotionDetection_Enabled = cbMotDetEnabled.Checked;
            VideoEdit1.MotionDetection_Compare_Red = cbCompareRed.Checked;
            VideoEdit1.MotionDetection_Compare_Green = cbCompareGreen.Checked;
            VideoEdit1.MotionDetection_Compare_Blue = cbCompareBlue.Checked;
            VideoEdit1.MotionDetection_Compare_Greyscale = cbCompareGreyscale.Checked;
            VideoEdit1.MotionDetection_Highlight_Enabled = cbMotDetHLEnabled.Checked;
            // The highlight colour is sent as the combo's item index, not as a colour value.
            VideoEdit1.MotionDetection_Highlight_Color = cbMotDetHLColor.SelectedIndex;
            VideoEdit1.MotionDetection_Highlight_Threshold = tbMotDetHLThreshold.Value;
            VideoEdit1.MotionDetection_DropFrames_Enabled = cbMotDetDropFramesEnabled.Checked;
            VideoEdit1.MotionDetection_DropFrames_Threshold = tbMotDetDropFramesThreshold.Value;
            // If any of these three Convert calls throws, the properties above are already set but
            // MotionDetection_Update is never reached.
            VideoEdit1.MotionDetection_FrameInterval = Convert.ToInt32(edMotDetFrameInterval.Text);
            VideoEdit1.MotionDetection_Matrix_Width = Convert.ToInt32(edMotDetMatrixWidth.Text);
            VideoEdit1.MotionDetection_Matrix_Height = Convert.ToInt32(edMotDetMatrixHeight.Text);
            // Called last, after every motion detection property has been assigned.
            VideoEdit1.MotionDetection_Update();
        }
    }
}
