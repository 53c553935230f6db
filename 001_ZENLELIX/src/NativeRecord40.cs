/*
 * Opaque native record, 40 bytes, sized by attribute beyond its long field.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[StructLayout(LayoutKind.Sequential, Size = 40)]
[NativeCppClass]
public struct NativeRecord40
{
	private long data;
}
