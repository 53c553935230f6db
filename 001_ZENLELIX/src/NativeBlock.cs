/*
 * Fixed 24-byte native layout; CopyTo hands a non-null block and its target to Module1.CopyBlocks
 * with a count of one.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[StructLayout(LayoutKind.Sequential, Size = 24), NativeCppClass]
internal struct NativeBlock
{
    private long value;

    [SpecialName]
    public unsafe static void CopyTo(NativeBlock* block, NativeBlock* target)
    {
        if (block != null)
        {
            Module1.CopyBlocks(block, target, 1);
        }
    }
}
