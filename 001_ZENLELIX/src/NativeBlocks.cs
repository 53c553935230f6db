/*
 * Each struct reserves the byte count given in its StructLayout Size, while its one private field
 * only sets alignment, so the remaining bytes are padding that managed code never names.
 * NativeCppClass marks each type as a native C++ class layout, and UnsafeValueType flags some of
 * them as unsafe buffers.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[StructLayout(LayoutKind.Sequential, Size = 64)]
[NativeCppClass]
internal struct NativeLongBlock64
{
    /// <summary>
    /// The long field gives 8-byte alignment, and the other 56 of the 64 bytes stay unnamed.
    /// </summary>
    long _storage;
}

[StructLayout(LayoutKind.Sequential, Size = 32)]
[NativeCppClass]
public struct NativeLongBlock32
{
    long _storage;
}

[StructLayout(LayoutKind.Sequential, Size = 56)]
[NativeCppClass]
public struct NativeLongBlock56
{
    long _storage;
}

[StructLayout(LayoutKind.Sequential, Size = 24)]
[NativeCppClass]
internal struct NativeLongBlock24
{
    long _storage;
}

[StructLayout(LayoutKind.Sequential, Size = 24)]
[NativeCppClass]
internal struct NativeLongRecord24
{
    long _storage;
}

[StructLayout(LayoutKind.Sequential, Size = 47)]
[NativeCppClass]
[UnsafeValueType]
internal struct NativeUnsafeLongBlock47
{
    long _storage;
}

[StructLayout(LayoutKind.Sequential, Size = 36)]
[UnsafeValueType]
[NativeCppClass]
internal struct NativeIntBlock36
{
    /// <summary>
    /// The int field gives only 4-byte alignment, unlike the long-based blocks.
    /// </summary>
    int _storage;
}

[StructLayout(LayoutKind.Sequential, Size = 28)]
[NativeCppClass]
internal struct NativeIntBlock28
{
    int _storage;
}

[StructLayout(LayoutKind.Sequential, Size = 20)]
[NativeCppClass]
internal struct NativeIntBlock20
{
    int _storage;
}

[StructLayout(LayoutKind.Sequential, Size = 36)]
[NativeCppClass]
internal struct NativeIntRecord36
{
    int _storage;
}

[StructLayout(LayoutKind.Sequential, Size = 36)]
[NativeCppClass]
[UnsafeValueType]
internal struct NativeUnsafeIntBlock36
{
    int _storage;
}
