/*
 * Opaque 16-byte sequential value type holding storage for a native C++ cycle_detector object.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
    [StructLayout(LayoutKind.Sequential, Size = 16)]
    [NativeCppClass]
    internal struct cycle_detector
    {
        private long _data;
    };
}
