/*
 * Opaque native record, 88 bytes, whose layout holds one long field.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[StructLayout(LayoutKind.Sequential, Size = 88)]
[NativeCppClass]
public struct NativeRecord88
{
	private long data;
}
