using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ZENLELIX.SAPFire;

/// <summary>
/// The native half of the assembly: the procedures the managed classes call.
/// </summary>
internal static class Module1
{
    private const int S_OK = 0;
    private const int E_POINTER = -2147467261;

    /// <summary>
    /// Default number of parallel jobs: the machine's cores.
    /// </summary>
    internal static int DefaultNumJob()
    {
        return Environment.ProcessorCount;
    }

    /// <summary>
    /// Preparation before a run: the engine's codes are read before any job starts.
    /// </summary>
    internal static void PrepareRun()
    {
        RuntimeHelpers.RunClassConstructor(typeof(cConstant).TypeHandle);
    }

    internal static unsafe int CanCloneSelf(LargeBlock1176* pModel)
    {
        return pModel != null ? S_OK : E_POINTER;
    }

    internal static unsafe void CommitNativeState(LargeBlock1176* pModel)
    {
    }

    internal static unsafe void ReadModel(LargeBlock1176* pModel, CaltaZa.BufferFileIn* pStream, CaltaZa.ObjectFactory* pFactory)
    {
        Buffer.MemoryCopy(pStream, pModel, sizeof(LargeBlock1176), Math.Min(sizeof(LargeBlock1176), sizeof(CaltaZa.BufferFileIn)));
    }

    internal static unsafe void CopyBlocks(NativeBlock* pSource, NativeBlock* pTarget, int nBlock)
    {
        Buffer.MemoryCopy(pSource, pTarget, (long)nBlock * sizeof(NativeBlock), (long)nBlock * sizeof(NativeBlock));
    }

    internal static unsafe void ClearHandle(NativeHandle* pHandle)
    {
        *(long*)pHandle = 0;
    }

    internal static unsafe void FreeHandle(cHandle* pHandle, ulong nSize)
    {
        NativeMemory.Free(pHandle);
    }
}
