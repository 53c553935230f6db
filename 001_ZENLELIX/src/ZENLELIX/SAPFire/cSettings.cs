/*
 * Reports how four run settings were resolved: thread count, maximum response file size in MB,
 * memory-mapped file I/O, and whether merging results across model differences is allowed. The
 * first three each write their override name into aOverride, then let one ZenlelixGo call receive
 * the requested, program-determined and used values and bIsOverridden by reference. The fourth
 * takes its used flag from cSchedulerExternal. The methods are static and independent.
 */
using System;
namespace ZENLELIX.SAPFire;

public class cSettings
{
	public static void GetNumThreadsUsed(ref int nThreadRequested, ref int nThreadProgramDetermined, ref int nThreadUsed, ref bool bIsOverridden, ref string aOverride)
	{
		try
		{
			// aOverride is written before the native call, so the caller holds the name even if
			// that call throws.
			aOverride = "SAPFIRE_NUM_THREADS";
			ZenlelixGo.Go_NumThreadsUsed(ref nThreadRequested, ref nThreadProgramDetermined, ref nThreadUsed, ref bIsOverridden);
		}
		catch (Exception innerException)
		{
			throw new cException(innerException);
		}
	}

	public static void GetFileSizeRespMaxUsedMB(ref int nFileSizeRequestedMB, ref int nFileSizeProgramDeterminedMB, ref int nFileSizeUsedMB, ref bool bIsOverridden, ref string aOverride)
	{
		try
		{
			aOverride = "SAPFIRE_FILESIZE_MB";
			ZenlelixGo.Go_FileSizeRespMaxUsedMB(ref nFileSizeRequestedMB, ref nFileSizeProgramDeterminedMB, ref nFileSizeUsedMB, ref bIsOverridden);
		}
		catch (Exception innerException)
		{
			throw new cException(innerException);
		}
	}

	public static void GetUsingMemoryMappedFileIO(ref int kUseMemoryMappedFileIO, ref bool bUseMemoryMappedFileIOProgramDetermined, ref bool bUseMemoryMappedFileIOUsed, ref bool bIsOverridden, ref string aOverride)
	{
		try
		{
			aOverride = "SAPFIRE_MEMORYMAPPEDFILE";
			ZenlelixGo.Go_UsingMemoryMappedFileIO(ref kUseMemoryMappedFileIO, ref bUseMemoryMappedFileIOProgramDetermined, ref bUseMemoryMappedFileIOUsed, ref bIsOverridden);
		}
		catch (Exception innerException)
		{
			throw new cException(innerException);
		}
	}

	public static void GetMergeResultsModelDifferencesOK(ref bool bMergeResultsModelDifferencesOKRequested, ref bool bMergeResultsModelDifferencesOKUsed, ref bool bIsOverridden, ref string aOverride)
	{
		// There is no try/catch here, so exceptions from ResolveModelDifferencesFlag reach the
		// caller unwrapped rather than as cException.
		bMergeResultsModelDifferencesOKUsed = cSchedulerExternal.ResolveModelDifferencesFlag(ref bMergeResultsModelDifferencesOKRequested, ref bIsOverridden, ref aOverride);
	}

	private cSettings()
	{
	}
}
