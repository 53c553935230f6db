/*
 * Opaque unsafe native value, 168 bytes, with only its size declared.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[StructLayout(LayoutKind.Sequential, Size = 168)]
[UnsafeValueType]
[NativeCppClass]
public struct NativeBlock168
{
	private long data;
}
