/*
 * Checks that handlers registered through IVFVideoEditXEvents_EventProvider receive the
 * VFVideoEditX control's events, stop receiving them once removed, and get only the events they
 * were added for. Each test calls Start on a new control with no output name, which the tests
 * expect to raise exactly one OnError with "Output file name is empty".
 */
using System.Collections.Generic;
using TordaRa;
using Xunit;

namespace TordaRa.Tests
{
    public class EventProviderTests
    {
        [Fact]
        public void HandlersAddedThroughTheProviderReceiveTheControlsEventsUntilRemoved()
        {
            VFVideoEditX control = new VFVideoEditX();
            IVFVideoEditXEvents_EventProvider provider = new IVFVideoEditXEvents_EventProvider(control);
            List<string> first = new List<string>(), second = new List<string>();
            // Keeping the delegate in a variable lets remove_OnError be given that same handler;
            // second is added inline and never removed, so it should see both Start calls while
            // first sees only one.
            IVFVideoEditXEvents_OnErrorEventHandler firstHandler = first.Add;
            provider.add_OnError(firstHandler);
            provider.add_OnError(second.Add);

            control.Start();
            provider.remove_OnError(firstHandler);
            control.Start();

            Assert.Equal(new[] { "Output file name is empty" }, first);
            Assert.Equal(new[] { "Output file name is empty", "Output file name is empty" }, second);
        }

        [Fact]
        public void EachEventReachesOnlyTheHandlersOfThatEvent()
        {
            VFVideoEditX control = new VFVideoEditX();
            IVFVideoEditXEvents_EventProvider provider = new IVFVideoEditXEvents_EventProvider(control);
            int starts = 0, errors = 0;
            provider.add_OnStart(() => starts++);
            provider.add_OnError(text => errors++);

            control.Start();

            // The failed Start is expected to fire only OnError, so starts staying at 0 shows that
            // an OnStart handler is not called for another event.
            Assert.Equal(0, starts);
            Assert.Equal(1, errors);
        }
    }
}
