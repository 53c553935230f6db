/*
 * Opaque unsafe native value of 32 bytes. It also nests a 16-byte explicit-layout overlay whose
 * single long sits at offset zero.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[StructLayout(LayoutKind.Sequential, Size = 32)]
[UnsafeValueType]
[NativeCppClass]
internal struct SlotBlock32
{
	private long data;

	[StructLayout(LayoutKind.Explicit, Size = 16)]
	[NativeCppClass]
	[UnsafeValueType]
	[CLSCompliant(false)]
	public struct UnionOverlay16
	{
		[FieldOffset(0)]
		private long data;
	}
}
