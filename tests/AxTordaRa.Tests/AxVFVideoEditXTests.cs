/*
 * Tests an ActiveX wrapper control hosted on WinForms forms. Before the control is live, every
 * property get, property set and method call must throw an exception that names the member. Once
 * the control sits on a shown form, settings and calls must reach the engine, and the engine must
 * raise start, progress, stop and error events. The tests share a helper that builds and shows a
 * host form, and a loop that pumps messages until a condition holds. Test parallelization is
 * turned off for the assembly, so the tests run one after another.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Windows.Forms;
using AxTordaRa;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace AxTordaRa.Tests
{
    public class AxVFVideoEditXTests
    {
        /// <summary>
        /// Makes the protected ProcessMnemonic callable, so a test can ask whether any child
        /// control claims a character key.
        /// </summary>
        class MnemonicForm : Form
        {
            public bool TakesMnemonic(char key)
            {
                return ProcessMnemonic(key);
            }
        }

        /// <summary>
        /// Adding the control and then showing the form creates its window, which the tests that
        /// expect forwarding need.
        /// </summary>
        static AxVFVideoEditX Shown(Form form)
        {
            AxVFVideoEditX control = new AxVFVideoEditX();
            form.Controls.Add(control);
            form.Show();
            return control;
        }

        /// <summary>
        /// Runs DoEvents so queued work can run, checking done before each pass. After ten seconds
        /// it returns anyway, so the following asserts fail instead of the test hanging.
        /// </summary>
        static void PumpUntil(Func<bool> done)
        {
            DateTime end = DateTime.Now.AddSeconds(10);
            while (!done() && DateTime.Now < end)
                Application.DoEvents();
        }

        [Fact]
        public void MembersThrowNamingThemselvesBeforeTheControlExists()
        {
            AxVFVideoEditX control = new AxVFVideoEditX();

            // Each exception text must name both the member and its access kind: PropertyGet for a
            // read, PropertySet for a write, Invoke for a method.
            string get = Assert.Throws<AxHost.InvalidActiveXStateException>(() => control.Output_Filename).ToString();
            string set = Assert.Throws<AxHost.InvalidActiveXStateException>(() => control.Video_Resize = true).ToString();
            string call = Assert.Throws<AxHost.InvalidActiveXStateException>(() => control.Start()).ToString();

            Assert.Contains("Output_Filename", get);
            Assert.Contains("PropertyGet", get);
            Assert.Contains("Video_Resize", set);
            Assert.Contains("PropertySet", set);
            Assert.Contains("Start", call);
            Assert.Contains("Invoke", call);
        }

        [Fact]
        public void OnAShownFormTheControlForwardsToTheEngine()
        {
            using (Form form = new Form())
            {
                AxVFVideoEditX control = Shown(form);
                string output = Path.GetTempFileName();
                control.Output_Filename = output;
                control.Video_Resize_Width = 640;
                control.Input_Add_Video_File("clip.avi");
                bool stopped = false;
                control.OnStop += (sender, e) => stopped = true;

                control.Start();
                // The report file is read only after OnStop has fired.
                PumpUntil(() => stopped);

                Assert.Equal(640, control.Video_Resize_Width);
                Assert.Equal(3, control.Video_Codecs_GetCount());
                Assert.Equal("MJPEG Compressor", control.Video_Codecs_GetItem(0));
                string report = File.ReadAllText(output);
                Assert.Contains("Video_Resize_Width = 640", report);
                Assert.Contains("Input_Add_Video_File(clip.avi)", report);
            }
        }

        [Fact]
        public void ACharacterKeyOnTheFormIsNotTakenByTheControl()
        {
            using (MnemonicForm form = new MnemonicForm())
            {
                Shown(form);

                // False means no control on the form took 'a', and the form stays visible.
                Assert.False(form.TakesMnemonic('a'));
                Assert.True(form.Visible);
            }
        }

        [Fact]
        public void StartRaisesStartProgressAndStopWithTheControlAsSender()
        {
            using (Form form = new Form())
            {
                AxVFVideoEditX control = Shown(form);
                control.Output_Filename = Path.GetTempFileName();
                List<string> events = new List<string>();
                List<object> senders = new List<object>();
                control.OnStart += (sender, e) => { events.Add("start"); senders.Add(sender); };
                control.OnProgress += (sender, e) => { events.Add("progress " + e.progress); senders.Add(sender); };
                control.OnStop += (sender, e) => { events.Add("stop"); senders.Add(sender); };

                control.Start();
                PumpUntil(() => events.Contains("stop"));

                // Expects exactly four progress events in steps of 25, in order, between one start
                // and one stop.
                Assert.Equal(new[] { "start", "progress 25", "progress 50", "progress 75", "progress 100", "stop" }, events);
                Assert.All(senders, sender => Assert.Same(control, sender));
            }
        }

        [Fact]
        public void StartWithoutAnOutputNameRaisesTheEnginesError()
        {
            using (Form form = new Form())
            {
                AxVFVideoEditX control = Shown(form);
                List<string> errors = new List<string>();
                control.OnError += (sender, e) => errors.Add(e.errorText);

                // No messages are pumped before the assert, so the error must be raised during the
                // Start call itself.
                control.Output_Filename = "";
                control.Start();

                Assert.Equal(new[] { "Output file name is empty" }, errors);
            }
        }
    }
}
