/*
 * Fixed 8-byte native layout; Free passes the handle pointer to Module1.ClearHandle.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[StructLayout(LayoutKind.Sequential, Size = 8), NativeCppClass]
internal struct NativeHandle
{
    private long value;

    [SpecialName]
    public unsafe static void Free(NativeHandle* handle)
    {
        Module1.ClearHandle(handle);
    }
}
