' Declares Shared members bound to exports of the native ZenlelixGo engine, so each call passes
' straight into native code with no managed logic in between. The argument order, the types and
' the ByRef or ByVal choice of each declaration are therefore the whole contract. Parameterless
' and indexed Integer getters come first, then geometry and concrete-property routines, then the
' job-case, run-control and result subs. Every Go_Job declaration takes iModel first. Status comes
' back through Integer arguments such as kError and kFatal, which the marshaler never turns into
' exceptions, so callers read them after each call.
Imports System.Runtime.InteropServices

''' <summary>
''' Every member is a Shared declaration bound to ZenlelixGo.dll, and the class holds no state of its
''' own. The runtime loads the library on the first call to any member, not when the class is
''' referenced. If the file cannot be found, that first call throws DllNotFoundException. If the
''' file's bitness differs from the process, it throws BadImageFormatException instead.
''' </summary>
Public Class ZenlelixGo
    ''' <summary>
    ''' Each declaration binds to the export with exactly this name. ExactSpelling stops the runtime
    ''' from also trying a name with an A or W suffix. A misspelled or missing export raises
    ''' EntryPointNotFoundException the first time that one member is called, and the other members
    ''' keep working. The returned Integer exists only after a native call, so it can't initialize a
    ''' Const, an Enum member or an attribute argument. Code that reads it often can call once and
    ''' keep the value in a field.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kElemJointFCN() As Integer
    End Function

    ''' <summary>
    ''' Each getter here is a separate export returning a 32-bit Integer by value. Nothing in this
    ''' class caches the result, so every read is a fresh crossing into native code.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kElemReactFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kElemSpringFCN() As Integer
    End Function

    ''' <summary>
    ''' SetLastError is on here as on every declaration. After each call the runtime saves the
    ''' thread's last Win32 error, so Marshal.GetLastWin32Error can read it before another API call
    ''' overwrites it, at a small cost on every call.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kElemFrameFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kElemPipeFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kElemAreaFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kElemShellFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kElemPlaneFCN() As Integer
    End Function

    ''' <summary>
    ''' Go_kElemAsolidFCN and Go_kElemSolidFCN differ by one letter and have identical signatures.
    ''' Choosing the wrong one compiles and runs; only the returned value differs.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kElemAsolidFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kElemSolidFCN() As Integer
    End Function

    ''' <summary>
    ''' Go_kElemNllinkFCN closes the eleven element getters that start at Go_kElemJointFCN. Code
    ''' that needs the set as a list has to call all eleven, because no declaration here enumerates
    ''' them.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kElemNllinkFCN() As Integer
    End Function

    ''' <summary>
    ''' The material getters start here: one direction-symmetry getter and four yield getters. Like
    ''' the element group, they take no arguments, so calling them in any order or repeatedly has no
    ''' argument-driven effect on the value returned.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeMatDirSymUniaxialFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeMatYieldNoneFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeMatYieldDruckerPragerFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeMatYieldFiberFrictionFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeMatYieldDarwinPecknoldFCN() As Integer
    End Function

    ''' <summary>
    ''' No declaration in this class ties these six local-coordinate codes to a particular kError
    ''' argument. The kError of the Go_LocalCoord subs is the same Integer type passed by address,
    ''' and any comparison between them happens in the caller's code.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorLocalNoneFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorLocalParamFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorLocalAxisVectFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorLocalPlaneVectFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorLocalCoordZeroFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorLocalCoordNegFCN() As Integer
    End Function

    ''' <summary>
    ''' Go_kTypeFacetsAtPointsAndLinesFCN stands alone, followed by three ForceControl getters and
    ''' three PmmSurf error getters. Go_CheckFacetPmmSurf near the end of the class takes
    ''' kTypeFacets and kError as Integers by address, the same type these return.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeFacetsAtPointsAndLinesFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeFacetForceControlNoneFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeFacetForceControlElasticFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeFacetForceControlBrittleFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorFacetPmmSurfConcaveFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorFacetPmmSurfInvertFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorFacetPmmSurfOtherFCN() As Integer
    End Function

    ''' <summary>
    ''' Fourteen load-apply getters run from here through Go_kTypeLoadApplyNllinkR3FCN. The six
    ''' Nllink U1 to R3 members are separate exports rather than one call with an index. Code that
    ''' selects one of them by a number from 1 to 6 has to map that number to the member itself, for
    ''' example with a Select Case over the six.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeLoadApplyNoneFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeLoadApplyLoadFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeLoadApplyAccelFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeLoadApplyModeFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeLoadApplyInertialFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeLoadApplyMatTempFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeLoadApplyDesignFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeLoadApplyNllinkFCN() As Integer
    End Function

    ''' <summary>
    ''' U1, U2 and U3 are followed by R1, R2 and R3 at the next three declarations. All six have
    ''' empty parameter lists, so the compiler can't catch a call to the wrong one.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeLoadApplyNllinkU1FCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeLoadApplyNllinkU2FCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeLoadApplyNllinkU3FCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeLoadApplyNllinkR1FCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeLoadApplyNllinkR2FCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeLoadApplyNllinkR3FCN() As Integer
    End Function

    ''' <summary>
    ''' Three load-control getters and then four unload getters. Go_JobCaseStaticNonlin01,
    ''' Go_JobCaseStaticNonlin02 and Go_JobCaseLoadApplicationControlSet take kLoadControl, and the
    ''' two nonlinear forms also take kUnloadControl, all as Integers by address. A value read here
    ''' fits those slots without conversion.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kLoadControlCaseForceFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kLoadControlCaseMonitorFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kLoadControlCaseConjugFCN() As Integer
    End Function

    ''' <summary>
    ''' The four unload getters return plain Integers. Whatever a caller stores from them must go
    ''' into a variable, not a property, to be passed by address without a hidden temporary.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kUnloadCaseStructureFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kUnloadCaseLocalFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kUnloadCaseSecantAllFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kUnloadCaseSecantSomeFCN() As Integer
    End Function

    ''' <summary>
    ''' Five stage-action getters. Go_JobCaseStageAction01 and Go_JobCaseLoadAssGroup each take a
    ''' kAction Integer by address, the same type and size as these results.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kActionStageKeepFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kActionStageAddFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kActionStageRemFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kActionStageRemAddFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kActionStageAddGuideFCN() As Integer
    End Function

    ''' <summary>
    ''' Three DynStat action getters. Go_JobCaseDynStatAction takes kAction as an Integer by
    ''' address, as the stage-action subs do, so the two families share a type but nothing here
    ''' keeps their values apart.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kActionDynStatStopFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kActionDynStatGoFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kActionDynStatRemFCN() As Integer
    End Function

    ''' <summary>
    ''' Three mode-case getters. Go_JobCaseModal takes kTypeMode as an Integer by address and
    ''' Go_JobCaseModalAutoShiftSet takes kAutoShift the same way; only the type links them to these
    ''' results.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeModeCaseEigenFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeModeCaseRitzFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeModeCaseExternFCN() As Integer
    End Function

    ''' <summary>
    ''' Three crack-section getters. Go_JobCaseCrackSecSet takes kCode as an Integer by address in
    ''' its third position, right after jcase.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kCodeCrackSecCaseNoneFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kCodeCrackSecCaseGFEFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kCodeCrackSecCaseBSFCN() As Integer
    End Function

    ''' <summary>
    ''' Six mode-combination getters, followed by four direction-combination getters.
    ''' Go_JobCaseSpectrum takes kCombMode and kCombDir as adjacent Integers, and
    ''' Go_JobCaseSpectrumPeriodicRigidCombSet takes a kCombMode of its own.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kCombModeSpectrumCqcFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kCombModeSpectrumSrssFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kCombModeSpectrumAbsFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kCombModeSpectrumGmcFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kCombModeSpectrumNrc10FCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kCombModeSpectrumNrcDSFCN() As Integer
    End Function

    ''' <summary>
    ''' The direction-combination getters are distinct exports from the mode-combination ones above,
    ''' even where the names share a suffix such as Srss or Abs. A value from one family passed
    ''' where the other is meant is still a valid Integer to the compiler.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kCombDirSpectrumSrssFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kCombDirSpectrumAbsFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kCombDirSpectrumSrssFactFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kCombDirSpectrumCqc3FCN() As Integer
    End Function

    ''' <summary>
    ''' Five history getters, two linear-frequency getters, three padding getters and two SSI wave
    ''' getters follow in that order. Go_JobCaseHistModalLin, Go_JobCaseHistDirectLinFreq and
    ''' Go_JobCaseHistDirectLinFreqSSI each take a kType Integer by address.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kHistoryLinTransientFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kHistoryLinPeriodicFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kHistoryLinStaticFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kHistoryNonlinTransientFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kHistoryNonlinStaticFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kDynamicLinFreqTransientFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kDynamicLinFreqPeriodicFCN() As Integer
    End Function

    ''' <summary>
    ''' Go_JobCaseHistDirectLinFreq and Go_JobCaseHistDirectLinFreqSSI take kPaddingTransient as an
    ''' Integer followed directly by rPaddingTransient as a Double. The two sit side by side but are
    ''' different sizes, 4 and 8 bytes, so their order at the call site matters.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kPaddingTransientAdjustNoneFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kPaddingTransientAdjustIncrFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kPaddingTransientAdjustDecrFCN() As Integer
    End Function

    ''' <summary>
    ''' Go_JobCaseHistDirectLinFreqSSI takes kTypeWave as an Integer by address next to five Boolean
    ''' wave flags. The Integer is pinned, while each Boolean is copied in and out as a 4-byte
    ''' value.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kDynamicLinFreqSSIWaveRSVPFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kDynamicLinFreqSSIWaveSHLFCN() As Integer
    End Function

    ''' <summary>
    ''' Go_JobCaseUseEffStiffNllinkSet takes kUseEffStiffNllink as an Integer, not a Boolean. A
    ''' caller passing True there under Option Strict Off would send a converted number such as -1
    ''' instead of one of these two results.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kUseEffStiffNllinkCaseDisabledFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kUseEffStiffNllinkCaseEnabledFCN() As Integer
    End Function

    ''' <summary>
    ''' Three geometry-nonlinearity getters. kNonlinGeom appears as an Integer by address in
    ''' Go_JobCaseStaticNonlin01, Go_JobCaseStaticNonlin02 and the three Go_JobCaseHistDirectNonlin
    ''' forms.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kNLGeomCaseNoneFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kNLGeomCasePdeltaFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kNLGeomCaseLargeDispFCN() As Integer
    End Function

    ''' <summary>
    ''' Six integration getters. kTypeIntegrate in Go_JobCaseHistDirectLin and the three
    ''' Go_JobCaseHistDirectNonlin forms is an Integer by address placed right after nLoadDim.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeIntegrateModakFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeIntegrateNewmarkFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeIntegrateWilsonFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeIntegrateCollocFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeIntegrateHHTAlphaFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeIntegrateChungHulFCN() As Integer
    End Function

    ''' <summary>
    ''' Three getters whose Integer results have the type of the elements of kVRCRA1 in
    ''' Go_JobGroupForceSumBridge. That argument is an Integer array passed by its first element, so
    ''' each element can hold one such value.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeVehRespCompSupMomNegFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeVehRespCompIntSuppFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeVehRespCompSupMomFCN() As Integer
    End Function

    ''' <summary>
    ''' Three rigid-body getters. Go_JobCaseStaticHyperSupportSet takes kFixRigidBody as an Integer
    ''' by address followed by the Double rScaleRel.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeFixRigidBodyNoneFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeFixRigidBodyRestraintsFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeFixRigidBodySpringsFCN() As Integer
    End Function

    ''' <summary>
    ''' Five status getters. Go_JobCaseGetStatus and Go_JobCasePutStatusExternalResults both carry a
    ''' kStatus Integer by address, each followed by j1Step and j2Step.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kStatusCaseNotDefinedFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kStatusCaseNotRunFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kStatusCaseCouldNotStartFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kStatusCaseNotCompleteFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kStatusCaseCompleteFCN() As Integer
    End Function

    ''' <summary>
    ''' Twenty error getters run from here through Go_kErrorCaseOtherFCN. Nothing in this class maps
    ''' them to a specific kError or kErrorRequestRA1 argument. Callers compare the Integer they get
    ''' back against these results themselves.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorCaseNoneFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorCaseAlreadyDefinedFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorCaseExistCaseFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorCasePrereqCaseFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorCaseLoadAssNumberFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorCaseLoadAssTypeFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorCaseLoadAssOtherFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorCaseDampingFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorCaseDisplacementFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorCaseParameterFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorCaseStageNumberFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorCaseElemTypeFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorCaseElemNumberFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorCaseHandleFCN() As Integer
    End Function

    ''' <summary>
    ''' The names in this part of the error group change from kErrorCase to kError, but the
    ''' signatures do not: each still takes nothing and returns an Integer.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorNoResultsFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorFirstStepFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorSecondStepFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorVirtualFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorTypeRequestFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kErrorCaseOtherFCN() As Integer
    End Function

    ''' <summary>
    ''' Twenty request-type getters run from here through Go_kTypeRequestMaxMinPhaseCorrespFCN. They
    ''' combine Step, Max, Min, Range, Phase and Corresp in different ways. The Integer elements of
    ''' kTypeRequestRA1 in the response subs have the same type as these results.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeRequestStepFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeRequestMaxFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeRequestMinFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeRequestMaxMinFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeRequestMaxRangeFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeRequestMinRangeFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeRequestMaxMinRangeFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeRequestStepPhaseFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeRequestMaxPhaseFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeRequestMinPhaseFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeRequestMaxMinPhaseFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeRequestMaxCorrespFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeRequestMinCorrespFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeRequestMaxMinCorrespFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeRequestMaxRangeCorrespFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeRequestMinRangeCorrespFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeRequestMaxMinRangeCorrespFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeRequestMaxPhaseCorrespFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeRequestMinPhaseCorrespFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeRequestMaxMinPhaseCorrespFCN() As Integer
    End Function

    ''' <summary>
    ''' From here the getters take arguments by address. A variable passed as iGenResp or iPoint is
    ''' pinned and its address handed over, so anything written there lands in that variable.
    ''' Passing a literal such as 1, a property or an expression makes VB create a hidden temporary,
    ''' and any such write is lost. A caller caching these codes should key the cache on every
    ''' argument value it passed.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kRespFrameStressFCN(ByRef iGenResp As Integer) As Integer
    End Function

    ''' <summary>
    ''' S11, S12 and S13 take iPoint before iGenResp. Both are Integer, so swapping them at a call
    ''' site compiles cleanly and each value lands in the other's native slot.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kRespFrameStressS11FCN(ByRef iPoint As Integer, ByRef iGenResp As Integer) As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kRespFrameStressS12FCN(ByRef iPoint As Integer, ByRef iGenResp As Integer) As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kRespFrameStressS13FCN(ByRef iPoint As Integer, ByRef iGenResp As Integer) As Integer
    End Function

    ''' <summary>
    ''' SVmax through SPvon take only iPoint, unlike S11 to S13 above, which also take iGenResp.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kRespFrameStressSVmaxFCN(ByRef iPoint As Integer) As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kRespFrameStressSVangFCN(ByRef iPoint As Integer) As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kRespFrameStressSPmaxFCN(ByRef iPoint As Integer) As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kRespFrameStressSPminFCN(ByRef iPoint As Integer) As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kRespFrameStressSPangFCN(ByRef iPoint As Integer) As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kRespFrameStressSPvonFCN(ByRef iPoint As Integer) As Integer
    End Function

    ''' <summary>
    ''' The frame hinge getters mix shapes. HingenInterp and HingerForceFactorInterp take nothing,
    ''' HingerDeformFactorInterp takes iDof, and HingeiCurveInterp and HingerFactorInterp take
    ''' iInterp.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kRespFrameHingenInterpFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kRespFrameHingerForceFactorInterpFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kRespFrameHingerDeformFactorInterpFCN(ByRef iDof As Integer) As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kRespFrameHingeiCurveInterpFCN(ByRef iInterp As Integer) As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kRespFrameHingerFactorInterpFCN(ByRef iInterp As Integer) As Integer
    End Function

    ''' <summary>
    ''' The pipe getters repeat the frame stress and hinge set with identical parameter lists, minus
    ''' the per-component stress members. Code written for the frame members can move to these by
    ''' name alone.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kRespPipeStressFCN(ByRef iGenResp As Integer) As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kRespPipeHingenInterpFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kRespPipeHingerForceFactorInterpFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kRespPipeHingerDeformFactorInterpFCN(ByRef iDof As Integer) As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kRespPipeHingeiCurveInterpFCN(ByRef iInterp As Integer) As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kRespPipeHingerFactorInterpFCN(ByRef iInterp As Integer) As Integer
    End Function

    ''' <summary>
    ''' Five combination-type getters. Their Integer results have the same type as the elements of
    ''' kTypeCombRA1, which every response sub below takes by its first element.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeCombSumAlgebraicFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeCombEnvelopeFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeCombSumAbsoluteFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeCombSumSrssFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeCombSumRangeFCN() As Integer
    End Function

    ''' <summary>
    ''' Eighteen named-set type getters run from here through Go_kTypeNSNllinkPropertyGuideFCN.
    ''' Go_JobCaseStageNamedSet takes kTypeNamedSet as an Integer by address, the same type as these
    ''' results.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeNSNotDefinedFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeNSFramePropertyFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeNSFrameModifierFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeNSFramePropertyGuideFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeNSFrameModifierGuideFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeNSFrameReleaseStiffFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeNSShellReleaseEdgeStiffFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeNSPipePropertyFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeNSPipeModifierFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeNSPipePropertyGuideFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeNSPipeModifierGuideFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeNSPipeReleaseStiffFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeNSShellPropertyFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeNSShellModifierFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeNSShellPropertyGuideFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeNSShellModifierGuideFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeNSNllinkPropertyFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTypeNSNllinkPropertyGuideFCN() As Integer
    End Function

    ''' <summary>
    ''' These two are the last parameterless getters. Every declaration after them takes arguments.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTagNSDefaultFCN() As Integer
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_kTagNSNoChangeFCN() As Integer
    End Function

    ''' <summary>
    ''' A ByRef Double receives the address of whatever element the caller names, so passing r(0,0)
    ''' of a Double array hands over the start of its storage. .NET keeps a rectangular array
    ''' row-major and contiguous: in a Dim r(2, 2), element r(1, 2) sits (1 * 3 + 2) * 8 = 40 bytes
    ''' past r(0,0). The array is pinned only for the call, so the address is not valid afterwards.
    ''' kError comes back here without a kFatal.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_LocalCoordPoint(ByRef rCosRA2 As Double, ByRef kLocal As Integer, ByRef rVectAxisRA1 As Double, ByRef rVectPlaneRA1 As Double, ByRef rAngleRA1 As Double, ByRef rTolAbsLength As Double, ByRef kError As Integer)
    End Sub

    ''' <summary>
    ''' This form takes rLength and a single rAngle where the point form took rVectAxisRA1 and
    ''' rAngleRA1, and it adds rCoordRA2. Adapting a point call means changing both the arguments
    ''' and their order. The compiler checks only that each one is a Double or an Integer by
    ''' address.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_LocalCoordLine(ByRef rCosRA2 As Double, ByRef rLength As Double, ByRef kLocal As Integer, ByRef rCoordRA2 As Double, ByRef rVectPlaneRA1 As Double, ByRef rAngle As Double, ByRef rTolAbsLength As Double, ByRef kError As Integer)
    End Sub

    ''' <summary>
    ''' Only the address of the first coordinate crosses the boundary, so no array length travels
    ''' with rCoordRA2. npoint is the only count in this argument list. Five Doubles by address lead
    ''' the list, and passing literals in those places drops anything written to them.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_LocalCoordArea(ByRef rCosRA2 As Double, ByRef rAreaRA1 As Double, ByRef rAspectRatio As Double, ByRef rDistortAngle As Double, ByRef rDistortWarping As Double, ByRef kLocal As Integer, ByRef npoint As Integer, ByRef rCoordRA2 As Double, ByRef rVectPlaneRA1 As Double, ByRef rAngle As Double, ByRef rTolAbsLength As Double, ByRef kError As Integer)
    End Sub

    ''' <summary>
    ''' Same pattern as the area form, with three differences: rVolumeRA1 replaces rAreaRA1, there
    ''' is no rDistortWarping, and rVectAxisRA1 and rAngleRA1 arrays stand where the area form had a
    ''' single rAngle.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_LocalCoordSolid(ByRef rCosRA2 As Double, ByRef rVolumeRA1 As Double, ByRef rAspectRatio As Double, ByRef rDistortAngle As Double, ByRef kLocal As Integer, ByRef npoint As Integer, ByRef rCoordRA2 As Double, ByRef rVectAxisRA1 As Double, ByRef rVectPlaneRA1 As Double, ByRef rAngleRA1 As Double, ByRef rTolAbsLength As Double, ByRef kError As Integer)
    End Sub

    ''' <summary>
    ''' Coordinates arrive as three separate arrays rather than one two-dimensional block, each
    ''' passed by its first element. With npoint = 4, x(0) to x(3) fill the 32 bytes starting at
    ''' that address, 8 bytes per Double. The declaration has no kError or kFatal argument.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_PrincipalAxesOfPoints(ByRef npoint As Integer, ByRef xPointRA1 As Double, ByRef yPointRA1 As Double, ByRef zPointRA1 As Double, ByRef xCent As Double, ByRef yCent As Double, ByRef zCent As Double, ByRef rLength1 As Double, ByRef rLength2 As Double, ByRef rLength3 As Double, ByRef rDir1RA1 As Double, ByRef rDir2RA1 As Double, ByRef rDir3RA1 As Double)
    End Sub

    ''' <summary>
    ''' The result comes back as the function value, a Double by value, and no argument is reserved
    ''' for status. Every input is still ByRef, so a literal age such as 28.0 goes through a hidden
    ''' temporary. That is harmless as long as nothing is written back to it.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rStrengthMeanConcreteCebFip(ByRef rAgeCurr As Double, ByRef rStrengthMean28 As Double, ByRef rCoeffAge As Double) As Double
    End Function

    ''' <summary>
    ''' The _1 form takes the same three arguments followed by rFactorScale. The two forms are
    ''' separate exports, so calling the one without the suffix supplies no scale value at all.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rStrengthMeanConcreteCebFip_1(ByRef rAgeCurr As Double, ByRef rStrengthMean28 As Double, ByRef rCoeffAge As Double, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' Shares its five-Double shape with Go_rStrengthMeanConcreteAS36009, same types in the same
    ''' order. Calling the wrong one of the two compiles and runs without complaint.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rStrengthMeanConcreteAci209r92(ByRef rAgeCurr As Double, ByRef rStrengthMean28 As Double, ByRef rCoeffStrengthADayConc As Double, ByRef rCoeffStrengthBetaConc As Double, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' Unlike the CebFip forms, this one has no rCoeffAge and instead takes two Integer selectors
    ''' between the Doubles. The call site should pass Integer variables or literals there. A Double
    ''' variable in those slots would, under Option Strict Off, go through a converted temporary
    ''' rather than be pinned.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rStrengthMeanConcreteCebFip10(ByRef rAgeCurr As Double, ByRef rStrengthMean28 As Double, ByRef kTypeCement As Integer, ByRef kGradeLightConc As Integer, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' Same types in the same order as the CebFip _1 form: three Doubles, then rFactorScale. Only
    ''' position and type reach native code.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rStrengthMeanConcreteJTGD6204(ByRef rAgeCurr As Double, ByRef rStrengthMean28 As Double, ByRef rCoeffAge As Double, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' Go_rStrengthMeanConcreteEuro204 and Go_rStrengthMeanConcreteNZS31016 both take Double,
    ''' Double, the Integer kTypeCement, then Double. The two are interchangeable to the compiler.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rStrengthMeanConcreteEuro204(ByRef rAgeCurr As Double, ByRef rStrengthMean28 As Double, ByRef kTypeCement As Integer, ByRef rFactorScale As Double) As Double
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rStrengthMeanConcreteAS36009(ByRef rAgeCurr As Double, ByRef rStrengthMean28 As Double, ByRef rCoeffStrengthADayConc As Double, ByRef rCoeffStrengthBetaConc As Double, ByRef rFactorScale As Double) As Double
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rStrengthMeanConcreteNZS31016(ByRef rAgeCurr As Double, ByRef rStrengthMean28 As Double, ByRef kTypeCement As Integer, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' rCementCoeffS is a Double in the slot where Euro204 and NZS31016 put the Integer
    ''' kTypeCement. A call moved from one of those forms to this one needs that argument's type
    ''' changed as well as the name.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rStrengthMeanConcreteGL2000(ByRef rAgeCurr As Double, ByRef rStrengthMean28 As Double, ByRef rCementCoeffS As Double, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' The user table comes as nPoint plus two arrays, rAgeRA1 and rValRA1, each passed by its
    ''' first element. For nPoint = 3 each array covers 24 bytes from its address. Nothing in the
    ''' declaration ties nPoint to the arrays' real lengths, and no bounds check happens once the
    ''' call crosses into native code.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rStrengthMeanConcreteUser(ByRef rAgeCurr As Double, ByRef rStrengthMean28 As Double, ByRef nPoint As Integer, ByRef rAgeRA1 As Double, ByRef rValRA1 As Double, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' The modulus functions mirror the strength functions above one for one in name, with
    ''' rModulus28 in place of rStrengthMean28. Several also take rStrengthMean28 as an extra
    ''' argument, so the two lists do not share every shape.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rModulusConcreteCebFip(ByRef rAgeCurr As Double, ByRef rModulus28 As Double, ByRef rCoeffAge As Double) As Double
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rModulusConcreteCebFip_1(ByRef rAgeCurr As Double, ByRef rModulus28 As Double, ByRef rCoeffAge As Double, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' Same five-Double shape as Go_rModulusConcreteAS36009, just as the two strength forms pair
    ''' up.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rModulusConcreteAci209r92(ByRef rAgeCurr As Double, ByRef rModulus28 As Double, ByRef rCoeffStrengthADayConc As Double, ByRef rCoeffStrengthBetaConc As Double, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' Drops kTypeCement compared with the strength form and adds rStrengthMean28 after rModulus28.
    ''' The Integer kGradeLightConc follows that Double.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rModulusConcreteCebFip10(ByRef rAgeCurr As Double, ByRef rModulus28 As Double, ByRef rStrengthMean28 As Double, ByRef kGradeLightConc As Integer, ByRef rScaleFactor As Integer, ByRef rFactorScale As Double) As Double
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rModulusConcreteJTGD6204(ByRef rAgeCurr As Double, ByRef rModulus28 As Double, ByRef rCoeffAge As Double, ByRef rFactorScale As Double) As Double
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rModulusConcreteEuro204(ByRef rAgeCurr As Double, ByRef rModulus28 As Double, ByRef kTypeCement As Integer, ByRef rFactorScale As Double) As Double
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rModulusConcreteAS36009(ByRef rAgeCurr As Double, ByRef rModulus28 As Double, ByRef rCoeffStrengthADayConc As Double, ByRef rCoeffStrengthBetaConc As Double, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' Takes rStrengthMean28 between rModulus28 and kTypeCement, one more argument than the
    ''' strength NZS31016 form, so the strength call can't be reused here by renaming alone.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rModulusConcreteNZS31016(ByRef rAgeCurr As Double, ByRef rModulus28 As Double, ByRef rStrengthMean28 As Double, ByRef kTypeCement As Integer, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' Adds rStrengthMean28 ahead of rCementCoeffS, giving five Doubles in a row. A transposed pair
    ''' among them compiles silently.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rModulusConcreteGL2000(ByRef rAgeCurr As Double, ByRef rModulus28 As Double, ByRef rStrengthMean28 As Double, ByRef rCementCoeffS As Double, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' rScaleFactor here holds the slot that rFactorScale holds in the strength User form.
    ''' Parameter names don't reach native code, only position and type, so the different name has
    ''' no effect on the call.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rModulusConcreteUser(ByRef rAgeCurr As Double, ByRef rModulus28 As Double, ByRef nPoint As Integer, ByRef rAgeRA1 As Double, ByRef rValRA1 As Double, ByRef rScaleFactor As Double) As Double
    End Function

    ''' <summary>
    ''' Shrinkage functions take rAgeStart beside rAgeCurr. This declaration does not check that
    ''' rAgeStart is at or below rAgeCurr; both values go through unchanged.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rStrainShrinkageConcreteCebFip(ByRef rAgeCurr As Double, ByRef rAgeStart As Double, ByRef rStrengthMean28 As Double, ByRef rNotionalSize As Double, ByRef rRelHumidity As Double, ByRef rCoeffShrink As Double) As Double
    End Function

    ''' <summary>
    ''' The _1 form adds rFactorScale at the end, after the same six arguments as the form above.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rStrainShrinkageConcreteCebFip_1(ByRef rAgeCurr As Double, ByRef rAgeStart As Double, ByRef rStrengthMean28 As Double, ByRef rNotionalSize As Double, ByRef rRelHumidity As Double, ByRef rCoeffShrink As Double, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' Eleven arguments: ten Doubles and the Integer kTypeCuringConc second to last. With this many
    ''' Doubles in a row a swapped pair compiles silently. VB accepts named arguments on declared
    ''' methods like this one, which makes the order visible at the call site.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rStrainShrinkageConcreteAci209r92(ByRef rAgeCurr As Double, ByRef rAgeStart As Double, ByRef rNotionalSize As Double, ByRef rRelHumidity As Double, ByRef rAgeMoistCuringConc As Double, ByRef rSlumpNormConc As Double, ByRef rFinesConc As Double, ByRef rCementContentLbYd3Conc As Double, ByRef rAirContentConc As Double, ByRef kTypeCuringConc As Integer, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' The two Integer selectors, kTypeCement and kGradeLightConc, come after the five Doubles and
    ''' before rFactorScale. Each is a 4-byte slot between 8-byte ones.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rStrainShrinkageConcreteCebFip10(ByRef rAgeCurr As Double, ByRef rAgeStart As Double, ByRef rStrengthMean28 As Double, ByRef rNotionalSize As Double, ByRef rRelHumidity As Double, ByRef kTypeCement As Integer, ByRef kGradeLightConc As Integer, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' Takes both rStrengthMean28 and rStrengthCharComp, adjacent Doubles that the compiler can't
    ''' tell apart.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rStrainShrinkageConcreteJTGD6204(ByRef rAgeCurr As Double, ByRef rAgeStart As Double, ByRef rStrengthMean28 As Double, ByRef rStrengthCharComp As Double, ByRef rNotionalSize As Double, ByRef rRelHumidity As Double, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' Takes rStrengthCharConc rather than rStrengthMean28 and two Integers, kTypeCement and
    ''' kTypeConcrete, before rFactorScale.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rStrainShrinkageConcreteEuro204(ByRef rAgeCurr As Double, ByRef rAgeStart As Double, ByRef rStrengthCharConc As Double, ByRef rNotionalSize As Double, ByRef rRelHumidity As Double, ByRef kTypeCement As Integer, ByRef kTypeConcrete As Integer, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' Unlike most shrinkage forms this one takes no rAgeStart. The Integer kTypeEnv sits between
    ''' rNotionalSize and rBasicDyringShrinkageStrain.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rStrainShrinkageConcreteAS36009(ByRef rAgeCurr As Double, ByRef rStrengthMean28 As Double, ByRef rNotionalSize As Double, ByRef kTypeEnv As Integer, ByRef rBasicDyringShrinkageStrain As Double, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' Also has no rAgeStart, and has no Integer argument at all: six Doubles by address.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rStrainShrinkageConcreteNZS31016(ByRef rAgeCurr As Double, ByRef rStrengthCharConc As Double, ByRef rNotionalSize As Double, ByRef rRelHumidity As Double, ByRef rBasicDyringShrinkageStrain As Double, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' rCementCoeffK holds the slot that takes an Integer cement selector in the Euro204 and
    ''' CebFip10 shrinkage forms; here it is a Double.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rStrainShrinkageConcreteGL2000(ByRef rAgeCurr As Double, ByRef rAgeStart As Double, ByRef rStrengthMean28 As Double, ByRef rNotionalSize As Double, ByRef rRelHumidity As Double, ByRef rCementCoeffK As Double, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' nPoint, rAgeRA1 and rValRA1 form the user table, and each array is passed by its first
    ''' element. Four more Doubles and rScaleFactor follow. For nPoint = 5 each array spans 40 bytes
    ''' from its start.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rStrainShrinkageConcreteUser(ByRef rAgeCurr As Double, ByRef nPoint As Integer, ByRef rAgeRA1 As Double, ByRef rValRA1 As Double, ByRef rNotionalSize As Double, ByRef rCoeffAShrinkConc As Double, ByRef rCoeffBShrinkConc As Double, ByRef rNotionalSizeShrinkConc As Double, ByRef rScaleFactor As Double) As Double
    End Function

    ''' <summary>
    ''' Creep functions take rAgeLoad where shrinkage takes rAgeStart, and end with the Integer
    ''' nTerms. This base form has no scale factor after it.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rCoeffCreepConcreteCebFip(ByRef rAgeCurr As Double, ByRef rAgeLoad As Double, ByRef rStrengthMean28 As Double, ByRef rNotionalSize As Double, ByRef rRelHumidity As Double, ByRef nTerms As Integer) As Double
    End Function

    ''' <summary>
    ''' The _1 form adds rFactorScale after nTerms. The Integer stays fifth from the end in neither
    ''' form: it is last here only in the base form.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rCoeffCreepConcreteCebFip_1(ByRef rAgeCurr As Double, ByRef rAgeLoad As Double, ByRef rStrengthMean28 As Double, ByRef rNotionalSize As Double, ByRef rRelHumidity As Double, ByRef nTerms As Integer, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' Ten arguments: the Integers kTypeCuringConc and nTerms sit near the end, the second and
    ''' third from last. A caller copying from the shrinkage Aci209r92 call has to drop several
    ''' Doubles and add nTerms.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rCoeffCreepConcreteAci209r92(ByRef rAgeCurr As Double, ByRef rAgeLoad As Double, ByRef rNotionalSize As Double, ByRef rRelHumidity As Double, ByRef rSlumpNormConc As Double, ByRef rFinesConc As Double, ByRef rAirContentConc As Double, ByRef kTypeCuringConc As Integer, ByRef nTerms As Integer, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' Three Integers, kTypeCement, kGradeLightConc and nTerms, follow rDensityOvendryNormConc.
    ''' Each is 4 bytes pinned in place, while the Doubles before them are 8 each.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rCoeffCreepConcreteCebFip10(ByRef rAgeCurr As Double, ByRef rAgeLoad As Double, ByRef rStrengthMean28 As Double, ByRef rNotionalSize As Double, ByRef rRelHumidity As Double, ByRef rDensityOvendryNormConc As Double, ByRef kTypeCement As Integer, ByRef kGradeLightConc As Integer, ByRef nTerms As Integer, ByRef rFactorScale As Double) As Double
    End Function

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rCoeffCreepConcreteJTGD6204(ByRef rAgeCurr As Double, ByRef rAgeLoad As Double, ByRef rStrengthMean28 As Double, ByRef rStrengthCharComp As Double, ByRef rNotionalSize As Double, ByRef rRelHumidity As Double, ByRef nTerms As Integer, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' rOvenDryDensityNorm comes after the two Integers kTypeCement and kTypeConcrete, not before
    ''' them as the density argument does in the CebFip10 form.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rCoeffCreepConcreteEuro204(ByRef rAgeCurr As Double, ByRef rAgeLoad As Double, ByRef rStrengthCharConc As Double, ByRef rNotionalSize As Double, ByRef rRelHumidity As Double, ByRef kTypeCement As Integer, ByRef kTypeConcrete As Integer, ByRef rOvenDryDensityNorm As Double, ByRef nTerms As Integer, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' kTypeEnv and rBasicCreepCoeff stand in for the humidity argument of most other creep forms,
    ''' and nTerms follows as an Integer.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rCoeffCreepConcreteAS36009(ByRef rAgeCurr As Double, ByRef rAgeLoad As Double, ByRef rStrengthMean28 As Double, ByRef rNotionalSize As Double, ByRef kTypeEnv As Integer, ByRef rBasicCreepCoeff As Double, ByRef nTerms As Integer, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' Takes both rBasicCreepCoeff and rAggrFact before nTerms: seven Doubles ahead of the Integer.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rCoeffCreepConcreteNZS31016(ByRef rAgeCurr As Double, ByRef rAgeLoad As Double, ByRef rStrengthCharConc As Double, ByRef rNotionalSize As Double, ByRef rRelHumidity As Double, ByRef rBasicCreepCoeff As Double, ByRef rAggrFact As Double, ByRef nTerms As Integer, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' rAgeStartShrink comes third, after rAgeLoad. It carries the meaning rAgeStart has in the
    ''' shrinkage functions, but this declaration doesn't check it against the other ages.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rCoeffCreepConcreteGL2000(ByRef rAgeCurr As Double, ByRef rAgeLoad As Double, ByRef rAgeStartShrink As Double, ByRef rNotionalSize As Double, ByRef rRelHumidity As Double, ByRef nTerms As Integer, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' Fifteen arguments with two tables whose parts interleave: n0Point, n1Point, r0AgeRA1,
    ''' r1AgeRA1, r0ValRA1, r1ValRA1. The 0 and 1 members alternate rather than grouping by table,
    ''' so a call built table by table has to be reordered. With n0Point = 4 and n1Point = 6,
    ''' r0AgeRA1 spans 32 bytes and r1AgeRA1 48.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rCoeffCreepConcreteUser(ByRef rAgeCurr As Double, ByRef rAgeLoad As Double, ByRef rNotionalSize As Double, ByRef n0Point As Integer, ByRef n1Point As Integer, ByRef r0AgeRA1 As Double, ByRef r1AgeRA1 As Double, ByRef r0ValRA1 As Double, ByRef r1ValRA1 As Double, ByRef r1Fact As Double, ByRef rCoeffACreepConc As Double, ByRef rCoeffBCreepConc As Double, ByRef rNotionalSizeCreepConc As Double, ByRef nTermDirichlet As Integer, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' kClass is an Integer between two Doubles. nTerms is the last argument in this base form,
    ''' with no scale factor after it.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rCoeffRelaxSteelPrestressCebFip(ByRef rAgeCurr As Double, ByRef rAgeLoad As Double, ByRef kClass As Integer, ByRef rStrengthCharact As Double, ByRef rStress As Double, ByRef nTerms As Integer) As Double
    End Function

    ''' <summary>
    ''' The _1 form appends rFactorScale after nTerms, the same pattern as the other _1 functions.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function Go_rCoeffRelaxSteelPrestressCebFip_1(ByRef rAgeCurr As Double, ByRef rAgeLoad As Double, ByRef kClass As Integer, ByRef rStrengthCharact As Double, ByRef rStress As Double, ByRef nTerms As Integer, ByRef rFactorScale As Double) As Double
    End Function

    ''' <summary>
    ''' rSurfRA3 is passed by its first element, and a three-dimensional .NET array is contiguous
    ''' and row-major. In Dim s(1, 2, 3), sized 2 by 3 by 4, element s(1, 1, 2) sits ((1 * 3 + 1) *
    ''' 4 + 2) * 8 = 144 bytes from s(0,0,0). kError and rError both come back by address, and there
    ''' is no kFatal.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_CheckFacetPmmSurf(ByRef nInteract As Integer, ByRef nPointSurf As Integer, ByRef nCurveSurf As Integer, ByRef kTypeFacets As Integer, ByRef rSurfRA3 As Double, ByRef kError As Integer, ByRef rError As Double)
    End Sub

    ''' <summary>
    ''' Takes only iModel and kFatal by address and no case name, so kFatal is the only status this
    ''' call can return.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseInit(ByRef iModel As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' nLoad travels by address between iModel and kFatal. A literal passed there goes through a
    ''' hidden temporary.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseLoadSet(ByRef iModel As Integer, ByRef nLoad As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Each String goes to the engine as an ANSI buffer, its length following as a separate argument.
    ''' Nothing is copied back into the caller's String variable.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseStaticLin(ByRef iModel As Integer, ByVal acase As String, ByVal aCaseStiff As String, ByRef nLoadDim As Integer, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCaseStiffLen As Integer)
    End Sub

    ''' <summary>
    ''' Two case names go across, acase and aCasePrev, with aCaseLen and aCasePrevLen at the very
    ''' end in the same order. The marshaler passes each length exactly as given; using acase.Length
    ''' for "CASE1" passes 5. Passing Nothing for a String sends a null pointer rather than an empty
    ''' buffer.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseStaticHyper(ByRef iModel As Integer, ByVal acase As String, ByVal aCasePrev As String, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCasePrevLen As Integer)
    End Sub

    ''' <summary>
    ''' Same string pair as Go_JobCaseStaticLin, acase and aCaseStiff, with nJoint in the place
    ''' where that sub takes nLoadDim.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseCenterOfRigidity(ByRef iModel As Integer, ByVal acase As String, ByVal aCaseStiff As String, ByRef nJoint As Integer, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCaseStiffLen As Integer)
    End Sub

    ''' <summary>
    ''' iTagJointRA1 is an Integer array passed by its first element, with nJointDim before it as
    ''' the only count in the list. Entries sit 4 bytes apart, so index 3 is 12 bytes from the
    ''' start.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseCenterOfRigidityTagJoint(ByRef iModel As Integer, ByRef jcase As Integer, ByRef nJointDim As Integer, ByRef iTagJointRA1 As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Matches the argument order of Go_JobCaseStaticLin except for nStepOut, inserted after
    ''' nLoadDim. Moving a call between the two means adding or removing that one Integer.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseStaticLinMulti(ByRef iModel As Integer, ByVal acase As String, ByVal aCaseStiff As String, ByRef nLoadDim As Integer, ByRef nStepOut As Integer, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCaseStiffLen As Integer)
    End Sub

    ''' <summary>
    ''' Each Boolean crosses as a 4-byte Win32 BOOL, not one byte. It goes in as 1 for True and 0
    ''' for False. Because a ByRef Boolean is not blittable, the value is copied back after the
    ''' call, and any nonzero value such as 2 becomes True. Three case names go across, their
    ''' lengths last in the order acase, aCasePrev, aCaseMode.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseStaticNonlin02(ByRef iModel As Integer, ByVal acase As String, ByVal aCasePrev As String, ByVal aCaseMode As String, ByRef jJointRA1 As Integer, ByRef jDofRA1 As Integer, ByRef rDispRA1 As Double, ByRef nLoadDim As Integer, ByRef nDispDim As Integer, ByRef kLoadControl As Integer, ByRef kUnloadControl As Integer, ByRef kNonlinGeom As Integer, ByRef bSaveInitial As Boolean, ByRef bSaveInitialPerStage As Boolean, ByRef bSaveFirstEvent As Boolean, ByRef bSaveEveryEvent As Boolean, ByRef bSaveMaxMin As Boolean, ByRef bSaveSlopeChange As Boolean, ByRef bSavePositiveOnly As Boolean, ByRef nSaveMin As Integer, ByRef nSaveMinDays As Integer, ByRef nSaveMax As Integer, ByRef nStepTotalMax As Integer, ByRef nStepNullMax As Integer, ByRef nIterationMax As Integer, ByRef nstage As Integer, ByRef rDispTarget As Double, ByRef rTolRelConvergeForce As Double, ByRef rTolRelConvergeDefor As Double, ByRef rTolRelEventForce As Double, ByRef rTolRelEventDefor As Double, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCasePrevLen As Integer, ByVal aCaseModeLen As Integer)
    End Sub

    ''' <summary>
    ''' Adds seven Booleans between kNonlinGeom and bSaveInitial, from bNonlinFramePlimit to
    ''' bNonlinNllinkOther. Every other argument keeps the order of the 02 form, so moving a call
    ''' between them means inserting or removing exactly those seven.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseStaticNonlin01(ByRef iModel As Integer, ByVal acase As String, ByVal aCasePrev As String, ByVal aCaseMode As String, ByRef jJointRA1 As Integer, ByRef jDofRA1 As Integer, ByRef rDispRA1 As Double, ByRef nLoadDim As Integer, ByRef nDispDim As Integer, ByRef kLoadControl As Integer, ByRef kUnloadControl As Integer, ByRef kNonlinGeom As Integer, ByRef bNonlinFramePlimit As Boolean, ByRef bNonlinFrameHinge As Boolean, ByRef bNonlinPipePlimit As Boolean, ByRef bNonlinPipeHinge As Boolean, ByRef bNonlinCablePlimit As Boolean, ByRef bNonlinNllinkElastic As Boolean, ByRef bNonlinNllinkOther As Boolean, ByRef bSaveInitial As Boolean, ByRef bSaveInitialPerStage As Boolean, ByRef bSaveFirstEvent As Boolean, ByRef bSaveEveryEvent As Boolean, ByRef bSaveMaxMin As Boolean, ByRef bSaveSlopeChange As Boolean, ByRef bSavePositiveOnly As Boolean, ByRef nSaveMin As Integer, ByRef nSaveMinDays As Integer, ByRef nSaveMax As Integer, ByRef nStepTotalMax As Integer, ByRef nStepNullMax As Integer, ByRef nIterationMax As Integer, ByRef nstage As Integer, ByRef rDispTarget As Double, ByRef rTolRelConvergeForce As Double, ByRef rTolRelConvergeDefor As Double, ByRef rTolRelEventForce As Double, ByRef rTolRelEventDefor As Double, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCasePrevLen As Integer, ByVal aCaseModeLen As Integer)
    End Sub

    ''' <summary>
    ''' The Set subs from here through Go_JobCaseStagesAreIndependentSet share one shape: iModel,
    ''' jcase, one or more values, then kError and kFatal. jcase is passed by address. A property
    ''' such as someCase.Index goes through a hidden temporary, and anything written to it is lost.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseIterationMaxConstantStiffSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef nIterationMax As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Same types in the same order as Go_JobCaseIterationMaxConstantStiffSet, so only the export
    ''' name distinguishes the two calls.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseIterationMaxNewtonRaphsonSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef nIterationMax As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Three parallel arrays, jJointRA1, jDofRA1 and rDispRA1, follow the counts, each passed by
    ''' its first element. For index 2, the Integer entries are 8 bytes and the Double entry 16
    ''' bytes past their starts. nDispTermRA1 is a fourth array, of Integers, placed before them.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseDispControlMultiSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef nGenDisp As Integer, ByRef nDispDim As Integer, ByRef nDispTermRA1 As Integer, ByRef jJointRA1 As Integer, ByRef jDofRA1 As Integer, ByRef rDispRA1 As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' The Boolean is copied in as a 4-byte value and copied back after the call. An element of a
    ''' Boolean array passed here transfers just that one element, unlike a Double or Integer
    ''' element, whose address is pinned.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseApplyLoadAndChangeMatTempSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef bApplyLoadAndChangeMatTemp As Boolean, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' The three line-search setters take one value each: an Integer for nStepMax, then Doubles for
    ''' rTolRel and rFactorStep.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseStepMaxLineSearchSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef nStepMax As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseTolRelLineSearchSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef rTolRel As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseFactorStepLineSearchSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef rFactorStep As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Reuses the jJointRA1, jDofRA1 and rDispRA1 arrays seen in Go_JobCaseDispControlMultiSet,
    ''' here preceded by kLoadControl, nDispDim and the Double rDispTarget.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseLoadApplicationControlSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef kLoadControl As Integer, ByRef nDispDim As Integer, ByRef rDispTarget As Double, ByRef jJointRA1 As Integer, ByRef jDofRA1 As Integer, ByRef rDispRA1 As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' The four target-force setters take, in turn, an Integer, a Boolean, and two Doubles. Only
    ''' the Boolean goes through copy-in and copy-out; the others are pinned in place.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseIterationMaxTargetForceSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef nIterationMaxTargetForce As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseContinueIfNoConvergeTargetForceSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef bContinueIfNoConvergeTargetForce As Boolean, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseTolRelConvergeForceTargetForceSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef rTolRelConvergeForceTargetForce As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseFactorAccelTargetForceSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef rFactorAccelTargetForce As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Two adjacent Booleans, bContinueIfNoConverge and bTimeDepOverwrite, each cross as a separate
    ''' 4-byte copy. They come before nCrackIterMax and five Doubles.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseCrackSecSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef kCode As Integer, ByRef bContinueIfNoConverge As Boolean, ByRef bTimeDepOverwrite As Boolean, ByRef nCrackIterMax As Integer, ByRef rDispTol As Double, ByRef rAge As Double, ByRef rCreepCoeff As Double, ByRef rShrinkCoeff As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' One Boolean value, marshaled as a 4-byte BOOL and copied back after the call like every
    ''' ByRef Boolean in this class.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseStagesAreIndependentSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef bStagesAreIndependent As Boolean, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' bResidualMass is the only Boolean among four Integers and three Doubles before jcase. The
    ''' two lengths at the end follow acase and aCaseStiff in that order.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseModal(ByRef iModel As Integer, ByVal acase As String, ByVal aCaseStiff As String, ByRef nLoadDim As Integer, ByRef kTypeMode As Integer, ByRef nModeMax As Integer, ByRef nModeMin As Integer, ByRef bResidualMass As Boolean, ByRef rFreqCycShift As Double, ByRef rFreqCycCutoff As Double, ByRef rTolRelEigen As Double, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCaseStiffLen As Integer)
    End Sub

    ''' <summary>
    ''' kAutoShift is an Integer, not a Boolean, so the value passed has to be a number the caller
    ''' chooses rather than True or False.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseModalAutoShiftSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef kAutoShift As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' The modal extern setters from here through Go_JobCaseModalExternLoadAppParticSet take
    ''' indexes such as iMode, iMissMass and iLoadApp as Integers by address alongside Double
    ''' values.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseModalExternNumLoadAppSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef nLoadApp As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Two Doubles follow iMode. Both are 8-byte slots the compiler can't tell apart.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseModalExternDampSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef iMode As Integer, ByRef rDampingElem As Double, ByRef rDampingCompModal As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseModalExternRespSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef iMode As Integer, ByRef iMissMass As Integer, ByRef rStiff As Double, ByRef rMass As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' kLoad and iLoad are adjacent Integers after iLoadApp. All three are the same type, so a
    ''' misordered call compiles.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseModalExternLoadAppSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef iLoadApp As Integer, ByRef kLoad As Integer, ByRef iLoad As Integer, ByRef rMasslessLoad As Double, ByRef rPeriodEff As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Four Doubles follow iLoadApp and iMode. They carry the same names as the first four
    ''' arguments of Go_JobModalParticipation, which passes them in the same order.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseModalExternLoadAppParticSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef iLoadApp As Integer, ByRef iMode As Integer, ByRef rParticFactor As Double, ByRef rDirectFactor As Double, ByRef rDynamicRatio As Double, ByRef rStaticRatio As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Three case names, acase, aCaseStatic and aCaseMode, with their three lengths last in that
    ''' order. kCombMode and kCombDir are Integers and rCombDir, right after them, is a Double;
    ''' neighbors of different sizes must stay in place.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseSpectrum(ByRef iModel As Integer, ByVal acase As String, ByVal aCaseStatic As String, ByVal aCaseMode As String, ByRef nLoadDim As Integer, ByRef kCombMode As Integer, ByRef kCombDir As Integer, ByRef rCombDir As Double, ByRef rFreqCyc1 As Double, ByRef rFreqCyc2 As Double, ByRef rDuration As Double, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCaseStaticLen As Integer, ByVal aCaseModeLen As Integer)
    End Sub

    ''' <summary>
    ''' Sets kCombMode on an existing jcase. The same name appears as an argument of
    ''' Go_JobCaseSpectrum.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseSpectrumPeriodicRigidCombSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef kCombMode As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Two names, acase and aCaseMode, with no stiffness or previous-case name. rStepOut is the
    ''' only Double, after nStepOut.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseHistModalLin(ByRef iModel As Integer, ByVal acase As String, ByVal aCaseMode As String, ByRef nLoadDim As Integer, ByRef kType As Integer, ByRef nStepOut As Integer, ByRef rStepOut As Double, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCaseModeLen As Integer)
    End Sub

    ''' <summary>
    ''' Carries aCasePrev as well as aCaseMode, so three lengths come last. The iteration limits are
    ''' split into nIterationMaxUpper and nIterationMaxLower, followed by seven Doubles.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseHistModalNonlin(ByRef iModel As Integer, ByVal acase As String, ByVal aCasePrev As String, ByVal aCaseMode As String, ByRef nLoadDim As Integer, ByRef kType As Integer, ByRef nStepOut As Integer, ByRef nIterationMaxUpper As Integer, ByRef nIterationMaxLower As Integer, ByRef rStepOut As Double, ByRef rPeriodStatic As Double, ByRef rSubstepMax As Double, ByRef rSubstepMin As Double, ByRef rTolRelConvergeForce As Double, ByRef rTolRelConvergeEnergy As Double, ByRef rFactorConverge As Double, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCasePrevLen As Integer, ByVal aCaseModeLen As Integer)
    End Sub

    ''' <summary>
    ''' bDoTranspose crosses as a 4-byte copy and is copied back after the call.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseHistModalDoTransposeSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef bDoTranspose As Boolean, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Nine Doubles follow rStepOut in the order rTheta1 to rTheta3, rGamma0 to rGamma2, rBeta0 to
    ''' rBeta2. The three HistDirectNonlin forms keep the same order. This form takes aCaseStiff
    ''' where those take aCasePrev.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseHistDirectLin(ByRef iModel As Integer, ByVal acase As String, ByVal aCaseStiff As String, ByVal aCaseMode As String, ByRef nLoadDim As Integer, ByRef kTypeIntegrate As Integer, ByRef nStepOut As Integer, ByRef rStepOut As Double, ByRef rTheta1 As Double, ByRef rTheta2 As Double, ByRef rTheta3 As Double, ByRef rGamma0 As Double, ByRef rGamma1 As Double, ByRef rGamma2 As Double, ByRef rBeta0 As Double, ByRef rBeta1 As Double, ByRef rBeta2 As Double, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCaseStiffLen As Integer, ByVal aCaseModeLen As Integer)
    End Sub

    ''' <summary>
    ''' nSubstep sits between rStepOut and kPaddingTransient, so Integer, Double, Integer, Integer,
    ''' Double alternate in that stretch.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseHistDirectLinFreq(ByRef iModel As Integer, ByVal acase As String, ByVal aCaseStiff As String, ByVal aCaseMode As String, ByRef nLoadDim As Integer, ByRef kType As Integer, ByRef nStepOut As Integer, ByRef rStepOut As Double, ByRef nSubstep As Integer, ByRef kPaddingTransient As Integer, ByRef rPaddingTransient As Double, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCaseStiffLen As Integer, ByVal aCaseModeLen As Integer)
    End Sub

    ''' <summary>
    ''' This is the longest case-definition sub in the class. Five Boolean wave flags each cross as
    ''' a separate 4-byte copy, and bUseFreqInterp adds a sixth. rWaveCompRatioRA2 is a
    ''' two-dimensional Double array passed by its first element. In a Dim w(2, 4), element w(1, 3)
    ''' lies (1 * 5 + 3) * 8 = 64 bytes from w(0,0).
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseHistDirectLinFreqSSI(ByRef iModel As Integer, ByVal acase As String, ByVal aCaseStiff As String, ByVal aCaseMode As String, ByRef nLoadDim As Integer, ByRef kType As Integer, ByRef nStepOut As Integer, ByRef rStepOut As Double, ByRef nSubstep As Integer, ByRef kPaddingTransient As Integer, ByRef rPaddingTransient As Double, ByRef iTagSoilProfile As Integer, ByRef iControlPointLayer As Integer, ByRef nLayerHalfspace As Integer, ByRef rSoilElevation As Double, ByRef rControlPointX As Double, ByRef rControlPointY As Double, ByRef rRadius As Double, ByRef kTypeWave As Integer, ByRef bWaveR As Boolean, ByRef bWaveSV As Boolean, ByRef bWaveP As Boolean, ByRef bWaveSH As Boolean, ByRef bWaveL As Boolean, ByRef rAngleSV As Double, ByRef rAngleP As Double, ByRef rAngleSH As Double, ByRef rAngleWithX As Double, ByRef nRatioTerms As Integer, ByRef rWaveCompRatioRA2 As Double, ByRef bUseFreqInterp As Boolean, ByRef nFreqIncr As Integer, ByRef rFreqMin As Double, ByRef rFreqMax As Double, ByRef nFreqExtra As Integer, ByRef nFreqFract As Integer, ByRef rFreqMaxConsidered As Double, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCaseStiffLen As Integer, ByVal aCaseModeLen As Integer)
    End Sub

    ''' <summary>
    ''' The 01 form has the tolerances and substep limits of the full nonlinear form but none of its
    ''' seven bNonlin Booleans. nIterationMax follows kNonlinGeom directly.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseHistDirectNonlin01(ByRef iModel As Integer, ByVal acase As String, ByVal aCasePrev As String, ByVal aCaseMode As String, ByRef nLoadDim As Integer, ByRef kTypeIntegrate As Integer, ByRef nStepOut As Integer, ByRef kNonlinGeom As Integer, ByRef nIterationMax As Integer, ByRef rStepOut As Double, ByRef rTheta1 As Double, ByRef rTheta2 As Double, ByRef rTheta3 As Double, ByRef rGamma0 As Double, ByRef rGamma1 As Double, ByRef rGamma2 As Double, ByRef rBeta0 As Double, ByRef rBeta1 As Double, ByRef rBeta2 As Double, ByRef rSubstepMax As Double, ByRef rSubstepMin As Double, ByRef rTolRelConvergeForce As Double, ByRef rTolRelConvergeDefor As Double, ByRef rTolRelEventForce As Double, ByRef rTolRelEventDefor As Double, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCasePrevLen As Integer, ByVal aCaseModeLen As Integer)
    End Sub

    ''' <summary>
    ''' Adds bDynMovingMass and nDynStat between kNonlinGeom and nIterationMax. Otherwise it keeps
    ''' the 01 order.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseHistDirectNonlin02(ByRef iModel As Integer, ByVal acase As String, ByVal aCasePrev As String, ByVal aCaseMode As String, ByRef nLoadDim As Integer, ByRef kTypeIntegrate As Integer, ByRef nStepOut As Integer, ByRef kNonlinGeom As Integer, ByRef bDynMovingMass As Boolean, ByRef nDynStat As Integer, ByRef nIterationMax As Integer, ByRef rStepOut As Double, ByRef rTheta1 As Double, ByRef rTheta2 As Double, ByRef rTheta3 As Double, ByRef rGamma0 As Double, ByRef rGamma1 As Double, ByRef rGamma2 As Double, ByRef rBeta0 As Double, ByRef rBeta1 As Double, ByRef rBeta2 As Double, ByRef rSubstepMax As Double, ByRef rSubstepMin As Double, ByRef rTolRelConvergeForce As Double, ByRef rTolRelConvergeDefor As Double, ByRef rTolRelEventForce As Double, ByRef rTolRelEventDefor As Double, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCasePrevLen As Integer, ByVal aCaseModeLen As Integer)
    End Sub

    ''' <summary>
    ''' This form adds seven Booleans, bNonlinFramePlimit through bNonlinNllinkOther, between
    ''' kNonlinGeom and nIterationMax. Each crosses as a separate 4-byte copy.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseHistDirectNonlin(ByRef iModel As Integer, ByVal acase As String, ByVal aCasePrev As String, ByVal aCaseMode As String, ByRef nLoadDim As Integer, ByRef kTypeIntegrate As Integer, ByRef nStepOut As Integer, ByRef kNonlinGeom As Integer, ByRef bNonlinFramePlimit As Boolean, ByRef bNonlinFrameHinge As Boolean, ByRef bNonlinPipePlimit As Boolean, ByRef bNonlinPipeHinge As Boolean, ByRef bNonlinCablePlimit As Boolean, ByRef bNonlinNllinkElastic As Boolean, ByRef bNonlinNllinkOther As Boolean, ByRef nIterationMax As Integer, ByRef rStepOut As Double, ByRef rTheta1 As Double, ByRef rTheta2 As Double, ByRef rTheta3 As Double, ByRef rGamma0 As Double, ByRef rGamma1 As Double, ByRef rGamma2 As Double, ByRef rBeta0 As Double, ByRef rBeta1 As Double, ByRef rBeta2 As Double, ByRef rSubstepMax As Double, ByRef rSubstepMin As Double, ByRef rTolRelConvergeForce As Double, ByRef rTolRelConvergeDefor As Double, ByRef rTolRelEventForce As Double, ByRef rTolRelEventDefor As Double, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCasePrevLen As Integer, ByVal aCaseModeLen As Integer)
    End Sub

    ''' <summary>
    ''' nMode is an Integer and rTolRelEigen a Double, the only two values between nLoadDim and
    ''' jcase.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseBuckling(ByRef iModel As Integer, ByVal acase As String, ByVal aCaseStiff As String, ByRef nLoadDim As Integer, ByRef nMode As Integer, ByRef rTolRelEigen As Double, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCaseStiffLen As Integer)
    End Sub

    ''' <summary>
    ''' rFreqCyc is the only numeric setting, a single Double by address after nLoadDim.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseUDSS(ByRef iModel As Integer, ByVal acase As String, ByVal aCaseStiff As String, ByRef nLoadDim As Integer, ByRef rFreqCyc As Double, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCaseStiffLen As Integer)
    End Sub

    ''' <summary>
    ''' Same parameter list, types and order as Go_JobCasePsdDirect. Only the export name differs,
    ''' so the compiler can't catch a call aimed at the wrong one.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseCyclicDirect(ByRef iModel As Integer, ByVal acase As String, ByVal aCaseStiff As String, ByVal aCaseMode As String, ByRef nLoadDim As Integer, ByRef nFreqIncr As Integer, ByRef nFreqExtra As Integer, ByRef nFreqFract As Integer, ByRef rFreqMin As Double, ByRef rFreqMax As Double, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCaseStiffLen As Integer, ByVal aCaseModeLen As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCasePsdDirect(ByRef iModel As Integer, ByVal acase As String, ByVal aCaseStiff As String, ByVal aCaseMode As String, ByRef nLoadDim As Integer, ByRef nFreqIncr As Integer, ByRef nFreqExtra As Integer, ByRef nFreqFract As Integer, ByRef rFreqMin As Double, ByRef rFreqMax As Double, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCaseStiffLen As Integer, ByVal aCaseModeLen As Integer)
    End Sub

    ''' <summary>
    ''' Same shape as Go_JobCaseFreqFract: nFreqDim then rFreqRA1, passed by its first element. For
    ''' nFreqDim = 10 the array covers 80 bytes from that address.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseFreqExtra(ByRef iModel As Integer, ByRef jcase As Integer, ByRef nFreqDim As Integer, ByRef rFreqRA1 As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseFreqFract(ByRef iModel As Integer, ByRef jcase As Integer, ByRef nFreqDim As Integer, ByRef rFreqRA1 As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' kDomain and kelem precede jElemRA1, and nElem comes after the array rather than before it.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseFreqSSIDomainSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef kDomain As Integer, ByRef kelem As Integer, ByRef jElemRA1 As Integer, ByRef nElem As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Go_JobFreqSSIInterface, Go_JobFreqSSIStructure and Go_JobFreqSSIExcavated share one
    ''' signature. bInDomain is a Boolean copied in and back, and these three return kFatal without
    ''' a kError.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobFreqSSIInterface(ByRef iModel As Integer, ByRef bInDomain As Boolean, ByRef jcase As Integer, ByRef kelem As Integer, ByRef jElem As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobFreqSSIStructure(ByRef iModel As Integer, ByRef bInDomain As Boolean, ByRef jcase As Integer, ByRef kelem As Integer, ByRef jElem As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobFreqSSIExcavated(ByRef iModel As Integer, ByRef bInDomain As Boolean, ByRef jcase As Integer, ByRef kelem As Integer, ByRef jElem As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Only two names and no numeric settings besides the jcase, kError and kFatal Integers.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseBridgeInfline(ByRef iModel As Integer, ByVal acase As String, ByVal aCaseStiff As String, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCaseStiffLen As Integer)
    End Sub

    ''' <summary>
    ''' nlane and nAssign follow the two names. The later Go_JobCaseMovingLoadAssign and
    ''' Go_JobCaseMovingLoadFactor calls take iAssign and nLaneDim as Integers too.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseMovingLoad(ByRef iModel As Integer, ByVal acase As String, ByVal aCaseStiff As String, ByRef nlane As Integer, ByRef nAssign As Integer, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer, ByVal aCaseStiffLen As Integer)
    End Sub

    ''' <summary>
    ''' rFactorRA1 goes by its first element, with nLaneDim before it as the count in the list.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseMovingLoadFactor(ByRef iModel As Integer, ByRef jcase As Integer, ByRef nLaneDim As Integer, ByRef rFactorRA1 As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' rScale is the only Double. iLaneRA1 is an Integer array passed by its first element after
    ''' two lane-count Integers.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseMovingLoadAssign(ByRef iModel As Integer, ByRef jcase As Integer, ByRef iAssign As Integer, ByRef nLaneDim As Integer, ByRef rScale As Double, ByRef iClass As Integer, ByRef nLaneLoadedMin As Integer, ByRef nLaneLoadedMax As Integer, ByRef iLaneRA1 As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Three Doubles in a row; the names are the only guide to their order.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseMovingLoadDirections(ByRef iModel As Integer, ByRef jcase As Integer, ByRef rFactorVertical As Double, ByRef rFactorBraking As Double, ByRef rFactorCentrifugal As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' The only case-definition sub here that takes one name and nothing else but status. aCaseLen
    ''' still has to be passed explicitly at the end.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseExternalResults(ByRef iModel As Integer, ByVal acase As String, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aCaseLen As Integer)
    End Sub

    ''' <summary>
    ''' kStatus, j1Step and j2Step come in the same order as in Go_JobCaseGetStatus, so values read
    ''' there can be passed straight here.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCasePutStatusExternalResults(ByRef iModel As Integer, ByRef jcase As Integer, ByRef kStatus As Integer, ByRef j1Step As Integer, ByRef j2Step As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseExternalResultsStepsSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef j1Step As Integer, ByRef j2Step As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' bLoadAddedElemOnly is the only Boolean among seven Integers and six Doubles. The six Doubles
    ''' after it share one type, so their order rests only on the names.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseLoadAss01(ByRef iModel As Integer, ByRef jcase As Integer, ByRef iLoadAss As Integer, ByRef kLoad As Integer, ByRef iLoad As Integer, ByRef iCsys As Integer, ByRef iFunc As Integer, ByRef jstep As Integer, ByRef nCycRitz As Integer, ByRef bLoadAddedElemOnly As Boolean, ByRef rScaleLoad As Double, ByRef rAngleAccel As Double, ByRef rScaleTime As Double, ByRef rArrivalTime As Double, ByRef rPhaseAngle As Double, ByRef rPercentPartic As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseLoadAssDampingFuncSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef iLoadAss As Integer, ByRef rDampingFunc As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' bElemAll is copied in and back as a 4-byte value, while jElemRA1 is pinned by its first
    ''' element. nElem follows the array.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseLoadAssGroup(ByRef iModel As Integer, ByRef jcase As Integer, ByRef iLoadAss As Integer, ByRef kAction As Integer, ByRef kelem As Integer, ByRef bElemAll As Boolean, ByRef jElemRA1 As Integer, ByRef nElem As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' The damping subs from here through Go_JobCaseDampingFreqCutoff all start with iModel and
    ''' jcase and end with kError and kFatal.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseDampingConstant(ByRef iModel As Integer, ByRef jcase As Integer, ByRef rDampConst As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Same types in the same order as Go_JobCaseDampingRayleigh: two Doubles after jcase. Only the
    ''' export name separates them.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseDampingProport(ByRef iModel As Integer, ByRef jcase As Integer, ByRef rDampMass As Double, ByRef rDampStiff As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Same signature as Go_JobCaseDampingProportRatioFreq and the two Rayleigh ratio forms:
    ''' iDampMode, then four Doubles.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseDampingProportRatioPeriod(ByRef iModel As Integer, ByRef jcase As Integer, ByRef iDampMode As Integer, ByRef rDampRatio1 As Double, ByRef rDampRatio2 As Double, ByRef rDampValue1 As Double, ByRef rDampValue2 As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseDampingProportRatioFreq(ByRef iModel As Integer, ByRef jcase As Integer, ByRef iDampMode As Integer, ByRef rDampRatio1 As Double, ByRef rDampRatio2 As Double, ByRef rDampValue1 As Double, ByRef rDampValue2 As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Two arrays after nDampInterp: rFreqCycRA1 and rDampRA1, each passed by its first element.
    ''' Go_JobCaseDampingByPeriod has the same shape with rPeriodRA1.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseDampingByFreqCyc(ByRef iModel As Integer, ByRef jcase As Integer, ByRef nDampInterp As Integer, ByRef rFreqCycRA1 As Double, ByRef rDampRA1 As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseDampingByPeriod(ByRef iModel As Integer, ByRef jcase As Integer, ByRef nDampInterp As Integer, ByRef rPeriodRA1 As Double, ByRef rDampRA1 As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' iModeRA1 is an Integer array and rDampRA1 a Double array, both after nDampOverwrite. Entry 2
    ''' sits 8 bytes into the first array and 16 into the second.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseDampingOverwrite(ByRef iModel As Integer, ByRef jcase As Integer, ByRef nDampOverwrite As Integer, ByRef iModeRA1 As Integer, ByRef rDampRA1 As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseDampingHysConst(ByRef iModel As Integer, ByRef jcase As Integer, ByRef rDampHysMass As Double, ByRef rDampHysStiff As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Three arrays follow nDampInterp: one of frequencies and two of hysteretic damping values,
    ''' each by its first element.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseDampingHysInterp(ByRef iModel As Integer, ByRef jcase As Integer, ByRef nDampInterp As Integer, ByRef rFreqCycRA1 As Double, ByRef rDampHysMassRA1 As Double, ByRef rDampHysStiffRA1 As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseDampingRayleigh(ByRef iModel As Integer, ByRef jcase As Integer, ByRef rDampMass As Double, ByRef rDampStiff As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseDampingRayleighRatioPeriod(ByRef iModel As Integer, ByRef jcase As Integer, ByRef iDampMode As Integer, ByRef rDampRatio1 As Double, ByRef rDampRatio2 As Double, ByRef rDampValue1 As Double, ByRef rDampValue2 As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseDampingRayleighRatioFreq(ByRef iModel As Integer, ByRef jcase As Integer, ByRef iDampMode As Integer, ByRef rDampRatio1 As Double, ByRef rDampRatio2 As Double, ByRef rDampValue1 As Double, ByRef rDampValue2 As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseDampingFreqCutoff(ByRef iModel As Integer, ByRef jcase As Integer, ByRef rDampFreqCutoff As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' The label string sits in the middle of the list, but its length aLabelOutputLen comes at the
    ''' very end, after kFatal, not beside the string.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseStageLabelOutput(ByRef iModel As Integer, ByRef jcase As Integer, ByRef iStage As Integer, ByVal aLabelOutput As String, ByRef kError As Integer, ByRef kFatal As Integer, ByVal aLabelOutputLen As Integer)
    End Sub

    ''' <summary>
    ''' bProvideOutput is a Boolean copied in and back, with iStage just before it.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseStageProvideOutput(ByRef iModel As Integer, ByRef jcase As Integer, ByRef iStage As Integer, ByRef bProvideOutput As Boolean, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseStageDuration(ByRef iModel As Integer, ByRef jcase As Integer, ByRef iStage As Integer, ByRef rDuration As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Carries both iTagNamedSet and kTypeNamedSet before the kelem, bElemAll, jElemRA1 and nElem
    ''' group used by other stage subs.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseStageNamedSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef iStage As Integer, ByRef iTagNamedSet As Integer, ByRef kTypeNamedSet As Integer, ByRef kelem As Integer, ByRef bElemAll As Boolean, ByRef jElemRA1 As Integer, ByRef nElem As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' rAgeAtAdd is the only Double, placed after the element group and before kError.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseStageAction01(ByRef iModel As Integer, ByRef jcase As Integer, ByRef iStage As Integer, ByRef kAction As Integer, ByRef kelem As Integer, ByRef bElemAll As Boolean, ByRef jElemRA1 As Integer, ByRef nElem As Integer, ByRef rAgeAtAdd As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Two Doubles, rDynStatTime and rTimeRemove, bracket the element group: one comes right after
    ''' iStage and the other right after nElem.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseDynStatAction(ByRef iModel As Integer, ByRef jcase As Integer, ByRef iStage As Integer, ByRef rDynStatTime As Double, ByRef kAction As Integer, ByRef kelem As Integer, ByRef bElemAll As Boolean, ByRef jElemRA1 As Integer, ByRef nElem As Integer, ByRef rTimeRemove As Double, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Go_JobCaseDelete and Go_JobCaseDeleteResults share one signature: iModel, jcase, kError,
    ''' kFatal.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseDelete(ByRef iModel As Integer, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseDeleteResults(ByRef iModel As Integer, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Takes no jcase and no kError, only iModel and kFatal.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseDeleteAllResults(ByRef iModel As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' The four run-flag subs take jcase for the single forms and omit it for the All forms. All
    ''' four return kError and kFatal.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseSetToRun(ByRef iModel As Integer, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseSetToNotRun(ByRef iModel As Integer, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseSetAllToRun(ByRef iModel As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseSetAllToNotRun(ByRef iModel As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Same signature as Go_JobCaseDelete and Go_JobCaseSetToRun, so a misnamed call compiles.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobSetDumpStiffCase(ByRef iModel As Integer, ByRef jcase As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseTagMassSourceSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef iTagMassSource As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' kUseEffStiffNllink is an Integer.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseUseEffStiffNllinkSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef kUseEffStiffNllink As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' iJointRA1 is an Integer array passed by its first element after rScaleRel, and no count
    ''' argument accompanies it in this list.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseStaticHyperSupportSet(ByRef iModel As Integer, ByRef jcase As Integer, ByRef kFixRigidBody As Integer, ByRef rScaleRel As Double, ByRef iJointRA1 As Integer, ByRef kError As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' kStatus, j1Step and j2Step are plain Integers by address. They must be variables for
    ''' anything the engine writes to reach the caller; a property goes through a temporary.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseGetStatus(ByRef iModel As Integer, ByRef jcase As Integer, ByRef kStatus As Integer, ByRef j1Step As Integer, ByRef j2Step As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' The parameter is spelled jCase here and jcase elsewhere. VB is case-insensitive and
    ''' parameter names never reach native code, so only position matters.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCaseGetStageSteps(ByRef iModel As Integer, ByRef jCase As Integer, ByRef iStage As Integer, ByRef j1Step As Integer, ByRef j2Step As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' iDateTime travels as a single 32-bit Integer by address, alongside kFatalLastRun and
    ''' nWarningLastRun.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobResponse(ByRef iModel As Integer, ByRef iDateTime As Integer, ByRef kFatalLastRun As Integer, ByRef nWarningLastRun As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Same signature as Go_JobActiveGuideElement, a Boolean second and then four Integers.
    ''' Go_JobActiveTypeElement differs only in taking an Integer in that second slot.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobActiveElement(ByRef iModel As Integer, ByRef bActive As Boolean, ByRef jcase As Integer, ByRef jstep As Integer, ByRef kelem As Integer, ByRef jElem As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobActiveGuideElement(ByRef iModel As Integer, ByRef bGuide As Boolean, ByRef jcase As Integer, ByRef jstep As Integer, ByRef kelem As Integer, ByRef jElem As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobActiveTypeElement(ByRef iModel As Integer, ByRef kActiveType As Integer, ByRef jcase As Integer, ByRef jstep As Integer, ByRef kelem As Integer, ByRef jElem As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Four Integers before kFatal, with jCaseActive and iStageActive ahead of jcase and jstep.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobGetActiveStage(ByRef iModel As Integer, ByRef jCaseActive As Integer, ByRef iStageActive As Integer, ByRef jcase As Integer, ByRef jstep As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' rJointMass is a single Double by address. If the caller passes the first element of an
    ''' array, the address of that element is what crosses, and nJoint is the only count in the
    ''' list.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobJointMass(ByRef iModel As Integer, ByRef rJointMass As Double, ByRef nJoint As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Adds jCase between rJointMass and nJoint. Go_JobJointMassSource puts iTagMassSource in the
    ''' same slot.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobJointMassCase(ByRef iModel As Integer, ByRef rJointMass As Double, ByRef jCase As Integer, ByRef nJoint As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobJointMassSource(ByRef iModel As Integer, ByRef rJointMass As Double, ByRef iTagMassSource As Integer, ByRef nJoint As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' nModeFound comes before jCaseModal. A literal in that slot would send a temporary, and
    ''' anything written to it would be lost.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobModalModes(ByRef iModel As Integer, ByRef nModeFound As Integer, ByRef jCaseModal As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobModalPeriod(ByRef iModel As Integer, ByRef rPeriod As Double, ByRef jCaseModal As Integer, ByRef iMode As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Two Double arrays, rStiffRA1 and rMassRA1, each by its first element, followed by jCaseModal
    ''' and nMode.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobModalStiffnessMass(ByRef iModel As Integer, ByRef rStiffRA1 As Double, ByRef rMassRA1 As Double, ByRef jCaseModal As Integer, ByRef nMode As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobModalNllinkDamping(ByRef iModel As Integer, ByRef rDamping As Double, ByRef jCaseModal As Integer, ByRef nMode As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Four Doubles, then three Integers, kLoadRequest, jLoadRequest and kErrorRequest, then
    ''' jCaseModal, nMode and nRequest. Eleven arguments in all before kFatal, none of them strings.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobModalParticipation(ByRef iModel As Integer, ByRef rParticFactor As Double, ByRef rDirectFactor As Double, ByRef rDynamicRatio As Double, ByRef rStaticRatio As Double, ByRef kLoadRequest As Integer, ByRef jLoadRequest As Integer, ByRef kErrorRequest As Integer, ByRef jCaseModal As Integer, ByRef nMode As Integer, ByRef nRequest As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' rDampingRA1 is one-dimensional. The next two declarations take two-dimensional arrays,
    ''' rAccelRA2 and rAmplitudeRA2, in the same slot.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobSpecDamping(ByRef iModel As Integer, ByRef rDampingRA1 As Double, ByRef jCaseSpec As Integer, ByRef nMode As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobSpecAcceleration(ByRef iModel As Integer, ByRef rAccelRA2 As Double, ByRef jCaseSpec As Integer, ByRef nMode As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobSpecAmplitude(ByRef iModel As Integer, ByRef rAmplitudeRA2 As Double, ByRef jCaseSpec As Integer, ByRef nMode As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' rReactRA2 is two-dimensional, and three one-dimensional arrays follow it. All four go by
    ''' their first elements, with nstep after jCaseNlsa.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobStaticNonlinResponse(ByRef iModel As Integer, ByRef rReactRA2 As Double, ByRef rLoadFactorRA1 As Double, ByRef rDispMonitorRA1 As Double, ByRef jStageRA1 As Integer, ByRef jCaseNlsa As Integer, ByRef nstep As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Adds the Integer array jDynStatRA1 after jStageRA1. Everything else keeps the order of the
    ''' form above.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobStaticNonlinResponse01(ByRef iModel As Integer, ByRef rReactRA2 As Double, ByRef rLoadFactorRA1 As Double, ByRef rDispMonitorRA1 As Double, ByRef jStageRA1 As Integer, ByRef jDynStatRA1 As Integer, ByRef jCaseNlsa As Integer, ByRef nstep As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' rTimeDays is a single Double by address, followed by jCaseNlsa and jstep.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobStaticNonlinResponseTime(ByRef iModel As Integer, ByRef rTimeDays As Double, ByRef jCaseNlsa As Integer, ByRef jstep As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' rDispRA2 comes with three counts: nJoint, nLoadPerJoint and nRespPerLoad. They are the only
    ''' size information that travels with that address.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobCenterOfRigidityResponse(ByRef iModel As Integer, ByRef rDispRA2 As Double, ByRef nJoint As Integer, ByRef nLoadPerJoint As Integer, ByRef nRespPerLoad As Integer, ByRef jcase As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' rSafetyFactor is a single Double before jCaseBuckling and iMode.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobBucklingFactor(ByRef iModel As Integer, ByRef rSafetyFactor As Double, ByRef jCaseBuckling As Integer, ByRef iMode As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobAnalysisFreqCyc(ByRef iModel As Integer, ByRef rFreqCyc As Double, ByRef jcase As Integer, ByRef jstep As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Takes jCaseMoving and jCaseInfluence as adjacent Integers, so swapping them compiles.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobInfluenceCaseForMoving(ByRef iModel As Integer, ByRef jCaseMoving As Integer, ByRef jCaseInfluence As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Fourteen arguments recur unchanged in every result sub from here through
    ''' Go_JobGroupForceSumAtJoints: seven request arrays from i2ResultRequestRA1 to
    ''' kErrorRequestRA1, then seven combination arrays from kTypeCombRA1 to rMultCombassRA1. Each
    ''' goes by its first element. A helper that fills them once can serve every one of these calls,
    ''' placing its own arguments around them.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobLoadFunction(ByRef iModel As Integer, ByRef rResultLoadRA4 As Double, ByRef kRespRA1 As Integer, ByRef kLoadFunctionRA1 As Integer, ByRef jLoadFunctionRA1 As Integer, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef nResp As Integer, ByRef nResult As Integer, ByRef nLoadFunction As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef kErrorLoadFunction As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Same fourteen-array block as Go_JobLoadFunction, with only kRespRA1 before it and five
    ''' counts after it.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobEnergyResponse(ByRef iModel As Integer, ByRef rResultEnergyRA4 As Double, ByRef kRespRA1 As Integer, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef nResp As Integer, ByRef nResult As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' rOriginRA1 and rCosRA2 come before the shared block, and jMode follows the counts. rCosRA2
    ''' in a Dim c(2, 2) puts c(2, 0) at (2 * 3 + 0) * 8 = 48 bytes.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobBaseResponse(ByRef iModel As Integer, ByRef rResultBaseRA4 As Double, ByRef kRespRA1 As Integer, ByRef rOriginRA1 As Double, ByRef rCosRA2 As Double, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef nResp As Integer, ByRef nResult As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef jMode As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' The response-component subs from here through Go_JobRespComponentMultiScaleSet return only
    ''' kFatal, with no kError.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobRespComponentReset(ByRef iModel As Integer, ByRef nResp As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobRespComponentSingleCompSet(ByRef iModel As Integer, ByRef iResp As Integer, ByRef kResp As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' nTerm follows iResp. Go_JobRespComponentMultiCompSet and Go_JobRespComponentMultiScaleSet
    ''' then take iTerm in that same third slot.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobRespComponentMultiTermSet(ByRef iModel As Integer, ByRef iResp As Integer, ByRef nTerm As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobRespComponentMultiCompSet(ByRef iModel As Integer, ByRef iResp As Integer, ByRef iTerm As Integer, ByRef kResp As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobRespComponentMultiScaleSet(ByRef iModel As Integer, ByRef iResp As Integer, ByRef iTerm As Integer, ByRef rScale As Double, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' rLocLayer is a Double followed by three Integers, iprop, iLayer and iPoint, all same-typed,
    ''' so their order rests on the names.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobShellLayerLocation(ByRef iModel As Integer, ByRef rLocLayer As Double, ByRef iprop As Integer, ByRef iLayer As Integer, ByRef iPoint As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Same signature as Go_JobPlaneVolume: iElem then rVolRA1 by its first element.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobShellVolume(ByRef iModel As Integer, ByRef iElem As Integer, ByRef rVolRA1 As Double, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobPlaneVolume(ByRef iModel As Integer, ByRef iElem As Integer, ByRef rVolRA1 As Double, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' rAngle3DRA2 is passed by its first element. In a Dim a(4, 2), element a(3, 1) sits (3 * 3 +
    ''' 1) * 8 = 80 bytes in. kErrorElem comes just before kFatal.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobJointResponse(ByRef iModel As Integer, ByRef rResultJointRA4 As Double, ByRef kRespRA1 As Integer, ByRef jElemRA1 As Integer, ByRef rAngle3DRA2 As Double, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef nResp As Integer, ByRef nResult As Integer, ByRef nElem As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef jMode As Integer, ByRef kErrorElem As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' i2LocElemRA1, rLoc1DRA1 and rAngle1DRA1 precede the shared block. rLocTol is a single Double
    ''' after it and before the counts.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobFrameResponse(ByRef iModel As Integer, ByRef rResultFrameRA4 As Double, ByRef kRespRA1 As Integer, ByRef jElemRA1 As Integer, ByRef i2LocElemRA1 As Integer, ByRef rLoc1DRA1 As Double, ByRef rAngle1DRA1 As Double, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef rLocTol As Double, ByRef nResp As Integer, ByRef nLoc As Integer, ByRef nResult As Integer, ByRef nElem As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef jMode As Integer, ByRef kErrorElem As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Identical types and order to Go_JobFrameResponse, result array first, so the frame and pipe
    ''' calls differ only by export name.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobPipeResponse(ByRef iModel As Integer, ByRef rResultPipeRA4 As Double, ByRef kRespRA1 As Integer, ByRef jElemRA1 As Integer, ByRef i2LocElemRA1 As Integer, ByRef rLoc1DRA1 As Double, ByRef rAngle1DRA1 As Double, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef rLocTol As Double, ByRef nResp As Integer, ByRef nLoc As Integer, ByRef nResult As Integer, ByRef nElem As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef jMode As Integer, ByRef kErrorElem As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Takes rLoc2DRA1 and rAngle1DRA1. Go_JobPlaneResponse puts rLoc2DRA2 in the same slot, and
    ''' the names differ while the types match.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobShellResponse(ByRef iModel As Integer, ByRef rResultShellRA4 As Double, ByRef kRespRA1 As Integer, ByRef jElemRA1 As Integer, ByRef rLoc2DRA1 As Double, ByRef rAngle1DRA1 As Double, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef nResp As Integer, ByRef nLoc As Integer, ByRef nResult As Integer, ByRef nElem As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef jMode As Integer, ByRef kErrorElem As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Carries iLayerRA1, rLocLayerRA1, rAngleLayerRA1 and rLoc2DRA2 before the shared block.
    ''' nLocLayer comes before nLoc among the counts.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobShellLayerResponse(ByRef iModel As Integer, ByRef rResultShellLayerRA4 As Double, ByRef kRespRA1 As Integer, ByRef jElemRA1 As Integer, ByRef iLayerRA1 As Integer, ByRef rLocLayerRA1 As Double, ByRef rAngleLayerRA1 As Double, ByRef rLoc2DRA2 As Double, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef nResp As Integer, ByRef nLocLayer As Integer, ByRef nLoc As Integer, ByRef nResult As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef jMode As Integer, ByRef kErrorElem As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobPlaneResponse(ByRef iModel As Integer, ByRef rResultPlaneRA4 As Double, ByRef kRespRA1 As Integer, ByRef jElemRA1 As Integer, ByRef rLoc2DRA2 As Double, ByRef rAngle1DRA1 As Double, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef nResp As Integer, ByRef nLoc As Integer, ByRef nResult As Integer, ByRef nElem As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef jMode As Integer, ByRef kErrorElem As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' rLoc3DRA2 and rAngle3DRA2 are both two-dimensional Double arrays passed by their first
    ''' elements.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobSolidResponse(ByRef iModel As Integer, ByRef rResultSolidRA4 As Double, ByRef kRespRA1 As Integer, ByRef jElemRA1 As Integer, ByRef rLoc3DRA2 As Double, ByRef rAngle3DRA2 As Double, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef nResp As Integer, ByRef nLoc As Integer, ByRef nResult As Integer, ByRef nElem As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef jMode As Integer, ByRef kErrorElem As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Has only kRespRA1, jElemRA1 and rAngle1DRA1 before the shared block.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobNllinkResponse(ByRef iModel As Integer, ByRef rResultNllinkRA4 As Double, ByRef kRespRA1 As Integer, ByRef jElemRA1 As Integer, ByRef rAngle1DRA1 As Double, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef nResp As Integer, ByRef nResult As Integer, ByRef nElem As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef jMode As Integer, ByRef kErrorElem As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Go_JobFrameHingeResponse, Go_JobPipeHingeResponse and Go_JobNllinkHingeResponse share one
    ''' signature. jHingeRA1 and i2HingeElemRA1 come before rAngle1DRA1, and nhinge follows nResp.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobFrameHingeResponse(ByRef iModel As Integer, ByRef rResultFrameHingeRA4 As Double, ByRef kRespRA1 As Integer, ByRef jElemRA1 As Integer, ByRef jHingeRA1 As Integer, ByRef i2HingeElemRA1 As Integer, ByRef rAngle1DRA1 As Double, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef nResp As Integer, ByRef nhinge As Integer, ByRef nResult As Integer, ByRef nElem As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef jMode As Integer, ByRef kErrorElem As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobPipeHingeResponse(ByRef iModel As Integer, ByRef rResultPipeHingeRA4 As Double, ByRef kRespRA1 As Integer, ByRef jElemRA1 As Integer, ByRef jHingeRA1 As Integer, ByRef i2HingeElemRA1 As Integer, ByRef rAngle1DRA1 As Double, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef nResp As Integer, ByRef nhinge As Integer, ByRef nResult As Integer, ByRef nElem As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef jMode As Integer, ByRef kErrorElem As Integer, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobNllinkHingeResponse(ByRef iModel As Integer, ByRef rResultNllinkHingeRA4 As Double, ByRef kRespRA1 As Integer, ByRef jElemRA1 As Integer, ByRef jHingeRA1 As Integer, ByRef i2HingeElemRA1 As Integer, ByRef rAngle1DRA1 As Double, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef nResp As Integer, ByRef nhinge As Integer, ByRef nResult As Integer, ByRef nElem As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef jMode As Integer, ByRef kErrorElem As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' jElemRA1 and jdofRA1 pair with rAngle3DRA2 and rFactorRA1 ahead of the shared block. nTerm
    ''' comes after nResult.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobJointSumResponse(ByRef iModel As Integer, ByRef rResultRA4 As Double, ByRef jElemRA1 As Integer, ByRef jdofRA1 As Integer, ByRef rAngle3DRA2 As Double, ByRef rFactorRA1 As Double, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef nResult As Integer, ByRef nTerm As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef jMode As Integer, ByRef kErrorElem As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Adds the single Integer kRespSum before nResult. Everything else keeps the order of the form
    ''' above.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobJointSumResponse02(ByRef iModel As Integer, ByRef rResultRA4 As Double, ByRef jElemRA1 As Integer, ByRef jdofRA1 As Integer, ByRef rAngle3DRA2 As Double, ByRef rFactorRA1 As Double, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef kRespSum As Integer, ByRef nResult As Integer, ByRef nTerm As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef jMode As Integer, ByRef kErrorElem As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Go_JobFrameLength and Go_JobPipeLength share one signature: iElem, then rLength as a single
    ''' Double by address.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobFrameLength(ByRef iModel As Integer, ByRef iElem As Integer, ByRef rLength As Double, ByRef kFatal As Integer)
    End Sub

    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobPipeLength(ByRef iModel As Integer, ByRef iElem As Integer, ByRef rLength As Double, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' kelemRA1, jElemRA1 and i2JointElemRA1 are Integer arrays, each by its first element.
    ''' nJointElem sits among the counts after nElem.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobElementJointForce(ByRef iModel As Integer, ByRef rResultRA4 As Double, ByRef kelemRA1 As Integer, ByRef jElemRA1 As Integer, ByRef i2JointElemRA1 As Integer, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef nResult As Integer, ByRef nElem As Integer, ByRef nJointElem As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef jMode As Integer, ByRef kErrorElem As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' jCaseVirtualRA1, jStepVirtualRA1 and kErrorVirtualRA1 come before the shared block. nVirtual
    ''' follows nElem among the counts.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobElementVirtualForce(ByRef iModel As Integer, ByRef rResultRA4 As Double, ByRef kelemRA1 As Integer, ByRef jElemRA1 As Integer, ByRef jCaseVirtualRA1 As Integer, ByRef jStepVirtualRA1 As Integer, ByRef kErrorVirtualRA1 As Integer, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef nResult As Integer, ByRef nElem As Integer, ByRef nVirtual As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef jMode As Integer, ByRef kErrorElem As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' jJointRA1, rOriginRA1 and rCosRA2 follow kelemRA1 and jElemRA1. nResp heads the counts.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobGroupForceSum01(ByRef iModel As Integer, ByRef rResultRA4 As Double, ByRef kelemRA1 As Integer, ByRef jElemRA1 As Integer, ByRef jJointRA1 As Integer, ByRef rOriginRA1 As Double, ByRef rCosRA2 As Double, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef nResp As Integer, ByRef nResult As Integer, ByRef nElem As Integer, ByRef nJoint As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef jMode As Integer, ByRef kErrorElem As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Adds the Integer array kVRCRA1 between jJointRA1 and rOriginRA1. Everything else keeps the
    ''' order of the 01 form.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobGroupForceSumBridge(ByRef iModel As Integer, ByRef rResultRA4 As Double, ByRef kelemRA1 As Integer, ByRef jElemRA1 As Integer, ByRef jJointRA1 As Integer, ByRef kVRCRA1 As Integer, ByRef rOriginRA1 As Double, ByRef rCosRA2 As Double, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef nResp As Integer, ByRef nResult As Integer, ByRef nElem As Integer, ByRef nJoint As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef jMode As Integer, ByRef kErrorElem As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Same arrays as the 01 form, but the counts start at nResult with no nResp.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobGroupForceSum(ByRef iModel As Integer, ByRef rResultRA4 As Double, ByRef kelemRA1 As Integer, ByRef jElemRA1 As Integer, ByRef jJointRA1 As Integer, ByRef rOriginRA1 As Double, ByRef rCosRA2 As Double, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef nResult As Integer, ByRef nElem As Integer, ByRef nJoint As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef jMode As Integer, ByRef kErrorElem As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Drops rOriginRA1 and keeps rCosRA2, so the Double array right after jJointRA1 is the
    ''' direction cosines.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_JobGroupForceSumAtJoints(ByRef iModel As Integer, ByRef rResultRA4 As Double, ByRef kelemRA1 As Integer, ByRef jElemRA1 As Integer, ByRef jJointRA1 As Integer, ByRef rCosRA2 As Double, ByRef i2ResultRequestRA1 As Integer, ByRef kTypeRequestRA1 As Integer, ByRef jCaseRequestRA1 As Integer, ByRef j1StepRequestRA1 As Integer, ByRef j2StepRequestRA1 As Integer, ByRef rPhaseRequestRA1 As Double, ByRef kErrorRequestRA1 As Integer, ByRef kTypeCombRA1 As Integer, ByRef i2CombassCombRA1 As Integer, ByRef kCaseCombassRA1 As Integer, ByRef jCaseCombassRA1 As Integer, ByRef j1StepCombassRA1 As Integer, ByRef j2StepCombassRA1 As Integer, ByRef rMultCombassRA1 As Double, ByRef nResp As Integer, ByRef nResult As Integer, ByRef nElem As Integer, ByRef nJoint As Integer, ByRef nRequest As Integer, ByRef nComb As Integer, ByRef nCombass As Integer, ByRef jMode As Integer, ByRef kErrorElem As Integer, ByRef kFatal As Integer)
    End Sub

    ''' <summary>
    ''' Unlike the Go_Job subs, iModelIn is the fourth argument and there is no kFatal; kError is
    ''' the only status argument. aModelFilename's length goes last, after kError. accIn and accOut
    ''' are Double arrays passed by their first elements, with nPtsIn, nPtsOutDim and nPtsOut as the
    ''' counts in the list.
    ''' </summary>
    <DllImport("ZenlelixGo.dll", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Sub Go_TimeDomainMatch(ByRef maxIter As Integer, ByRef tol As Double, ByRef gamma As Double, ByRef iModelIn As Integer, ByRef a1In As Double, ByRef a2In As Double, ByRef f1In As Double, ByRef f2In As Double, ByRef scaleFlag As Integer, ByRef scalePeriod As Double, ByRef dtFlag As Integer, ByRef evMin As Double, ByRef groupSize As Integer, ByRef maxFreqIn As Double, ByRef freqBandMin As Double, ByRef freqBandMax As Double, ByRef nPole1 As Integer, ByRef iModPGA As Integer, ByRef iSeed As Integer, ByRef ranFactor As Double, ByRef freqMatchMin As Double, ByRef freqMatchMax As Double, ByRef flag2 As Integer, ByRef scale1 As Double, ByRef nFreqIn As Integer, ByRef dampIn As Double, ByRef freqIn As Double, ByRef minTimeIn As Double, ByRef maxTimeIn As Double, ByRef targetIn As Double, ByRef nPtsIn As Integer, ByRef nAdded As Integer, ByRef dtIn As Double, ByRef accIn As Double, ByRef nPtsOutDim As Integer, ByRef nPtsOut As Integer, ByRef nb_save As Integer, ByRef accOut As Double, ByVal aModelFilename As String, ByRef kError As Integer, ByVal aModelFilenameLen As Integer)
    End Sub
End Class
