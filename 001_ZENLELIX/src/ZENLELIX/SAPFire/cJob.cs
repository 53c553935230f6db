/*
 * Wraps a native analysis engine in one managed class. Every wrapper method copies the integer Tag
 * of the cAnalysisModel it was built with into a local and passes it to a matching ZenlelixGo
 * routine, together with the caller's arguments by reference. The error protocol is the same
 * throughout. Any managed exception raised while the call is prepared or made is wrapped in
 * cException. After that, whichever codes the method has are turned into their own exception types
 * in the order fatal, element, case, whole-call request, then per-request status. Caller arrays
 * are handed over from element 1, so element 0 is never passed and each array needs at least two
 * elements. Result-request methods keep one reusable status buffer per method family in instance
 * fields, grown on demand and zeroed before each call. Dispose nulls the model and every buffer,
 * so later calls fail.
 */
using System;
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire{public class cJob:IDisposable
{private cAnalysisModel model;
/// <summary>
/// Per-request status codes for ModalParticipation. Only element 0 is passed, as the start of the
/// buffer the native routine fills. The length starts at 1 and only ever grows, reaching the
/// largest nRequest this instance has seen; it never shrinks between calls.
/// </summary>
private int[]modalParticipationStatus;
/// <summary>
/// Status buffer for LoadFunction, kept under the same grow-only rule. LoadFunction also has a
/// separate scalar requestCode that is checked before this buffer is scanned.
/// </summary>
private int[]loadFunctionStatus;
private int[]energyStatus;
private int[]baseStatus;
private int[]jointStatus;
private int[]frameStatus;
private int[]pipeStatus;
private int[]shellStatus;
private int[]shellLayerStatus;
private int[]planeStatus;
private int[]solidStatus;
private int[]nllinkStatus;
private int[]frameHingeStatus;
private int[]pipeHingeStatus;
private int[]nllinkHingeStatus;
private int[]shellHingeStatus;
/// <summary>
/// Shared buffer: JointSumResponse and JointSumResponse02 both resize, zero and read it. Its length
/// therefore reflects the larger nRequest that either of them has seen on this instance.
/// </summary>
private int[]jointSumStatus;
private int[]elementJointForceStatus;
/// <summary>
/// Per-request status for ElementVirtualForce, sized by nRequest like the other status buffers.
/// </summary>
private int[]virtualForceRequestStatus;
/// <summary>
/// Second status buffer of ElementVirtualForce. It is sized by nVirtual instead of nRequest and is
/// scanned only after every request status has come back zero.
/// </summary>
private int[]virtualForceStatus;
private int[]groupForceSum01Status;
private int[]groupForceSumBridgeStatus;
private int[]groupForceSumStatus;
private int[]groupForceSumAtJointsStatus;
private int[]groupEnergyStatus;
private sbyte[]emptyActiveType;

/// <summary>
/// Stores the model whose Tag every later call reads. It gives each status buffer one element, so
/// buffer[0] can be passed by reference even when a call asks for zero requests. With nRequest of 0
/// the grow check is false and the buffer is left alone, so an empty array here would make the [0]
/// access throw. A null analysisModel is stored as is; the first wrapper call then fails when it
/// reads model.Tag and throws cException.
/// </summary>
internal cJob(cAnalysisModel analysisModel)
{model=analysisModel;
// One element is the minimum that keeps modalParticipationStatus[0] valid. Later calls enlarge it
// with Array.Resize when they need more.
modalParticipationStatus=new int[1];
loadFunctionStatus=new int[1];
energyStatus=new int[1];
baseStatus=new int[1];
jointStatus=new int[1];
frameStatus=new int[1];
pipeStatus=new int[1];
shellStatus=new int[1];
shellLayerStatus=new int[1];
planeStatus=new int[1];
solidStatus=new int[1];
nllinkStatus=new int[1];
frameHingeStatus=new int[1];
pipeHingeStatus=new int[1];
nllinkHingeStatus=new int[1];
shellHingeStatus=new int[1];
jointSumStatus=new int[1];
elementJointForceStatus=new int[1];
virtualForceRequestStatus=new int[1];
virtualForceStatus=new int[1];
groupForceSum01Status=new int[1];
groupForceSumBridgeStatus=new int[1];
groupForceSumStatus=new int[1];
groupForceSumAtJointsStatus=new int[1];
groupEnergyStatus=new int[1];
// Two elements, not one, because ActiveTypeStructure passes element 1 of this array. A new sbyte
// array starts with every element at zero.
emptyActiveType=new sbyte[2];}

/// <summary>
/// Drops every reference the instance holds; it is called only from Dispose(true). Afterwards each
/// wrapper that reads model.Tag inside its try gets a NullReferenceException, which comes back as
/// cException. The result-request methods test their null status buffer before the try, so they
/// fail earlier with an unwrapped NullReferenceException. Running this method twice just assigns
/// null again.
/// </summary>
private void ReleaseResources()
{model=null;
modalParticipationStatus=null;
loadFunctionStatus=null;
energyStatus=null;
baseStatus=null;
jointStatus=null;
frameStatus=null;
pipeStatus=null;
shellStatus=null;
shellLayerStatus=null;
planeStatus=null;
solidStatus=null;
nllinkStatus=null;
frameHingeStatus=null;
pipeHingeStatus=null;
nllinkHingeStatus=null;
shellHingeStatus=null;
jointSumStatus=null;
elementJointForceStatus=null;
virtualForceRequestStatus=null;
virtualForceStatus=null;
groupForceSum01Status=null;
groupForceSumBridgeStatus=null;
groupForceSumStatus=null;
groupForceSumAtJointsStatus=null;
groupEnergyStatus=null;
emptyActiveType=null;}

/// <summary>
/// Sends only the model tag and a fatal-code slot. Every method below repeats the same shape. Tag
/// is read into a local because C# cannot pass a property by reference. Any managed exception from
/// the call is wrapped. The returned codes are tested outside the try, so the code-based exceptions
/// reach the caller without being wrapped again as cException.
/// </summary>
public void CaseInit()
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseInit(ref modelTag,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
// Zero means no fatal error. Any other value is handed unchanged to
// cFatalException.CreateFromCode, and the resulting exception is thrown.
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
// Keeps this wrapper reachable until the native call has returned. It runs only when no code was
// raised, because each failing check throws before reaching it.
GC.KeepAlive(this);}

/// <summary>
/// Passes nLoad to Go_JobCaseLoadSet by reference, so the caller's variable holds whatever value
/// the native call leaves in it. Only a fatal code is checked here; this call has no case code.
/// </summary>
public void CaseLoadSet(ref int nLoad)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseLoadSet(ref modelTag,ref nLoad,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// jSerialRun is passed by reference and there is no case code. A nonzero fatal code is the only
/// failure reported besides wrapped managed exceptions.
/// </summary>
public void CaseSerialRunGet(ref int jSerialRun)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseSerialRunGet(ref modelTag,ref jSerialRun,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes two names as strings and adds their lengths as trailing arguments after the two code
/// slots. acase.Length and aCasePrev.Length are read inside the try, so a null name comes back as
/// cException rather than a bare NullReferenceException. The fatal code is checked before the case
/// code, so when the native call sets both the caller sees cFatalException.
/// </summary>
public void CaseStaticLin(string acase,string aCasePrev,ref int nLoadDim,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
// The length arguments follow the code slots in the same order as the strings they describe.
// Adding a string argument means adding its Length in the matching position at the end.
ZenlelixGo.Go_JobCaseStaticLin(ref modelTag,acase,aCasePrev,ref nLoadDim,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCasePrev.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
// Reached only when fatalCode is zero. Any case code other than ErrorCaseNone is handed to
// cCaseException.CreateFromCaseCode and thrown.
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Same pattern as CaseStaticLin without nLoadDim. Two names travel with their lengths, jcase goes
/// by reference, and the fatal code is checked before the case code.
/// </summary>
public void CaseStaticHyper(string acase,string aCasePrev,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseStaticHyper(ref modelTag,acase,aCasePrev,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCasePrev.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Makes two native calls in sequence. The first passes the names acase and aCaseStiff with nJoint
/// and jcase. The second runs only if the first reports neither a fatal nor a case code; it passes
/// the same jcase and nJoint variables with iTagJointRA1 from element 1. Both are ref, so the
/// second call sees whatever values the first left in the caller's variables.
/// </summary>
public void CaseCenterOfRigidity(string acase,string aCaseStiff,ref int nJoint,int[]iTagJointRA1,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
// Declared outside both try blocks because each call re-reads model.Tag into it just before use.
int modelTag;
try
{modelTag=model.Tag;
ZenlelixGo.Go_JobCaseCenterOfRigidity(ref modelTag,acase,aCaseStiff,ref nJoint,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCaseStiff.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
// The checks above throw on any nonzero code, so caseCode and fatalCode hold their no-error values
// again here. That lets the same variables be reused for the second call without a reset.
try
{modelTag=model.Tag;
// iTagJointRA1[1] is evaluated only here. A null or one-element array therefore fails after the
// first native call has already returned, and the failure surfaces as cException.
ZenlelixGo.Go_JobCaseCenterOfRigidityTagJoint(ref modelTag,ref jcase,ref nJoint,ref iTagJointRA1[1],ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards two names plus nLoadDim, nStepOut and jcase by reference. The string lengths go last,
/// in the same order as the names.
/// </summary>
public void CaseStaticLinMulti(string acase,string aCaseStiff,ref int nLoadDim,ref int nStepOut,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseStaticLinMulti(ref modelTag,acase,aCaseStiff,ref nLoadDim,ref nStepOut,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCaseStiff.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes three names, three caller arrays from element 1, and a long run of integer, bool and
/// double settings by reference. jJointRA1, jDofRA1 and rDispRA1 need at least two elements even
/// when nDispDim is zero, because element 1 is addressed no matter what the count is. The string
/// lengths follow the two code slots in the order acase, aCasePrev, aCaseMode.
/// </summary>
public void CaseStaticNonlin01(string acase,string aCasePrev,string aCaseMode,int[]jJointRA1,int[]jDofRA1,double[]rDispRA1,ref int nLoadDim,ref int nDispDim,ref int kLoadControl,ref int kUnloadControl,ref int kNonlinGeom,ref bool bNonlinFramePlimit,ref bool bNonlinFrameHinge,ref bool bNonlinPipePlimit,ref bool bNonlinPipeHinge,ref bool bNonlinCablePlimit,ref bool bNonlinNllinkElastic,ref bool bNonlinNllinkOther,ref bool bSaveInitial,ref bool bSaveInitialPerStage,ref bool bSaveFirstEvent,ref bool bSaveEveryEvent,ref bool bSaveMaxMin,ref bool bSaveSlopeChange,ref bool bSavePositiveOnly,ref int nSaveMin,ref int nSaveMinDays,ref int nSaveMax,ref int nStepTotalMax,ref int nStepNullMax,ref int nIterationMax,ref int nstage,ref double rDispTarget,ref double rTolRelConvergeForce,ref double rTolRelConvergeDefor,ref double rTolRelEventForce,ref double rTolRelEventDefor,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
// Arguments are forwarded in the order the parameters are declared: modelTag first, then codes and
// lengths last. Reordering a parameter here changes which native argument receives it, because the
// call is positional.
ZenlelixGo.Go_JobCaseStaticNonlin01(ref modelTag,acase,aCasePrev,aCaseMode,ref jJointRA1[1],ref jDofRA1[1],ref rDispRA1[1],ref nLoadDim,ref nDispDim,ref kLoadControl,ref kUnloadControl,ref kNonlinGeom,ref bNonlinFramePlimit,ref bNonlinFrameHinge,ref bNonlinPipePlimit,ref bNonlinPipeHinge,ref bNonlinCablePlimit,ref bNonlinNllinkElastic,ref bNonlinNllinkOther,ref bSaveInitial,ref bSaveInitialPerStage,ref bSaveFirstEvent,ref bSaveEveryEvent,ref bSaveMaxMin,ref bSaveSlopeChange,ref bSavePositiveOnly,ref nSaveMin,ref nSaveMinDays,ref nSaveMax,ref nStepTotalMax,ref nStepNullMax,ref nIterationMax,ref nstage,ref rDispTarget,ref rTolRelConvergeForce,ref rTolRelConvergeDefor,ref rTolRelEventForce,ref rTolRelEventDefor,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCasePrev.Length,aCaseMode.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Same as CaseStaticNonlin01 without the seven bNonlin flags. The three arrays are still passed
/// from element 1, so each needs two or more elements, and the same fatal-then-case checks follow.
/// </summary>
public void CaseStaticNonlin02(string acase,string aCasePrev,string aCaseMode,int[]jJointRA1,int[]jDofRA1,double[]rDispRA1,ref int nLoadDim,ref int nDispDim,ref int kLoadControl,ref int kUnloadControl,ref int kNonlinGeom,ref bool bSaveInitial,ref bool bSaveInitialPerStage,ref bool bSaveFirstEvent,ref bool bSaveEveryEvent,ref bool bSaveMaxMin,ref bool bSaveSlopeChange,ref bool bSavePositiveOnly,ref int nSaveMin,ref int nSaveMinDays,ref int nSaveMax,ref int nStepTotalMax,ref int nStepNullMax,ref int nIterationMax,ref int nstage,ref double rDispTarget,ref double rTolRelConvergeForce,ref double rTolRelConvergeDefor,ref double rTolRelEventForce,ref double rTolRelEventDefor,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseStaticNonlin02(ref modelTag,acase,aCasePrev,aCaseMode,ref jJointRA1[1],ref jDofRA1[1],ref rDispRA1[1],ref nLoadDim,ref nDispDim,ref kLoadControl,ref kUnloadControl,ref kNonlinGeom,ref bSaveInitial,ref bSaveInitialPerStage,ref bSaveFirstEvent,ref bSaveEveryEvent,ref bSaveMaxMin,ref bSaveSlopeChange,ref bSavePositiveOnly,ref nSaveMin,ref nSaveMinDays,ref nSaveMax,ref nStepTotalMax,ref nStepNullMax,ref nIterationMax,ref nstage,ref rDispTarget,ref rTolRelConvergeForce,ref rTolRelConvergeDefor,ref rTolRelEventForce,ref rTolRelEventDefor,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCasePrev.Length,aCaseMode.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Sends one integer setting for the case jcase. No names or arrays are involved, so no length
/// arguments follow the code slots.
/// </summary>
public void CaseIterationMaxConstantStiffSet(ref int jcase,ref int nIterationMax)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseIterationMaxConstantStiffSet(ref modelTag,ref jcase,ref nIterationMax,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Same shape as CaseIterationMaxConstantStiffSet: jcase and nIterationMax by reference, then the
/// fatal and case checks. Only the native routine differs.
/// </summary>
public void CaseIterationMaxNewtonRaphsonSet(ref int jcase,ref int nIterationMax)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseIterationMaxNewtonRaphsonSet(ref modelTag,ref jcase,ref nIterationMax,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Four arrays, nDispTermRA1, jJointRA1, jDofRA1 and rDispRA1, each passed from element 1. No
/// managed check compares nGenDisp or nDispDim with the array lengths. The caller must size the
/// arrays to whatever the counts imply, plus the unused element 0.
/// </summary>
public void CaseDispControlMultiSet(ref int jcase,ref int nGenDisp,ref int nDispDim,int[]nDispTermRA1,int[]jJointRA1,int[]jDofRA1,double[]rDispRA1)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseDispControlMultiSet(ref modelTag,ref jcase,ref nGenDisp,ref nDispDim,ref nDispTermRA1[1],ref jJointRA1[1],ref jDofRA1[1],ref rDispRA1[1],ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards one bool for the case jcase by reference. The fatal code is checked before the case
/// code.
/// </summary>
public void CaseApplyLoadAndChangeMatTempSet(ref int jcase,ref bool bApplyLoadAndChangeMatTemp)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseApplyLoadAndChangeMatTempSet(ref modelTag,ref jcase,ref bApplyLoadAndChangeMatTemp,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards the integer nStepMax for the case jcase. The pattern is the same as the other one-value
/// setters: tag first, codes last, no lengths.
/// </summary>
public void CaseStepMaxLineSearchSet(ref int jcase,ref int nStepMax)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseStepMaxLineSearchSet(ref modelTag,ref jcase,ref nStepMax,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards the double rTolRel by reference for the case jcase. There are no arrays or strings, so
/// the only managed exception the try can meet is a null model.
/// </summary>
public void CaseTolRelLineSearchSet(ref int jcase,ref double rTolRel)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseTolRelLineSearchSet(ref modelTag,ref jcase,ref rTolRel,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards the double rFactorStep for the case jcase, then checks the fatal and case codes in that
/// order.
/// </summary>
public void CaseFactorStepLineSearchSet(ref int jcase,ref double rFactorStep)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseFactorStepLineSearchSet(ref modelTag,ref jcase,ref rFactorStep,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Mixes scalars and arrays: kLoadControl, nDispDim and rDispTarget by reference, then jJointRA1,
/// jDofRA1 and rDispRA1 from element 1. A null array raises NullReferenceException while its
/// element is taken inside the try, and the caller receives cException.
/// </summary>
public void CaseLoadApplicationControlSet(ref int jcase,ref int kLoadControl,ref int nDispDim,ref double rDispTarget,int[]jJointRA1,int[]jDofRA1,double[]rDispRA1)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseLoadApplicationControlSet(ref modelTag,ref jcase,ref kLoadControl,ref nDispDim,ref rDispTarget,ref jJointRA1[1],ref jDofRA1[1],ref rDispRA1[1],ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards one integer, nIterationMaxTargetForce, for the case jcase. On success the caller's
/// variable holds whatever the native call leaves in it.
/// </summary>
public void CaseIterationMaxTargetForceSet(ref int jcase,ref int nIterationMaxTargetForce)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseIterationMaxTargetForceSet(ref modelTag,ref jcase,ref nIterationMaxTargetForce,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards one bool for the case jcase. A fatal code takes priority over a case code when both
/// come back nonzero.
/// </summary>
public void CaseContinueIfNoConvergeTargetForceSet(ref int jcase,ref bool bContinueIfNoConvergeTargetForce)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseContinueIfNoConvergeTargetForceSet(ref modelTag,ref jcase,ref bContinueIfNoConvergeTargetForce,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards the double rTolRelConvergeForceTargetForce for the case jcase, with the usual
/// fatal-then-case checks.
/// </summary>
public void CaseTolRelConvergeForceTargetForceSet(ref int jcase,ref double rTolRelConvergeForceTargetForce)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseTolRelConvergeForceTargetForceSet(ref modelTag,ref jcase,ref rTolRelConvergeForceTargetForce,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards the double rFactorAccelTargetForce for the case jcase. The structure matches the other
/// target-force setters.
/// </summary>
public void CaseFactorAccelTargetForceSet(ref int jcase,ref double rFactorAccelTargetForce)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseFactorAccelTargetForceSet(ref modelTag,ref jcase,ref rFactorAccelTargetForce,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards the bool bStagesAreIndependent for the case jcase, then checks the fatal and case
/// codes.
/// </summary>
public void CaseStagesAreIndependentSet(ref int jcase,ref bool bStagesAreIndependent)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseStagesAreIndependentSet(ref modelTag,ref jcase,ref bStagesAreIndependent,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards the bool bEventOnlyMaxEvStop for the case jcase, following the same single-value
/// pattern.
/// </summary>
public void CaseEventOnlyMaxEvStopSet(ref int jcase,ref bool bEventOnlyMaxEvStop)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseEventOnlyMaxEvStopSet(ref modelTag,ref jcase,ref bEventOnlyMaxEvStop,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards the integer kEventOnlyCorrStep for the case jcase, following the same single-value
/// pattern.
/// </summary>
public void CaseEventOnlyCorrStepSet(ref int jcase,ref int kEventOnlyCorrStep)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseEventOnlyCorrStepSet(ref modelTag,ref jcase,ref kEventOnlyCorrStep,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards two values, the integer nEventZeroMax and the double rEventOnlyStepMin, for the case
/// jcase, in that order.
/// </summary>
public void CaseEventOnlyStepMinParamSet(ref int jcase,ref int nEventZeroMax,ref double rEventOnlyStepMin)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseEventOnlyStepMinParamSet(ref modelTag,ref jcase,ref nEventZeroMax,ref rEventOnlyStepMin,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Base variant of the CrackSec setters. It carries kCode, two bools, nCrackIterMax and four
/// doubles for the case jcase. The numbered variants below each add or split parameters, so callers
/// must pick the one whose list matches.
/// </summary>
public void CaseCrackSecSet(ref int jcase,ref int kCode,ref bool bContinueIfNoConverge,ref bool bTimeDepOverwrite,ref int nCrackIterMax,ref double rDispTol,ref double rAge,ref double rCreepCoeff,ref double rShrinkCoeff)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseCrackSecSet(ref modelTag,ref jcase,ref kCode,ref bContinueIfNoConverge,ref bTimeDepOverwrite,ref nCrackIterMax,ref rDispTol,ref rAge,ref rCreepCoeff,ref rShrinkCoeff,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Extends CaseCrackSecSet. bQuickTensSlab is inserted after bTimeDepOverwrite, rDecelFact after
/// rDispTol, and rMinReinfRatioTens and rMinReinfRatioComp are appended.
/// </summary>
public void CaseCrackSecSet01(ref int jcase,ref int kCode,ref bool bContinueIfNoConverge,ref bool bTimeDepOverwrite,ref bool bQuickTensSlab,ref int nCrackIterMax,ref double rDispTol,ref double rDecelFact,ref double rAge,ref double rCreepCoeff,ref double rShrinkCoeff,ref double rMinReinfRatioTens,ref double rMinReinfRatioComp)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseCrackSecSet01(ref modelTag,ref jcase,ref kCode,ref bContinueIfNoConverge,ref bTimeDepOverwrite,ref bQuickTensSlab,ref nCrackIterMax,ref rDispTol,ref rDecelFact,ref rAge,ref rCreepCoeff,ref rShrinkCoeff,ref rMinReinfRatioTens,ref rMinReinfRatioComp,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Same list as CaseCrackSecSet01 with rAgingCoeff appended before the code slots.
/// </summary>
public void CaseCrackSecSet02(ref int jcase,ref int kCode,ref bool bContinueIfNoConverge,ref bool bTimeDepOverwrite,ref bool bQuickTensSlab,ref int nCrackIterMax,ref double rDispTol,ref double rDecelFact,ref double rAge,ref double rCreepCoeff,ref double rShrinkCoeff,ref double rMinReinfRatioTens,ref double rMinReinfRatioComp,ref double rAgingCoeff)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseCrackSecSet02(ref modelTag,ref jcase,ref kCode,ref bContinueIfNoConverge,ref bTimeDepOverwrite,ref bQuickTensSlab,ref nCrackIterMax,ref rDispTol,ref rDecelFact,ref rAge,ref rCreepCoeff,ref rShrinkCoeff,ref rMinReinfRatioTens,ref rMinReinfRatioComp,ref rAgingCoeff,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Same list as CaseCrackSecSet03 with kTypeConv inserted right after kCode.
/// </summary>
public void CaseCrackSecSet04(ref int jcase,ref int kCode,ref int kTypeConv,ref bool bContinueIfNoConverge,ref bool bTimeDepOverwrite,ref bool bQuickTensSlab,ref int nCrackIterMax,ref double rDispTol,ref double rDecelFact,ref double rAgeStart,ref double rAgeEnd,ref double rCreepCoeff,ref double rShrinkCoeff,ref double rMinReinfRatioTens,ref double rMinReinfRatioComp,ref double rAgingCoeff)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseCrackSecSet04(ref modelTag,ref jcase,ref kCode,ref kTypeConv,ref bContinueIfNoConverge,ref bTimeDepOverwrite,ref bQuickTensSlab,ref nCrackIterMax,ref rDispTol,ref rDecelFact,ref rAgeStart,ref rAgeEnd,ref rCreepCoeff,ref rShrinkCoeff,ref rMinReinfRatioTens,ref rMinReinfRatioComp,ref rAgingCoeff,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Same list as CaseCrackSecSet02 except that rAge is replaced by the pair rAgeStart and rAgeEnd,
/// in that order.
/// </summary>
public void CaseCrackSecSet03(ref int jcase,ref int kCode,ref bool bContinueIfNoConverge,ref bool bTimeDepOverwrite,ref bool bQuickTensSlab,ref int nCrackIterMax,ref double rDispTol,ref double rDecelFact,ref double rAgeStart,ref double rAgeEnd,ref double rCreepCoeff,ref double rShrinkCoeff,ref double rMinReinfRatioTens,ref double rMinReinfRatioComp,ref double rAgingCoeff)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseCrackSecSet03(ref modelTag,ref jcase,ref kCode,ref bContinueIfNoConverge,ref bTimeDepOverwrite,ref bQuickTensSlab,ref nCrackIterMax,ref rDispTol,ref rDecelFact,ref rAgeStart,ref rAgeEnd,ref rCreepCoeff,ref rShrinkCoeff,ref rMinReinfRatioTens,ref rMinReinfRatioComp,ref rAgingCoeff,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Sends two names with their lengths plus mode-count, flag and frequency settings by reference.
/// The fatal code is checked first, then the case code.
/// </summary>
public void CaseModal(string acase,string aCaseStiff,ref int nLoadDim,ref int kTypeMode,ref int nModeMax,ref int nModeMin,ref bool bResidualMass,ref double rFreqCycShift,ref double rFreqCycCutoff,ref double rTolRelEigen,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseModal(ref modelTag,acase,aCaseStiff,ref nLoadDim,ref kTypeMode,ref nModeMax,ref nModeMin,ref bResidualMass,ref rFreqCycShift,ref rFreqCycCutoff,ref rTolRelEigen,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCaseStiff.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards the integer kAutoShift for the case jcase, then checks the fatal and case codes.
/// </summary>
public void CaseModalAutoShiftSet(ref int jcase,ref int kAutoShift)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseModalAutoShiftSet(ref modelTag,ref jcase,ref kAutoShift,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards the integer nLoadApp for the case jcase, then checks the fatal and case codes.
/// </summary>
public void CaseModalExternNumLoadAppSet(ref int jcase,ref int nLoadApp)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseModalExternNumLoadAppSet(ref modelTag,ref jcase,ref nLoadApp,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards iMode with two doubles for the case jcase. The mode index is a plain int, and no
/// managed range check is made on it.
/// </summary>
public void CaseModalExternDampSet(ref int jcase,ref int iMode,ref double rDampingElem,ref double rDampingCompModal)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseModalExternDampSet(ref modelTag,ref jcase,ref iMode,ref rDampingElem,ref rDampingCompModal,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards iMode, iMissMass, rStiff and rMass for the case jcase, in that order, then checks the
/// fatal and case codes.
/// </summary>
public void CaseModalExternRespSet(ref int jcase,ref int iMode,ref int iMissMass,ref double rStiff,ref double rMass)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseModalExternRespSet(ref modelTag,ref jcase,ref iMode,ref iMissMass,ref rStiff,ref rMass,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards iLoadApp, kLoad and iLoad with two doubles for the case jcase. The order must match the
/// native call position by position.
/// </summary>
public void CaseModalExternLoadAppSet(ref int jcase,ref int iLoadApp,ref int kLoad,ref int iLoad,ref double rMasslessLoad,ref double rPeriodEff)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseModalExternLoadAppSet(ref modelTag,ref jcase,ref iLoadApp,ref kLoad,ref iLoad,ref rMasslessLoad,ref rPeriodEff,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards iLoadApp and iMode with four doubles for the case jcase. The doubles keep their
/// declared order: partic, direct, dynamic, static.
/// </summary>
public void CaseModalExternLoadAppParticSet(ref int jcase,ref int iLoadApp,ref int iMode,ref double rParticFactor,ref double rDirectFactor,ref double rDynamicRatio,ref double rStaticRatio)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseModalExternLoadAppParticSet(ref modelTag,ref jcase,ref iLoadApp,ref iMode,ref rParticFactor,ref rDirectFactor,ref rDynamicRatio,ref rStaticRatio,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Sends three names, acase, aCaseStatic and aCaseMode, with their lengths appended in the same
/// order, plus combination and frequency settings. A null name in any of the three comes back as
/// cException.
/// </summary>
public void CaseSpectrum(string acase,string aCaseStatic,string aCaseMode,ref int nLoadDim,ref int kCombMode,ref int kCombDir,ref double rCombDir,ref double rFreqCyc1,ref double rFreqCyc2,ref double rDuration,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseSpectrum(ref modelTag,acase,aCaseStatic,aCaseMode,ref nLoadDim,ref kCombMode,ref kCombDir,ref rCombDir,ref rFreqCyc1,ref rFreqCyc2,ref rDuration,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCaseStatic.Length,aCaseMode.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards kCombMode for the case jcase. It is a single-integer setter with the usual two code
/// checks.
/// </summary>
public void CaseSpectrumPeriodicRigidCombSet(ref int jcase,ref int kCombMode)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseSpectrumPeriodicRigidCombSet(ref modelTag,ref jcase,ref kCombMode,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Sends two names, acase and aCaseMode, with nLoadDim, kType, nStepOut, rStepOut and jcase by
/// reference. The two lengths trail the code slots.
/// </summary>
public void CaseHistModalLin(string acase,string aCaseMode,ref int nLoadDim,ref int kType,ref int nStepOut,ref double rStepOut,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseHistModalLin(ref modelTag,acase,aCaseMode,ref nLoadDim,ref kType,ref nStepOut,ref rStepOut,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCaseMode.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Sends three names and a set of integer and double settings. As with every string call here, the
/// lengths are read inside the try, so a null name is wrapped as cException.
/// </summary>
public void CaseHistModalNonlin(string acase,string aCasePrev,string aCaseMode,ref int nLoadDim,ref int kType,ref int nStepOut,ref int nIterationMaxUpper,ref int nIterationMaxLower,ref double rStepOut,ref double rPeriodStatic,ref double rSubstepMax,ref double rSubstepMin,ref double rTolRelConvergeForce,ref double rTolRelConvergeEnergy,ref double rFactorConverge,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseHistModalNonlin(ref modelTag,acase,aCasePrev,aCaseMode,ref nLoadDim,ref kType,ref nStepOut,ref nIterationMaxUpper,ref nIterationMaxLower,ref rStepOut,ref rPeriodStatic,ref rSubstepMax,ref rSubstepMin,ref rTolRelConvergeForce,ref rTolRelConvergeEnergy,ref rFactorConverge,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCasePrev.Length,aCaseMode.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards the bool bDoTranspose for the case jcase, then checks the fatal and case codes.
/// </summary>
public void CaseHistModalDoTransposeSet(ref int jcase,ref bool bDoTranspose)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseHistModalDoTransposeSet(ref modelTag,ref jcase,ref bDoTranspose,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Sends three names with integration settings, including three theta, three gamma and three beta
/// doubles, kept in that declared order. The fatal code is checked before the case code.
/// </summary>
public void CaseHistDirectLin(string acase,string aCaseStiff,string aCaseMode,ref int nLoadDim,ref int kTypeIntegrate,ref int nStepOut,ref double rStepOut,ref double rTheta1,ref double rTheta2,ref double rTheta3,ref double rGamma0,ref double rGamma1,ref double rGamma2,ref double rBeta0,ref double rBeta1,ref double rBeta2,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseHistDirectLin(ref modelTag,acase,aCaseStiff,aCaseMode,ref nLoadDim,ref kTypeIntegrate,ref nStepOut,ref rStepOut,ref rTheta1,ref rTheta2,ref rTheta3,ref rGamma0,ref rGamma1,ref rGamma2,ref rBeta0,ref rBeta1,ref rBeta2,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCaseStiff.Length,aCaseMode.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Sends three names plus the output-step, substep and padding settings, then checks the fatal and
/// case codes.
/// </summary>
public void CaseHistDirectLinFreq(string acase,string aCaseStiff,string aCaseMode,ref int nLoadDim,ref int kType,ref int nStepOut,ref double rStepOut,ref int nSubstep,ref int kPaddingTransientAdjust,ref double rPaddingTransient,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseHistDirectLinFreq(ref modelTag,acase,aCaseStiff,aCaseMode,ref nLoadDim,ref kType,ref nStepOut,ref rStepOut,ref nSubstep,ref kPaddingTransientAdjust,ref rPaddingTransient,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCaseStiff.Length,aCaseMode.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Extends CaseHistDirectLinFreq with soil, wave and frequency-interpolation settings.
/// rWaveCompRatioRA2 is the only array and goes from element 1, so it needs at least two elements
/// even when nRatioTerms is zero.
/// </summary>
public void CaseHistDirectLinFreqSSI(string acase,string aCaseStiff,string aCaseMode,ref int nLoadDim,ref int kType,ref int nStepOut,ref double rStepOut,ref int nSubstep,ref int kPaddingTransientAdjust,ref double rPaddingTransient,ref int iTagSoilProfile,ref int iControlPointLayer,ref int nLayerHalfspace,ref double rSoilElevation,ref double rControlPointX,ref double rControlPointY,ref double rRadius,ref int kTypeWave,ref bool bWaveR,ref bool bWaveSV,ref bool bWaveP,ref bool bWaveSH,ref bool bWaveL,ref double rAngleSV,ref double rAngleP,ref double rAngleSH,ref double rAngleWithX,ref int nRatioTerms,double[]rWaveCompRatioRA2,ref bool bUseFreqInterp,ref int nFreqIncr,ref double rFreqMin,ref double rFreqMax,ref int nFreqExtra,ref int nFreqFract,ref double rFreqMaxConsidered,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseHistDirectLinFreqSSI(ref modelTag,acase,aCaseStiff,aCaseMode,ref nLoadDim,ref kType,ref nStepOut,ref rStepOut,ref nSubstep,ref kPaddingTransientAdjust,ref rPaddingTransient,ref iTagSoilProfile,ref iControlPointLayer,ref nLayerHalfspace,ref rSoilElevation,ref rControlPointX,ref rControlPointY,ref rRadius,ref kTypeWave,ref bWaveR,ref bWaveSV,ref bWaveP,ref bWaveSH,ref bWaveL,ref rAngleSV,ref rAngleP,ref rAngleSH,ref rAngleWithX,ref nRatioTerms,ref rWaveCompRatioRA2[1],ref bUseFreqInterp,ref nFreqIncr,ref rFreqMin,ref rFreqMax,ref nFreqExtra,ref nFreqFract,ref rFreqMaxConsidered,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCaseStiff.Length,aCaseMode.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Sends three names with geometry and the seven bNonlin flags, then the integration and tolerance
/// doubles. The three name lengths trail the code slots.
/// </summary>
public void CaseHistDirectNonlin(string acase,string aCasePrev,string aCaseMode,ref int nLoadDim,ref int kTypeIntegrate,ref int nStepOut,ref int kNonlinGeom,ref bool bNonlinFramePlimit,ref bool bNonlinFrameHinge,ref bool bNonlinPipePlimit,ref bool bNonlinPipeHinge,ref bool bNonlinCablePlimit,ref bool bNonlinNllinkElastic,ref bool bNonlinNllinkOther,ref int nIterationMax,ref double rStepOut,ref double rTheta1,ref double rTheta2,ref double rTheta3,ref double rGamma0,ref double rGamma1,ref double rGamma2,ref double rBeta0,ref double rBeta1,ref double rBeta2,ref double rSubstepMax,ref double rSubstepMin,ref double rTolRelConvergeForce,ref double rTolRelConvergeDefor,ref double rTolRelEventForce,ref double rTolRelEventDefor,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseHistDirectNonlin(ref modelTag,acase,aCasePrev,aCaseMode,ref nLoadDim,ref kTypeIntegrate,ref nStepOut,ref kNonlinGeom,ref bNonlinFramePlimit,ref bNonlinFrameHinge,ref bNonlinPipePlimit,ref bNonlinPipeHinge,ref bNonlinCablePlimit,ref bNonlinNllinkElastic,ref bNonlinNllinkOther,ref nIterationMax,ref rStepOut,ref rTheta1,ref rTheta2,ref rTheta3,ref rGamma0,ref rGamma1,ref rGamma2,ref rBeta0,ref rBeta1,ref rBeta2,ref rSubstepMax,ref rSubstepMin,ref rTolRelConvergeForce,ref rTolRelConvergeDefor,ref rTolRelEventForce,ref rTolRelEventDefor,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCasePrev.Length,aCaseMode.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Same as CaseHistDirectNonlin without the seven bNonlin flags. Everything else keeps its
/// position.
/// </summary>
public void CaseHistDirectNonlin01(string acase,string aCasePrev,string aCaseMode,ref int nLoadDim,ref int kTypeIntegrate,ref int nStepOut,ref int kNonlinGeom,ref int nIterationMax,ref double rStepOut,ref double rTheta1,ref double rTheta2,ref double rTheta3,ref double rGamma0,ref double rGamma1,ref double rGamma2,ref double rBeta0,ref double rBeta1,ref double rBeta2,ref double rSubstepMax,ref double rSubstepMin,ref double rTolRelConvergeForce,ref double rTolRelConvergeDefor,ref double rTolRelEventForce,ref double rTolRelEventDefor,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseHistDirectNonlin01(ref modelTag,acase,aCasePrev,aCaseMode,ref nLoadDim,ref kTypeIntegrate,ref nStepOut,ref kNonlinGeom,ref nIterationMax,ref rStepOut,ref rTheta1,ref rTheta2,ref rTheta3,ref rGamma0,ref rGamma1,ref rGamma2,ref rBeta0,ref rBeta1,ref rBeta2,ref rSubstepMax,ref rSubstepMin,ref rTolRelConvergeForce,ref rTolRelConvergeDefor,ref rTolRelEventForce,ref rTolRelEventDefor,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCasePrev.Length,aCaseMode.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Same as CaseHistDirectNonlin01 with bDynMovingMass and nDynStat inserted after kNonlinGeom.
/// </summary>
public void CaseHistDirectNonlin02(string acase,string aCasePrev,string aCaseMode,ref int nLoadDim,ref int kTypeIntegrate,ref int nStepOut,ref int kNonlinGeom,ref bool bDynMovingMass,ref int nDynStat,ref int nIterationMax,ref double rStepOut,ref double rTheta1,ref double rTheta2,ref double rTheta3,ref double rGamma0,ref double rGamma1,ref double rGamma2,ref double rBeta0,ref double rBeta1,ref double rBeta2,ref double rSubstepMax,ref double rSubstepMin,ref double rTolRelConvergeForce,ref double rTolRelConvergeDefor,ref double rTolRelEventForce,ref double rTolRelEventDefor,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseHistDirectNonlin02(ref modelTag,acase,aCasePrev,aCaseMode,ref nLoadDim,ref kTypeIntegrate,ref nStepOut,ref kNonlinGeom,ref bDynMovingMass,ref nDynStat,ref nIterationMax,ref rStepOut,ref rTheta1,ref rTheta2,ref rTheta3,ref rGamma0,ref rGamma1,ref rGamma2,ref rBeta0,ref rBeta1,ref rBeta2,ref rSubstepMax,ref rSubstepMin,ref rTolRelConvergeForce,ref rTolRelConvergeDefor,ref rTolRelEventForce,ref rTolRelEventDefor,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCasePrev.Length,aCaseMode.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Sends two names with nLoadDim, nMode and rTolRelEigen, then checks the fatal and case codes.
/// </summary>
public void CaseBuckling(string acase,string aCaseStiff,ref int nLoadDim,ref int nMode,ref double rTolRelEigen,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseBuckling(ref modelTag,acase,aCaseStiff,ref nLoadDim,ref nMode,ref rTolRelEigen,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCaseStiff.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Sends two names with nLoadDim and the single double rFreqCyc, then checks the fatal and case
/// codes.
/// </summary>
public void CaseUDSS(string acase,string aCaseStiff,ref int nLoadDim,ref double rFreqCyc,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseUDSS(ref modelTag,acase,aCaseStiff,ref nLoadDim,ref rFreqCyc,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCaseStiff.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Sends three names with frequency-count and range settings, then checks the fatal and case codes.
/// </summary>
public void CaseCyclicDirect(string acase,string aCaseStiff,string aCaseMode,ref int nLoadDim,ref int nFreqIncr,ref int nFreqExtra,ref int nFreqFract,ref double rFreqMin,ref double rFreqMax,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseCyclicDirect(ref modelTag,acase,aCaseStiff,aCaseMode,ref nLoadDim,ref nFreqIncr,ref nFreqExtra,ref nFreqFract,ref rFreqMin,ref rFreqMax,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCaseStiff.Length,aCaseMode.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Takes exactly the same parameter list as CaseCyclicDirect but calls Go_JobCasePsdDirect instead.
/// </summary>
public void CasePsdDirect(string acase,string aCaseStiff,string aCaseMode,ref int nLoadDim,ref int nFreqIncr,ref int nFreqExtra,ref int nFreqFract,ref double rFreqMin,ref double rFreqMax,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCasePsdDirect(ref modelTag,acase,aCaseStiff,aCaseMode,ref nLoadDim,ref nFreqIncr,ref nFreqExtra,ref nFreqFract,ref rFreqMin,ref rFreqMax,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCaseStiff.Length,aCaseMode.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes rFreqRA1 from element 1 together with nFreqDim. At least two elements are needed
/// regardless of nFreqDim.
/// </summary>
public void CaseFreqExtra(ref int jcase,ref int nFreqDim,double[]rFreqRA1)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseFreqExtra(ref modelTag,ref jcase,ref nFreqDim,ref rFreqRA1[1],ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Same shape as CaseFreqExtra, with rFreqRA1 from element 1 and nFreqDim by reference, but a
/// different native routine.
/// </summary>
public void CaseFreqFract(ref int jcase,ref int nFreqDim,double[]rFreqRA1)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseFreqFract(ref modelTag,ref jcase,ref nFreqDim,ref rFreqRA1[1],ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes jElemRA1 from element 1 with kDomain, kelem and nElem. An array shorter than two elements
/// fails inside the try and is reported as cException.
/// </summary>
public void CaseFreqSSIDomainSet(ref int jcase,ref int kDomain,ref int kelem,int[]jElemRA1,ref int nElem)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseFreqSSIDomainSet(ref modelTag,ref jcase,ref kDomain,ref kelem,ref jElemRA1[1],ref nElem,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Has no case code: only the fatal code is checked. The bool bInDomain comes first after the tag,
/// followed by jcase, kelem and jElem.
/// </summary>
public void FreqSSIDomainInterface(ref bool bInDomain,ref int jcase,ref int kelem,ref int jElem)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobFreqSSIInterface(ref modelTag,ref bInDomain,ref jcase,ref kelem,ref jElem,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Same parameter shape as FreqSSIDomainInterface, routed to Go_JobFreqSSIStructure. Only a fatal
/// code is checked.
/// </summary>
public void FreqSSIDomainStructure(ref bool bInDomain,ref int jcase,ref int kelem,ref int jElem)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobFreqSSIStructure(ref modelTag,ref bInDomain,ref jcase,ref kelem,ref jElem,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Same parameter shape as FreqSSIDomainInterface, routed to Go_JobFreqSSIExcavated. Only a fatal
/// code is checked.
/// </summary>
public void FreqSSIDomainExcavated(ref bool bInDomain,ref int jcase,ref int kelem,ref int jElem)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobFreqSSIExcavated(ref modelTag,ref bInDomain,ref jcase,ref kelem,ref jElem,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Sends two names and jcase. Two lengths trail the code slots, in the same order as the names.
/// </summary>
public void CaseBridgeInfline(string acase,string aCaseStiff,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseBridgeInfline(ref modelTag,acase,aCaseStiff,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCaseStiff.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Sends two names with nlane, nAssign and jcase, then checks the fatal and case codes.
/// </summary>
public void CaseMovingLoad(string acase,string aCaseStiff,ref int nlane,ref int nAssign,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseMovingLoad(ref modelTag,acase,aCaseStiff,ref nlane,ref nAssign,ref jcase,ref caseCode,ref fatalCode,acase.Length,aCaseStiff.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes rFactorRA1 from element 1 with nLaneDim for the case jcase.
/// </summary>
public void CaseMovingLoadFactor(ref int jcase,ref int nLaneDim,double[]rFactorRA1)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseMovingLoadFactor(ref modelTag,ref jcase,ref nLaneDim,ref rFactorRA1[1],ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes iLaneRA1 from element 1 after the scalar settings iAssign, nLaneDim, rScale, iClass and
/// the min and max counts.
/// </summary>
public void CaseMovingLoadAssign(ref int jcase,ref int iAssign,ref int nLaneDim,ref double rScale,ref int iClass,ref int nLaneLoadedMin,ref int nLaneLoadedMax,int[]iLaneRA1)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseMovingLoadAssign(ref modelTag,ref jcase,ref iAssign,ref nLaneDim,ref rScale,ref iClass,ref nLaneLoadedMin,ref nLaneLoadedMax,ref iLaneRA1[1],ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards three doubles for the case jcase, in the declared order vertical, braking, centrifugal.
/// </summary>
public void CaseMovingLoadDirections(ref int jcase,ref double rFactorVertical,ref double rFactorBraking,ref double rFactorCentrifugal)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseMovingLoadDirections(ref modelTag,ref jcase,ref rFactorVertical,ref rFactorBraking,ref rFactorCentrifugal,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Sends a single name, so exactly one length argument follows the code slots.
/// </summary>
public void CaseExternalResults(string acase,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseExternalResults(ref modelTag,acase,ref jcase,ref caseCode,ref fatalCode,acase.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards kStatus and the step pair j1Step, j2Step for the case jcase, then checks the fatal and
/// case codes.
/// </summary>
public void CasePutStatusExternalResults(ref int jcase,ref int kStatus,ref int j1Step,ref int j2Step)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCasePutStatusExternalResults(ref modelTag,ref jcase,ref kStatus,ref j1Step,ref j2Step,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards the step pair j1Step, j2Step for the case jcase, then checks the fatal and case codes.
/// </summary>
public void CaseExternalResultsStepsSet(ref int jcase,ref int j1Step,ref int j2Step)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseExternalResultsStepsSet(ref modelTag,ref jcase,ref j1Step,ref j2Step,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards icase and jcase by reference. On success both caller variables hold whatever values the
/// native call leaves.
/// </summary>
public void CaseGetHandle(ref int icase,ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseGetHandle(ref modelTag,ref icase,ref jcase,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Fills a fixed 64-element short buffer through the native call and converts it to a string. Only
/// a fatal code is checked. The returned name is built after that check and before KeepAlive.
/// </summary>
public string CaseGetName(ref int jcase)
{int fatalCode=0;
// Passed by reference as the buffer size given to the native routine. Its value on return is not
// used to cut the string.
int nameLength=64;
// Each short is later cast to char one for one; for example, a stored value of 65 becomes 'A'.
short[]name=new short[64];
// Sets every slot to zero before the call, so slots the native routine does not write hold 0.
for(int index=0;index<nameLength;index++)name[index]=0;
try
{int modelTag=model.Tag;
// name[0] is passed as the start of the buffer. Unlike the caller arrays elsewhere, indexing
// starts at element 0 here.
ZenlelixGo.Go_JobCaseGetName(ref modelTag,ref jcase,ref name[0],ref nameLength,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
// Builds a 64-character string from the whole buffer and trims white space from both ends. For
// example, a name padded on the right with spaces up to 64 characters comes back without the
// padding.
string result=new string(Array.ConvertAll(name,character=>(char)character)).Trim();
GC.KeepAlive(this);
return result;}

/// <summary>
/// Forwards iLoadAss, kLoad, iLoad, iCsys, iFunc, jstep, nCycRitz, one bool and six doubles for the
/// case jcase. The long positional list means a misplaced argument compiles silently when the types
/// match.
/// </summary>
public void CaseLoadAss01(ref int jcase,ref int iLoadAss,ref int kLoad,ref int iLoad,ref int iCsys,ref int iFunc,ref int jstep,ref int nCycRitz,ref bool bLoadAddedElemOnly,ref double rScaleLoad,ref double rAngleAccel,ref double rScaleTime,ref double rArrivalTime,ref double rPhaseAngle,ref double rPercentPartic)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseLoadAss01(ref modelTag,ref jcase,ref iLoadAss,ref kLoad,ref iLoad,ref iCsys,ref iFunc,ref jstep,ref nCycRitz,ref bLoadAddedElemOnly,ref rScaleLoad,ref rAngleAccel,ref rScaleTime,ref rArrivalTime,ref rPhaseAngle,ref rPercentPartic,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards rDampingFunc for load assignment iLoadAss of the case jcase.
/// </summary>
public void CaseLoadAssDampingFuncSet(ref int jcase,ref int iLoadAss,ref double rDampingFunc)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseLoadAssDampingFuncSet(ref modelTag,ref jcase,ref iLoadAss,ref rDampingFunc,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes jElemRA1 from element 1 with kAction, kelem, bElemAll and nElem. The array still needs
/// two elements when bElemAll is set, because element 1 is taken either way.
/// </summary>
public void CaseLoadAssGroup(ref int jcase,ref int iLoadAss,ref int kAction,ref int kelem,ref bool bElemAll,int[]jElemRA1,ref int nElem)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseLoadAssGroup(ref modelTag,ref jcase,ref iLoadAss,ref kAction,ref kelem,ref bElemAll,ref jElemRA1[1],ref nElem,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards the single double rDampConst for the case jcase.
/// </summary>
public void CaseDampingConstant(ref int jcase,ref double rDampConst)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseDampingConstant(ref modelTag,ref jcase,ref rDampConst,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards rDampMass and rDampStiff for the case jcase, in that order.
/// </summary>
public void CaseDampingProport(ref int jcase,ref double rDampMass,ref double rDampStiff)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseDampingProport(ref modelTag,ref jcase,ref rDampMass,ref rDampStiff,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards iDampMode with two ratios and two values for the case jcase. The ratio pair precedes
/// the value pair.
/// </summary>
public void CaseDampingProportRatioPeriod(ref int jcase,ref int iDampMode,ref double rDampRatio1,ref double rDampRatio2,ref double rDampValue1,ref double rDampValue2)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseDampingProportRatioPeriod(ref modelTag,ref jcase,ref iDampMode,ref rDampRatio1,ref rDampRatio2,ref rDampValue1,ref rDampValue2,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Same parameter list as CaseDampingProportRatioPeriod, routed to the Freq variant of the native
/// routine.
/// </summary>
public void CaseDampingProportRatioFreq(ref int jcase,ref int iDampMode,ref double rDampRatio1,ref double rDampRatio2,ref double rDampValue1,ref double rDampValue2)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseDampingProportRatioFreq(ref modelTag,ref jcase,ref iDampMode,ref rDampRatio1,ref rDampRatio2,ref rDampValue1,ref rDampValue2,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes rFreqCycRA1 and rDampRA1, each from element 1, with nDampInterp. Both arrays need two or
/// more elements.
/// </summary>
public void CaseDampingByFreqCyc(ref int jcase,ref int nDampInterp,double[]rFreqCycRA1,double[]rDampRA1)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseDampingByFreqCyc(ref modelTag,ref jcase,ref nDampInterp,ref rFreqCycRA1[1],ref rDampRA1[1],ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Same shape as CaseDampingByFreqCyc, but the first array is rPeriodRA1.
/// </summary>
public void CaseDampingByPeriod(ref int jcase,ref int nDampInterp,double[]rPeriodRA1,double[]rDampRA1)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseDampingByPeriod(ref modelTag,ref jcase,ref nDampInterp,ref rPeriodRA1[1],ref rDampRA1[1],ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes iModeRA1 and rDampRA1 from element 1 with nDampOverwrite. The two arrays are paired by
/// position on the native side, so they must be the same length.
/// </summary>
public void CaseDampingOverwrite(ref int jcase,ref int nDampOverwrite,int[]iModeRA1,double[]rDampRA1)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseDampingOverwrite(ref modelTag,ref jcase,ref nDampOverwrite,ref iModeRA1[1],ref rDampRA1[1],ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards rDampHysMass and rDampHysStiff for the case jcase.
/// </summary>
public void CaseDampingHysConst(ref int jcase,ref double rDampHysMass,ref double rDampHysStiff)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseDampingHysConst(ref modelTag,ref jcase,ref rDampHysMass,ref rDampHysStiff,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes three arrays from element 1, rFreqCycRA1, rDampHysMassRA1 and rDampHysStiffRA1, with
/// nDampInterp. Each needs at least two elements.
/// </summary>
public void CaseDampingHysInterp(ref int jcase,ref int nDampInterp,double[]rFreqCycRA1,double[]rDampHysMassRA1,double[]rDampHysStiffRA1)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseDampingHysInterp(ref modelTag,ref jcase,ref nDampInterp,ref rFreqCycRA1[1],ref rDampHysMassRA1[1],ref rDampHysStiffRA1[1],ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Same parameters as CaseDampingProport, routed to Go_JobCaseDampingRayleigh.
/// </summary>
public void CaseDampingRayleigh(ref int jcase,ref double rDampMass,ref double rDampStiff)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseDampingRayleigh(ref modelTag,ref jcase,ref rDampMass,ref rDampStiff,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Same parameters as CaseDampingProportRatioPeriod, routed to the Rayleigh period routine.
/// </summary>
public void CaseDampingRayleighRatioPeriod(ref int jcase,ref int iDampMode,ref double rDampRatio1,ref double rDampRatio2,ref double rDampValue1,ref double rDampValue2)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseDampingRayleighRatioPeriod(ref modelTag,ref jcase,ref iDampMode,ref rDampRatio1,ref rDampRatio2,ref rDampValue1,ref rDampValue2,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Same parameters as CaseDampingProportRatioFreq, routed to the Rayleigh frequency routine.
/// </summary>
public void CaseDampingRayleighRatioFreq(ref int jcase,ref int iDampMode,ref double rDampRatio1,ref double rDampRatio2,ref double rDampValue1,ref double rDampValue2)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseDampingRayleighRatioFreq(ref modelTag,ref jcase,ref iDampMode,ref rDampRatio1,ref rDampRatio2,ref rDampValue1,ref rDampValue2,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards the single double rDampFreqCutoff for the case jcase.
/// </summary>
public void CaseDampingFreqCutoff(ref int jcase,ref double rDampFreqCutoff)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseDampingFreqCutoff(ref modelTag,ref jcase,ref rDampFreqCutoff,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes the string aLabelOutput after jcase and iStage. Its length is the last argument, read
/// inside the try, so a null label is reported as cException.
/// </summary>
public void CaseStageLabelOutput(ref int jcase,ref int iStage,string aLabelOutput)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseStageLabelOutput(ref modelTag,ref jcase,ref iStage,aLabelOutput,ref caseCode,ref fatalCode,aLabelOutput.Length);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards the bool bProvideOutput for stage iStage of the case jcase.
/// </summary>
public void CaseStageProvideOutput(ref int jcase,ref int iStage,ref bool bProvideOutput)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseStageProvideOutput(ref modelTag,ref jcase,ref iStage,ref bProvideOutput,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards the double rDuration for stage iStage of the case jcase.
/// </summary>
public void CaseStageDuration(ref int jcase,ref int iStage,ref double rDuration)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseStageDuration(ref modelTag,ref jcase,ref iStage,ref rDuration,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes jElemRA1 from element 1 with the named-set tag and type, kelem, bElemAll and nElem, for
/// stage iStage.
/// </summary>
public void CaseStageNamedSet(ref int jcase,ref int iStage,ref int iTagNamedSet,ref int kTypeNamedSet,ref int kelem,ref bool bElemAll,int[]jElemRA1,ref int nElem)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseStageNamedSet(ref modelTag,ref jcase,ref iStage,ref iTagNamedSet,ref kTypeNamedSet,ref kelem,ref bElemAll,ref jElemRA1[1],ref nElem,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Like CaseStageNamedSet but with kAction instead of the named-set pair, and rAgeAtAdd appended
/// after nElem.
/// </summary>
public void CaseStageAction01(ref int jcase,ref int iStage,ref int kAction,ref int kelem,ref bool bElemAll,int[]jElemRA1,ref int nElem,ref double rAgeAtAdd)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseStageAction01(ref modelTag,ref jcase,ref iStage,ref kAction,ref kelem,ref bElemAll,ref jElemRA1[1],ref nElem,ref rAgeAtAdd,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes rDynStatTime and kAction before the element selection, with jElemRA1 from element 1, and
/// appends rTimeRemove.
/// </summary>
public void CaseDynStatAction(ref int jcase,ref int iStage,ref double rDynStatTime,ref int kAction,ref int kelem,ref bool bElemAll,int[]jElemRA1,ref int nElem,ref double rTimeRemove)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseDynStatAction(ref modelTag,ref jcase,ref iStage,ref rDynStatTime,ref kAction,ref kelem,ref bElemAll,ref jElemRA1[1],ref nElem,ref rTimeRemove,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards only jcase, then checks the fatal code before the case code.
/// </summary>
public void CaseDelete(ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseDelete(ref modelTag,ref jcase,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards only jcase to Go_JobCaseDeleteResults, then checks the fatal and case codes.
/// </summary>
public void CaseDeleteResults(ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseDeleteResults(ref modelTag,ref jcase,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Carries no case index and no case code. A nonzero fatal code is the only reported failure apart
/// from wrapped managed exceptions.
/// </summary>
public void CaseDeleteAllResults()
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseDeleteAllResults(ref modelTag,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// The U1 marshaling attribute describes the bool return as one byte for interop callers; managed
/// callers see an ordinary bool. result starts false and is passed by reference, so it reports
/// whatever the native call leaves there. It is returned only after both codes show no error.
/// </summary>
[return:MarshalAs(UnmanagedType.U1)]
public bool CaseIsSetToRun(ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
bool result=false;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseIsSetToRun(ref modelTag,ref jcase,ref result,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);
return result;}

/// <summary>
/// Forwards only jcase, then checks the fatal and case codes.
/// </summary>
public void CaseSetToRun(ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseSetToRun(ref modelTag,ref jcase,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards only jcase to Go_JobCaseSetToNotRun, then checks the fatal and case codes.
/// </summary>
public void CaseSetToNotRun(ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseSetToNotRun(ref modelTag,ref jcase,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Takes no case index but still receives a case code, which is checked after the fatal code.
/// </summary>
public void CaseSetAllToRun()
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseSetAllToRun(ref modelTag,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Counterpart of CaseSetAllToRun with the same no-argument shape and the same two checks.
/// </summary>
public void CaseSetAllToNotRun()
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseSetAllToNotRun(ref modelTag,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards only jcase to Go_JobSetDumpStiffCase, with both code checks.
/// </summary>
public void SetDumpStiffCase(ref int jcase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobSetDumpStiffCase(ref modelTag,ref jcase,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards kUseEffStiffNllink for the case jcase to Go_JobCaseUseEffStiffNllinkSet. The routine
/// name differs in word order from the method name.
/// </summary>
public void CaseSetUseEffStiffNllink(ref int jcase,ref int kUseEffStiffNllink)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseUseEffStiffNllinkSet(ref modelTag,ref jcase,ref kUseEffStiffNllink,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes iTagJointRA1 from element 1 after kFixRigidBody and rScaleRel. No count is passed with
/// the array.
/// </summary>
public void CaseStaticHyperSupportSet(ref int jcase,ref int kFixRigidBody,ref double rScaleRel,int[]iTagJointRA1)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseStaticHyperSupportSet(ref modelTag,ref jcase,ref kFixRigidBody,ref rScaleRel,ref iTagJointRA1[1],ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards iTagMassSource for the case jcase to Go_JobCaseTagMassSourceSet.
/// </summary>
public void SetTagMassSource(ref int jcase,ref int iTagMassSource)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseTagMassSourceSet(ref modelTag,ref jcase,ref iTagMassSource,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards kStatus and the step pair for the case jcase. Only the fatal code is checked; there is
/// no case code here.
/// </summary>
public void CaseGetStatus(ref int jcase,ref int kStatus,ref int j1Step,ref int j2Step)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseGetStatus(ref modelTag,ref jcase,ref kStatus,ref j1Step,ref j2Step,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards jcaseStiff, jcasePrev and jcaseMode by reference alongside jcase, then checks the fatal
/// and case codes.
/// </summary>
public void CaseGetDepends(ref int jcase,ref int jcaseStiff,ref int jcasePrev,ref int jcaseMode)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseGetDepends(ref modelTag,ref jcase,ref jcaseStiff,ref jcasePrev,ref jcaseMode,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards kTypeCase by reference for the case jcase, then checks the fatal and case codes.
/// </summary>
public void CaseGetType(ref int jcase,ref int kTypeCase)
{int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseGetType(ref modelTag,ref jcase,ref kTypeCase,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards the step pair for stage iStage of the case jcase. Only the fatal code is checked.
/// </summary>
public void CaseGetStageSteps(ref int jcase,ref int iStage,ref int j1Step,ref int j2Step)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseGetStageSteps(ref modelTag,ref jcase,ref iStage,ref j1Step,ref j2Step,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards nCase by reference with no case argument. Only the fatal code is checked.
/// </summary>
public void CaseGetNumber(ref int nCase)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseGetNumber(ref modelTag,ref nCase,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards iDateTime, kFatalLastRun and nWarningLastRun by reference. Only the call's own
/// fatalCode is tested; the kFatalLastRun value is left to the caller.
/// </summary>
public void Response(ref int iDateTime,ref int kFatalLastRun,ref int nWarningLastRun)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobResponse(ref modelTag,ref iDateTime,ref kFatalLastRun,ref nWarningLastRun,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards bActive with case, step and element indices by reference. Only the fatal code is
/// checked.
/// </summary>
public void ActiveElement(ref bool bActive,ref int jcase,ref int jstep,ref int kelem,ref int jElem)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobActiveElement(ref modelTag,ref bActive,ref jcase,ref jstep,ref kelem,ref jElem,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Same shape as ActiveElement with bGuide in place of bActive.
/// </summary>
public void ActiveGuideElement(ref bool bGuide,ref int jcase,ref int jstep,ref int kelem,ref int jElem)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobActiveGuideElement(ref modelTag,ref bGuide,ref jcase,ref jstep,ref kelem,ref jElem,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Same shape as ActiveElement with the integer kActiveType in place of the bool.
/// </summary>
public void ActiveTypeElement(ref int kActiveType,ref int jcase,ref int jstep,ref int kelem,ref int jElem)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobActiveTypeElement(ref modelTag,ref kActiveType,ref jcase,ref jstep,ref kelem,ref jElem,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes eight sbyte arrays and their eight counts plus jCase and jStep. Any null array is swapped
/// for emptyActiveType before the call, so callers may leave out the arrays they do not need. Only
/// the fatal code is checked.
/// </summary>
public void ActiveTypeStructure(sbyte[]kActiveTypeJointRA1,sbyte[]kActiveTypeFrameRA1,sbyte[]kActiveTypePipeRA1,sbyte[]kActiveTypeAreaRA1,sbyte[]kActiveTypePlaneRA1,sbyte[]kActiveTypeASolidRA1,sbyte[]kActiveTypeSolidRA1,sbyte[]kActiveTypeNllinkRA1,ref int nDimJoint,ref int nDimFrame,ref int nDimPipe,ref int nDimArea,ref int nDimPlane,ref int nDimASolid,ref int nDimSolid,ref int nDimNllink,ref int jCase,ref int jStep)
{int fatalCode=0;
try
{sbyte[]jointTypes=kActiveTypeJointRA1??emptyActiveType;
sbyte[]frameTypes=kActiveTypeFrameRA1??emptyActiveType;
sbyte[]pipeTypes=kActiveTypePipeRA1??emptyActiveType;
sbyte[]areaTypes=kActiveTypeAreaRA1??emptyActiveType;
sbyte[]planeTypes=kActiveTypePlaneRA1??emptyActiveType;
sbyte[]aSolidTypes=kActiveTypeASolidRA1??emptyActiveType;
sbyte[]solidTypes=kActiveTypeSolidRA1??emptyActiveType;
sbyte[]nllinkTypes=kActiveTypeNllinkRA1??emptyActiveType;
int modelTag=model.Tag;
// All eight arrays go from element 1. A non-null array shorter than two elements throws while its
// element is taken, and the caller receives cException.
ZenlelixGo.Go_JobActiveTypeStructure(ref modelTag,ref jointTypes[1],ref frameTypes[1],ref pipeTypes[1],ref areaTypes[1],ref planeTypes[1],ref aSolidTypes[1],ref solidTypes[1],ref nllinkTypes[1],ref nDimJoint,ref nDimFrame,ref nDimPipe,ref nDimArea,ref nDimPlane,ref nDimASolid,ref nDimSolid,ref nDimNllink,ref jCase,ref jStep,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards jCaseActive and iStageActive with jcase and jstep. Only the fatal code is checked.
/// </summary>
public void GetActiveStage(ref int jCaseActive,ref int iStageActive,ref int jcase,ref int jstep)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobGetActiveStage(ref modelTag,ref jCaseActive,ref iStageActive,ref jcase,ref jstep,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes rJointMassRA1 from element 1 with nJoint. Only the fatal code is checked.
/// </summary>
public void JointMass(double[]rJointMassRA1,ref int nJoint)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobJointMass(ref modelTag,ref rJointMassRA1[1],ref nJoint,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Same as JointMass with jCase inserted between the array and nJoint.
/// </summary>
public void JointMassCase(double[]rJointMassRA1,ref int jCase,ref int nJoint)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobJointMassCase(ref modelTag,ref rJointMassRA1[1],ref jCase,ref nJoint,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Same as JointMass with iTagMassSource inserted between the array and nJoint.
/// </summary>
public void JointMassSource(double[]rJointMassRA1,ref int iTagMassSource,ref int nJoint)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobJointMassSource(ref modelTag,ref rJointMassRA1[1],ref iTagMassSource,ref nJoint,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards nModeFound and jCaseModal by reference. Only the fatal code is checked.
/// </summary>
public void ModalModes(ref int nModeFound,ref int jCaseModal)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobModalModes(ref modelTag,ref nModeFound,ref jCaseModal,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards rPeriod, jCaseModal and iMode by reference, in that order.
/// </summary>
public void ModalPeriod(ref double rPeriod,ref int jCaseModal,ref int iMode)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobModalPeriod(ref modelTag,ref rPeriod,ref jCaseModal,ref iMode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes rStiffRA1 and rMassRA1 from element 1 with jCaseModal and nMode.
/// </summary>
public void ModalStiffnessMass(double[]rStiffRA1,double[]rMassRA1,ref int jCaseModal,ref int nMode)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobModalStiffnessMass(ref modelTag,ref rStiffRA1[1],ref rMassRA1[1],ref jCaseModal,ref nMode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes rDampingRA1 from element 1 with jCaseModal and nMode.
/// </summary>
public void ModalNllinkDamping(double[]rDampingRA1,ref int jCaseModal,ref int nMode)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobModalNllinkDamping(ref modelTag,ref rDampingRA1[1],ref jCaseModal,ref nMode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes six caller arrays from element 1 and the status buffer from element 0. The fatal code is
/// checked first; the scan then throws cRequestException on the first nonzero status among the
/// first nRequest entries.
/// </summary>
public void ModalParticipation(double[]rParticFactorRA2,double[]rDirectFactorRA2,double[]rDynamicRatioRA2,double[]rStaticRatioRA2,int[]kLoadRequestRA1,int[]jLoadRequestRA1,ref int jCaseModal,ref int nMode,ref int nRequest)
{if(modalParticipationStatus.Length<nRequest)Array.Resize(ref modalParticipationStatus,nRequest);
// Clears exactly nRequest entries, so a nonzero value among them after the call comes only from
// this call. Entries beyond nRequest keep values from earlier, larger requests.
for(int index=0;index<nRequest;index++)modalParticipationStatus[index]=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
// modalParticipationStatus[0] sits where the other arrays pass element 1. The buffer is indexed
// from 0, and its first nRequest slots are the ones read back.
ZenlelixGo.Go_JobModalParticipation(ref modelTag,ref rParticFactorRA2[1],ref rDirectFactorRA2[1],ref rDynamicRatioRA2[1],ref rStaticRatioRA2[1],ref kLoadRequestRA1[1],ref jLoadRequestRA1[1],ref modalParticipationStatus[0],ref jCaseModal,ref nMode,ref nRequest,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
// Throws at the first nonzero status and passes the whole buffer, not just that entry, to
// CreateFromRequestCode. For example, with statuses [0, 3, 0] the loop stops at index 1, and the
// exception receives the full array, including any tail beyond nRequest.
for(int index=0;index<nRequest;index++)
{if(modalParticipationStatus[index]!=0)throw cRequestException.CreateFromRequestCode(modalParticipationStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Passes rDampingRA1 from element 1 with jCaseSpec and nMode. Only the fatal code is checked.
/// </summary>
public void SpecDamping(double[]rDampingRA1,ref int jCaseSpec,ref int nMode)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobSpecDamping(ref modelTag,ref rDampingRA1[1],ref jCaseSpec,ref nMode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes rAccelRA2 from element 1 with jCaseSpec and nMode.
/// </summary>
public void SpecAcceleration(double[]rAccelRA2,ref int jCaseSpec,ref int nMode)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobSpecAcceleration(ref modelTag,ref rAccelRA2[1],ref jCaseSpec,ref nMode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes rAmplitudeRA2 from element 1 with jCaseSpec and nMode.
/// </summary>
public void SpecAmplitude(double[]rAmplitudeRA2,ref int jCaseSpec,ref int nMode)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobSpecAmplitude(ref modelTag,ref rAmplitudeRA2[1],ref jCaseSpec,ref nMode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes three result arrays from element 1, then nResp, nModeDim and jCaseSpec. Each array needs
/// at least two elements.
/// </summary>
public void SpecCompute(double[]rResultSpecRA1,double[]rResultModeRA2,double[]rResultStatRA1,ref int nResp,ref int nModeDim,ref int jCaseSpec)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobSpecCompute(ref modelTag,ref rResultSpecRA1[1],ref rResultModeRA2[1],ref rResultStatRA1[1],ref nResp,ref nModeDim,ref jCaseSpec,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes rReactRA2, rLoadFactorRA1, rDispMonitorRA1 and jStageRA1 from element 1 with jCaseNlsa
/// and nstep.
/// </summary>
public void StaticNonlinResponse(double[]rReactRA2,double[]rLoadFactorRA1,double[]rDispMonitorRA1,int[]jStageRA1,ref int jCaseNlsa,ref int nstep)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobStaticNonlinResponse(ref modelTag,ref rReactRA2[1],ref rLoadFactorRA1[1],ref rDispMonitorRA1[1],ref jStageRA1[1],ref jCaseNlsa,ref nstep,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Same as StaticNonlinResponse with jDynStatRA1 added after jStageRA1.
/// </summary>
public void StaticNonlinResponse01(double[]rReactRA2,double[]rLoadFactorRA1,double[]rDispMonitorRA1,int[]jStageRA1,int[]jDynStatRA1,ref int jCaseNlsa,ref int nstep)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobStaticNonlinResponse01(ref modelTag,ref rReactRA2[1],ref rLoadFactorRA1[1],ref rDispMonitorRA1[1],ref jStageRA1[1],ref jDynStatRA1[1],ref jCaseNlsa,ref nstep,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards rTimeDays for step jstep of the case jCaseNlsa.
/// </summary>
public void StaticNonlinResponseTime(ref double rTimeDays,ref int jCaseNlsa,ref int jstep)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobStaticNonlinResponseTime(ref modelTag,ref rTimeDays,ref jCaseNlsa,ref jstep,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes rDispRA2 from element 1 with nJoint, nLoadPerJoint, nRespPerLoad and jcase.
/// </summary>
public void CenterOfRigidityResponse(double[]rDispRA2,ref int nJoint,ref int nLoadPerJoint,ref int nRespPerLoad,ref int jcase)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCenterOfRigidityResponse(ref modelTag,ref rDispRA2[1],ref nJoint,ref nLoadPerJoint,ref nRespPerLoad,ref jcase,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards rSafetyFactor, jCaseBuckling and iMode by reference.
/// </summary>
public void BucklingFactor(ref double rSafetyFactor,ref int jCaseBuckling,ref int iMode)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobBucklingFactor(ref modelTag,ref rSafetyFactor,ref jCaseBuckling,ref iMode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards rFreqCyc for step jstep of the case jcase.
/// </summary>
public void AnalysisFreqCyc(ref double rFreqCyc,ref int jcase,ref int jstep)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobAnalysisFreqCyc(ref modelTag,ref rFreqCyc,ref jcase,ref jstep,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards jCaseMoving and jCaseInfluence by reference. Only the fatal code is checked.
/// </summary>
public void InfluenceCaseForMoving(ref int jCaseMoving,ref int jCaseInfluence)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobInfluenceCaseForMoving(ref modelTag,ref jCaseMoving,ref jCaseInfluence,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes the request and combination arrays from element 1 and loadFunctionStatus from element 0.
/// Three failure sources are checked in order: fatalCode, then the whole-call requestCode, then
/// per-request statuses. A fatal error therefore hides any request error from the same call.
/// </summary>
public void LoadFunction(double[]rResultLoadRA4,int[]kRespRA1,int[]kLoadFunctionRA1,int[]jLoadFunctionRA1,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref int nResp,ref int nResult,ref int nLoadFunction,ref int nRequest,ref int nComb,ref int nCombass)
{if(loadFunctionStatus.Length<nRequest)Array.Resize(ref loadFunctionStatus,nRequest);
for(int index=0;index<nRequest;index++)loadFunctionStatus[index]=0;
// Separate whole-call code. A nonzero value goes to the scalar overload of CreateFromRequestCode,
// before any per-request status is looked at.
int requestCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobLoadFunction(ref modelTag,ref rResultLoadRA4[1],ref kRespRA1[1],ref kLoadFunctionRA1[1],ref jLoadFunctionRA1[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref loadFunctionStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref nResp,ref nResult,ref nLoadFunction,ref nRequest,ref nComb,ref nCombass,ref requestCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(requestCode!=0)throw cRequestException.CreateFromRequestCode(requestCode);
// Scans only the first nRequest statuses. The array given to the exception is the whole buffer.
for(int index=0;index<nRequest;index++)
{if(loadFunctionStatus[index]!=0)throw cRequestException.CreateFromRequestCode(loadFunctionStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Same request and combination layout as LoadFunction without the load-function arrays and without
/// a whole-call request code. Per-request statuses in energyStatus are scanned after the fatal
/// check.
/// </summary>
public void EnergyResponse(double[]rResultEnergyRA4,int[]kRespRA1,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref int nResp,ref int nResult,ref int nRequest,ref int nComb,ref int nCombass)
{if(energyStatus.Length<nRequest)Array.Resize(ref energyStatus,nRequest);
for(int index=0;index<nRequest;index++)energyStatus[index]=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobEnergyResponse(ref modelTag,ref rResultEnergyRA4[1],ref kRespRA1[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref energyStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref nResp,ref nResult,ref nRequest,ref nComb,ref nCombass,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
for(int index=0;index<nRequest;index++)
{if(energyStatus[index]!=0)throw cRequestException.CreateFromRequestCode(energyStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Adds rOriginRA1, rCosRA2 and jMode to the common request layout. baseStatus is reset and scanned
/// the same way as the other status buffers, and there is no element code.
/// </summary>
public void BaseResponse(double[]rResultBaseRA4,int[]kRespRA1,double[]rOriginRA1,double[]rCosRA2,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref int nResp,ref int nResult,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(baseStatus.Length<nRequest)Array.Resize(ref baseStatus,nRequest);
for(int index=0;index<nRequest;index++)baseStatus[index]=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobBaseResponse(ref modelTag,ref rResultBaseRA4[1],ref kRespRA1[1],ref rOriginRA1[1],ref rCosRA2[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref baseStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref nResp,ref nResult,ref nRequest,ref nComb,ref nCombass,ref jMode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
for(int index=0;index<nRequest;index++)
{if(baseStatus[index]!=0)throw cRequestException.CreateFromRequestCode(baseStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Forwards only nResp. Only the fatal code is checked.
/// </summary>
public void RespComponentReset(ref int nResp)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobRespComponentReset(ref modelTag,ref nResp,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards iResp and kResp by reference, then checks the fatal code.
/// </summary>
public void RespComponentSingleCompSet(ref int iResp,ref int kResp)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobRespComponentSingleCompSet(ref modelTag,ref iResp,ref kResp,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards iResp and nTerm by reference, then checks the fatal code.
/// </summary>
public void RespComponentMultiTermSet(ref int iResp,ref int nTerm)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobRespComponentMultiTermSet(ref modelTag,ref iResp,ref nTerm,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards iResp, iTerm and kResp by reference, in that order.
/// </summary>
public void RespComponentMultiCompSet(ref int iResp,ref int iTerm,ref int kResp)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobRespComponentMultiCompSet(ref modelTag,ref iResp,ref iTerm,ref kResp,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards iResp, iTerm and the double rScale by reference, in that order.
/// </summary>
public void RespComponentMultiScaleSet(ref int iResp,ref int iTerm,ref double rScale)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobRespComponentMultiScaleSet(ref modelTag,ref iResp,ref iTerm,ref rScale,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards iResp, nTerm, kResp and the bool bInvert by reference, in that order.
/// </summary>
public void RespFactorRelativeSet(ref int iResp,ref int nTerm,ref int kResp,ref bool bInvert)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobRespFactorRelativeSet(ref modelTag,ref iResp,ref nTerm,ref kResp,ref bInvert,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards iResp, iTerm and the two doubles rValueRef and rScale by reference, in that order.
/// </summary>
public void RespFactorRelativeTermSet(ref int iResp,ref int iTerm,ref double rValueRef,ref double rScale)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobRespFactorRelativeTermSet(ref modelTag,ref iResp,ref iTerm,ref rValueRef,ref rScale,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards rLocLayer with iprop, iLayer and iPoint by reference. Only the fatal code is checked.
/// </summary>
public void ShellLayerLocation(ref double rLocLayer,ref int iprop,ref int iLayer,ref int iPoint)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobShellLayerLocation(ref modelTag,ref rLocLayer,ref iprop,ref iLayer,ref iPoint,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes rVolRA1 from element 1 for element iElem. The array needs at least two elements.
/// </summary>
public void ShellVolume(ref int iElem,double[]rVolRA1)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobShellVolume(ref modelTag,ref iElem,ref rVolRA1[1],ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Same shape as ShellVolume, routed to Go_JobPlaneVolume.
/// </summary>
public void PlaneVolume(ref int iElem,double[]rVolRA1)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobPlaneVolume(ref modelTag,ref iElem,ref rVolRA1[1],ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Passes rResultJointRA2 and jElemRA1 from element 1 with jCase and nElem. Three codes come back
/// and are checked as fatal, then element, then case, so an element error takes priority over a
/// case error.
/// </summary>
public void ShellCrackSecSf(double[]rResultJointRA2,int[]jElemRA1,ref int jCase,ref int nElem)
{int elementCode=0;
int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobShellCrackSecSfResponse(ref modelTag,ref rResultJointRA2[1],ref jElemRA1[1],ref jCase,ref nElem,ref elementCode,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Common request layout plus jElemRA1 and rAngle3DRA2. After the call, fatalCode is checked first,
/// then elementCode, and only then the first nRequest entries of jointStatus. Every caller array
/// goes from element 1; jointStatus goes from element 0.
/// </summary>
public void JointResponse(double[]rResultJointRA4,int[]kRespRA1,int[]jElemRA1,double[]rAngle3DRA2,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref int nResp,ref int nResult,ref int nElem,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(jointStatus.Length<nRequest)Array.Resize(ref jointStatus,nRequest);
for(int index=0;index<nRequest;index++)jointStatus[index]=0;
int elementCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobJointResponse(ref modelTag,ref rResultJointRA4[1],ref kRespRA1[1],ref jElemRA1[1],ref rAngle3DRA2[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref jointStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref nResp,ref nResult,ref nElem,ref nRequest,ref nComb,ref nCombass,ref jMode,ref elementCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
// A nonzero element code throws before any per-request status is read. A request error in the same
// call is then not reported.
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
// The scan stops at the first nonzero entry. The exception still receives the entire jointStatus
// buffer.
for(int index=0;index<nRequest;index++)
{if(jointStatus[index]!=0)throw cRequestException.CreateFromRequestCode(jointStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Adds i2LocElemRA1, rLoc1DRA1, rAngle1DRA1 and the scalars rLocTol and nLoc to the joint layout.
/// frameStatus follows the same grow, zero and scan rule.
/// </summary>
public void FrameResponse(double[]rResultFrameRA4,int[]kRespRA1,int[]jElemRA1,int[]i2LocElemRA1,double[]rLoc1DRA1,double[]rAngle1DRA1,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref double rLocTol,ref int nResp,ref int nLoc,ref int nResult,ref int nElem,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(frameStatus.Length<nRequest)Array.Resize(ref frameStatus,nRequest);
for(int index=0;index<nRequest;index++)frameStatus[index]=0;
int elementCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobFrameResponse(ref modelTag,ref rResultFrameRA4[1],ref kRespRA1[1],ref jElemRA1[1],ref i2LocElemRA1[1],ref rLoc1DRA1[1],ref rAngle1DRA1[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref frameStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref rLocTol,ref nResp,ref nLoc,ref nResult,ref nElem,ref nRequest,ref nComb,ref nCombass,ref jMode,ref elementCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
for(int index=0;index<nRequest;index++)
{if(frameStatus[index]!=0)throw cRequestException.CreateFromRequestCode(frameStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Same shape and check order as ShellCrackSecSf, with a single-index result array rResultJointRA1.
/// </summary>
public void FrameCrackSecSf(double[]rResultJointRA1,int[]jElemRA1,ref int jCase,ref int nElem)
{int elementCode=0;
int caseCode=cConstant.ErrorCaseNone;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobFrameCrackSecSfResponse(ref modelTag,ref rResultJointRA1[1],ref jElemRA1[1],ref jCase,ref nElem,ref elementCode,ref caseCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
if(caseCode!=cConstant.ErrorCaseNone)throw cCaseException.CreateFromCaseCode(caseCode);
GC.KeepAlive(this);}

/// <summary>
/// Forwards iElem and rLength by reference. Only the fatal code is checked.
/// </summary>
public void FrameLength(ref int iElem,ref double rLength)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobFrameLength(ref modelTag,ref iElem,ref rLength,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Same parameter list as FrameResponse, routed to Go_JobPipeResponse with its own pipeStatus
/// buffer.
/// </summary>
public void PipeResponse(double[]rResultPipeRA4,int[]kRespRA1,int[]jElemRA1,int[]i2LocElemRA1,double[]rLoc1DRA1,double[]rAngle1DRA1,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref double rLocTol,ref int nResp,ref int nLoc,ref int nResult,ref int nElem,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(pipeStatus.Length<nRequest)Array.Resize(ref pipeStatus,nRequest);
for(int index=0;index<nRequest;index++)pipeStatus[index]=0;
int elementCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobPipeResponse(ref modelTag,ref rResultPipeRA4[1],ref kRespRA1[1],ref jElemRA1[1],ref i2LocElemRA1[1],ref rLoc1DRA1[1],ref rAngle1DRA1[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref pipeStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref rLocTol,ref nResp,ref nLoc,ref nResult,ref nElem,ref nRequest,ref nComb,ref nCombass,ref jMode,ref elementCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
for(int index=0;index<nRequest;index++)
{if(pipeStatus[index]!=0)throw cRequestException.CreateFromRequestCode(pipeStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Same shape as FrameLength, routed to Go_JobPipeLength.
/// </summary>
public void PipeLength(ref int iElem,ref double rLength)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobPipeLength(ref modelTag,ref iElem,ref rLength,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Uses rLoc2DRA1 and rAngle1DRA1 for location and angle, with nLoc. shellStatus is grown, zeroed
/// and scanned like the others.
/// </summary>
public void ShellResponse(double[]rResultShellRA4,int[]kRespRA1,int[]jElemRA1,double[]rLoc2DRA1,double[]rAngle1DRA1,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref int nResp,ref int nLoc,ref int nResult,ref int nElem,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(shellStatus.Length<nRequest)Array.Resize(ref shellStatus,nRequest);
for(int index=0;index<nRequest;index++)shellStatus[index]=0;
int elementCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobShellResponse(ref modelTag,ref rResultShellRA4[1],ref kRespRA1[1],ref jElemRA1[1],ref rLoc2DRA1[1],ref rAngle1DRA1[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref shellStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref nResp,ref nLoc,ref nResult,ref nElem,ref nRequest,ref nComb,ref nCombass,ref jMode,ref elementCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
for(int index=0;index<nRequest;index++)
{if(shellStatus[index]!=0)throw cRequestException.CreateFromRequestCode(shellStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Adds layer arrays iLayerRA1, rLocLayerRA1 and rAngleLayerRA1, plus nLocLayer. There is no nElem
/// count here, though elementCode is still checked.
/// </summary>
public void ShellLayerResponse(double[]rResultShellLayerRA4,int[]kRespRA1,int[]jElemRA1,int[]iLayerRA1,double[]rLocLayerRA1,double[]rAngleLayerRA1,double[]rLoc2DRA2,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombasRA1,ref int nResp,ref int nLocLayer,ref int nLoc,ref int nResult,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(shellLayerStatus.Length<nRequest)Array.Resize(ref shellLayerStatus,nRequest);
for(int index=0;index<nRequest;index++)shellLayerStatus[index]=0;
int elementCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobShellLayerResponse(ref modelTag,ref rResultShellLayerRA4[1],ref kRespRA1[1],ref jElemRA1[1],ref iLayerRA1[1],ref rLocLayerRA1[1],ref rAngleLayerRA1[1],ref rLoc2DRA2[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref shellLayerStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombasRA1[1],ref nResp,ref nLocLayer,ref nLoc,ref nResult,ref nRequest,ref nComb,ref nCombass,ref jMode,ref elementCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
for(int index=0;index<nRequest;index++)
{if(shellLayerStatus[index]!=0)throw cRequestException.CreateFromRequestCode(shellLayerStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Location array rLoc2DRA2 and angle array rAngle1DRA1, with planeStatus for per-request codes.
/// </summary>
public void PlaneResponse(double[]rResultPlaneRA4,int[]kRespRA1,int[]jElemRA1,double[]rLoc2DRA2,double[]rAngle1DRA1,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref int nResp,ref int nLoc,ref int nResult,ref int nElem,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(planeStatus.Length<nRequest)Array.Resize(ref planeStatus,nRequest);
for(int index=0;index<nRequest;index++)planeStatus[index]=0;
int elementCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobPlaneResponse(ref modelTag,ref rResultPlaneRA4[1],ref kRespRA1[1],ref jElemRA1[1],ref rLoc2DRA2[1],ref rAngle1DRA1[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref planeStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref nResp,ref nLoc,ref nResult,ref nElem,ref nRequest,ref nComb,ref nCombass,ref jMode,ref elementCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
for(int index=0;index<nRequest;index++)
{if(planeStatus[index]!=0)throw cRequestException.CreateFromRequestCode(planeStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Three-dimensional location and angle arrays, rLoc3DRA2 and rAngle3DRA2, with solidStatus for
/// per-request codes.
/// </summary>
public void SolidResponse(double[]rResultSolidRA4,int[]kRespRA1,int[]jElemRA1,double[]rLoc3DRA2,double[]rAngle3DRA2,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombasRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref int nResp,ref int nLoc,ref int nResult,ref int nElem,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(solidStatus.Length<nRequest)Array.Resize(ref solidStatus,nRequest);
for(int index=0;index<nRequest;index++)solidStatus[index]=0;
int elementCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobSolidResponse(ref modelTag,ref rResultSolidRA4[1],ref kRespRA1[1],ref jElemRA1[1],ref rLoc3DRA2[1],ref rAngle3DRA2[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref solidStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombasRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref nResp,ref nLoc,ref nResult,ref nElem,ref nRequest,ref nComb,ref nCombass,ref jMode,ref elementCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
for(int index=0;index<nRequest;index++)
{if(solidStatus[index]!=0)throw cRequestException.CreateFromRequestCode(solidStatus);}
GC.KeepAlive(this);}

/// <summary>
/// No location arrays, only rAngle1DRA1. nllinkStatus follows the shared status rule.
/// </summary>
public void NllinkResponse(double[]rResultNllinkRA4,int[]kRespRA1,int[]jElemRA1,double[]rAngle1DRA1,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref int nResp,ref int nResult,ref int nElem,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(nllinkStatus.Length<nRequest)Array.Resize(ref nllinkStatus,nRequest);
for(int index=0;index<nRequest;index++)nllinkStatus[index]=0;
int elementCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobNllinkResponse(ref modelTag,ref rResultNllinkRA4[1],ref kRespRA1[1],ref jElemRA1[1],ref rAngle1DRA1[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref nllinkStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref nResp,ref nResult,ref nElem,ref nRequest,ref nComb,ref nCombass,ref jMode,ref elementCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
for(int index=0;index<nRequest;index++)
{if(nllinkStatus[index]!=0)throw cRequestException.CreateFromRequestCode(nllinkStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Adds jHingeRA1 and i2HingeElemRA1 with the nhinge count. frameHingeStatus is reset to zero for
/// the first nRequest entries before each call.
/// </summary>
public void FrameHingeResponse(double[]rResultFrameHingeRA4,int[]kRespRA1,int[]jElemRA1,int[]jHingeRA1,int[]i2HingeElemRA1,double[]rAngle1DRA1,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref int nResp,ref int nhinge,ref int nResult,ref int nElem,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(frameHingeStatus.Length<nRequest)Array.Resize(ref frameHingeStatus,nRequest);
for(int index=0;index<nRequest;index++)frameHingeStatus[index]=0;
int elementCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobFrameHingeResponse(ref modelTag,ref rResultFrameHingeRA4[1],ref kRespRA1[1],ref jElemRA1[1],ref jHingeRA1[1],ref i2HingeElemRA1[1],ref rAngle1DRA1[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref frameHingeStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref nResp,ref nhinge,ref nResult,ref nElem,ref nRequest,ref nComb,ref nCombass,ref jMode,ref elementCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
for(int index=0;index<nRequest;index++)
{if(frameHingeStatus[index]!=0)throw cRequestException.CreateFromRequestCode(frameHingeStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Same parameter list as FrameHingeResponse, using pipeHingeStatus.
/// </summary>
public void PipeHingeResponse(double[]rResultPipeHingeRA4,int[]kRespRA1,int[]jElemRA1,int[]jHingeRA1,int[]i2HingeElemRA1,double[]rAngle1DRA1,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref int nResp,ref int nhinge,ref int nResult,ref int nElem,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(pipeHingeStatus.Length<nRequest)Array.Resize(ref pipeHingeStatus,nRequest);
for(int index=0;index<nRequest;index++)pipeHingeStatus[index]=0;
int elementCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobPipeHingeResponse(ref modelTag,ref rResultPipeHingeRA4[1],ref kRespRA1[1],ref jElemRA1[1],ref jHingeRA1[1],ref i2HingeElemRA1[1],ref rAngle1DRA1[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref pipeHingeStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref nResp,ref nhinge,ref nResult,ref nElem,ref nRequest,ref nComb,ref nCombass,ref jMode,ref elementCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
for(int index=0;index<nRequest;index++)
{if(pipeHingeStatus[index]!=0)throw cRequestException.CreateFromRequestCode(pipeHingeStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Same parameter list as FrameHingeResponse, using nllinkHingeStatus.
/// </summary>
public void NllinkHingeResponse(double[]rResultNllinkHingeRA4,int[]kRespRA1,int[]jElemRA1,int[]jHingeRA1,int[]i2HingeElemRA1,double[]rAngle1DRA1,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref int nResp,ref int nhinge,ref int nResult,ref int nElem,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(nllinkHingeStatus.Length<nRequest)Array.Resize(ref nllinkHingeStatus,nRequest);
for(int index=0;index<nRequest;index++)nllinkHingeStatus[index]=0;
int elementCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobNllinkHingeResponse(ref modelTag,ref rResultNllinkHingeRA4[1],ref kRespRA1[1],ref jElemRA1[1],ref jHingeRA1[1],ref i2HingeElemRA1[1],ref rAngle1DRA1[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref nllinkHingeStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref nResp,ref nhinge,ref nResult,ref nElem,ref nRequest,ref nComb,ref nCombass,ref jMode,ref elementCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
for(int index=0;index<nRequest;index++)
{if(nllinkHingeStatus[index]!=0)throw cRequestException.CreateFromRequestCode(nllinkHingeStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Same parameter list as FrameHingeResponse, using shellHingeStatus.
/// </summary>
public void ShellHingeResponse(double[]rResultShellHingeRA4,int[]kRespRA1,int[]jElemRA1,int[]jHingeRA1,int[]i2HingeElemRA1,double[]rAngle1DRA1,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref int nResp,ref int nhinge,ref int nResult,ref int nElem,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(shellHingeStatus.Length<nRequest)Array.Resize(ref shellHingeStatus,nRequest);
for(int index=0;index<nRequest;index++)shellHingeStatus[index]=0;
int elementCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobShellHingeResponse(ref modelTag,ref rResultShellHingeRA4[1],ref kRespRA1[1],ref jElemRA1[1],ref jHingeRA1[1],ref i2HingeElemRA1[1],ref rAngle1DRA1[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref shellHingeStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref nResp,ref nhinge,ref nResult,ref nElem,ref nRequest,ref nComb,ref nCombass,ref jMode,ref elementCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
for(int index=0;index<nRequest;index++)
{if(shellHingeStatus[index]!=0)throw cRequestException.CreateFromRequestCode(shellHingeStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Passes jElemRA1, jdofRA1, rAngle3DRA2 and rFactorRA1 with nTerm. It uses the jointSumStatus
/// buffer that JointSumResponse02 also uses.
/// </summary>
public void JointSumResponse(double[]rResultRA4,int[]jElemRA1,int[]jdofRA1,double[]rAngle3DRA2,double[]rFactorRA1,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref int nResult,ref int nTerm,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(jointSumStatus.Length<nRequest)Array.Resize(ref jointSumStatus,nRequest);
for(int index=0;index<nRequest;index++)jointSumStatus[index]=0;
int elementCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobJointSumResponse(ref modelTag,ref rResultRA4[1],ref jElemRA1[1],ref jdofRA1[1],ref rAngle3DRA2[1],ref rFactorRA1[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref jointSumStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref nResult,ref nTerm,ref nRequest,ref nComb,ref nCombass,ref jMode,ref elementCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
for(int index=0;index<nRequest;index++)
{if(jointSumStatus[index]!=0)throw cRequestException.CreateFromRequestCode(jointSumStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Same as JointSumResponse with kRespSum inserted before nResult. Because the status buffer is
/// shared, its length reflects the larger nRequest of either method.
/// </summary>
public void JointSumResponse02(double[]rResultRA4,int[]jElemRA1,int[]jdofRA1,double[]rAngle3DRA2,double[]rFactorRA1,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref int kRespSum,ref int nResult,ref int nTerm,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(jointSumStatus.Length<nRequest)Array.Resize(ref jointSumStatus,nRequest);
for(int index=0;index<nRequest;index++)jointSumStatus[index]=0;
int elementCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobJointSumResponse02(ref modelTag,ref rResultRA4[1],ref jElemRA1[1],ref jdofRA1[1],ref rAngle3DRA2[1],ref rFactorRA1[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref jointSumStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref kRespSum,ref nResult,ref nTerm,ref nRequest,ref nComb,ref nCombass,ref jMode,ref elementCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
for(int index=0;index<nRequest;index++)
{if(jointSumStatus[index]!=0)throw cRequestException.CreateFromRequestCode(jointSumStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Passes kelemRA1, jElemRA1 and i2JointElemRA1 with nElem and nJointElem. Per-request codes land
/// in elementJointForceStatus.
/// </summary>
public void ElementJointForce(double[]rResultRA4,int[]kelemRA1,int[]jElemRA1,int[]i2JointElemRA1,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref int nResult,ref int nElem,ref int nJointElem,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(elementJointForceStatus.Length<nRequest)Array.Resize(ref elementJointForceStatus,nRequest);
for(int index=0;index<nRequest;index++)elementJointForceStatus[index]=0;
int elementCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobElementJointForce(ref modelTag,ref rResultRA4[1],ref kelemRA1[1],ref jElemRA1[1],ref i2JointElemRA1[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref elementJointForceStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref nResult,ref nElem,ref nJointElem,ref nRequest,ref nComb,ref nCombass,ref jMode,ref elementCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
for(int index=0;index<nRequest;index++)
{if(elementJointForceStatus[index]!=0)throw cRequestException.CreateFromRequestCode(elementJointForceStatus);}
GC.KeepAlive(this);}

/// <summary>
/// The only method with two status buffers, one sized by nRequest and one by nVirtual. Both are
/// grown and zeroed before the call. After the fatal and element checks, request statuses are
/// scanned before virtual statuses. In the native argument list the virtual buffer comes before the
/// request buffer.
/// </summary>
public void ElementVirtualForce(double[]rResultRA4,int[]kelemRA1,int[]jElemRA1,int[]jCaseVirtualRA1,int[]jStepVirtualRA1,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref int nResult,ref int nElem,ref int nVirtual,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(virtualForceRequestStatus.Length<nRequest)Array.Resize(ref virtualForceRequestStatus,nRequest);
// Grows by nVirtual rather than nRequest. A zero nVirtual keeps the one-element buffer, so element
// 0 can still be passed.
if(virtualForceStatus.Length<nVirtual)Array.Resize(ref virtualForceStatus,nVirtual);
for(int index=0;index<nRequest;index++)virtualForceRequestStatus[index]=0;
for(int index=0;index<nVirtual;index++)virtualForceStatus[index]=0;
int elementCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobElementVirtualForce(ref modelTag,ref rResultRA4[1],ref kelemRA1[1],ref jElemRA1[1],ref jCaseVirtualRA1[1],ref jStepVirtualRA1[1],ref virtualForceStatus[0],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref virtualForceRequestStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref nResult,ref nElem,ref nVirtual,ref nRequest,ref nComb,ref nCombass,ref jMode,ref elementCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
for(int index=0;index<nRequest;index++)
{if(virtualForceRequestStatus[index]!=0)throw cRequestException.CreateFromRequestCode(virtualForceRequestStatus);}
// Reached only when every request status is zero. The whole virtualForceStatus buffer goes to the
// exception.
for(int index=0;index<nVirtual;index++)
{if(virtualForceStatus[index]!=0)throw cRequestException.CreateFromRequestCode(virtualForceStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Passes element, joint, origin and direction-cosine arrays from element 1, with nResp, nElem and
/// nJoint. groupForceSum01Status collects the per-request codes.
/// </summary>
public void GroupForceSum01(double[]rResultRA4,int[]kelemRA1,int[]jElemRA1,int[]jJointRA1,double[]rOriginRA1,double[]rCosRA2,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref int nResp,ref int nResult,ref int nElem,ref int nJoint,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(groupForceSum01Status.Length<nRequest)Array.Resize(ref groupForceSum01Status,nRequest);
for(int index=0;index<nRequest;index++)groupForceSum01Status[index]=0;
int elementCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobGroupForceSum01(ref modelTag,ref rResultRA4[1],ref kelemRA1[1],ref jElemRA1[1],ref jJointRA1[1],ref rOriginRA1[1],ref rCosRA2[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref groupForceSum01Status[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref nResp,ref nResult,ref nElem,ref nJoint,ref nRequest,ref nComb,ref nCombass,ref jMode,ref elementCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
for(int index=0;index<nRequest;index++)
{if(groupForceSum01Status[index]!=0)throw cRequestException.CreateFromRequestCode(groupForceSum01Status);}
GC.KeepAlive(this);}

/// <summary>
/// Same as GroupForceSum01 with kVRCRA1 inserted after jJointRA1, and its own status buffer.
/// </summary>
public void GroupForceSumBridge(double[]rResultRA4,int[]kelemRA1,int[]jElemRA1,int[]jJointRA1,int[]kVRCRA1,double[]rOriginRA1,double[]rCosRA2,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref int nResp,ref int nResult,ref int nElem,ref int nJoint,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(groupForceSumBridgeStatus.Length<nRequest)Array.Resize(ref groupForceSumBridgeStatus,nRequest);
for(int index=0;index<nRequest;index++)groupForceSumBridgeStatus[index]=0;
int elementCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobGroupForceSumBridge(ref modelTag,ref rResultRA4[1],ref kelemRA1[1],ref jElemRA1[1],ref jJointRA1[1],ref kVRCRA1[1],ref rOriginRA1[1],ref rCosRA2[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref groupForceSumBridgeStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref nResp,ref nResult,ref nElem,ref nJoint,ref nRequest,ref nComb,ref nCombass,ref jMode,ref elementCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
for(int index=0;index<nRequest;index++)
{if(groupForceSumBridgeStatus[index]!=0)throw cRequestException.CreateFromRequestCode(groupForceSumBridgeStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Same as GroupForceSum01 without nResp, using groupForceSumStatus.
/// </summary>
public void GroupForceSum(double[]rResultRA4,int[]kelemRA1,int[]jElemRA1,int[]jJointRA1,double[]rOriginRA1,double[]rCosRA2,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref int nResult,ref int nElem,ref int nJoint,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(groupForceSumStatus.Length<nRequest)Array.Resize(ref groupForceSumStatus,nRequest);
for(int index=0;index<nRequest;index++)groupForceSumStatus[index]=0;
int elementCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobGroupForceSum(ref modelTag,ref rResultRA4[1],ref kelemRA1[1],ref jElemRA1[1],ref jJointRA1[1],ref rOriginRA1[1],ref rCosRA2[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref groupForceSumStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref nResult,ref nElem,ref nJoint,ref nRequest,ref nComb,ref nCombass,ref jMode,ref elementCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
for(int index=0;index<nRequest;index++)
{if(groupForceSumStatus[index]!=0)throw cRequestException.CreateFromRequestCode(groupForceSumStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Same as GroupForceSum01 without rOriginRA1. Per-request codes go to groupForceSumAtJointsStatus.
/// </summary>
public void GroupForceSumAtJoints(double[]rResultRA4,int[]kelemRA1,int[]jElemRA1,int[]jJointRA1,double[]rCosRA2,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref int nResp,ref int nResult,ref int nElem,ref int nJoint,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(groupForceSumAtJointsStatus.Length<nRequest)Array.Resize(ref groupForceSumAtJointsStatus,nRequest);
for(int index=0;index<nRequest;index++)groupForceSumAtJointsStatus[index]=0;
int elementCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobGroupForceSumAtJoints(ref modelTag,ref rResultRA4[1],ref kelemRA1[1],ref jElemRA1[1],ref jJointRA1[1],ref rCosRA2[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref groupForceSumAtJointsStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref nResp,ref nResult,ref nElem,ref nJoint,ref nRequest,ref nComb,ref nCombass,ref jMode,ref elementCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
for(int index=0;index<nRequest;index++)
{if(groupForceSumAtJointsStatus[index]!=0)throw cRequestException.CreateFromRequestCode(groupForceSumAtJointsStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Passes kRespRA1, kelemRA1 and jElemRA1 with nResp and nElem. groupEnergyStatus collects the
/// per-request codes.
/// </summary>
public void GroupEnergyElem(double[]rResultRA4,int[]kRespRA1,int[]kelemRA1,int[]jElemRA1,int[]i2ResultRequestRA1,int[]kTypeRequestRA1,int[]jCaseRequestRA1,int[]j1StepRequestRA1,int[]j2StepRequestRA1,double[]rPhaseRequestRA1,int[]kTypeCombRA1,int[]i2CombassCombRA1,int[]kCaseCombassRA1,int[]jCaseCombassRA1,int[]j1StepCombassRA1,int[]j2StepCombassRA1,double[]rMultCombassRA1,ref int nResp,ref int nResult,ref int nElem,ref int nRequest,ref int nComb,ref int nCombass,ref int jMode)
{if(groupEnergyStatus.Length<nRequest)Array.Resize(ref groupEnergyStatus,nRequest);
for(int index=0;index<nRequest;index++)groupEnergyStatus[index]=0;
int elementCode=0;
int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobGroupEnergyElem(ref modelTag,ref rResultRA4[1],ref kRespRA1[1],ref kelemRA1[1],ref jElemRA1[1],ref i2ResultRequestRA1[1],ref kTypeRequestRA1[1],ref jCaseRequestRA1[1],ref j1StepRequestRA1[1],ref j2StepRequestRA1[1],ref rPhaseRequestRA1[1],ref groupEnergyStatus[0],ref kTypeCombRA1[1],ref i2CombassCombRA1[1],ref kCaseCombassRA1[1],ref jCaseCombassRA1[1],ref j1StepCombassRA1[1],ref j2StepCombassRA1[1],ref rMultCombassRA1[1],ref nResp,ref nResult,ref nElem,ref nRequest,ref nComb,ref nCombass,ref jMode,ref elementCode,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
if(elementCode!=0)throw cElementException.CreateFromElementCode(elementCode);
for(int index=0;index<nRequest;index++)
{if(groupEnergyStatus[index]!=0)throw cRequestException.CreateFromRequestCode(groupEnergyStatus);}
GC.KeepAlive(this);}

/// <summary>
/// Internal; forwards only the tag and checks the fatal code.
/// </summary>
internal void ParallelRunInit()
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseParallelRunInit(ref modelTag,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Internal; forwards iTagRun by reference and checks the fatal code.
/// </summary>
internal void ParallelRunSetup(ref int iTagRun)
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseParallelRunSetup(ref modelTag,ref iTagRun,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Internal; receives a second cAnalysisModel, and both models' tags are sent to
/// Go_JobCaseParallelRunMerge with iTagRun.
/// </summary>
internal void ParallelRunMerge(ref int iTagRun,cAnalysisModel sourceModel)
{int fatalCode=0;
try
{int modelTag;
// sourceModel.Tag is read before model.Tag, both inside the try. A null sourceModel therefore
// fails first and is rethrown as cException.
int sourceTag=sourceModel.Tag;
modelTag=model.Tag;
ZenlelixGo.Go_JobCaseParallelRunMerge(ref modelTag,ref iTagRun,ref sourceTag,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Internal; forwards only the tag and checks the fatal code.
/// </summary>
internal void ParallelRunFinalize()
{int fatalCode=0;
try
{int modelTag=model.Tag;
ZenlelixGo.Go_JobCaseParallelRunFinalize(ref modelTag,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Same shape as ParallelRunMerge, with the source tag read first, but routed to
/// Go_JobCaseExternalRunMerge.
/// </summary>
internal void ExternalRunMerge(ref int iTagRun,cAnalysisModel sourceModel)
{int fatalCode=0;
try
{int modelTag;
int sourceTag=sourceModel.Tag;
modelTag=model.Tag;
ZenlelixGo.Go_JobCaseExternalRunMerge(ref modelTag,ref iTagRun,ref sourceTag,ref fatalCode);}
catch(Exception ex)
{throw new cException(ex);}
if(fatalCode!=0)throw cFatalException.CreateFromCode(fatalCode);
GC.KeepAlive(this);}

/// <summary>
/// Releases only when disposing is true; a call with false does nothing. It is virtual, so a
/// derived class can override it.
/// </summary>
protected virtual void Dispose([MarshalAs(UnmanagedType.U1)]bool disposing)
{if(disposing)ReleaseResources();}

/// <summary>
/// Runs the release path, then tells the runtime not to finalize this object. Calling it again only
/// repeats the null assignments.
/// </summary>
public void Dispose()
{Dispose(true);
GC.SuppressFinalize(this);
// Keeps the object reachable until SuppressFinalize has returned.
GC.KeepAlive(this);}
}}
