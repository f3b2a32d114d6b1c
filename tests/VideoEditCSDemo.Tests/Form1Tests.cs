/*
 * Drives the demo's Form1 through its named controls, as a user would, and checks what the video
 * engine records. Each test gets a shown form whose output box points at a temporary file that is
 * deleted first, so anything read later was written by the job. RunJob clicks Start, pumps window
 * messages until the engine's OnStop sets the stopped flag, then returns the report file for its
 * lines to be asserted. Dispose closes every open form, including settings pages the tests open.
 */
using System;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using TordaRa;
using VideoEdit_CS_Demo;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace VideoEditCSDemo.Tests
{
    public class Form1Tests : IDisposable
    {
        readonly Form1 form = new Form1();
        /// <summary>
        /// GetTempFileName creates the file, so the constructor deletes it; File.Exists and
        /// ReadAllText then only see what the engine writes.
        /// </summary>
        readonly string output = Path.GetTempFileName();
        bool stopped;

        public Form1Tests()
        {
            form.Show();
            // The flag is set from the ActiveX wrapper's OnStop, which is the only signal RunJob
            // waits on.
            Get<AxTordaRa.AxVFVideoEditX>("VideoEdit1").OnStop += (sender, e) => stopped = true;
            Get<TextBox>("edOutput").Text = output;
            File.Delete(output);
        }

        public void Dispose()
        {
            // ToArray takes a copy because closing a form removes it from OpenForms during the
            // loop.
            foreach (Form open in Application.OpenForms.Cast<Form>().ToArray())
                open.Close();
        }

        T Get<T>(string name) where T : Control
        {
            // Passing true searches nested containers such as tab pages; Single throws if the name
            // is missing or appears twice, so a renamed control fails the test at once.
            return (T)form.Controls.Find(name, true).Single();
        }

        // A user clicks a button on the page that shows it.
        void Click(string name)
        {
            Button button = Get<Button>(name);
            // This covers a button whose parent sits directly on a tab page. PerformClick only
            // raises Click for a control that can be selected, which needs it visible, so that
            // page is brought to the front first.
            TabPage page = button.Parent.Parent as TabPage;
            if (page != null)
                ((TabControl)page.Parent).SelectedTab = page;
            button.PerformClick();
        }

        static void PumpUntil(Func<bool> done)
        {
            // The ten-second cap keeps a job that never stops from hanging the run; the caller's
            // assertions then fail instead.
            DateTime end = DateTime.Now.AddSeconds(10);
            // DoEvents lets queued messages, and with them the engine's progress and stop events,
            // be handled on this thread.
            while (!done() && DateTime.Now < end)
                Application.DoEvents();
        }

        string RunJob(Action duringJob = null)
        {
            Click("btStart");
            // duringJob runs after Start but before any pumping, so its changes are made while the
            // job is running and test live updates.
            if (duringJob != null)
                duringJob();
            PumpUntil(() => stopped);
            return File.ReadAllText(output);
        }

        static void Scroll(TrackBar bar, int value)
        {
            bar.Value = value;
            // Setting Value raises ValueChanged but not Scroll; calling the protected OnScroll
            // through reflection raises Scroll as a user drag would.
            typeof(TrackBar).GetMethod("OnScroll", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(bar, new object[] { EventArgs.Empty });
        }

        [Fact]
        public void TheWindowLoadsWithTheEnginesLists()
        {
            Assert.Equal(new object[] { "MJPEG Compressor", "DV Video Encoder", "Uncompressed" }, Get<ComboBox>("cbVideoCodec").Items.Cast<object>());
            Assert.Equal("PCM", Get<ComboBox>("cbAudioCodecs2").Text);
            Assert.Equal("AVI Mux", Get<ComboBox>("cbCustomMuxer").Text);
            Assert.Equal(4, Get<ComboBox>("cbTransitionName").Items.Count);
            Assert.Equal("Video for dial-up modems", Get<ComboBox>("cbWMVInternalProfile8").Text);
            Assert.Equal(new object[] { "64 kbps, 44 kHz, stereo", "128 kbps, 44 kHz, stereo" }, Get<ComboBox>("cbWMVAudioFormat").Items.Cast<object>());
        }

        [Fact]
        public void StartWithTheDefaultsWritesTheSettingsEffectsChromaKeyAndMotionDetection()
        {
            Get<CheckBox>("cbAudioEffectsEnabled").Checked = true;
            Get<TrackBar>("tbLightness").Value = 40;
            Get<CheckBox>("cbChromaKeyEnabled").Checked = true;
            Get<RadioButton>("rbChromaKeyBlue").Checked = true;
            Get<CheckBox>("cbMotDetEnabled").Checked = true;

            string report = RunJob();

            Assert.Contains("Output_Format = " + TxVFOutputFormat.vfofAVI, report);
            Assert.Contains("Video_Codec_Name = MJPEG Compressor", report);
            Assert.Contains("Audio_Codec_SampleRate = 44100", report);
            Assert.Contains("Video_FrameRate = 25", report);
            Assert.Contains("Video_Effect_Ex(11, 0, 0, True, " + TxVFEffectType.Brighten + ", 40, )", report);
            Assert.Contains("Audio_Effects_Add(-1, " + TxVFAudioEffectType.TrueBass + ", False, -1, -1)", report);
            Assert.Contains("Audio_Effects_Amplify(-1, 0, 100, False)", report);
            Assert.Contains("ChromaKey_Enabled = True", report);
            Assert.Contains("ChromaKey_Color = vfcBlue", report);
            Assert.Contains("MotionDetection_Enabled = True", report);
            Assert.Contains("MotionDetection_Matrix_Width = 10", report);
            // A finished job is expected to leave the progress bar at its end value of 100.
            Assert.Equal(100, Get<ProgressBar>("ProgressBar1").Value);
        }

        [Fact]
        public void StartWithFFMPEGWritesItsSettings()
        {
            Get<ComboBox>("cbOutputVideoFormat").Text = "FFMPEG";
            Get<ComboBox>("cbFFOutputFormat").Text = "MOV";
            Get<ComboBox>("cbFFAspectRatio").Text = "16:9";
            Get<ComboBox>("cbFFConstaint").Text = "PAL";

            string report = RunJob();

            Assert.Contains("Output_Format = " + TxVFOutputFormat.vfofFFMPEG, report);
            Assert.Contains("FFMPEG_OutputFormat = ofMOV", report);
            Assert.Contains("FFMPEG_AspectRatioW = 16", report);
            Assert.Contains("FFMPEG_TVSystem = " + TxVFFFMPEGTVSystem.ffmpeg_TVSystemPAL, report);
            Assert.Contains("FFMPEG_VideoBitrate = 2000000", report);
            Assert.Contains("FFMPEG_AudioBitrate = 128000", report);
        }

        [Fact]
        public void StartWithMP4WritesItsSettings()
        {
            Get<ComboBox>("cbOutputVideoFormat").Text = "MP4";
            Get<ComboBox>("cbH264Profile").Text = "High";
            Get<ComboBox>("cbH264Level").Text = "4.1";
            Get<ComboBox>("cbH264TargetUsage").Text = "Speed";
            Get<ComboBox>("cbH264PictureType").Text = "Frame";

            string report = RunJob();

            Assert.Contains("Output_Format = " + TxVFOutputFormat.vfofMP4v2, report);
            Assert.Contains("MP4_Video_Profile = " + TxVFH264Profile.prfHigh, report);
            Assert.Contains("MP4_Video_Level = " + TxVFH264Level.H264Level41, report);
            Assert.Contains("MP4_Video_Target_Usage = " + TxVFH264TargetUsage.tuSpeed, report);
            Assert.Contains("MP4_Video_PictureType = " + TxVFH264PictureType.pftFrame, report);
            Assert.Contains("MP4_Video_Bitrate = 2000", report);
            Assert.Contains("MP4_Audio_AAC_Bitrate = 128", report);
        }

        [Fact]
        public void StopDuringAJobEndsIt()
        {
            Click("btStart");
            Click("btStop");

            Assert.True(stopped);
            // Stop is clicked without pumping, so OnStop is expected to fire synchronously, with
            // progress still at 0 and no report file written.
            Assert.Equal(0, Get<ProgressBar>("ProgressBar1").Value);
            Assert.False(File.Exists(output));
        }

        [Fact]
        public void ATransitionAddedByNameReachesTheEngineAndIsListed()
        {
            Get<ComboBox>("cbTransitionName").Text = "Wipe right";
            Get<TextBox>("edTransStartTime").Text = "100";

            Click("btTransitionName");
            // The listed entry pairs the chosen name and the typed start of 100 with a stop of
            // 2000 that this test never sets.
            Assert.Equal("Wipe right(Start: 100, stop: 2000)", Get<ListBox>("lbTransitions").Items.Cast<string>().Single());
            string report = RunJob();

            Assert.Contains("Video_Transition_Add(100, 2000, 2)", report);
        }

        [Fact]
        public void AudioSettingsOpensTheChosenCodecsPage()
        {
            Get<ComboBox>("cbAudioCodecs2").Text = "MPEG Layer-3";
            Click("btAudioSettings2");
            Get<ComboBox>("cbAudioCodecs2").Text = "PCM";
            Click("btAudioSettings2");
            Get<ComboBox>("cbAudioCodecs2").Text = "GSM 6.10";
            Click("btAudioSettings2");

            string[] pages = Application.OpenForms.Cast<Form>().Where(f => f != form).Select(f => f.Text).ToArray();
            // Three clicks but two windows: MPEG Layer-3 opens a config page, PCM a source page,
            // and GSM 6.10 is expected to open nothing.
            Assert.Equal(new[] { "MPEG Layer-3 - config page", "PCM - source page" }, pages);
        }

        [Fact]
        public void ASliderTheTextLogoAndMotionDetectionReachTheEngine()
        {
            Get<CheckBox>("cbAudioEffectsEnabled").Checked = true;

            string report = RunJob(() =>
            {
                Scroll(Get<TrackBar>("tbAudAmplifyAmp"), 250);
                Get<CheckBox>("cbAudEchoEnabled").Checked = true;
                Get<TextBox>("edTextLogo").Text = "Caption";
                Click("btTextLogoUpdateParams");
                Get<TextBox>("edMotDetMatrixWidth").Text = "20";
                Click("btMotDetUpdateSettings");
            });

            // The amplify line can appear more than once, since the default run writes it with
            // 100. Last picks the update made after the scroll to 250, and Trim strips the '\r' of
            // CRLF line endings.
            Assert.Equal("Audio_Effects_Amplify(-1, 0, 250, False)", report.Split('\n').Select(l => l.Trim()).Last(l => l.StartsWith("Audio_Effects_Amplify")));
            Assert.Contains("Audio_Effects_Enable(-1, 3, True)", report);
            Assert.Contains("Video_Effects_Text_Logo_Plus(17, 0, 0, True, Caption, 10, 10,", report);
            Assert.Contains("Video_Effects_Text_Logo_Plus_Params_Update(17, False)", report);
            Assert.Contains("MotionDetection_Matrix_Width = 20", report);
        }

        [Fact]
        public void AnEmptyOutputNamePutsTheEnginesErrorIntoTheLog()
        {
            Get<TextBox>("edOutput").Text = "";

            Click("btStart");

            // Start is expected to fail at once here, so no pumping is needed for the engine's
            // error text to reach mmLog.
            Assert.Equal("Output file name is empty", Get<TextBox>("mmLog").Text.Trim());
        }
    }
}
