/*
 * Opaque native record, 32 bytes, with public sequential layout and one long.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[StructLayout(LayoutKind.Sequential, Size = 32)]
[NativeCppClass]
public struct NativeRecord32
{
	private long data;
}
