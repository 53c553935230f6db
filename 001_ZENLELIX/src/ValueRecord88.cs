/*
 * Opaque unsafe native record, 88 bytes, declared by size and layout only.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[StructLayout(LayoutKind.Sequential, Size = 88)]
[NativeCppClass]
[UnsafeValueType]
public struct ValueRecord88
{
	private long data;
}
