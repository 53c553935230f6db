/*
 * Exposes one native library to the rest of the assembly through platform-invoke declarations and
 * holds no managed logic or state. Parameterless functions return integer codes. The other
 * routines take their arguments by reference and report back through those same arguments; the
 * concrete property functions also return a double. The job routines create and configure analysis
 * cases, choose which cases run and read results, and most of them end with kError and kFatal
 * integers. Codes and parameters share name stems, as Go_kTypeCombEnvelopeFCN and kTypeCombRA1 do,
 * and nothing in the managed code ties a code to a parameter beyond that shared stem.
 */
using System;
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
    /// <summary>
    /// A non-static public class whose members are all internal static extern, so the type is
    /// visible outside the assembly but none of its methods are, and no instance is needed to call
    /// them. No attribute sets EntryPoint, CallingConvention or CharSet. Each method therefore
    /// binds to the export that has its own name, uses the platform default calling convention, and
    /// marshals String parameters as ANSI text. The library is loaded on the first call to any of
    /// these methods. If it can't be found, DllNotFoundException is raised at that call; an absent
    /// export raises EntryPointNotFoundException when that method is first called, not when the
    /// type loads.
    /// </summary>
    public class ZenlelixGo
    {

		/// <summary>
		/// Each call crosses into native code and returns an int produced there; nothing is cached
		/// on the managed side, so repeated calls repeat the transition. Every parameterless
		/// declaration down to Go_kTypeRequestStepCumulFCN has this shape. The Go_kElem names share
		/// their stem with the kelem arguments of routines such as Go_JobCaseLoadAssGroup and
		/// Go_JobActiveElement, and with the kelemRA1 arrays of the force-sum routines.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kElemJointFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kElemReactFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kElemSpringFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kElemFrameFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kElemPipeFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kElemAreaFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kElemShellFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kElemPlaneFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kElemAsolidFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kElemSolidFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kElemNllinkFCN();


		/// <summary>
		/// The material codes split by name into a direction family with one member and a yield
		/// family of five, from YieldNone to YieldConcDmgPlasticity. No routine declared in this
		/// class takes a parameter named for either family.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeMatDirSymUniaxialFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeMatYieldNoneFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeMatYieldFiberFrictionFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeMatYieldDarwinPecknoldFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeMatYieldJ2PlasticityFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeMatYieldConcDmgPlasticityFCN();


		/// <summary>
		/// The Go_kErrorLocal codes share their name with the kError argument that each
		/// Go_LocalCoord routine writes back. Their values exist only on the native side, so that
		/// kError can only be checked against what these functions return, not against a literal
		/// written in managed code.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorLocalNoneFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorLocalParamFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorLocalAxisVectFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorLocalPlaneVectFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorLocalCoordZeroFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorLocalCoordNegFCN();


		/// <summary>
		/// The facet type and force-control codes, together with the Go_kErrorFacetPmmSurf codes
		/// after them, match by name the kTypeFacets argument and the kError result of
		/// Go_CheckFacetPmmSurf.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeFacetsAtPointsAndLinesFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeFacetForceControlNoneFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeFacetForceControlElasticFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeFacetForceControlBrittleFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorFacetPmmSurfConcaveFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorFacetPmmSurfInvertFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorFacetPmmSurfOtherFCN();


		/// <summary>
		/// Load-application codes. The NllinkU1 through NllinkR3 entries are six separate
		/// functions, one per named component, with no indexed form. A caller that picks a
		/// component by number has to map that number to the matching function itself.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeLoadApplyNoneFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeLoadApplyLoadFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeLoadApplyAccelFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeLoadApplyModeFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeLoadApplyInertialFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeLoadApplyMatTempFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeLoadApplyDesignFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeLoadApplyNllinkFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeLoadApplyNllinkU1FCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeLoadApplyNllinkU2FCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeLoadApplyNllinkU3FCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeLoadApplyNllinkR1FCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeLoadApplyNllinkR2FCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeLoadApplyNllinkR3FCN();


		/// <summary>
		/// The load-control codes match the kLoadControl argument of Go_JobCaseStaticNonlin01,
		/// Go_JobCaseStaticNonlin02 and Go_JobCaseLoadApplicationControlSet. The unload codes that
		/// follow match kUnloadControl, which only the two static nonlinear case routines take.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kLoadControlCaseForceFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kLoadControlCaseMonitorFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kLoadControlCaseConjugFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kUnloadCaseStructureFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kUnloadCaseLocalFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kUnloadCaseSecantAllFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kUnloadCaseSecantSomeFCN();


		/// <summary>
		/// Both the Go_kActionStage family and the Go_kActionDynStat family match an argument
		/// called kAction, but in different routines. The first family goes with
		/// Go_JobCaseStageAction01 and Go_JobCaseLoadAssGroup, the second with
		/// Go_JobCaseDynStatAction. Each is a plain int, so no signature stops a code from the
		/// wrong family being passed.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kActionStageKeepFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kActionStageAddFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kActionStageRemFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kActionStageRemAddFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kActionStageAddGuideFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kActionDynStatStopFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kActionDynStatGoFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kActionDynStatRemFCN();


		/// <summary>
		/// Mode-case codes match the kTypeMode argument of Go_JobCaseModal. The Extern member
		/// shares its word with the Go_JobCaseModalExtern setter routines, each of which takes a
		/// jcase by reference.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeModeCaseEigenFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeModeCaseRitzFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeModeCaseExternFCN();


		/// <summary>
		/// Crack-section code values match the kCode argument, which every Go_JobCaseCrackSecSet
		/// variant takes. The Go_kConvCrackSec values match kTypeConv, which only
		/// Go_JobCaseCrackSecSet04 accepts among those variants.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kCodeCrackSecCaseNoneFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kCodeCrackSecCaseGFEFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kCodeCrackSecCaseBSFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kConvCrackSecMaxAbsFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kConvCrackSecSRSSFCN();


		/// <summary>
		/// The Go_kCombModeSpectrum codes match kCombMode in Go_JobCaseSpectrum and
		/// Go_JobCaseSpectrumPeriodicRigidCombSet. The Go_kCombDirSpectrum codes below match
		/// kCombDir, which Go_JobCaseSpectrum takes next to the double rCombDir.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kCombModeSpectrumCqcFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kCombModeSpectrumSrssFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kCombModeSpectrumAbsFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kCombModeSpectrumGmcFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kCombModeSpectrumNrc10FCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kCombModeSpectrumNrcDSFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kCombDirSpectrumSrssFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kCombDirSpectrumAbsFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kCombDirSpectrumSrssFactFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kCombDirSpectrumCqc3FCN();


		/// <summary>
		/// History codes share their stem with the HistModal and HistDirect case routines. Those
		/// routines receive a plain int named kType, so no signature enforces which family a caller
		/// passes. The Go_kDynamicLinFreq codes that follow are in the same situation for
		/// Go_JobCaseHistDirectLinFreq and its SSI variant.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kHistoryLinTransientFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kHistoryLinPeriodicFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kHistoryLinStaticFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kHistoryNonlinTransientFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kHistoryNonlinStaticFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kDynamicLinFreqTransientFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kDynamicLinFreqPeriodicFCN();


		/// <summary>
		/// The padding codes match kPaddingTransient, which goes with the double rPaddingTransient
		/// in both frequency-domain history routines. The SSIWave codes match kTypeWave of
		/// Go_JobCaseHistDirectLinFreqSSI, and the UseEffStiffNllink pair matches
		/// Go_JobCaseUseEffStiffNllinkSet.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kPaddingTransientAdjustNoneFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kPaddingTransientAdjustIncrFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kPaddingTransientAdjustDecrFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kDynamicLinFreqSSIWaveRSVPFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kDynamicLinFreqSSIWaveSHLFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kUseEffStiffNllinkCaseDisabledFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kUseEffStiffNllinkCaseEnabledFCN();


		/// <summary>
		/// Geometric-nonlinearity codes match kNonlinGeom, which the two static nonlinear case
		/// routines and the three Go_JobCaseHistDirectNonlin routines take.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kNLGeomCaseNoneFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kNLGeomCasePdeltaFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kNLGeomCaseLargeDispFCN();


		/// <summary>
		/// Integration codes match kTypeIntegrate. Go_JobCaseHistDirectLin and the direct nonlinear
		/// history routines take it alongside the rTheta, rGamma and rBeta triples.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeIntegrateModakFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeIntegrateNewmarkFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeIntegrateWilsonFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeIntegrateCollocFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeIntegrateHHTAlphaFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeIntegrateChungHulFCN();


		/// <summary>
		/// These match kEventOnlyCorrStep of Go_JobCaseEventOnlyCorrStepSet, which is set
		/// separately from Go_JobCaseEventOnlyMaxEvStopSet and Go_JobCaseEventOnlyStepMinParamSet.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kEventOnlyCorrStepNoneFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kEventOnlyCorrStepAllFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kEventOnlyCorrStepEndOnlyFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeVehRespCompSupMomNegFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeVehRespCompIntSuppFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeVehRespCompSupMomFCN();


		/// <summary>
		/// These match kFixRigidBody of Go_JobCaseStaticHyperSupportSet, which also takes a scale
		/// and a joint array.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeFixRigidBodyNoneFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeFixRigidBodyRestraintsFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeFixRigidBodySpringsFCN();


		/// <summary>
		/// Case-type codes match kTypeCase, which Go_JobCaseGetType writes back for a given jcase.
		/// They are a way to tell which of the case-creating routines a case belongs to, going by
		/// the shared names.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCaseStaticLinFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCaseStaticLinMultiFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCaseStaticNonlinFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCaseModalFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCaseSpectrumFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCaseHistoryLinFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCaseHistoryNonlinFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCaseHistoryLoadFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCaseDynamicLinFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCaseDynamicNonlinFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCaseBridgeInflineFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCaseBridgeVehicleFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCaseMovingLoadFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCaseBucklingFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCaseCenterOfRigidityFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCaseCyclicModalFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCaseCyclicDirectFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCasePsdModalFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCasePsdDirectFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCaseExternalFCN();


		/// <summary>
		/// Status codes match kStatus, which Go_JobCaseGetStatus fills and
		/// Go_JobCasePutStatusExternalResults sends in. Both routines pair it with a j1Step and
		/// j2Step range.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kStatusCaseNotDefinedFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kStatusCaseNotRunFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kStatusCaseCouldNotStartFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kStatusCaseNotCompleteFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kStatusCaseCompleteFCN();


		/// <summary>
		/// Case-error codes share their name with the kError argument of the Go_JobCase routines.
		/// ErrorCaseNone is the only entry in the group named for the no-error case.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorCaseNoneFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorCaseAlreadyDefinedFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorCaseExistCaseFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorCasePrereqCaseFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorCaseLoadAssNumberFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorCaseLoadAssTypeFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorCaseLoadAssOtherFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorCaseDampingFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorCaseDisplacementFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorCaseParameterFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorCaseStageNumberFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorCaseElemTypeFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorCaseElemNumberFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorCaseHandleFCN();


		/// <summary>
		/// These error codes continue the group, and two of them match array names used by the
		/// response routines: ErrorVirtual goes with the kErrorVirtualRA1 array of
		/// Go_JobElementVirtualForce, and ErrorTypeRequest shares its words with kErrorRequestRA1.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorNoResultsFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorFirstStepFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorSecondStepFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorVirtualFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorTypeRequestFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kErrorCaseOtherFCN();


		/// <summary>
		/// Request-type codes match the kTypeRequestRA1 arrays of the response routines. Each
		/// request also carries a case, a j1Step to j2Step range and an rPhaseRequestRA1 entry. The
		/// Phase, Corresp and Range suffixes give twenty variants in all.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestStepFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestMaxFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestMinFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestMaxMinFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestMaxRangeFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestMinRangeFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestMaxMinRangeFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestStepPhaseFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestMaxPhaseFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestMinPhaseFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestMaxMinPhaseFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestMaxCorrespFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestMinCorrespFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestMaxMinCorrespFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestMaxRangeCorrespFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestMinRangeCorrespFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestMaxMinRangeCorrespFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestMaxPhaseCorrespFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestMinPhaseCorrespFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestMaxMinPhaseCorrespFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestSRSSFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeRequestStepCumulFCN();


		/// <summary>
		/// Unlike the codes above, these take ref int arguments, so the returned int can vary with
		/// the point or component passed in. The arguments travel as addresses that native code is
		/// able to write through, which is why each one needs an assignable int variable rather
		/// than a literal.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameStressFCN(ref int iGenResp);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameStressS11FCN(ref int iPoint, ref int iGenResp);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameStressS12FCN(ref int iPoint, ref int iGenResp);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameStressS13FCN(ref int iPoint, ref int iGenResp);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameStressSVmaxFCN(ref int iPoint);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameStressSVangFCN(ref int iPoint);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameStressSPmaxFCN(ref int iPoint);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameStressSPminFCN(ref int iPoint);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameStressSPangFCN(ref int iPoint);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameStressSPvonFCN(ref int iPoint);


		/// <summary>
		/// Hinge codes for frames come in a parameterless pair, for the count and the force factor,
		/// and three indexed forms that take iDof or iInterp by reference.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameHingenInterpFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameHingerForceFactorInterpFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameHingerDeformFactorInterpFCN(ref int iDof);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameHingeiCurveInterpFCN(ref int iInterp);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameHingerFactorInterpFCN(ref int iInterp);


		/// <summary>
		/// Pipe response codes mirror the frame ones in name and signature. For pipes only the
		/// general Go_kRespPipeStressFCN is declared, with no per-point stress components.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespPipeStressFCN(ref int iGenResp);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespPipeHingenInterpFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespPipeHingerForceFactorInterpFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespPipeHingerDeformFactorInterpFCN(ref int iDof);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespPipeHingeiCurveInterpFCN(ref int iInterp);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespPipeHingerFactorInterpFCN(ref int iInterp);


		/// <summary>
		/// Combination-type codes match kTypeCombRA1. The response routines take them with
		/// i2CombassCombRA1 and the Combass arrays, which give each combination's cases, step
		/// ranges and multipliers.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCombSumAlgebraicFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCombEnvelopeFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCombSumAbsoluteFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCombSumSrssFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeCombSumRangeFCN();


		/// <summary>
		/// Named-set type codes match kTypeNamedSet of Go_JobCaseStageNamedSet. The frame, pipe,
		/// shell and nllink entries each appear once as a plain property and once with a Guide
		/// suffix.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeNSNotDefinedFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeNSFramePropertyFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeNSFrameModifierFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeNSFramePropertyGuideFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeNSFrameModifierGuideFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeNSFrameReleaseStiffFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeNSShellReleaseEdgeStiffFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeNSPipePropertyFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeNSPipeModifierFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeNSPipePropertyGuideFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeNSPipeModifierGuideFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeNSPipeReleaseStiffFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeNSShellPropertyFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeNSShellModifierFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeNSShellPropertyGuideFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeNSShellModifierGuideFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeNSNllinkPropertyFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeNSNllinkPropertyGuideFCN();


		/// <summary>
		/// These two share the Tag stem with the iTagNamedSet argument of Go_JobCaseStageNamedSet.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTagNSDefaultFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTagNSNoChangeFCN();


		/// <summary>
		/// Reports only through its arguments, since it returns void. A ref bool is marshaled by
		/// default as a 4-byte value: the runtime passes the address of a temporary and, after the
		/// call, reads any nonzero value back as true.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_NumThreadsUsed(ref int nThreadRequested, ref int nThreadProgramDetermined, ref int nThreadUsed, ref bool bIsOverridden);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_FileSizeRespMaxUsedMB(ref int nFileSizeRequestedMB, ref int nFileSizeProgramDeterminedMB, ref int nFileSizeUsedMB, ref bool bIsOverridden);


		/// <summary>
		/// Mixes argument kinds: kUseMemoryMappedFileIO is a plain int pointer, while the three
		/// flags go through 4-byte bool temporaries that are copied back after the call.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_UsingMemoryMappedFileIO(ref int kUseMemoryMappedFileIO, ref bool bUseMemoryMappedFileIOProgramDetermined, ref bool bUseMemoryMappedFileIOUsed, ref bool bIsOverridden);


		/// <summary>
		/// Every argument is a single address, so a routine that reads or writes several doubles
		/// needs the first element of an array, passed by ref, with room for all of them. The
		/// marshaler does not check array lengths. kError comes back as an int, which can be
		/// compared with the Go_kErrorLocal codes.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_LocalCoordPoint(ref double rCosRA2, ref int kLocal, ref double rVectAxisRA1, ref double rVectPlaneRA1, ref double rAngleRA1, ref double rTolAbsLength, ref int kError);


		/// <summary>
		/// Follows the point form but adds rLength and rCoordRA2 and takes one rAngle scalar
		/// instead of rAngleRA1. rTolAbsLength precedes kError here as in every Go_LocalCoord
		/// routine.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_LocalCoordLine(ref double rCosRA2, ref double rLength, ref int kLocal, ref double rCoordRA2, ref double rVectPlaneRA1, ref double rAngle, ref double rTolAbsLength, ref int kError);


		/// <summary>
		/// npoint is the only count passed. The coordinate buffer given through rCoordRA2 has to
		/// hold at least as many entries as the native side reads for that count, because the
		/// managed side passes only its first address. rAspectRatio and the two distortion values
		/// are single doubles.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_LocalCoordArea(ref double rCosRA2, ref double rAreaRA1, ref double rAspectRatio, ref double rDistortAngle, ref double rDistortWarping, ref int kLocal, ref int npoint, ref double rCoordRA2, ref double rVectPlaneRA1, ref double rAngle, ref double rTolAbsLength, ref int kError);


		/// <summary>
		/// The solid form has no warping value, unlike the area form. It takes both rVectAxisRA1
		/// and rVectPlaneRA1 and returns the volume through rVolumeRA1.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_LocalCoordSolid(ref double rCosRA2, ref double rVolumeRA1, ref double rAspectRatio, ref double rDistortAngle, ref int kLocal, ref int npoint, ref double rCoordRA2, ref double rVectAxisRA1, ref double rVectPlaneRA1, ref double rAngleRA1, ref double rTolAbsLength, ref int kError);


		/// <summary>
		/// npoint is followed by three separate coordinate arrays, one per axis, each passed as the
		/// address of its first element. The centroid and the three lengths are single doubles, and
		/// each direction is its own array.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_PrincipalAxesOfPoints(ref int npoint, ref double xPointRA1, ref double yPointRA1, ref double zPointRA1, ref double xCent, ref double yCent, ref double zCent, ref double rLength1, ref double rLength2, ref double rLength3, ref double rDir1RA1, ref double rDir2RA1, ref double rDir3RA1);


		/// <summary>
		/// Returns the computed value directly as a double, but still takes every input by ref. A
		/// caller therefore can't pass a literal or a property: each argument has to be a local,
		/// field or array element.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteCebFip(ref double rAgeCurr, ref double rStrengthMean28, ref double rCoeffAge);


		/// <summary>
		/// The _1 form differs from the one above only by a trailing rFactorScale; the same pairing
		/// recurs for the modulus, shrinkage, creep and relaxation functions.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteCebFip_1(ref double rAgeCurr, ref double rStrengthMean28, ref double rCoeffAge, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteAci209r92(ref double rAgeCurr, ref double rStrengthMean28, ref double rCoeffStrengthADayConc, ref double rCoeffStrengthBetaConc, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteCebFip10(ref double rAgeCurr, ref double rStrengthMean28, ref int kTypeCement, ref int kGradeLightConc, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteJTGD6204(ref double rAgeCurr, ref double rStrengthMean28, ref double rCoeffAge, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteEuro204(ref double rAgeCurr, ref double rStrengthMean28, ref int kTypeCement, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteAS36009(ref double rAgeCurr, ref double rStrengthMean28, ref double rCoeffStrengthADayConc, ref double rCoeffStrengthBetaConc, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteAS360018(ref double rAgeCurr, ref double rStrengthMean28, ref double rCoeffStrengthADayConc, ref double rCoeffStrengthBetaConc, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteNZS31016(ref double rAgeCurr, ref double rStrengthMean28, ref int kTypeCement, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteGL2000(ref double rAgeCurr, ref double rStrengthMean28, ref double rCementCoeffS, ref double rFactorScale);


		/// <summary>
		/// The user form takes a table instead of coefficients: nPoint counts the entries, and
		/// rAgeRA1 and rValRA1 are the first elements of two arrays that must hold at least nPoint
		/// values each.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteUser(ref double rAgeCurr, ref double rStrengthMean28, ref int nPoint, ref double rAgeRA1, ref double rValRA1, ref double rFactorScale);


		/// <summary>
		/// Modulus functions parallel the strength functions one for one, with rModulus28 in place
		/// of rStrengthMean28. Some variants also take rStrengthMean28 as an extra input.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteCebFip(ref double rAgeCurr, ref double rModulus28, ref double rCoeffAge);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteCebFip_1(ref double rAgeCurr, ref double rModulus28, ref double rCoeffAge, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteAci209r92(ref double rAgeCurr, ref double rModulus28, ref double rCoeffStrengthADayConc, ref double rCoeffStrengthBetaConc, ref double rFactorScale);


		/// <summary>
		/// Here rScaleFactor is declared as ref int, not double, so the caller must pass an int
		/// variable for it; the trailing rFactorScale remains a double.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteCebFip10(ref double rAgeCurr, ref double rModulus28, ref double rStrengthMean28, ref int kGradeLightConc, ref int rScaleFactor, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteJTGD6204(ref double rAgeCurr, ref double rModulus28, ref double rCoeffAge, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteEuro204(ref double rAgeCurr, ref double rModulus28, ref int kTypeCement, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteAS36009(ref double rAgeCurr, ref double rModulus28, ref double rCoeffStrengthADayConc, ref double rCoeffStrengthBetaConc, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteAS360018(ref double rAgeCurr, ref double rModulus28, ref double rCoeffStrengthADayConc, ref double rCoeffStrengthBetaConc, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteNZS31016(ref double rAgeCurr, ref double rModulus28, ref double rStrengthMean28, ref int kTypeCement, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteGL2000(ref double rAgeCurr, ref double rModulus28, ref double rStrengthMean28, ref double rCementCoeffS, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteUser(ref double rAgeCurr, ref double rModulus28, ref int nPoint, ref double rAgeRA1, ref double rValRA1, ref double rScaleFactor);


		/// <summary>
		/// Shrinkage functions add rAgeStart, rNotionalSize and rRelHumidity to the age and
		/// strength inputs. The base form ends with rCoeffShrink and its _1 twin appends
		/// rFactorScale.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteCebFip(ref double rAgeCurr, ref double rAgeStart, ref double rStrengthMean28, ref double rNotionalSize, ref double rRelHumidity, ref double rCoeffShrink);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteCebFip_1(ref double rAgeCurr, ref double rAgeStart, ref double rStrengthMean28, ref double rNotionalSize, ref double rRelHumidity, ref double rCoeffShrink, ref double rFactorScale);


		/// <summary>
		/// The ACI form drops rStrengthMean28 and takes mix properties instead, with
		/// kTypeCuringConc as the only int among them.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteAci209r92(ref double rAgeCurr, ref double rAgeStart, ref double rNotionalSize, ref double rRelHumidity, ref double rAgeMoistCuringConc, ref double rSlumpNormConc, ref double rFinesConc, ref double rCementContentLbYd3Conc, ref double rAirContentConc, ref int kTypeCuringConc, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteCebFip10(ref double rAgeCurr, ref double rAgeStart, ref double rStrengthMean28, ref double rNotionalSize, ref double rRelHumidity, ref int kTypeCement, ref int kGradeLightConc, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteJTGD6204(ref double rAgeCurr, ref double rAgeStart, ref double rStrengthMean28, ref double rStrengthCharComp, ref double rNotionalSize, ref double rRelHumidity, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteEuro204(ref double rAgeCurr, ref double rAgeStart, ref double rStrengthCharConc, ref double rNotionalSize, ref double rRelHumidity, ref int kTypeCement, ref int kTypeConcrete, ref double rFactorScale);


		/// <summary>
		/// The AS and NZS shrinkage forms take no rAgeStart, and the AS forms take an int kTypeEnv
		/// instead of a relative humidity.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteAS36009(ref double rAgeCurr, ref double rStrengthMean28, ref double rNotionalSize, ref int kTypeEnv, ref double rBasicDyringShrinkageStrain, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteAS360018(ref double rAgeCurr, ref double rStrengthMean28, ref double rNotionalSize, ref int kTypeEnv, ref double rBasicDyringShrinkageStrain, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteNZS31016(ref double rAgeCurr, ref double rStrengthCharConc, ref double rNotionalSize, ref double rRelHumidity, ref double rBasicDyringShrinkageStrain, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteGL2000(ref double rAgeCurr, ref double rAgeStart, ref double rStrengthMean28, ref double rNotionalSize, ref double rRelHumidity, ref double rCementCoeffK, ref double rFactorScale);


		/// <summary>
		/// The user shrinkage form combines a table, given by nPoint and two arrays, with shrinkage
		/// coefficients and an rNotionalSizeShrinkConc alongside the element's rNotionalSize.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteUser(ref double rAgeCurr, ref int nPoint, ref double rAgeRA1, ref double rValRA1, ref double rNotionalSize, ref double rCoeffAShrinkConc, ref double rCoeffBShrinkConc, ref double rNotionalSizeShrinkConc, ref double rScaleFactor);


		/// <summary>
		/// Creep functions take the loading age rAgeLoad in place of a start age. They add an int
		/// nTerms, which appears in every creep and relaxation function in this class.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteCebFip(ref double rAgeCurr, ref double rAgeLoad, ref double rStrengthMean28, ref double rNotionalSize, ref double rRelHumidity, ref int nTerms);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteCebFip_1(ref double rAgeCurr, ref double rAgeLoad, ref double rStrengthMean28, ref double rNotionalSize, ref double rRelHumidity, ref int nTerms, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteAci209r92(ref double rAgeCurr, ref double rAgeLoad, ref double rNotionalSize, ref double rRelHumidity, ref double rSlumpNormConc, ref double rFinesConc, ref double rAirContentConc, ref int kTypeCuringConc, ref int nTerms, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteCebFip10(ref double rAgeCurr, ref double rAgeLoad, ref double rStrengthMean28, ref double rNotionalSize, ref double rRelHumidity, ref double rDensityOvendryNormConc, ref int kTypeCement, ref int kGradeLightConc, ref int nTerms, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteJTGD6204(ref double rAgeCurr, ref double rAgeLoad, ref double rStrengthMean28, ref double rStrengthCharComp, ref double rNotionalSize, ref double rRelHumidity, ref int nTerms, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteEuro204(ref double rAgeCurr, ref double rAgeLoad, ref double rStrengthCharConc, ref double rNotionalSize, ref double rRelHumidity, ref int kTypeCement, ref int kTypeConcrete, ref double rOvenDryDensityNorm, ref int nTerms, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteAS36009(ref double rAgeCurr, ref double rAgeLoad, ref double rStrengthMean28, ref double rNotionalSize, ref int kTypeEnv, ref double rBasicCreepCoeff, ref int nTerms, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteAS360018(ref double rAgeCurr, ref double rAgeLoad, ref double rStrengthMean28, ref double rNotionalSize, ref int kTypeEnv, ref double rBasicCreepCoeff, ref int nTerms, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteNZS31016(ref double rAgeCurr, ref double rAgeLoad, ref double rStrengthCharConc, ref double rNotionalSize, ref double rRelHumidity, ref double rBasicCreepCoeff, ref double rAggrFact, ref int nTerms, ref double rFactorScale);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteGL2000(ref double rAgeCurr, ref double rAgeLoad, ref double rAgeStartShrink, ref double rNotionalSize, ref double rRelHumidity, ref int nTerms, ref double rFactorScale);


		/// <summary>
		/// The user creep form carries two tables, each with its own count: n0Point sizes r0AgeRA1
		/// and r0ValRA1, and n1Point sizes r1AgeRA1 and r1ValRA1. Here nTermDirichlet takes the
		/// place of nTerms.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteUser(ref double rAgeCurr, ref double rAgeLoad, ref double rNotionalSize, ref int n0Point, ref int n1Point, ref double r0AgeRA1, ref double r1AgeRA1, ref double r0ValRA1, ref double r1ValRA1, ref double r1Fact, ref double rCoeffACreepConc, ref double rCoeffBCreepConc, ref double rNotionalSizeCreepConc, ref int nTermDirichlet, ref double rFactorScale);


		/// <summary>
		/// Relaxation functions pick a class with the int kClass and take the characteristic
		/// strength and current stress. As in the concrete functions, only the _1 form takes
		/// rFactorScale.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffRelaxSteelPrestressCebFip(ref double rAgeCurr, ref double rAgeLoad, ref int kClass, ref double rStrengthCharact, ref double rStress, ref int nTerms);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffRelaxSteelPrestressCebFip_1(ref double rAgeCurr, ref double rAgeLoad, ref int kClass, ref double rStrengthCharact, ref double rStress, ref int nTerms, ref double rFactorScale);


		/// <summary>
		/// Returns void. The outcome comes back as the int kError, comparable with the
		/// Go_kErrorFacetPmmSurf codes, and the double rError. The three counts size the surface
		/// data passed through rSurfRA3 by its first element.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_CheckFacetPmmSurf(ref int nInteract, ref int nPointSurf, ref int nCurveSurf, ref int kTypeFacets, ref double rSurfRA3, ref int kError, ref double rError);


		/// <summary>
		/// Takes only the model and kFatal. By name it prepares case definitions for iModel; it has
		/// no kError of its own, unlike the per-case routines.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseInit(ref int iModel, ref int kFatal);


		/// <summary>
		/// Go_JobCaseLoadSet and Go_JobCaseSerialRunGet share the two-argument pattern of iModel
		/// plus kFatal with one value in between. Which way that value flows is set by the native
		/// side, since it is passed by ref.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseLoadSet(ref int iModel, ref int nLoad, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseSerialRunGet(ref int iModel, ref int jSerialRun, ref int kFatal);


		/// <summary>
		/// Each String is marshaled into a temporary null-terminated ANSI buffer that is freed
		/// after the call and never copied back; null arrives as a null pointer. The trailing ints
		/// are the only by-value parameters in the class. They follow all reference arguments, one
		/// per string in the same order, and the marshaler does not compute them.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStaticLin(ref int iModel, String acase, String aCaseStiff, ref int nLoadDim, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCaseStiffLen);


		/// <summary>
		/// The hyperstatic case takes aCasePrev in place of aCaseStiff and has no nLoadDim; its two
		/// lengths again close the argument list in string order.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStaticHyper(ref int iModel, String acase, String aCasePrev, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCasePrevLen);


		/// <summary>
		/// Creates a case with an nJoint count. Go_JobCaseCenterOfRigidityTagJoint, next, takes
		/// that jcase with a joint array whose size is given by nJointDim.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseCenterOfRigidity(ref int iModel, String acase, String aCaseStiff, ref int nJoint, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCaseStiffLen);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseCenterOfRigidityTagJoint(ref int iModel, ref int jcase, ref int nJointDim, ref int iTagJointRA1, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStaticLinMulti(ref int iModel, String acase, String aCaseStiff, ref int nLoadDim, ref int nStepOut, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCaseStiffLen);


		/// <summary>
		/// The joint, dof and displacement arrays come before their counts nLoadDim and nDispDim in
		/// the argument list. All are addresses, so the order affects only how the caller lines up
		/// the arguments, not when values are read. The seven bSave flags each marshal as 4-byte
		/// bool temporaries.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStaticNonlin02(ref int iModel, String acase, String aCasePrev, String aCaseMode, ref int jJointRA1, ref int jDofRA1, ref double rDispRA1, ref int nLoadDim, ref int nDispDim, ref int kLoadControl, ref int kUnloadControl, ref int kNonlinGeom, ref bool bSaveInitial, ref bool bSaveInitialPerStage, ref bool bSaveFirstEvent, ref bool bSaveEveryEvent, ref bool bSaveMaxMin, ref bool bSaveSlopeChange, ref bool bSavePositiveOnly, ref int nSaveMin, ref int nSaveMinDays, ref int nSaveMax, ref int nStepTotalMax, ref int nStepNullMax, ref int nIterationMax, ref int nstage, ref double rDispTarget, ref double rTolRelConvergeForce, ref double rTolRelConvergeDefor, ref double rTolRelEventForce, ref double rTolRelEventDefor, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCasePrevLen, int aCaseModeLen);


		/// <summary>
		/// Matches Go_JobCaseStaticNonlin02 except for seven extra bNonlin flags between
		/// kNonlinGeom and the save flags. A caller moving from one form to the other must insert
		/// or drop exactly those seven arguments.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStaticNonlin01(ref int iModel, String acase, String aCasePrev, String aCaseMode, ref int jJointRA1, ref int jDofRA1, ref double rDispRA1, ref int nLoadDim, ref int nDispDim, ref int kLoadControl, ref int kUnloadControl, ref int kNonlinGeom, ref bool bNonlinFramePlimit, ref bool bNonlinFrameHinge, ref bool bNonlinPipePlimit, ref bool bNonlinPipeHinge, ref bool bNonlinCablePlimit, ref bool bNonlinNllinkElastic, ref bool bNonlinNllinkOther, ref bool bSaveInitial, ref bool bSaveInitialPerStage, ref bool bSaveFirstEvent, ref bool bSaveEveryEvent, ref bool bSaveMaxMin, ref bool bSaveSlopeChange, ref bool bSavePositiveOnly, ref int nSaveMin, ref int nSaveMinDays, ref int nSaveMax, ref int nStepTotalMax, ref int nStepNullMax, ref int nIterationMax, ref int nstage, ref double rDispTarget, ref double rTolRelConvergeForce, ref double rTolRelConvergeDefor, ref double rTolRelEventForce, ref double rTolRelEventDefor, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCasePrevLen, int aCaseModeLen);


		/// <summary>
		/// The setters from here through Go_JobCaseStagesAreIndependentSet share one shape: iModel
		/// and jcase, then the settings, then kError and kFatal. jcase is passed by ref like the
		/// jcase filled by the case-creating routines.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseIterationMaxConstantStiffSet(ref int iModel, ref int jcase, ref int nIterationMax, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseIterationMaxNewtonRaphsonSet(ref int iModel, ref int jcase, ref int nIterationMax, ref int kError, ref int kFatal);


		/// <summary>
		/// nGenDisp, nDispDim and nDispTermRA1 describe how the joint, dof and displacement arrays
		/// are split into generalized displacements. The layout is read natively and not checked
		/// here.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDispControlMultiSet(ref int iModel, ref int jcase, ref int nGenDisp, ref int nDispDim, ref int nDispTermRA1, ref int jJointRA1, ref int jDofRA1, ref double rDispRA1, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseApplyLoadAndChangeMatTempSet(ref int iModel, ref int jcase, ref bool bApplyLoadAndChangeMatTemp, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStepMaxLineSearchSet(ref int iModel, ref int jcase, ref int nStepMax, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseTolRelLineSearchSet(ref int iModel, ref int jcase, ref double rTolRel, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseFactorStepLineSearchSet(ref int iModel, ref int jcase, ref double rFactorStep, ref int kError, ref int kFatal);


		/// <summary>
		/// Resets load control after creation, with the same kLoadControl, nDispDim, rDispTarget
		/// and joint, dof and displacement arrays as the static nonlinear case routines.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseLoadApplicationControlSet(ref int iModel, ref int jcase, ref int kLoadControl, ref int nDispDim, ref double rDispTarget, ref int jJointRA1, ref int jDofRA1, ref double rDispRA1, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseIterationMaxTargetForceSet(ref int iModel, ref int jcase, ref int nIterationMaxTargetForce, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseContinueIfNoConvergeTargetForceSet(ref int iModel, ref int jcase, ref bool bContinueIfNoConvergeTargetForce, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseTolRelConvergeForceTargetForceSet(ref int iModel, ref int jcase, ref double rTolRelConvergeForceTargetForce, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseFactorAccelTargetForceSet(ref int iModel, ref int jcase, ref double rFactorAccelTargetForce, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseEventOnlyMaxEvStopSet(ref int iModel, ref int jcase, ref bool bEventOnlyMaxEvStop, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseEventOnlyCorrStepSet(ref int iModel, ref int jcase, ref int kEventOnlyCorrStep, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseEventOnlyStepMinParamSet(ref int iModel, ref int jcase, ref int nEventZeroMax, ref double rEventOnlyStepMin, ref int kError, ref int kFatal);


		/// <summary>
		/// The crack-section setters shrink by version: 04 adds kTypeConv and a separate rAgeStart
		/// and rAgeEnd; 03 has the two ages without kTypeConv; 02 and 01 take one rAge; and the
		/// base form also drops bQuickTensSlab, rDecelFact and the reinforcement ratios.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseCrackSecSet04(ref int iModel, ref int jcase, ref int kCode, ref int kTypeConv, ref bool bContinueIfNoConverge, ref bool bTimeDepOverwrite, ref bool bQuickTensSlab, ref int nCrackIterMax, ref double rDispTol, ref double rDecelFact, ref double rAgeStart, ref double rAgeEnd, ref double rCreepCoeff, ref double rShrinkCoeff, ref double rMinReinfRatioTens, ref double rMinReinfRatioComp, ref double rAgingCoeff, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseCrackSecSet03(ref int iModel, ref int jcase, ref int kCode, ref bool bContinueIfNoConverge, ref bool bTimeDepOverwrite, ref bool bQuickTensSlab, ref int nCrackIterMax, ref double rDispTol, ref double rDecelFact, ref double rAgeStart, ref double rAgeEnd, ref double rCreepCoeff, ref double rShrinkCoeff, ref double rMinReinfRatioTens, ref double rMinReinfRatioComp, ref double rAgingCoeff, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseCrackSecSet02(ref int iModel, ref int jcase, ref int kCode, ref bool bContinueIfNoConverge, ref bool bTimeDepOverwrite, ref bool bQuickTensSlab, ref int nCrackIterMax, ref double rDispTol, ref double rDecelFact, ref double rAge, ref double rCreepCoeff, ref double rShrinkCoeff, ref double rMinReinfRatioTens, ref double rMinReinfRatioComp, ref double rAgingCoeff, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseCrackSecSet01(ref int iModel, ref int jcase, ref int kCode, ref bool bContinueIfNoConverge, ref bool bTimeDepOverwrite, ref bool bQuickTensSlab, ref int nCrackIterMax, ref double rDispTol, ref double rDecelFact, ref double rAge, ref double rCreepCoeff, ref double rShrinkCoeff, ref double rMinReinfRatioTens, ref double rMinReinfRatioComp, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseCrackSecSet(ref int iModel, ref int jcase, ref int kCode, ref bool bContinueIfNoConverge, ref bool bTimeDepOverwrite, ref int nCrackIterMax, ref double rDispTol, ref double rAge, ref double rCreepCoeff, ref double rShrinkCoeff, ref int kError, ref int kFatal);


		/// <summary>
		/// A single bool per case, marshaled through a 4-byte temporary and read back as true for
		/// any nonzero value.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStagesAreIndependentSet(ref int iModel, ref int jcase, ref bool bStagesAreIndependent, ref int kError, ref int kFatal);


		/// <summary>
		/// kTypeMode takes a Go_kTypeModeCase value by name. nModeMax and nModeMin bound the number
		/// of modes, and bResidualMass is the only bool argument.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseModal(ref int iModel, String acase, String aCaseStiff, ref int nLoadDim, ref int kTypeMode, ref int nModeMax, ref int nModeMin, ref bool bResidualMass, ref double rFreqCycShift, ref double rFreqCycCutoff, ref double rTolRelEigen, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCaseStiffLen);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseModalAutoShiftSet(ref int iModel, ref int jcase, ref int kAutoShift, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseModalExternNumLoadAppSet(ref int iModel, ref int jcase, ref int nLoadApp, ref int kError, ref int kFatal);


		/// <summary>
		/// The Go_JobCaseModalExtern setters each address one entry by index, iMode or iLoadApp, so
		/// a full definition takes one call per mode or per load application.
		/// Go_JobCaseModalExternNumLoadAppSet sets that count first, going by name.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseModalExternDampSet(ref int iModel, ref int jcase, ref int iMode, ref double rDampingElem, ref double rDampingCompModal, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseModalExternRespSet(ref int iModel, ref int jcase, ref int iMode, ref int iMissMass, ref double rStiff, ref double rMass, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseModalExternLoadAppSet(ref int iModel, ref int jcase, ref int iLoadApp, ref int kLoad, ref int iLoad, ref double rMasslessLoad, ref double rPeriodEff, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseModalExternLoadAppParticSet(ref int iModel, ref int jcase, ref int iLoadApp, ref int iMode, ref double rParticFactor, ref double rDirectFactor, ref double rDynamicRatio, ref double rStaticRatio, ref int kError, ref int kFatal);


		/// <summary>
		/// Takes three case names, aCase, aCaseStatic and aCaseMode, and their three lengths at the
		/// end in the same order. rFreqCyc1, rFreqCyc2 and rDuration are single doubles.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseSpectrum(ref int iModel, String acase, String aCaseStatic, String aCaseMode, ref int nLoadDim, ref int kCombMode, ref int kCombDir, ref double rCombDir, ref double rFreqCyc1, ref double rFreqCyc2, ref double rDuration, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCaseStaticLen, int aCaseModeLen);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseSpectrumPeriodicRigidCombSet(ref int iModel, ref int jcase, ref int kCombMode, ref int kError, ref int kFatal);


		/// <summary>
		/// The modal linear history takes kType, a step count and a step size. The nonlinear form
		/// below adds aCasePrev, iteration limits, substep bounds and convergence tolerances, so
		/// its strings and their lengths number three.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseHistModalLin(ref int iModel, String acase, String aCaseMode, ref int nLoadDim, ref int kType, ref int nStepOut, ref double rStepOut, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCaseModeLen);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseHistModalNonlin(ref int iModel, String acase, String aCasePrev, String aCaseMode, ref int nLoadDim, ref int kType, ref int nStepOut, ref int nIterationMaxUpper, ref int nIterationMaxLower, ref double rStepOut, ref double rPeriodStatic, ref double rSubstepMax, ref double rSubstepMin, ref double rTolRelConvergeForce, ref double rTolRelConvergeEnergy, ref double rFactorConverge, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCasePrevLen, int aCaseModeLen);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseHistModalDoTransposeSet(ref int iModel, ref int jcase, ref bool bDoTranspose, ref int kError, ref int kFatal);


		/// <summary>
		/// Takes three rTheta, three rGamma and three rBeta doubles in fixed order; a caller must
		/// pass all nine even for a kTypeIntegrate value that uses fewer.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseHistDirectLin(ref int iModel, String acase, String aCaseStiff, String aCaseMode, ref int nLoadDim, ref int kTypeIntegrate, ref int nStepOut, ref double rStepOut, ref double rTheta1, ref double rTheta2, ref double rTheta3, ref double rGamma0, ref double rGamma1, ref double rGamma2, ref double rBeta0, ref double rBeta1, ref double rBeta2, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCaseStiffLen, int aCaseModeLen);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseHistDirectLinFreq(ref int iModel, String acase, String aCaseStiff, String aCaseMode, ref int nLoadDim, ref int kType, ref int nStepOut, ref double rStepOut, ref int nSubstep, ref int kPaddingTransient, ref double rPaddingTransient, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCaseStiffLen, int aCaseModeLen);


		/// <summary>
		/// The longest case signature in the class. It covers soil-profile and control-point
		/// inputs, five bWave flags and their angles, an nRatioTerms count with a rWaveCompRatioRA2
		/// array passed by its first element, and a frequency grid given by nFreqIncr, rFreqMin,
		/// rFreqMax and the extra and fractional counts.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseHistDirectLinFreqSSI(ref int iModel, String acase, String aCaseStiff, String aCaseMode, ref int nLoadDim, ref int kType, ref int nStepOut, ref double rStepOut, ref int nSubstep, ref int kPaddingTransient, ref double rPaddingTransient, ref int iTagSoilProfile, ref int iControlPointLayer, ref int nLayerHalfspace, ref double rSoilElevation, ref double rControlPointX, ref double rControlPointY, ref double rRadius, ref int kTypeWave, ref bool bWaveR, ref bool bWaveSV, ref bool bWaveP, ref bool bWaveSH, ref bool bWaveL, ref double rAngleSV, ref double rAngleP, ref double rAngleSH, ref double rAngleWithX, ref int nRatioTerms, ref double rWaveCompRatioRA2, ref bool bUseFreqInterp, ref int nFreqIncr, ref double rFreqMin, ref double rFreqMax, ref int nFreqExtra, ref int nFreqFract, ref double rFreqMaxConsidered, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCaseStiffLen, int aCaseModeLen);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseHistDirectNonlin01(ref int iModel, String acase, String aCasePrev, String aCaseMode, ref int nLoadDim, ref int kTypeIntegrate, ref int nStepOut, ref int kNonlinGeom, ref int nIterationMax, ref double rStepOut, ref double rTheta1, ref double rTheta2, ref double rTheta3, ref double rGamma0, ref double rGamma1, ref double rGamma2, ref double rBeta0, ref double rBeta1, ref double rBeta2, ref double rSubstepMax, ref double rSubstepMin, ref double rTolRelConvergeForce, ref double rTolRelConvergeDefor, ref double rTolRelEventForce, ref double rTolRelEventDefor, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCasePrevLen, int aCaseModeLen);


		/// <summary>
		/// The three direct nonlinear forms differ only in the middle. 02 adds bDynMovingMass and
		/// nDynStat after kNonlinGeom, the base form adds the seven bNonlin flags there, and 01 has
		/// neither.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseHistDirectNonlin02(ref int iModel, String acase, String aCasePrev, String aCaseMode, ref int nLoadDim, ref int kTypeIntegrate, ref int nStepOut, ref int kNonlinGeom, ref bool bDynMovingMass, ref int nDynStat, ref int nIterationMax, ref double rStepOut, ref double rTheta1, ref double rTheta2, ref double rTheta3, ref double rGamma0, ref double rGamma1, ref double rGamma2, ref double rBeta0, ref double rBeta1, ref double rBeta2, ref double rSubstepMax, ref double rSubstepMin, ref double rTolRelConvergeForce, ref double rTolRelConvergeDefor, ref double rTolRelEventForce, ref double rTolRelEventDefor, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCasePrevLen, int aCaseModeLen);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseHistDirectNonlin(ref int iModel, String acase, String aCasePrev, String aCaseMode, ref int nLoadDim, ref int kTypeIntegrate, ref int nStepOut, ref int kNonlinGeom, ref bool bNonlinFramePlimit, ref bool bNonlinFrameHinge, ref bool bNonlinPipePlimit, ref bool bNonlinPipeHinge, ref bool bNonlinCablePlimit, ref bool bNonlinNllinkElastic, ref bool bNonlinNllinkOther, ref int nIterationMax, ref double rStepOut, ref double rTheta1, ref double rTheta2, ref double rTheta3, ref double rGamma0, ref double rGamma1, ref double rGamma2, ref double rBeta0, ref double rBeta1, ref double rBeta2, ref double rSubstepMax, ref double rSubstepMin, ref double rTolRelConvergeForce, ref double rTolRelConvergeDefor, ref double rTolRelEventForce, ref double rTolRelEventDefor, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCasePrevLen, int aCaseModeLen);


		/// <summary>
		/// Buckling and the UDSS case each take one case and one stiffness string plus a single
		/// setting. Their two lengths close the list as elsewhere.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseBuckling(ref int iModel, String acase, String aCaseStiff, ref int nLoadDim, ref int nMode, ref double rTolRelEigen, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCaseStiffLen);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseUDSS(ref int iModel, String acase, String aCaseStiff, ref int nLoadDim, ref double rFreqCyc, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCaseStiffLen);


		/// <summary>
		/// The cyclic and PSD direct forms share one signature. nFreqExtra and nFreqFract are
		/// counts whose values are supplied afterwards through Go_JobCaseFreqExtra and
		/// Go_JobCaseFreqFract, going by name.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseCyclicDirect(ref int iModel, String acase, String aCaseStiff, String aCaseMode, ref int nLoadDim, ref int nFreqIncr, ref int nFreqExtra, ref int nFreqFract, ref double rFreqMin, ref double rFreqMax, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCaseStiffLen, int aCaseModeLen);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCasePsdDirect(ref int iModel, String acase, String aCaseStiff, String aCaseMode, ref int nLoadDim, ref int nFreqIncr, ref int nFreqExtra, ref int nFreqFract, ref double rFreqMin, ref double rFreqMax, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCaseStiffLen, int aCaseModeLen);


		/// <summary>
		/// nFreqDim gives how many doubles native code reads from rFreqRA1, which is passed as the
		/// address of its first element; the managed side does not compare it with the array
		/// length.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseFreqExtra(ref int iModel, ref int jcase, ref int nFreqDim, ref double rFreqRA1, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseFreqFract(ref int iModel, ref int jcase, ref int nFreqDim, ref double rFreqRA1, ref int kError, ref int kFatal);


		/// <summary>
		/// Assigns elements to a domain by kDomain and kelem with an nElem-sized array. The three
		/// Go_JobFreqSSI routines below each report a bInDomain bool for one element.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseFreqSSIDomainSet(ref int iModel, ref int jcase, ref int kDomain, ref int kelem, ref int jElemRA1, ref int nElem, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobFreqSSIInterface(ref int iModel, ref bool bInDomain, ref int jcase, ref int kelem, ref int jElem, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobFreqSSIStructure(ref int iModel, ref bool bInDomain, ref int jcase, ref int kelem, ref int jElem, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobFreqSSIExcavated(ref int iModel, ref bool bInDomain, ref int jcase, ref int kelem, ref int jElem, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseBridgeInfline(ref int iModel, String acase, String aCaseStiff, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCaseStiffLen);


		/// <summary>
		/// nlane and nAssign are counts. Go_JobCaseMovingLoadFactor, Go_JobCaseMovingLoadAssign and
		/// Go_JobCaseMovingLoadDirections then fill per-lane factors, one assignment per iAssign,
		/// and three direction factors for the returned jcase.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseMovingLoad(ref int iModel, String acase, String aCaseStiff, ref int nlane, ref int nAssign, ref int jcase, ref int kError, ref int kFatal, int aCaseLen, int aCaseStiffLen);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseMovingLoadFactor(ref int iModel, ref int jcase, ref int nLaneDim, ref double rFactorRA1, ref int kError, ref int kFatal);


		/// <summary>
		/// Each call fills one assignment, with iLaneRA1 sized by nLaneDim. nLaneLoadedMin and
		/// nLaneLoadedMax bound how many lanes are loaded, going by name.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseMovingLoadAssign(ref int iModel, ref int jcase, ref int iAssign, ref int nLaneDim, ref double rScale, ref int iClass, ref int nLaneLoadedMin, ref int nLaneLoadedMax, ref int iLaneRA1, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseMovingLoadDirections(ref int iModel, ref int jcase, ref double rFactorVertical, ref double rFactorBraking, ref double rFactorCentrifugal, ref int kError, ref int kFatal);


		/// <summary>
		/// Creates a case with only a name and no stiffness or previous case. Status and step range
		/// are then passed in through Go_JobCasePutStatusExternalResults or
		/// Go_JobCaseExternalResultsStepsSet.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseExternalResults(ref int iModel, String acase, ref int jcase, ref int kError, ref int kFatal, int aCaseLen);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCasePutStatusExternalResults(ref int iModel, ref int jcase, ref int kStatus, ref int j1Step, ref int j2Step, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseExternalResultsStepsSet(ref int iModel, ref int jcase, ref int j1Step, ref int j2Step, ref int kError, ref int kFatal);


		/// <summary>
		/// One call per load assignment, indexed by iLoadAss, carrying a kLoad code, a coordinate
		/// system, a function, scale, timing and phase values. Go_JobCaseLoadAssDampingFuncSet and
		/// Go_JobCaseLoadAssGroup refer back to the same iLoadAss.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseLoadAss01(ref int iModel, ref int jcase, ref int iLoadAss, ref int kLoad, ref int iLoad, ref int iCsys, ref int iFunc, ref int jstep, ref int nCycRitz, ref bool bLoadAddedElemOnly, ref double rScaleLoad, ref double rAngleAccel, ref double rScaleTime, ref double rArrivalTime, ref double rPhaseAngle, ref double rPercentPartic, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseLoadAssDampingFuncSet(ref int iModel, ref int jcase, ref int iLoadAss, ref double rDampingFunc, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseLoadAssGroup(ref int iModel, ref int jcase, ref int iLoadAss, ref int kAction, ref int kelem, ref bool bElemAll, ref int jElemRA1, ref int nElem, ref int kError, ref int kFatal);


		/// <summary>
		/// The damping routines set one form each: constant, proportional, Rayleigh, interpolated
		/// by frequency or period, hysteretic, per-mode overwrite and cutoff. Each takes jcase and
		/// ends with kError and kFatal.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingConstant(ref int iModel, ref int jcase, ref double rDampConst, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingProport(ref int iModel, ref int jcase, ref double rDampMass, ref double rDampStiff, ref int kError, ref int kFatal);


		/// <summary>
		/// The ratio forms take one iDampMode with two ratios and two values, by period or by
		/// frequency. The proportional and Rayleigh families each have both forms.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingProportRatioPeriod(ref int iModel, ref int jcase, ref int iDampMode, ref double rDampRatio1, ref double rDampRatio2, ref double rDampValue1, ref double rDampValue2, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingProportRatioFreq(ref int iModel, ref int jcase, ref int iDampMode, ref double rDampRatio1, ref double rDampRatio2, ref double rDampValue1, ref double rDampValue2, ref int kError, ref int kFatal);


		/// <summary>
		/// nDampInterp sizes both arrays, so rFreqCycRA1 or rPeriodRA1 and rDampRA1 must each hold
		/// at least that many entries.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingByFreqCyc(ref int iModel, ref int jcase, ref int nDampInterp, ref double rFreqCycRA1, ref double rDampRA1, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingByPeriod(ref int iModel, ref int jcase, ref int nDampInterp, ref double rPeriodRA1, ref double rDampRA1, ref int kError, ref int kFatal);


		/// <summary>
		/// nDampOverwrite sizes the paired mode-index and damping arrays; entry i of iModeRA1 pairs
		/// with entry i of rDampRA1.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingOverwrite(ref int iModel, ref int jcase, ref int nDampOverwrite, ref int iModeRA1, ref double rDampRA1, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingHysConst(ref int iModel, ref int jcase, ref double rDampHysMass, ref double rDampHysStiff, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingHysInterp(ref int iModel, ref int jcase, ref int nDampInterp, ref double rFreqCycRA1, ref double rDampHysMassRA1, ref double rDampHysStiffRA1, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingRayleigh(ref int iModel, ref int jcase, ref double rDampMass, ref double rDampStiff, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingRayleighRatioPeriod(ref int iModel, ref int jcase, ref int iDampMode, ref double rDampRatio1, ref double rDampRatio2, ref double rDampValue1, ref double rDampValue2, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingRayleighRatioFreq(ref int iModel, ref int jcase, ref int iDampMode, ref double rDampRatio1, ref double rDampRatio2, ref double rDampValue1, ref double rDampValue2, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingFreqCutoff(ref int iModel, ref int jcase, ref double rDampFreqCutoff, ref int kError, ref int kFatal);


		/// <summary>
		/// The label is marshaled as ANSI text with its length passed last, after kError and
		/// kFatal, so the usual by-value length still closes the argument list.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStageLabelOutput(ref int iModel, ref int jcase, ref int iStage, String aLabelOutput, ref int kError, ref int kFatal, int aLabelOutputLen);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStageProvideOutput(ref int iModel, ref int jcase, ref int iStage, ref bool bProvideOutput, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStageDuration(ref int iModel, ref int jcase, ref int iStage, ref double rDuration, ref int kError, ref int kFatal);


		/// <summary>
		/// When bElemAll is set, jElemRA1 and nElem still have to be passed, because every
		/// parameter is required; the signature leaves their meaning in that case to native code.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStageNamedSet(ref int iModel, ref int jcase, ref int iStage, ref int iTagNamedSet, ref int kTypeNamedSet, ref int kelem, ref bool bElemAll, ref int jElemRA1, ref int nElem, ref int kError, ref int kFatal);


		/// <summary>
		/// Each call adds one action to one stage: kAction, an element type with an element array
		/// or the bElemAll flag, and rAgeAtAdd.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStageAction01(ref int iModel, ref int jcase, ref int iStage, ref int kAction, ref int kelem, ref bool bElemAll, ref int jElemRA1, ref int nElem, ref double rAgeAtAdd, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDynStatAction(ref int iModel, ref int jcase, ref int iStage, ref double rDynStatTime, ref int kAction, ref int kelem, ref bool bElemAll, ref int jElemRA1, ref int nElem, ref double rTimeRemove, ref int kError, ref int kFatal);


		/// <summary>
		/// Deletes one case, or its results, by jcase. Go_JobCaseDeleteAllResults takes no jcase
		/// and has no kError, only kFatal.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDelete(ref int iModel, ref int jcase, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDeleteResults(ref int iModel, ref int jcase, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDeleteAllResults(ref int iModel, ref int kFatal);


		/// <summary>
		/// The parallel-run routines are named for init, setup, merge and finalize. Nothing on the
		/// managed side enforces their order; each call takes iModel and ends in kFatal, and setup
		/// and merge also take an iTagRun.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseParallelRunInit(ref int iModel, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseParallelRunSetup(ref int iModel, ref int iTagRun, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseParallelRunMerge(ref int iModel, ref int iTagRun, ref int sourceTag, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseParallelRunFinalize(ref int iModel, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseExternalRunMerge(ref int iModel, ref int iTagRun, ref int sourceTag, ref int kFatal);


		/// <summary>
		/// Go_JobCaseIsSetToRun reports through the ref bool result. The four routines after it
		/// change the run flag for one case or for all cases.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseIsSetToRun(ref int iModel, ref int jcase, ref bool result, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseSetToRun(ref int iModel, ref int jcase, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseSetToNotRun(ref int iModel, ref int jcase, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseSetAllToRun(ref int iModel, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseSetAllToNotRun(ref int iModel, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobSetDumpStiffCase(ref int iModel, ref int jcase, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseTagMassSourceSet(ref int iModel, ref int jcase, ref int iTagMassSource, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseUseEffStiffNllinkSet(ref int iModel, ref int jcase, ref int kUseEffStiffNllink, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStaticHyperSupportSet(ref int iModel, ref int jcase, ref int kFixRigidBody, ref double rScaleRel, ref int iJointRA1, ref int kError, ref int kFatal);


		/// <summary>
		/// Fills kStatus, comparable with the Go_kStatusCase codes, and the j1Step to j2Step range.
		/// It has no kError argument, only kFatal.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseGetStatus(ref int iModel, ref int jcase, ref int kStatus, ref int j1Step, ref int j2Step, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseGetDepends(ref int iModel, ref int jcase, ref int jcaseStiff, ref int jcasePrev, ref int jcaseMode, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseGetType(ref int iModel, ref int jcase, ref int kTypeCase, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseGetStageSteps(ref int iModel, ref int jCase, ref int iStage, ref int j1Step, ref int j2Step, ref int kFatal);


		/// <summary>
		/// Go_JobCaseGetNumber fills nCase. Go_JobCaseGetHandle then pairs an icase with a jcase,
		/// the same kind of value the other case routines take, so the two together are the shown
		/// way to enumerate cases.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseGetNumber(ref int iModel, ref int nCase, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseGetHandle(ref int iModel, ref int icase, ref int jcase, ref int kError, ref int kFatal);


		/// <summary>
		/// The name comes back as 16-bit values through a single ref short. A name longer than one
		/// unit therefore needs the first element of a short array with room for it, and nameLength
		/// is passed alongside.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseGetName(ref int iModel, ref int jcase, ref short name, ref int nameLength, ref int kFatal);


		/// <summary>
		/// Reports iDateTime together with kFatalLastRun and nWarningLastRun. These are separate
		/// from this call's own kFatal, which closes the list.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobResponse(ref int iModel, ref int iDateTime, ref int kFatalLastRun, ref int nWarningLastRun, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobActiveElement(ref int iModel, ref bool bActive, ref int jcase, ref int jstep, ref int kelem, ref int jElem, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobActiveGuideElement(ref int iModel, ref bool bGuide, ref int jcase, ref int jstep, ref int kelem, ref int jElem, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobActiveTypeElement(ref int iModel, ref int kActiveType, ref int jcase, ref int jstep, ref int kelem, ref int jElem, ref int kFatal);


		/// <summary>
		/// Eight ref sbyte arguments, one per element kind, each the first byte of a buffer. The
		/// eight nDim counts that follow give their sizes in the same order, joint through nllink.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobActiveTypeStructure(ref int iModel, ref sbyte jointTypes, ref sbyte frameTypes, ref sbyte pipeTypes, ref sbyte areaTypes, ref sbyte planeTypes, ref sbyte aSolidTypes, ref sbyte solidTypes, ref sbyte nllinkTypes, ref int nDimJoint, ref int nDimFrame, ref int nDimPipe, ref int nDimArea, ref int nDimPlane, ref int nDimASolid, ref int nDimSolid, ref int nDimNllink, ref int jCase, ref int jStep, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobGetActiveStage(ref int iModel, ref int jCaseActive, ref int iStageActive, ref int jcase, ref int jstep, ref int kFatal);


		/// <summary>
		/// The three joint-mass routines share rJointMass and nJoint. The plain form takes neither
		/// a case nor a mass source, the case form adds jCase, and the source form adds
		/// iTagMassSource.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobJointMass(ref int iModel, ref double rJointMass, ref int nJoint, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobJointMassCase(ref int iModel, ref double rJointMass, ref int jCase, ref int nJoint, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobJointMassSource(ref int iModel, ref double rJointMass, ref int iTagMassSource, ref int nJoint, ref int kFatal);


		/// <summary>
		/// Fills nModeFound for a modal case. The per-mode routines that follow take either one
		/// iMode or an nMode count that sizes their arrays.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobModalModes(ref int iModel, ref int nModeFound, ref int jCaseModal, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobModalPeriod(ref int iModel, ref double rPeriod, ref int jCaseModal, ref int iMode, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobModalStiffnessMass(ref int iModel, ref double rStiffRA1, ref double rMassRA1, ref int jCaseModal, ref int nMode, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobModalNllinkDamping(ref int iModel, ref double rDamping, ref int jCaseModal, ref int nMode, ref int kFatal);


		/// <summary>
		/// Participation results come back in four doubles. Each is indexed by mode and request,
		/// with kLoadRequest, jLoadRequest and kErrorRequest describing the nRequest requests.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobModalParticipation(ref int iModel, ref double rParticFactor, ref double rDirectFactor, ref double rDynamicRatio, ref double rStaticRatio, ref int kLoadRequest, ref int jLoadRequest, ref int kErrorRequest, ref int jCaseModal, ref int nMode, ref int nRequest, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobSpecDamping(ref int iModel, ref double rDampingRA1, ref int jCaseSpec, ref int nMode, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobSpecAcceleration(ref int iModel, ref double rAccelRA2, ref int jCaseSpec, ref int nMode, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobSpecAmplitude(ref int iModel, ref double rAmplitudeRA2, ref int jCaseSpec, ref int nMode, ref int kFatal);


		/// <summary>
		/// Fills a spectrum result per response, a mode-by-response block and a static part. nResp
		/// and nModeDim give the sizes, and rResultModeRA2 must hold their product.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobSpecCompute(ref int iModel, ref double rResultSpecRA1, ref double rResultModeRA2, ref double rResultStatRA1, ref int nResp, ref int nModeDim, ref int jCaseSpec, ref int kFatal);


		/// <summary>
		/// Fills reactions, load factors, monitored displacement and stage per step for nstep
		/// steps. The 01 form adds a jDynStatRA1 array, placed before jCaseNlsa.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobStaticNonlinResponse(ref int iModel, ref double rReactRA2, ref double rLoadFactorRA1, ref double rDispMonitorRA1, ref int jStageRA1, ref int jCaseNlsa, ref int nstep, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobStaticNonlinResponse01(ref int iModel, ref double rReactRA2, ref double rLoadFactorRA1, ref double rDispMonitorRA1, ref int jStageRA1, ref int jDynStatRA1, ref int jCaseNlsa, ref int nstep, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobStaticNonlinResponseTime(ref int iModel, ref double rTimeDays, ref int jCaseNlsa, ref int jstep, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCenterOfRigidityResponse(ref int iModel, ref double rDispRA2, ref int nJoint, ref int nLoadPerJoint, ref int nRespPerLoad, ref int jcase, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobBucklingFactor(ref int iModel, ref double rSafetyFactor, ref int jCaseBuckling, ref int iMode, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobAnalysisFreqCyc(ref int iModel, ref double rFreqCyc, ref int jcase, ref int jstep, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobInfluenceCaseForMoving(ref int iModel, ref int jCaseMoving, ref int jCaseInfluence, ref int kFatal);


		/// <summary>
		/// The load-function, energy, base and element response routines share one request block
		/// (i2ResultRequestRA1 through kErrorRequestRA1) and one combination block (kTypeCombRA1
		/// through rMultCombassRA1). Their counts nRequest, nComb and nCombass follow the other
		/// counts near the end.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobLoadFunction(ref int iModel, ref double rResultLoadRA4, ref int kRespRA1, ref int kLoadFunctionRA1, ref int jLoadFunctionRA1, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int nResp, ref int nResult, ref int nLoadFunction, ref int nRequest, ref int nComb, ref int nCombass, ref int kErrorLoadFunction, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobEnergyResponse(ref int iModel, ref double rResultEnergyRA4, ref int kRespRA1, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int nResp, ref int nResult, ref int nRequest, ref int nComb, ref int nCombass, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobBaseResponse(ref int iModel, ref double rResultBaseRA4, ref int kRespRA1, ref double rOriginRA1, ref double rCosRA2, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int nResp, ref int nResult, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kFatal);


		/// <summary>
		/// Go_JobRespComponentReset sets nResp. Each iResp is then filled by either a single kResp
		/// or by a term count followed by one MultiComp and one MultiScale call per iTerm.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobRespComponentReset(ref int iModel, ref int nResp, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobRespComponentSingleCompSet(ref int iModel, ref int iResp, ref int kResp, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobRespComponentMultiTermSet(ref int iModel, ref int iResp, ref int nTerm, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobRespComponentMultiCompSet(ref int iModel, ref int iResp, ref int iTerm, ref int kResp, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobRespComponentMultiScaleSet(ref int iModel, ref int iResp, ref int iTerm, ref double rScale, ref int kFatal);


		/// <summary>
		/// Sets a response as relative to nTerm terms with an invert flag.
		/// Go_JobRespFactorRelativeTermSet fills each iTerm with a reference value and a scale.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobRespFactorRelativeSet(ref int iModel, ref int iResp, ref int nTerm, ref int kResp, ref bool bInvert, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobRespFactorRelativeTermSet(ref int iModel, ref int iResp, ref int iTerm, ref double rValueRef, ref double rScale, ref int kFatal);


		/// <summary>
		/// The shell and plane volume routines fill an array for one iElem. The shell layer
		/// location returns one rLocLayer for a property, layer and point.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobShellLayerLocation(ref int iModel, ref double rLocLayer, ref int iprop, ref int iLayer, ref int iPoint, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobShellVolume(ref int iModel, ref int iElem, ref double rVolRA1, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobPlaneVolume(ref int iModel, ref int iElem, ref double rVolRA1, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobShellCrackSecSfResponse(ref int iModel, ref double rResultJointRA2, ref int jElemRA1, ref int jCase, ref int nElem, ref int kErrorElem, ref int kError, ref int kFatal);


		/// <summary>
		/// The per-element response routines share a layout: a result buffer first, response kinds
		/// and element indexes, then any location or angle arrays, the request and combination
		/// blocks, counts, jMode, kErrorElem and kFatal.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobJointResponse(ref int iModel, ref double rResultJointRA4, ref int kRespRA1, ref int jElemRA1, ref double rAngle3DRA2, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int nResp, ref int nResult, ref int nElem, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kErrorElem, ref int kFatal);


		/// <summary>
		/// Frame and pipe responses take the same arguments. i2LocElemRA1 links locations to
		/// elements, rLoc1DRA1 holds positions along each element, and rLocTol comes right before
		/// the counts.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobFrameResponse(ref int iModel, ref double rResultFrameRA4, ref int kRespRA1, ref int jElemRA1, ref int i2LocElemRA1, ref double rLoc1DRA1, ref double rAngle1DRA1, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref double rLocTol, ref int nResp, ref int nLoc, ref int nResult, ref int nElem, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kErrorElem, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobPipeResponse(ref int iModel, ref double rResultPipeRA4, ref int kRespRA1, ref int jElemRA1, ref int i2LocElemRA1, ref double rLoc1DRA1, ref double rAngle1DRA1, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref double rLocTol, ref int nResp, ref int nLoc, ref int nResult, ref int nElem, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kErrorElem, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobShellResponse(ref int iModel, ref double rResultShellRA4, ref int kRespRA1, ref int jElemRA1, ref double rLoc2DRA1, ref double rAngle1DRA1, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int nResp, ref int nLoc, ref int nResult, ref int nElem, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kErrorElem, ref int kFatal);


		/// <summary>
		/// The shell layer form adds iLayerRA1, rLocLayerRA1 and rAngleLayerRA1 with an nLocLayer
		/// count. Unlike its siblings, it takes no nElem.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobShellLayerResponse(ref int iModel, ref double rResultShellLayerRA4, ref int kRespRA1, ref int jElemRA1, ref int iLayerRA1, ref double rLocLayerRA1, ref double rAngleLayerRA1, ref double rLoc2DRA2, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int nResp, ref int nLocLayer, ref int nLoc, ref int nResult, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kErrorElem, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobPlaneResponse(ref int iModel, ref double rResultPlaneRA4, ref int kRespRA1, ref int jElemRA1, ref double rLoc2DRA2, ref double rAngle1DRA1, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int nResp, ref int nLoc, ref int nResult, ref int nElem, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kErrorElem, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobSolidResponse(ref int iModel, ref double rResultSolidRA4, ref int kRespRA1, ref int jElemRA1, ref double rLoc3DRA2, ref double rAngle3DRA2, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int nResp, ref int nLoc, ref int nResult, ref int nElem, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kErrorElem, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobNllinkResponse(ref int iModel, ref double rResultNllinkRA4, ref int kRespRA1, ref int jElemRA1, ref double rAngle1DRA1, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int nResp, ref int nResult, ref int nElem, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kErrorElem, ref int kFatal);


		/// <summary>
		/// The frame, pipe, nllink and shell hinge routines share one signature. jHingeRA1 and
		/// i2HingeElemRA1 tie nhinge hinges to elements.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobFrameHingeResponse(ref int iModel, ref double rResultFrameHingeRA4, ref int kRespRA1, ref int jElemRA1, ref int jHingeRA1, ref int i2HingeElemRA1, ref double rAngle1DRA1, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int nResp, ref int nhinge, ref int nResult, ref int nElem, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kErrorElem, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobPipeHingeResponse(ref int iModel, ref double rResultPipeHingeRA4, ref int kRespRA1, ref int jElemRA1, ref int jHingeRA1, ref int i2HingeElemRA1, ref double rAngle1DRA1, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int nResp, ref int nhinge, ref int nResult, ref int nElem, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kErrorElem, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobNllinkHingeResponse(ref int iModel, ref double rResultNllinkHingeRA4, ref int kRespRA1, ref int jElemRA1, ref int jHingeRA1, ref int i2HingeElemRA1, ref double rAngle1DRA1, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int nResp, ref int nhinge, ref int nResult, ref int nElem, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kErrorElem, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobShellHingeResponse(ref int iModel, ref double rResultShellHingeRA4, ref int kRespRA1, ref int jElemRA1, ref int jHingeRA1, ref int i2HingeElemRA1, ref double rAngle1DRA1, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int nResp, ref int nhinge, ref int nResult, ref int nElem, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kErrorElem, ref int kFatal);


		/// <summary>
		/// Sums joint results over nTerm terms using jdofRA1 and rFactorRA1 and has no nResp. The
		/// 02 form adds kRespSum before nResult.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobJointSumResponse(ref int iModel, ref double rResultRA4, ref int jElemRA1, ref int jdofRA1, ref double rAngle3DRA2, ref double rFactorRA1, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int nResult, ref int nTerm, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kErrorElem, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobJointSumResponse02(ref int iModel, ref double rResultRA4, ref int jElemRA1, ref int jdofRA1, ref double rAngle3DRA2, ref double rFactorRA1, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int kRespSum, ref int nResult, ref int nTerm, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kErrorElem, ref int kFatal);


		/// <summary>
		/// Fills one result per element for one jCase. Unlike the request-based routines, it has a
		/// plain kError next to kErrorElem.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobFrameCrackSecSfResponse(ref int iModel, ref double rResultJointRA1, ref int jElemRA1, ref int jCase, ref int nElem, ref int kErrorElem, ref int kError, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobFrameLength(ref int iModel, ref int iElem, ref double rLength, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobPipeLength(ref int iModel, ref int iElem, ref double rLength, ref int kFatal);


		/// <summary>
		/// The joint-force form uses i2JointElemRA1 with an nJointElem count. The virtual-force
		/// form pairs each nVirtual entry with a case, a step and a kErrorVirtualRA1 value.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobElementJointForce(ref int iModel, ref double rResultRA4, ref int kelemRA1, ref int jElemRA1, ref int i2JointElemRA1, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int nResult, ref int nElem, ref int nJointElem, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kErrorElem, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobElementVirtualForce(ref int iModel, ref double rResultRA4, ref int kelemRA1, ref int jElemRA1, ref int jCaseVirtualRA1, ref int jStepVirtualRA1, ref int kErrorVirtualRA1, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int nResult, ref int nElem, ref int nVirtual, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kErrorElem, ref int kFatal);


		/// <summary>
		/// The force-sum forms differ in small ways. 01 and Bridge add nResp to the base form,
		/// Bridge also adds kVRCRA1, and AtJoints drops rOriginRA1 but keeps rCosRA2.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobGroupForceSum01(ref int iModel, ref double rResultRA4, ref int kelemRA1, ref int jElemRA1, ref int jJointRA1, ref double rOriginRA1, ref double rCosRA2, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int nResp, ref int nResult, ref int nElem, ref int nJoint, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kErrorElem, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobGroupForceSumBridge(ref int iModel, ref double rResultRA4, ref int kelemRA1, ref int jElemRA1, ref int jJointRA1, ref int kVRCRA1, ref double rOriginRA1, ref double rCosRA2, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int nResp, ref int nResult, ref int nElem, ref int nJoint, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kErrorElem, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobGroupForceSum(ref int iModel, ref double rResultRA4, ref int kelemRA1, ref int jElemRA1, ref int jJointRA1, ref double rOriginRA1, ref double rCosRA2, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int nResult, ref int nElem, ref int nJoint, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kErrorElem, ref int kFatal);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobGroupForceSumAtJoints(ref int iModel, ref double rResultRA4, ref int kelemRA1, ref int jElemRA1, ref int jJointRA1, ref double rCosRA2, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int nResp, ref int nResult, ref int nElem, ref int nJoint, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kErrorElem, ref int kFatal);


		/// <summary>
		/// Energy by element group follows the 01 force-sum layout but without joint or origin
		/// arrays.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobGroupEnergyElem(ref int iModel, ref double rResultRA4, ref int kRespRA1, ref int kelemRA1, ref int jElemRA1, ref int i2ResultRequestRA1, ref int kTypeRequestRA1, ref int jCaseRequestRA1, ref int j1StepRequestRA1, ref int j2StepRequestRA1, ref double rPhaseRequestRA1, ref int kErrorRequestRA1, ref int kTypeCombRA1, ref int i2CombassCombRA1, ref int kCaseCombassRA1, ref int jCaseCombassRA1, ref int j1StepCombassRA1, ref int j2StepCombassRA1, ref double rMultCombassRA1, ref int nResp, ref int nResult, ref int nElem, ref int nRequest, ref int nComb, ref int nCombass, ref int jMode, ref int kErrorElem, ref int kFatal);


		/// <summary>
		/// The one routine that mixes many inputs and outputs with a filename. aModelFilename sits
		/// mid-list and is marshaled as ANSI text, while its length is the final by-value argument
		/// after kError.
		/// </summary>
		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_TimeDomainMatch(ref int maxIter, ref double tol, ref double gamma, ref int iModelIn, ref double a1In, ref double a2In, ref double f1In, ref double f2In, ref int scaleFlag, ref double scalePeriod, ref int dtFlag, ref double evMin, ref int groupSize, ref double maxFreqIn, ref double freqBandMin, ref double freqBandMax, ref int nPole1, ref int iModPGA, ref int iSeed, ref double ranFactor, ref double freqMatchMin, ref double freqMatchMax, ref int flag2, ref double scale1, ref int nFreqIn, ref double dampIn, ref double freqIn, ref double minTimeIn, ref double maxTimeIn, ref double targetIn, ref int nPtsIn, ref int nAdded, ref double dtIn, ref double accIn, ref int nPtsOutDim, ref int nPtsOut, ref int nb_save, ref double accOut, String aModelFilename, ref int kError, int aModelFilenameLen);
    }
}
