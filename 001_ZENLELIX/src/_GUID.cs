using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

/// <summary>Describes a GUID, which is a 128-bit value consisting of one 32-bit integer, two 16-bit integers, and eight 8-bit integers.</summary>
[StructLayout(LayoutKind.Sequential, Size = 16)]
[NativeCppClass]
[UnsafeValueType]
internal struct _GUID
{
    private int _data;
};
