/*
 * Opaque native value, 12 bytes, with sequential layout and one int field.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[StructLayout(LayoutKind.Sequential, Size = 12)]
[NativeCppClass]
internal struct IntBlock12
{
	private int data;
}
