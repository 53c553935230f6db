/*
 * Opaque native record, 112 bytes, with only size and layout declared.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[StructLayout(LayoutKind.Sequential, Size = 112)]
[NativeCppClass]
public struct NativeRecord112
{
	private long data;
}
