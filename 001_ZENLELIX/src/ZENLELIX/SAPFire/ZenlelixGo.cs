using System;
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
    public class ZenlelixGo
    {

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


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeModeCaseEigenFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeModeCaseRitzFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeModeCaseExternFCN();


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


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kNLGeomCaseNoneFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kNLGeomCasePdeltaFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kNLGeomCaseLargeDispFCN();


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


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeFixRigidBodyNoneFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeFixRigidBodyRestraintsFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTypeFixRigidBodySpringsFCN();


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


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameStressFCN(ref int p0);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameStressS11FCN(ref int p0, ref int p1);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameStressS12FCN(ref int p0, ref int p1);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameStressS13FCN(ref int p0, ref int p1);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameStressSVmaxFCN(ref int p0);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameStressSVangFCN(ref int p0);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameStressSPmaxFCN(ref int p0);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameStressSPminFCN(ref int p0);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameStressSPangFCN(ref int p0);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameStressSPvonFCN(ref int p0);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameHingenInterpFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameHingerForceFactorInterpFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameHingerDeformFactorInterpFCN(ref int p0);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameHingeiCurveInterpFCN(ref int p0);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespFrameHingerFactorInterpFCN(ref int p0);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespPipeStressFCN(ref int p0);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespPipeHingenInterpFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespPipeHingerForceFactorInterpFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespPipeHingerDeformFactorInterpFCN(ref int p0);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespPipeHingeiCurveInterpFCN(ref int p0);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kRespPipeHingerFactorInterpFCN(ref int p0);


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


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTagNSDefaultFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern int Go_kTagNSNoChangeFCN();


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_NumThreadsUsed(ref int p0, ref int p1, ref int p2, ref bool p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_FileSizeRespMaxUsedMB(ref int p0, ref int p1, ref int p2, ref bool p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_UsingMemoryMappedFileIO(ref int p0, ref bool p1, ref bool p2, ref bool p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_LocalCoordPoint(ref double p0, ref int p1, ref double p2, ref double p3, ref double p4, ref double p5, ref int p6);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_LocalCoordLine(ref double p0, ref double p1, ref int p2, ref double p3, ref double p4, ref double p5, ref double p6, ref int p7);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_LocalCoordArea(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4, ref int p5, ref int p6, ref double p7, ref double p8, ref double p9, ref double p10, ref int p11);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_LocalCoordSolid(ref double p0, ref double p1, ref double p2, ref double p3, ref int p4, ref int p5, ref double p6, ref double p7, ref double p8, ref double p9, ref double p10, ref int p11);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_PrincipalAxesOfPoints(ref int p0, ref double p1, ref double p2, ref double p3, ref double p4, ref double p5, ref double p6, ref double p7, ref double p8, ref double p9, ref double p10, ref double p11, ref double p12);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteCebFip(ref double p0, ref double p1, ref double p2);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteCebFip_1(ref double p0, ref double p1, ref double p2, ref double p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteAci209r92(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteCebFip10(ref double p0, ref double p1, ref int p2, ref int p3, ref double p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteJTGD6204(ref double p0, ref double p1, ref double p2, ref double p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteEuro204(ref double p0, ref double p1, ref int p2, ref double p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteAS36009(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteAS360018(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteNZS31016(ref double p0, ref double p1, ref int p2, ref double p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteGL2000(ref double p0, ref double p1, ref double p2, ref double p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrengthMeanConcreteUser(ref double p0, ref double p1, ref int p2, ref double p3, ref double p4, ref double p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteCebFip(ref double p0, ref double p1, ref double p2);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteCebFip_1(ref double p0, ref double p1, ref double p2, ref double p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteAci209r92(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteCebFip10(ref double p0, ref double p1, ref double p2, ref int p3, ref int p4, ref double p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteJTGD6204(ref double p0, ref double p1, ref double p2, ref double p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteEuro204(ref double p0, ref double p1, ref int p2, ref double p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteAS36009(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteAS360018(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteNZS31016(ref double p0, ref double p1, ref double p2, ref int p3, ref double p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteGL2000(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rModulusConcreteUser(ref double p0, ref double p1, ref int p2, ref double p3, ref double p4, ref double p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteCebFip(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4, ref double p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteCebFip_1(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4, ref double p5, ref double p6);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteAci209r92(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4, ref double p5, ref double p6, ref double p7, ref double p8, ref int p9, ref double p10);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteCebFip10(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4, ref int p5, ref int p6, ref double p7);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteJTGD6204(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4, ref double p5, ref double p6);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteEuro204(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4, ref int p5, ref int p6, ref double p7);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteAS36009(ref double p0, ref double p1, ref double p2, ref int p3, ref double p4, ref double p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteAS360018(ref double p0, ref double p1, ref double p2, ref int p3, ref double p4, ref double p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteNZS31016(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4, ref double p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteGL2000(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4, ref double p5, ref double p6);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rStrainShrinkageConcreteUser(ref double p0, ref int p1, ref double p2, ref double p3, ref double p4, ref double p5, ref double p6, ref double p7, ref double p8);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteCebFip(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteCebFip_1(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4, ref int p5, ref double p6);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteAci209r92(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4, ref double p5, ref double p6, ref int p7, ref int p8, ref double p9);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteCebFip10(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4, ref double p5, ref int p6, ref int p7, ref int p8, ref double p9);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteJTGD6204(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4, ref double p5, ref int p6, ref double p7);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteEuro204(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4, ref int p5, ref int p6, ref double p7, ref int p8, ref double p9);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteAS36009(ref double p0, ref double p1, ref double p2, ref double p3, ref int p4, ref double p5, ref int p6, ref double p7);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteAS360018(ref double p0, ref double p1, ref double p2, ref double p3, ref int p4, ref double p5, ref int p6, ref double p7);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteNZS31016(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4, ref double p5, ref double p6, ref int p7, ref double p8);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteGL2000(ref double p0, ref double p1, ref double p2, ref double p3, ref double p4, ref int p5, ref double p6);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffCreepConcreteUser(ref double p0, ref double p1, ref double p2, ref int p3, ref int p4, ref double p5, ref double p6, ref double p7, ref double p8, ref double p9, ref double p10, ref double p11, ref double p12, ref int p13, ref double p14);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffRelaxSteelPrestressCebFip(ref double p0, ref double p1, ref int p2, ref double p3, ref double p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern double Go_rCoeffRelaxSteelPrestressCebFip_1(ref double p0, ref double p1, ref int p2, ref double p3, ref double p4, ref int p5, ref double p6);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_CheckFacetPmmSurf(ref int p0, ref int p1, ref int p2, ref int p3, ref double p4, ref int p5, ref double p6);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseInit(ref int p0, ref int p1);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseLoadSet(ref int p0, ref int p1, ref int p2);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseSerialRunGet(ref int p0, ref int p1, ref int p2);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStaticLin(ref int p0, String p1, String p2, ref int p3, ref int p4, ref int p5, ref int p6, int p1_len, int p2_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStaticHyper(ref int p0, String p1, String p2, ref int p3, ref int p4, ref int p5, int p1_len, int p2_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseCenterOfRigidity(ref int p0, String p1, String p2, ref int p3, ref int p4, ref int p5, ref int p6, int p1_len, int p2_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseCenterOfRigidityTagJoint(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStaticLinMulti(ref int p0, String p1, String p2, ref int p3, ref int p4, ref int p5, ref int p6, ref int p7, int p1_len, int p2_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStaticNonlin02(ref int p0, String p1, String p2, String p3, ref int p4, ref int p5, ref double p6, ref int p7, ref int p8, ref int p9, ref int p10, ref int p11, ref bool p12, ref bool p13, ref bool p14, ref bool p15, ref bool p16, ref bool p17, ref bool p18, ref int p19, ref int p20, ref int p21, ref int p22, ref int p23, ref int p24, ref int p25, ref double p26, ref double p27, ref double p28, ref double p29, ref double p30, ref int p31, ref int p32, ref int p33, int p1_len, int p2_len, int p3_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStaticNonlin01(ref int p0, String p1, String p2, String p3, ref int p4, ref int p5, ref double p6, ref int p7, ref int p8, ref int p9, ref int p10, ref int p11, ref bool p12, ref bool p13, ref bool p14, ref bool p15, ref bool p16, ref bool p17, ref bool p18, ref bool p19, ref bool p20, ref bool p21, ref bool p22, ref bool p23, ref bool p24, ref bool p25, ref int p26, ref int p27, ref int p28, ref int p29, ref int p30, ref int p31, ref int p32, ref double p33, ref double p34, ref double p35, ref double p36, ref double p37, ref int p38, ref int p39, ref int p40, int p1_len, int p2_len, int p3_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseIterationMaxConstantStiffSet(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseIterationMaxNewtonRaphsonSet(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDispControlMultiSet(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4, ref int p5, ref int p6, ref double p7, ref int p8, ref int p9);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseApplyLoadAndChangeMatTempSet(ref int p0, ref int p1, ref bool p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStepMaxLineSearchSet(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseTolRelLineSearchSet(ref int p0, ref int p1, ref double p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseFactorStepLineSearchSet(ref int p0, ref int p1, ref double p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseLoadApplicationControlSet(ref int p0, ref int p1, ref int p2, ref int p3, ref double p4, ref int p5, ref int p6, ref double p7, ref int p8, ref int p9);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseIterationMaxTargetForceSet(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseContinueIfNoConvergeTargetForceSet(ref int p0, ref int p1, ref bool p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseTolRelConvergeForceTargetForceSet(ref int p0, ref int p1, ref double p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseFactorAccelTargetForceSet(ref int p0, ref int p1, ref double p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseEventOnlyMaxEvStopSet(ref int p0, ref int p1, ref bool p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseEventOnlyCorrStepSet(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseEventOnlyStepMinParamSet(ref int p0, ref int p1, ref int p2, ref double p3, ref int p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseCrackSecSet04(ref int p0, ref int p1, ref int p2, ref int p3, ref bool p4, ref bool p5, ref bool p6, ref int p7, ref double p8, ref double p9, ref double p10, ref double p11, ref double p12, ref double p13, ref double p14, ref double p15, ref double p16, ref int p17, ref int p18);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseCrackSecSet03(ref int p0, ref int p1, ref int p2, ref bool p3, ref bool p4, ref bool p5, ref int p6, ref double p7, ref double p8, ref double p9, ref double p10, ref double p11, ref double p12, ref double p13, ref double p14, ref double p15, ref int p16, ref int p17);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseCrackSecSet02(ref int p0, ref int p1, ref int p2, ref bool p3, ref bool p4, ref bool p5, ref int p6, ref double p7, ref double p8, ref double p9, ref double p10, ref double p11, ref double p12, ref double p13, ref double p14, ref int p15, ref int p16);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseCrackSecSet01(ref int p0, ref int p1, ref int p2, ref bool p3, ref bool p4, ref bool p5, ref int p6, ref double p7, ref double p8, ref double p9, ref double p10, ref double p11, ref double p12, ref double p13, ref int p14, ref int p15);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseCrackSecSet(ref int p0, ref int p1, ref int p2, ref bool p3, ref bool p4, ref int p5, ref double p6, ref double p7, ref double p8, ref double p9, ref int p10, ref int p11);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStagesAreIndependentSet(ref int p0, ref int p1, ref bool p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseModal(ref int p0, String p1, String p2, ref int p3, ref int p4, ref int p5, ref int p6, ref bool p7, ref double p8, ref double p9, ref double p10, ref int p11, ref int p12, ref int p13, int p1_len, int p2_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseModalAutoShiftSet(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseModalExternNumLoadAppSet(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseModalExternDampSet(ref int p0, ref int p1, ref int p2, ref double p3, ref double p4, ref int p5, ref int p6);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseModalExternRespSet(ref int p0, ref int p1, ref int p2, ref int p3, ref double p4, ref double p5, ref int p6, ref int p7);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseModalExternLoadAppSet(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4, ref double p5, ref double p6, ref int p7, ref int p8);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseModalExternLoadAppParticSet(ref int p0, ref int p1, ref int p2, ref int p3, ref double p4, ref double p5, ref double p6, ref double p7, ref int p8, ref int p9);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseSpectrum(ref int p0, String p1, String p2, String p3, ref int p4, ref int p5, ref int p6, ref double p7, ref double p8, ref double p9, ref double p10, ref int p11, ref int p12, ref int p13, int p1_len, int p2_len, int p3_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseSpectrumPeriodicRigidCombSet(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseHistModalLin(ref int p0, String p1, String p2, ref int p3, ref int p4, ref int p5, ref double p6, ref int p7, ref int p8, ref int p9, int p1_len, int p2_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseHistModalNonlin(ref int p0, String p1, String p2, String p3, ref int p4, ref int p5, ref int p6, ref int p7, ref int p8, ref double p9, ref double p10, ref double p11, ref double p12, ref double p13, ref double p14, ref double p15, ref int p16, ref int p17, ref int p18, int p1_len, int p2_len, int p3_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseHistModalDoTransposeSet(ref int p0, ref int p1, ref bool p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseHistDirectLin(ref int p0, String p1, String p2, String p3, ref int p4, ref int p5, ref int p6, ref double p7, ref double p8, ref double p9, ref double p10, ref double p11, ref double p12, ref double p13, ref double p14, ref double p15, ref double p16, ref int p17, ref int p18, ref int p19, int p1_len, int p2_len, int p3_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseHistDirectLinFreq(ref int p0, String p1, String p2, String p3, ref int p4, ref int p5, ref int p6, ref double p7, ref int p8, ref int p9, ref double p10, ref int p11, ref int p12, ref int p13, int p1_len, int p2_len, int p3_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseHistDirectLinFreqSSI(ref int p0, String p1, String p2, String p3, ref int p4, ref int p5, ref int p6, ref double p7, ref int p8, ref int p9, ref double p10, ref int p11, ref int p12, ref int p13, ref double p14, ref double p15, ref double p16, ref double p17, ref int p18, ref bool p19, ref bool p20, ref bool p21, ref bool p22, ref bool p23, ref double p24, ref double p25, ref double p26, ref double p27, ref int p28, ref double p29, ref bool p30, ref int p31, ref double p32, ref double p33, ref int p34, ref int p35, ref double p36, ref int p37, ref int p38, ref int p39, int p1_len, int p2_len, int p3_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseHistDirectNonlin01(ref int p0, String p1, String p2, String p3, ref int p4, ref int p5, ref int p6, ref int p7, ref int p8, ref double p9, ref double p10, ref double p11, ref double p12, ref double p13, ref double p14, ref double p15, ref double p16, ref double p17, ref double p18, ref double p19, ref double p20, ref double p21, ref double p22, ref double p23, ref double p24, ref int p25, ref int p26, ref int p27, int p1_len, int p2_len, int p3_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseHistDirectNonlin02(ref int p0, String p1, String p2, String p3, ref int p4, ref int p5, ref int p6, ref int p7, ref bool p8, ref int p9, ref int p10, ref double p11, ref double p12, ref double p13, ref double p14, ref double p15, ref double p16, ref double p17, ref double p18, ref double p19, ref double p20, ref double p21, ref double p22, ref double p23, ref double p24, ref double p25, ref double p26, ref int p27, ref int p28, ref int p29, int p1_len, int p2_len, int p3_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseHistDirectNonlin(ref int p0, String p1, String p2, String p3, ref int p4, ref int p5, ref int p6, ref int p7, ref bool p8, ref bool p9, ref bool p10, ref bool p11, ref bool p12, ref bool p13, ref bool p14, ref int p15, ref double p16, ref double p17, ref double p18, ref double p19, ref double p20, ref double p21, ref double p22, ref double p23, ref double p24, ref double p25, ref double p26, ref double p27, ref double p28, ref double p29, ref double p30, ref double p31, ref int p32, ref int p33, ref int p34, int p1_len, int p2_len, int p3_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseBuckling(ref int p0, String p1, String p2, ref int p3, ref int p4, ref double p5, ref int p6, ref int p7, ref int p8, int p1_len, int p2_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseUDSS(ref int p0, String p1, String p2, ref int p3, ref double p4, ref int p5, ref int p6, ref int p7, int p1_len, int p2_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseCyclicDirect(ref int p0, String p1, String p2, String p3, ref int p4, ref int p5, ref int p6, ref int p7, ref double p8, ref double p9, ref int p10, ref int p11, ref int p12, int p1_len, int p2_len, int p3_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCasePsdDirect(ref int p0, String p1, String p2, String p3, ref int p4, ref int p5, ref int p6, ref int p7, ref double p8, ref double p9, ref int p10, ref int p11, ref int p12, int p1_len, int p2_len, int p3_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseFreqExtra(ref int p0, ref int p1, ref int p2, ref double p3, ref int p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseFreqFract(ref int p0, ref int p1, ref int p2, ref double p3, ref int p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseFreqSSIDomainSet(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4, ref int p5, ref int p6, ref int p7);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobFreqSSIInterface(ref int p0, ref bool p1, ref int p2, ref int p3, ref int p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobFreqSSIStructure(ref int p0, ref bool p1, ref int p2, ref int p3, ref int p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobFreqSSIExcavated(ref int p0, ref bool p1, ref int p2, ref int p3, ref int p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseBridgeInfline(ref int p0, String p1, String p2, ref int p3, ref int p4, ref int p5, int p1_len, int p2_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseMovingLoad(ref int p0, String p1, String p2, ref int p3, ref int p4, ref int p5, ref int p6, ref int p7, int p1_len, int p2_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseMovingLoadFactor(ref int p0, ref int p1, ref int p2, ref double p3, ref int p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseMovingLoadAssign(ref int p0, ref int p1, ref int p2, ref int p3, ref double p4, ref int p5, ref int p6, ref int p7, ref int p8, ref int p9, ref int p10);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseMovingLoadDirections(ref int p0, ref int p1, ref double p2, ref double p3, ref double p4, ref int p5, ref int p6);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseExternalResults(ref int p0, String p1, ref int p2, ref int p3, ref int p4, int p1_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCasePutStatusExternalResults(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4, ref int p5, ref int p6);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseExternalResultsStepsSet(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseLoadAss01(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4, ref int p5, ref int p6, ref int p7, ref int p8, ref bool p9, ref double p10, ref double p11, ref double p12, ref double p13, ref double p14, ref double p15, ref int p16, ref int p17);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseLoadAssDampingFuncSet(ref int p0, ref int p1, ref int p2, ref double p3, ref int p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseLoadAssGroup(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4, ref bool p5, ref int p6, ref int p7, ref int p8, ref int p9);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingConstant(ref int p0, ref int p1, ref double p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingProport(ref int p0, ref int p1, ref double p2, ref double p3, ref int p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingProportRatioPeriod(ref int p0, ref int p1, ref int p2, ref double p3, ref double p4, ref double p5, ref double p6, ref int p7, ref int p8);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingProportRatioFreq(ref int p0, ref int p1, ref int p2, ref double p3, ref double p4, ref double p5, ref double p6, ref int p7, ref int p8);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingByFreqCyc(ref int p0, ref int p1, ref int p2, ref double p3, ref double p4, ref int p5, ref int p6);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingByPeriod(ref int p0, ref int p1, ref int p2, ref double p3, ref double p4, ref int p5, ref int p6);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingOverwrite(ref int p0, ref int p1, ref int p2, ref int p3, ref double p4, ref int p5, ref int p6);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingHysConst(ref int p0, ref int p1, ref double p2, ref double p3, ref int p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingHysInterp(ref int p0, ref int p1, ref int p2, ref double p3, ref double p4, ref double p5, ref int p6, ref int p7);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingRayleigh(ref int p0, ref int p1, ref double p2, ref double p3, ref int p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingRayleighRatioPeriod(ref int p0, ref int p1, ref int p2, ref double p3, ref double p4, ref double p5, ref double p6, ref int p7, ref int p8);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingRayleighRatioFreq(ref int p0, ref int p1, ref int p2, ref double p3, ref double p4, ref double p5, ref double p6, ref int p7, ref int p8);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDampingFreqCutoff(ref int p0, ref int p1, ref double p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStageLabelOutput(ref int p0, ref int p1, ref int p2, String p3, ref int p4, ref int p5, int p3_len);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStageProvideOutput(ref int p0, ref int p1, ref int p2, ref bool p3, ref int p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStageDuration(ref int p0, ref int p1, ref int p2, ref double p3, ref int p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStageNamedSet(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4, ref int p5, ref bool p6, ref int p7, ref int p8, ref int p9, ref int p10);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStageAction01(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4, ref bool p5, ref int p6, ref int p7, ref double p8, ref int p9, ref int p10);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDynStatAction(ref int p0, ref int p1, ref int p2, ref double p3, ref int p4, ref int p5, ref bool p6, ref int p7, ref int p8, ref double p9, ref int p10, ref int p11);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDelete(ref int p0, ref int p1, ref int p2, ref int p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDeleteResults(ref int p0, ref int p1, ref int p2, ref int p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseDeleteAllResults(ref int p0, ref int p1);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseParallelRunInit(ref int p0, ref int p1);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseParallelRunSetup(ref int p0, ref int p1, ref int p2);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseParallelRunMerge(ref int p0, ref int p1, ref int p2, ref int p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseParallelRunFinalize(ref int p0, ref int p1);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseExternalRunMerge(ref int p0, ref int p1, ref int p2, ref int p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseIsSetToRun(ref int p0, ref int p1, ref bool p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseSetToRun(ref int p0, ref int p1, ref int p2, ref int p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseSetToNotRun(ref int p0, ref int p1, ref int p2, ref int p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseSetAllToRun(ref int p0, ref int p1, ref int p2);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseSetAllToNotRun(ref int p0, ref int p1, ref int p2);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobSetDumpStiffCase(ref int p0, ref int p1, ref int p2, ref int p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseTagMassSourceSet(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseUseEffStiffNllinkSet(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseStaticHyperSupportSet(ref int p0, ref int p1, ref int p2, ref double p3, ref int p4, ref int p5, ref int p6);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseGetStatus(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseGetDepends(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4, ref int p5, ref int p6);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseGetType(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseGetStageSteps(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseGetNumber(ref int p0, ref int p1, ref int p2);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseGetHandle(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCaseGetName(ref int p0, ref int p1, ref short p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobResponse(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobActiveElement(ref int p0, ref bool p1, ref int p2, ref int p3, ref int p4, ref int p5, ref int p6);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobActiveGuideElement(ref int p0, ref bool p1, ref int p2, ref int p3, ref int p4, ref int p5, ref int p6);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobActiveTypeElement(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4, ref int p5, ref int p6);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobActiveTypeStructure(ref int p0, ref sbyte p1, ref sbyte p2, ref sbyte p3, ref sbyte p4, ref sbyte p5, ref sbyte p6, ref sbyte p7, ref sbyte p8, ref int p9, ref int p10, ref int p11, ref int p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref int p18, ref int p19);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobGetActiveStage(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobJointMass(ref int p0, ref double p1, ref int p2, ref int p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobJointMassCase(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobJointMassSource(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobModalModes(ref int p0, ref int p1, ref int p2, ref int p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobModalPeriod(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobModalStiffnessMass(ref int p0, ref double p1, ref double p2, ref int p3, ref int p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobModalNllinkDamping(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobModalParticipation(ref int p0, ref double p1, ref double p2, ref double p3, ref double p4, ref int p5, ref int p6, ref int p7, ref int p8, ref int p9, ref int p10, ref int p11);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobSpecDamping(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobSpecAcceleration(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobSpecAmplitude(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobSpecCompute(ref int p0, ref double p1, ref double p2, ref double p3, ref int p4, ref int p5, ref int p6, ref int p7);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobStaticNonlinResponse(ref int p0, ref double p1, ref double p2, ref double p3, ref int p4, ref int p5, ref int p6, ref int p7);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobStaticNonlinResponse01(ref int p0, ref double p1, ref double p2, ref double p3, ref int p4, ref int p5, ref int p6, ref int p7, ref int p8);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobStaticNonlinResponseTime(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobCenterOfRigidityResponse(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4, ref int p5, ref int p6);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobBucklingFactor(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobAnalysisFreqCyc(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobInfluenceCaseForMoving(ref int p0, ref int p1, ref int p2, ref int p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobLoadFunction(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4, ref int p5, ref int p6, ref int p7, ref int p8, ref int p9, ref double p10, ref int p11, ref int p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref double p18, ref int p19, ref int p20, ref int p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobEnergyResponse(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4, ref int p5, ref int p6, ref int p7, ref double p8, ref int p9, ref int p10, ref int p11, ref int p12, ref int p13, ref int p14, ref int p15, ref double p16, ref int p17, ref int p18, ref int p19, ref int p20, ref int p21, ref int p22);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobBaseResponse(ref int p0, ref double p1, ref int p2, ref double p3, ref double p4, ref int p5, ref int p6, ref int p7, ref int p8, ref int p9, ref double p10, ref int p11, ref int p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref double p18, ref int p19, ref int p20, ref int p21, ref int p22, ref int p23, ref int p24, ref int p25);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobRespComponentReset(ref int p0, ref int p1, ref int p2);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobRespComponentSingleCompSet(ref int p0, ref int p1, ref int p2, ref int p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobRespComponentMultiTermSet(ref int p0, ref int p1, ref int p2, ref int p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobRespComponentMultiCompSet(ref int p0, ref int p1, ref int p2, ref int p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobRespComponentMultiScaleSet(ref int p0, ref int p1, ref int p2, ref double p3, ref int p4);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobRespFactorRelativeSet(ref int p0, ref int p1, ref int p2, ref int p3, ref bool p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobRespFactorRelativeTermSet(ref int p0, ref int p1, ref int p2, ref double p3, ref double p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobShellLayerLocation(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4, ref int p5);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobShellVolume(ref int p0, ref int p1, ref double p2, ref int p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobPlaneVolume(ref int p0, ref int p1, ref double p2, ref int p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobShellCrackSecSfResponse(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4, ref int p5, ref int p6, ref int p7);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobJointResponse(ref int p0, ref double p1, ref int p2, ref int p3, ref double p4, ref int p5, ref int p6, ref int p7, ref int p8, ref int p9, ref double p10, ref int p11, ref int p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref double p18, ref int p19, ref int p20, ref int p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26, ref int p27);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobFrameResponse(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4, ref double p5, ref double p6, ref int p7, ref int p8, ref int p9, ref int p10, ref int p11, ref double p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref int p18, ref int p19, ref double p20, ref double p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26, ref int p27, ref int p28, ref int p29, ref int p30, ref int p31);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobPipeResponse(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4, ref double p5, ref double p6, ref int p7, ref int p8, ref int p9, ref int p10, ref int p11, ref double p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref int p18, ref int p19, ref double p20, ref double p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26, ref int p27, ref int p28, ref int p29, ref int p30, ref int p31);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobShellResponse(ref int p0, ref double p1, ref int p2, ref int p3, ref double p4, ref double p5, ref int p6, ref int p7, ref int p8, ref int p9, ref int p10, ref double p11, ref int p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref int p18, ref double p19, ref int p20, ref int p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26, ref int p27, ref int p28, ref int p29);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobShellLayerResponse(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4, ref double p5, ref double p6, ref double p7, ref int p8, ref int p9, ref int p10, ref int p11, ref int p12, ref double p13, ref int p14, ref int p15, ref int p16, ref int p17, ref int p18, ref int p19, ref int p20, ref double p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26, ref int p27, ref int p28, ref int p29, ref int p30, ref int p31);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobPlaneResponse(ref int p0, ref double p1, ref int p2, ref int p3, ref double p4, ref double p5, ref int p6, ref int p7, ref int p8, ref int p9, ref int p10, ref double p11, ref int p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref int p18, ref double p19, ref int p20, ref int p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26, ref int p27, ref int p28, ref int p29);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobSolidResponse(ref int p0, ref double p1, ref int p2, ref int p3, ref double p4, ref double p5, ref int p6, ref int p7, ref int p8, ref int p9, ref int p10, ref double p11, ref int p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref int p18, ref double p19, ref int p20, ref int p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26, ref int p27, ref int p28, ref int p29);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobNllinkResponse(ref int p0, ref double p1, ref int p2, ref int p3, ref double p4, ref int p5, ref int p6, ref int p7, ref int p8, ref int p9, ref double p10, ref int p11, ref int p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref double p18, ref int p19, ref int p20, ref int p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26, ref int p27);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobFrameHingeResponse(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4, ref int p5, ref double p6, ref int p7, ref int p8, ref int p9, ref int p10, ref int p11, ref double p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref int p18, ref int p19, ref double p20, ref int p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26, ref int p27, ref int p28, ref int p29, ref int p30);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobPipeHingeResponse(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4, ref int p5, ref double p6, ref int p7, ref int p8, ref int p9, ref int p10, ref int p11, ref double p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref int p18, ref int p19, ref double p20, ref int p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26, ref int p27, ref int p28, ref int p29, ref int p30);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobNllinkHingeResponse(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4, ref int p5, ref double p6, ref int p7, ref int p8, ref int p9, ref int p10, ref int p11, ref double p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref int p18, ref int p19, ref double p20, ref int p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26, ref int p27, ref int p28, ref int p29, ref int p30);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobShellHingeResponse(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4, ref int p5, ref double p6, ref int p7, ref int p8, ref int p9, ref int p10, ref int p11, ref double p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref int p18, ref int p19, ref double p20, ref int p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26, ref int p27, ref int p28, ref int p29, ref int p30);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobJointSumResponse(ref int p0, ref double p1, ref int p2, ref int p3, ref double p4, ref double p5, ref int p6, ref int p7, ref int p8, ref int p9, ref int p10, ref double p11, ref int p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref int p18, ref double p19, ref int p20, ref int p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26, ref int p27);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobJointSumResponse02(ref int p0, ref double p1, ref int p2, ref int p3, ref double p4, ref double p5, ref int p6, ref int p7, ref int p8, ref int p9, ref int p10, ref double p11, ref int p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref int p18, ref double p19, ref int p20, ref int p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26, ref int p27, ref int p28);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobFrameCrackSecSfResponse(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4, ref int p5, ref int p6, ref int p7);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobFrameLength(ref int p0, ref int p1, ref double p2, ref int p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobPipeLength(ref int p0, ref int p1, ref double p2, ref int p3);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobElementJointForce(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4, ref int p5, ref int p6, ref int p7, ref int p8, ref int p9, ref double p10, ref int p11, ref int p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref double p18, ref int p19, ref int p20, ref int p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26, ref int p27);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobElementVirtualForce(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4, ref int p5, ref int p6, ref int p7, ref int p8, ref int p9, ref int p10, ref int p11, ref double p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref int p18, ref int p19, ref double p20, ref int p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26, ref int p27, ref int p28, ref int p29);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobGroupForceSum01(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4, ref double p5, ref double p6, ref int p7, ref int p8, ref int p9, ref int p10, ref int p11, ref double p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref int p18, ref int p19, ref double p20, ref int p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26, ref int p27, ref int p28, ref int p29, ref int p30);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobGroupForceSumBridge(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4, ref int p5, ref double p6, ref double p7, ref int p8, ref int p9, ref int p10, ref int p11, ref int p12, ref double p13, ref int p14, ref int p15, ref int p16, ref int p17, ref int p18, ref int p19, ref int p20, ref double p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26, ref int p27, ref int p28, ref int p29, ref int p30, ref int p31);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobGroupForceSum(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4, ref double p5, ref double p6, ref int p7, ref int p8, ref int p9, ref int p10, ref int p11, ref double p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref int p18, ref int p19, ref double p20, ref int p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26, ref int p27, ref int p28, ref int p29);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobGroupForceSumAtJoints(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4, ref double p5, ref int p6, ref int p7, ref int p8, ref int p9, ref int p10, ref double p11, ref int p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref int p18, ref double p19, ref int p20, ref int p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26, ref int p27, ref int p28, ref int p29);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_JobGroupEnergyElem(ref int p0, ref double p1, ref int p2, ref int p3, ref int p4, ref int p5, ref int p6, ref int p7, ref int p8, ref int p9, ref double p10, ref int p11, ref int p12, ref int p13, ref int p14, ref int p15, ref int p16, ref int p17, ref double p18, ref int p19, ref int p20, ref int p21, ref int p22, ref int p23, ref int p24, ref int p25, ref int p26, ref int p27);


		[DllImport("ZenlelixGo2.dll")]
		internal static extern void Go_TimeDomainMatch(ref int p0, ref double p1, ref double p2, ref int p3, ref double p4, ref double p5, ref double p6, ref double p7, ref int p8, ref double p9, ref int p10, ref double p11, ref int p12, ref double p13, ref double p14, ref double p15, ref int p16, ref int p17, ref int p18, ref double p19, ref double p20, ref double p21, ref int p22, ref double p23, ref int p24, ref double p25, ref double p26, ref double p27, ref double p28, ref double p29, ref int p30, ref int p31, ref double p32, ref double p33, ref int p34, ref int p35, ref int p36, ref double p37, String p38, ref int p39, int p38_len);
    }
}
