/*
 * Opaque native value type, 1176 bytes, marked unsafe; one long starts it.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[StructLayout(LayoutKind.Sequential, Size = 1176)]
[UnsafeValueType]
[NativeCppClass]
public struct LargeBlock1176
{
	private long data;
}
