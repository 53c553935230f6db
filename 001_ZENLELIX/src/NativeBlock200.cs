/*
 * Opaque native value, 200 bytes, whose public layout carries one long field.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[StructLayout(LayoutKind.Sequential, Size = 200)]
[NativeCppClass]
public struct NativeBlock200
{
	private long data;
}
