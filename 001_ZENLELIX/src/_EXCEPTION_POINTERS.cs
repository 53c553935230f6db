using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

/// <summary>Structure describing extended exception information.  The
/// members of this structure are machine-dependent.</summary>
[StructLayout(LayoutKind.Sequential, Size = 16)]
[NativeCppClass]
internal struct _EXCEPTION_POINTERS
{
    private long _data;
};
