/*
 * Opaque 24-byte sequential value type holding storage for a native C++ tag object.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace boost.graph_detail
{
    [StructLayout(LayoutKind.Sequential, Size = 24)]
    [NativeCppClass]
    internal struct back_insertion_sequence_tag
    {
        private long _data;
    };
}
