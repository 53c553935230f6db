/*
 * Declares an opaque, sequentially laid-out 8-byte struct marked as a native C++ class, holding
 * one long.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace CrtImplementationDetails
{
    [StructLayout(LayoutKind.Sequential, Size = 8)]
    [NativeCppClass]
    internal struct LanguageSupport
    {
        private long _data;
    };
}
