/*
 * Opaque unsafe native record, 32 bytes, with one long and sequential layout.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[StructLayout(LayoutKind.Sequential, Size = 32)]
[UnsafeValueType]
[NativeCppClass]
internal struct SlotRecord32
{
	private long data;
}
