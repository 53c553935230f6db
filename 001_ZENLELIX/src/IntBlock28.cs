/*
 * Opaque native value, 28 bytes, in which only size and layout are declared.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[StructLayout(LayoutKind.Sequential, Size = 28)]
[NativeCppClass]
internal struct IntBlock28
{
	private int data;
}
