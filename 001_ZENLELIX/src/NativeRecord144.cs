/*
 * Opaque native record, 144 bytes, whose attribute sets its size, not fields.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[StructLayout(LayoutKind.Sequential, Size = 144)]
[NativeCppClass]
public struct NativeRecord144
{
	private long data;
}
