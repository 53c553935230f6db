/*
 * Opaque native value, 56 bytes, whose public sequential layout holds one long.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[StructLayout(LayoutKind.Sequential, Size = 56)]
[NativeCppClass]
public struct NativeBlock56
{
	private long data;
}
