/*
 * Holds a motion event's level and matrix string as public fields, set unchanged from the
 * constructor.
 */
namespace AxTordaRa
{
    using System.Runtime.CompilerServices;

    public class IVFVideoEditXEvents_OnMotionEvent
    {
        public int level;
        public string matrix;

        public IVFVideoEditXEvents_OnMotionEvent(int level, string matrix)
        {
            this.level = level;
            this.matrix = matrix;
        }
    }
}
