/* A plain stand-in for the engine's native library (ZenlelixGo2.dll, called by the C# library,
   and ZenlelixGo.dll, called by the Visual Basic one). It is NOT the engine: it does no analysis
   and computes no design-code formula. It exports every Go_* function the two libraries declare,
   with the parameter list their declarations pass (a ref/ByRef is a pointer, a bool a 4-byte int,
   a string a char*, string lengths trail as int by value), and answers plainly:
   - Go_k*FCN: the engine's codes (values below; every "none" code is 0).
   - Go_Job*: a table of analysis cases per model tag. A case has results only after a merge
     (ParallelRunMerge / ExternalRunMerge) marked it complete; result values are not computed.
   - Go_r*: strength and modulus = the 28-day value times the scale factor; strain, creep and
     relaxation 0. Local coordinates: identity. History spectra, PMM check: zeros.
     Time-domain match: the output record is the input record.
   - Settings: machine cores, 2048 MB, memory-mapped IO on; SAPFIRE_NUM_THREADS,
     SAPFIRE_FILESIZE_MB and SAPFIRE_MEMORYMAPPEDFILE override the used value. */
#include <pthread.h>
#include <stdlib.h>
#include <string.h>
#include <unistd.h>

typedef int *I;         /* ref int */
typedef int *B;         /* ref bool (4 bytes) */
typedef double *D;      /* ref double */
typedef char *S;        /* string */
typedef short *H;       /* ref short */
typedef signed char *C; /* ref sbyte */
typedef int L;          /* string length, by value */

#define K(n, v) enum { n = v }; int Go_##n##FCN(void) { return n; }
/* kResp codes that take arguments: a distinct value made of the function's number and its arguments */
#define R0(n, k) int Go_k##n##FCN(void) { return k * 10000; }
#define R1(n, k) int Go_k##n##FCN(I a) { return k * 10000 + *a; }
#define R2(n, k) int Go_k##n##FCN(I a, I b) { return k * 10000 + *a * 100 + *b; }


/* ---- codes. Case errors that the C# library also reads as request errors keep the request-error
   numbers (TypeRequest 2, Handle 3, FirstStep 4, SecondStep 5, Virtual 10, Other 99). */
K(kActionDynStatStop, 1) K(kActionDynStatGo, 2) K(kActionDynStatRem, 3)
K(kActionStageKeep, 1) K(kActionStageAdd, 2) K(kActionStageRem, 3) K(kActionStageRemAdd, 4)
K(kActionStageAddGuide, 5)
K(kCodeCrackSecCaseNone, 0) K(kCodeCrackSecCaseGFE, 1) K(kCodeCrackSecCaseBS, 2)
K(kCombDirSpectrumSrss, 1) K(kCombDirSpectrumAbs, 2) K(kCombDirSpectrumSrssFact, 3)
K(kCombDirSpectrumCqc3, 4)
K(kCombModeSpectrumCqc, 1) K(kCombModeSpectrumSrss, 2) K(kCombModeSpectrumAbs, 3)
K(kCombModeSpectrumGmc, 4) K(kCombModeSpectrumNrc10, 5) K(kCombModeSpectrumNrcDS, 6)
K(kConvCrackSecMaxAbs, 1) K(kConvCrackSecSRSS, 2)
K(kDynamicLinFreqTransient, 1) K(kDynamicLinFreqPeriodic, 2) K(kDynamicLinFreqSSIWaveRSVP, 3)
K(kDynamicLinFreqSSIWaveSHL, 4)
K(kElemJoint, 1) K(kElemReact, 2) K(kElemSpring, 3) K(kElemFrame, 4) K(kElemPipe, 5) K(kElemArea, 6)
K(kElemShell, 7) K(kElemPlane, 8) K(kElemAsolid, 9) K(kElemSolid, 10) K(kElemNllink, 11)
K(kErrorFacetPmmSurfConcave, 1) K(kErrorFacetPmmSurfInvert, 2) K(kErrorFacetPmmSurfOther, 3)
K(kErrorLocalNone, 0) K(kErrorLocalParam, 1) K(kErrorLocalAxisVect, 2) K(kErrorLocalPlaneVect, 3)
K(kErrorLocalCoordZero, 4) K(kErrorLocalCoordNeg, 5)
K(kErrorCaseNone, 0) K(kErrorCaseAlreadyDefined, 21) K(kErrorCaseExistCase, 22)
K(kErrorCasePrereqCase, 23) K(kErrorCaseLoadAssNumber, 24) K(kErrorCaseLoadAssType, 25)
K(kErrorCaseLoadAssOther, 26) K(kErrorCaseDamping, 27) K(kErrorCaseDisplacement, 28)
K(kErrorCaseParameter, 29) K(kErrorCaseStageNumber, 30) K(kErrorCaseElemType, 31)
K(kErrorCaseElemNumber, 32) K(kErrorCaseHandle, 3) K(kErrorNoResults, 33) K(kErrorFirstStep, 4)
K(kErrorSecondStep, 5) K(kErrorVirtual, 10) K(kErrorTypeRequest, 2) K(kErrorCaseOther, 99)
K(kEventOnlyCorrStepNone, 0) K(kEventOnlyCorrStepAll, 1) K(kEventOnlyCorrStepEndOnly, 2)
K(kHistoryLinTransient, 1) K(kHistoryLinPeriodic, 2) K(kHistoryLinStatic, 3)
K(kHistoryNonlinTransient, 4) K(kHistoryNonlinStatic, 5)
K(kLoadControlCaseForce, 1) K(kLoadControlCaseMonitor, 2) K(kLoadControlCaseConjug, 3)
K(kNLGeomCaseNone, 0) K(kNLGeomCasePdelta, 1) K(kNLGeomCaseLargeDisp, 2)
K(kPaddingTransientAdjustNone, 0) K(kPaddingTransientAdjustIncr, 1)
K(kPaddingTransientAdjustDecr, 2)
K(kStatusCaseNotDefined, 10001) K(kStatusCaseNotRun, 10002) K(kStatusCaseCouldNotStart, 10003)
K(kStatusCaseNotComplete, 10004) K(kStatusCaseComplete, 10005)
K(kTagNSDefault, -1) K(kTagNSNoChange, -2)
K(kTypeCaseStaticLin, 1) K(kTypeCaseStaticLinMulti, 2) K(kTypeCaseStaticNonlin, 3)
K(kTypeCaseModal, 4) K(kTypeCaseSpectrum, 5) K(kTypeCaseHistoryLin, 6) K(kTypeCaseHistoryNonlin, 7)
K(kTypeCaseHistoryLoad, 8) K(kTypeCaseDynamicLin, 9) K(kTypeCaseDynamicNonlin, 10)
K(kTypeCaseBridgeInfline, 11) K(kTypeCaseBridgeVehicle, 12) K(kTypeCaseMovingLoad, 13)
K(kTypeCaseBuckling, 14) K(kTypeCaseCenterOfRigidity, 15) K(kTypeCaseCyclicModal, 16)
K(kTypeCaseCyclicDirect, 17) K(kTypeCasePsdModal, 18) K(kTypeCasePsdDirect, 19)
K(kTypeCaseExternal, 20)
K(kTypeCombSumAlgebraic, 1) K(kTypeCombEnvelope, 2) K(kTypeCombSumAbsolute, 3)
K(kTypeCombSumSrss, 4) K(kTypeCombSumRange, 5)
K(kTypeFacetForceControlNone, 0) K(kTypeFacetForceControlElastic, 1)
K(kTypeFacetForceControlBrittle, 2)
K(kTypeFacetsAtPointsAndLines, 1)
K(kTypeFixRigidBodyNone, 0) K(kTypeFixRigidBodyRestraints, 1) K(kTypeFixRigidBodySprings, 2)
K(kTypeIntegrateModak, 1) K(kTypeIntegrateNewmark, 2) K(kTypeIntegrateWilson, 3)
K(kTypeIntegrateColloc, 4) K(kTypeIntegrateHHTAlpha, 5) K(kTypeIntegrateChungHul, 6)
K(kTypeLoadApplyNone, 0) K(kTypeLoadApplyLoad, 1) K(kTypeLoadApplyAccel, 2) K(kTypeLoadApplyMode, 3)
K(kTypeLoadApplyInertial, 4) K(kTypeLoadApplyMatTemp, 5) K(kTypeLoadApplyDesign, 6)
K(kTypeLoadApplyNllink, 7) K(kTypeLoadApplyNllinkU1, 8) K(kTypeLoadApplyNllinkU2, 9)
K(kTypeLoadApplyNllinkU3, 10) K(kTypeLoadApplyNllinkR1, 11) K(kTypeLoadApplyNllinkR2, 12)
K(kTypeLoadApplyNllinkR3, 13)
K(kTypeMatDirSymUniaxial, 1)
K(kTypeMatYieldNone, 0) K(kTypeMatYieldFiberFriction, 1) K(kTypeMatYieldDarwinPecknold, 2)
K(kTypeMatYieldJ2Plasticity, 3) K(kTypeMatYieldConcDmgPlasticity, 4)
K(kTypeMatYieldDruckerPrager, 5)
K(kTypeModeCaseEigen, 1) K(kTypeModeCaseRitz, 2) K(kTypeModeCaseExtern, 3)
K(kTypeNSNotDefined, 0) K(kTypeNSFrameProperty, 1) K(kTypeNSFrameModifier, 2)
K(kTypeNSFramePropertyGuide, 3) K(kTypeNSFrameModifierGuide, 4) K(kTypeNSFrameReleaseStiff, 5)
K(kTypeNSShellReleaseEdgeStiff, 6) K(kTypeNSPipeProperty, 7) K(kTypeNSPipeModifier, 8)
K(kTypeNSPipePropertyGuide, 9) K(kTypeNSPipeModifierGuide, 10) K(kTypeNSPipeReleaseStiff, 11)
K(kTypeNSShellProperty, 12) K(kTypeNSShellModifier, 13) K(kTypeNSShellPropertyGuide, 14)
K(kTypeNSShellModifierGuide, 15) K(kTypeNSNllinkProperty, 16) K(kTypeNSNllinkPropertyGuide, 17)
K(kTypeRequestStep, 1) K(kTypeRequestMax, 2) K(kTypeRequestMin, 3) K(kTypeRequestMaxMin, 4)
K(kTypeRequestMaxRange, 5) K(kTypeRequestMinRange, 6) K(kTypeRequestMaxMinRange, 7)
K(kTypeRequestStepPhase, 8) K(kTypeRequestMaxPhase, 9) K(kTypeRequestMinPhase, 10)
K(kTypeRequestMaxMinPhase, 11) K(kTypeRequestMaxCorresp, 12) K(kTypeRequestMinCorresp, 13)
K(kTypeRequestMaxMinCorresp, 14) K(kTypeRequestMaxRangeCorresp, 15)
K(kTypeRequestMinRangeCorresp, 16) K(kTypeRequestMaxMinRangeCorresp, 17)
K(kTypeRequestMaxPhaseCorresp, 18) K(kTypeRequestMinPhaseCorresp, 19)
K(kTypeRequestMaxMinPhaseCorresp, 20) K(kTypeRequestSRSS, 21) K(kTypeRequestStepCumul, 22)
K(kTypeVehRespCompSupMomNeg, 1) K(kTypeVehRespCompIntSupp, 2) K(kTypeVehRespCompSupMom, 3)
K(kUnloadCaseStructure, 1) K(kUnloadCaseLocal, 2) K(kUnloadCaseSecantAll, 3)
K(kUnloadCaseSecantSome, 4)
K(kUseEffStiffNllinkCaseDisabled, 1) K(kUseEffStiffNllinkCaseEnabled, 2)
R1(RespFrameStress, 1) R2(RespFrameStressS11, 2) R2(RespFrameStressS12, 3) R2(RespFrameStressS13, 4)
R1(RespFrameStressSVmax, 5) R1(RespFrameStressSVang, 6) R1(RespFrameStressSPmax, 7)
R1(RespFrameStressSPmin, 8) R1(RespFrameStressSPang, 9) R1(RespFrameStressSPvon, 10)
R0(RespFrameHingenInterp, 11) R0(RespFrameHingerForceFactorInterp, 12)
R1(RespFrameHingerDeformFactorInterp, 13) R1(RespFrameHingeiCurveInterp, 14)
R1(RespFrameHingerFactorInterp, 15) R1(RespPipeStress, 16) R0(RespPipeHingenInterp, 17)
R0(RespPipeHingerForceFactorInterp, 18) R1(RespPipeHingerDeformFactorInterp, 19)
R1(RespPipeHingeiCurveInterp, 20) R1(RespPipeHingerFactorInterp, 21)

/* ---- the case table, per model tag */
typedef struct { char name[256]; int type, dep[3], run, status; } Case; /* dep: stiffness, previous, mode */
typedef struct { int tag, n; Case *c; } Model;
static Model **models;
static int nmodels;
static pthread_mutex_t lock = PTHREAD_MUTEX_INITIALIZER;

/* the model of this tag, added when new; the jobs of a parallel run reach the table at once, so it is
   locked, and each model stays where it is when the table grows */
static Model *model(I tag)
{
  Model *m = NULL;
  pthread_mutex_lock(&lock);
  for (int i = 0; i < nmodels && !m; i++)
    if (models[i]->tag == *tag) m = models[i];
  if (!m) {
    m = calloc(1, sizeof *m);
    m->tag = *tag;
    models = realloc(models, (nmodels + 1) * sizeof *models);
    models[nmodels++] = m;
  }
  pthread_mutex_unlock(&lock);
  return m;
}
static Case *get(I tag, I j) { Model *m = model(tag); return *j >= 1 && *j <= m->n ? &m->c[*j - 1] : NULL; }
static int done(I tag, I j) { Case *c = get(tag, j); return c && c->status == kStatusCaseComplete; }
static int handle(I tag, I j, I kError) { *kError = get(tag, j) ? kErrorCaseNone : kErrorCaseHandle; return !*kError; }
/* a name's length without trailing blanks (it arrives with its declared length) */
static int trim(const char *s, int n)
{
  int k = 0;
  while (s && k < n && k < 255 && s[k]) k++;
  while (k > 0 && s[k - 1] == ' ') k--;
  return k;
}
static int find(Model *m, const char *s, int n)
{
  n = trim(s, n);
  for (int i = 0; i < m->n; i++)
    if ((int)strlen(m->c[i].name) == n && !memcmp(m->c[i].name, s, n)) return i + 1;
  return 0;
}
/* defines (or redefines) case a; a prerequisite name that is not defined gives kErrorCaseExistCase */
static void def(I tag, int type, S a, L la, S s, L ls, S p, L lp, S md, L lm, I jcase, I kError, I kFatal)
{
  Model *m = model(tag);
  S pre[3] = {s, p, md};
  L lpre[3] = {ls, lp, lm};
  int dep[3];
  *kFatal = 0;
  for (int k = 0; k < 3; k++) {
    dep[k] = trim(pre[k], lpre[k]) ? find(m, pre[k], lpre[k]) : 0;
    if (trim(pre[k], lpre[k]) && !dep[k]) { *kError = kErrorCaseExistCase; return; }
  }
  int j = find(m, a, la), n = trim(a, la);
  if (!j) {
    m->c = realloc(m->c, (m->n + 1) * sizeof(Case));
    j = ++m->n;
  }
  Case *c = &m->c[j - 1];
  memcpy(c->name, a, n);
  c->name[n] = 0;
  c->type = type;
  memcpy(c->dep, dep, sizeof dep);
  c->run = 1;
  c->status = kStatusCaseNotRun;
  *jcase = j;
  *kError = kErrorCaseNone;
}
static void setrun(I tag, int run, int reset)
{
  Model *m = model(tag);
  for (int i = 0; i < m->n; i++) {
    if (run >= 0) m->c[i].run = run;
    if (reset) m->c[i].status = kStatusCaseNotRun;
  }
}
static void merge(I tag)
{
  Model *m = model(tag);
  for (int i = 0; i < m->n; i++)
    if (m->c[i].run) m->c[i].status = kStatusCaseComplete;
}
/* result requests: a request on a case without results gets kErrorNoResults (step 0: one case for all) */
static void req(I tag, I jcase, int step, I status, I n)
{
  for (int i = 0; i < *n; i++) status[i] = done(tag, jcase + i * step) ? 0 : kErrorNoResults;
}
static void dim(I kErrorElem, int ok) { *kErrorElem = ok ? 0 : -1; }
static void eye(D r) { for (int i = 0; i < 9; i++) r[i] = i % 4 == 0; }
static int envint(const char *name, int *v)
{
  const char *s = getenv(name);
  char *e;
  if (!s || !*s) return 0;
  long x = strtol(s, &e, 10);
  if (*e) return 0;
  *v = (int)x;
  return 1;
}

/* ---- functions */
void Go_NumThreadsUsed(I nThreadRequested, I nThreadProgramDetermined, I nThreadUsed, B bIsOverridden)
{
  *nThreadProgramDetermined = (int)sysconf(_SC_NPROCESSORS_ONLN);
  *nThreadUsed = *nThreadRequested > 0 ? *nThreadRequested : *nThreadProgramDetermined;
  *bIsOverridden = envint("SAPFIRE_NUM_THREADS", nThreadUsed);
}
void Go_FileSizeRespMaxUsedMB(I nFileSizeRequestedMB, I nFileSizeProgramDeterminedMB, I nFileSizeUsedMB,
  B bIsOverridden)
{
  *nFileSizeProgramDeterminedMB = 2048;
  *nFileSizeUsedMB = *nFileSizeRequestedMB > 0 ? *nFileSizeRequestedMB : 2048;
  *bIsOverridden = envint("SAPFIRE_FILESIZE_MB", nFileSizeUsedMB);
}
void Go_UsingMemoryMappedFileIO(I kUseMemoryMappedFileIO, B bUseMemoryMappedFileIOProgramDetermined,
  B bUseMemoryMappedFileIOUsed, B bIsOverridden)
{
  int v; /* requested: > 0 on, < 0 off, 0 as determined */
  *bUseMemoryMappedFileIOProgramDetermined = 1;
  *bUseMemoryMappedFileIOUsed = *kUseMemoryMappedFileIO != 0 ? *kUseMemoryMappedFileIO > 0 : 1;
  *bIsOverridden = envint("SAPFIRE_MEMORYMAPPEDFILE", &v);
  if (*bIsOverridden) *bUseMemoryMappedFileIOUsed = v != 0;
}
void Go_LocalCoordPoint(D rCosRA2, I kLocal, D rVectAxisRA1, D rVectPlaneRA1, D rAngleRA1, D rTolAbsLength,
  I kError) { eye(rCosRA2); *kError = *kLocal < 0 ? kErrorLocalParam : kErrorLocalNone; }
void Go_LocalCoordLine(D rCosRA2, D rLength, I kLocal, D rCoordRA2, D rVectPlaneRA1, D rAngle,
  D rTolAbsLength, I kError)
{ eye(rCosRA2); *rLength = 0; *kError = *kLocal < 0 ? kErrorLocalParam : kErrorLocalNone; }
void Go_LocalCoordArea(D rCosRA2, D rAreaRA1, D rAspectRatio, D rDistortAngle, D rDistortWarping, I kLocal,
  I npoint, D rCoordRA2, D rVectPlaneRA1, D rAngle, D rTolAbsLength, I kError)
{
  eye(rCosRA2);
  *rAspectRatio = *rDistortAngle = *rDistortWarping = 0;
  *kError = *kLocal < 0 || *npoint < 3 ? kErrorLocalParam : kErrorLocalNone;
}
void Go_LocalCoordSolid(D rCosRA2, D rVolumeRA1, D rAspectRatio, D rDistortAngle, I kLocal, I npoint,
  D rCoordRA2, D rVectAxisRA1, D rVectPlaneRA1, D rAngleRA1, D rTolAbsLength, I kError)
{
  eye(rCosRA2);
  *rAspectRatio = *rDistortAngle = 0;
  *kError = *kLocal < 0 || *npoint < 4 ? kErrorLocalParam : kErrorLocalNone;
}
void Go_PrincipalAxesOfPoints(I npoint, D xPointRA1, D yPointRA1, D zPointRA1, D xCent, D yCent, D zCent,
  D rLength1, D rLength2, D rLength3, D rDir1RA1, D rDir2RA1, D rDir3RA1)
{
  double r[9];
  eye(r);
  memcpy(rDir1RA1, r, 3 * sizeof *r);
  memcpy(rDir2RA1, r + 3, 3 * sizeof *r);
  memcpy(rDir3RA1, r + 6, 3 * sizeof *r);
  *xCent = *yCent = *zCent = *rLength1 = *rLength2 = *rLength3 = 0;
}
double Go_rStrengthMeanConcreteCebFip(D rAgeCurr, D rStrengthMean28, D rCoeffAge) { return *rStrengthMean28; }
double Go_rStrengthMeanConcreteCebFip_1(D rAgeCurr, D rStrengthMean28, D rCoeffAge, D rFactorScale)
{ return *rStrengthMean28 * *rFactorScale; }
double Go_rStrengthMeanConcreteAci209r92(D rAgeCurr, D rStrengthMean28, D rCoeffStrengthADayConc,
  D rCoeffStrengthBetaConc, D rFactorScale) { return *rStrengthMean28 * *rFactorScale; }
double Go_rStrengthMeanConcreteCebFip10(D rAgeCurr, D rStrengthMean28, I kTypeCement, I kGradeLightConc,
  D rFactorScale) { return *rStrengthMean28 * *rFactorScale; }
double Go_rStrengthMeanConcreteJTGD6204(D rAgeCurr, D rStrengthMean28, D rCoeffAge, D rFactorScale)
{ return *rStrengthMean28 * *rFactorScale; }
double Go_rStrengthMeanConcreteEuro204(D rAgeCurr, D rStrengthMean28, I kTypeCement, D rFactorScale)
{ return *rStrengthMean28 * *rFactorScale; }
double Go_rStrengthMeanConcreteAS36009(D rAgeCurr, D rStrengthMean28, D rCoeffStrengthADayConc,
  D rCoeffStrengthBetaConc, D rFactorScale) { return *rStrengthMean28 * *rFactorScale; }
double Go_rStrengthMeanConcreteAS360018(D rAgeCurr, D rStrengthMean28, D rCoeffStrengthADayConc,
  D rCoeffStrengthBetaConc, D rFactorScale) { return *rStrengthMean28 * *rFactorScale; }
double Go_rStrengthMeanConcreteNZS31016(D rAgeCurr, D rStrengthMean28, I kTypeCement, D rFactorScale)
{ return *rStrengthMean28 * *rFactorScale; }
double Go_rStrengthMeanConcreteGL2000(D rAgeCurr, D rStrengthMean28, D rCementCoeffS, D rFactorScale)
{ return *rStrengthMean28 * *rFactorScale; }
double Go_rStrengthMeanConcreteUser(D rAgeCurr, D rStrengthMean28, I nPoint, D rAgeRA1, D rValRA1,
  D rFactorScale) { return *rStrengthMean28 * *rFactorScale; }
double Go_rModulusConcreteCebFip(D rAgeCurr, D rModulus28, D rCoeffAge) { return *rModulus28; }
double Go_rModulusConcreteCebFip_1(D rAgeCurr, D rModulus28, D rCoeffAge, D rFactorScale)
{ return *rModulus28 * *rFactorScale; }
double Go_rModulusConcreteAci209r92(D rAgeCurr, D rModulus28, D rCoeffStrengthADayConc,
  D rCoeffStrengthBetaConc, D rFactorScale) { return *rModulus28 * *rFactorScale; }
double Go_rModulusConcreteCebFip10(D rAgeCurr, D rModulus28, D rStrengthMean28, I kGradeLightConc,
  I rScaleFactor, D rFactorScale) { return *rModulus28 * *rFactorScale; }
double Go_rModulusConcreteJTGD6204(D rAgeCurr, D rModulus28, D rCoeffAge, D rFactorScale)
{ return *rModulus28 * *rFactorScale; }
double Go_rModulusConcreteEuro204(D rAgeCurr, D rModulus28, I kTypeCement, D rFactorScale)
{ return *rModulus28 * *rFactorScale; }
double Go_rModulusConcreteAS36009(D rAgeCurr, D rModulus28, D rCoeffStrengthADayConc,
  D rCoeffStrengthBetaConc, D rFactorScale) { return *rModulus28 * *rFactorScale; }
double Go_rModulusConcreteAS360018(D rAgeCurr, D rModulus28, D rCoeffStrengthADayConc,
  D rCoeffStrengthBetaConc, D rFactorScale) { return *rModulus28 * *rFactorScale; }
double Go_rModulusConcreteNZS31016(D rAgeCurr, D rModulus28, D rStrengthMean28, I kTypeCement, D rFactorScale)
{ return *rModulus28 * *rFactorScale; }
double Go_rModulusConcreteGL2000(D rAgeCurr, D rModulus28, D rStrengthMean28, D rCementCoeffS, D rFactorScale)
{ return *rModulus28 * *rFactorScale; }
double Go_rModulusConcreteUser(D rAgeCurr, D rModulus28, I nPoint, D rAgeRA1, D rValRA1, D rScaleFactor)
{ return *rModulus28 * *rScaleFactor; }
double Go_rStrainShrinkageConcreteCebFip(D rAgeCurr, D rAgeStart, D rStrengthMean28, D rNotionalSize,
  D rRelHumidity, D rCoeffShrink) { return 0; }
double Go_rStrainShrinkageConcreteCebFip_1(D rAgeCurr, D rAgeStart, D rStrengthMean28, D rNotionalSize,
  D rRelHumidity, D rCoeffShrink, D rFactorScale) { return 0; }
double Go_rStrainShrinkageConcreteAci209r92(D rAgeCurr, D rAgeStart, D rNotionalSize, D rRelHumidity,
  D rAgeMoistCuringConc, D rSlumpNormConc, D rFinesConc, D rCementContentLbYd3Conc, D rAirContentConc,
  I kTypeCuringConc, D rFactorScale) { return 0; }
double Go_rStrainShrinkageConcreteCebFip10(D rAgeCurr, D rAgeStart, D rStrengthMean28, D rNotionalSize,
  D rRelHumidity, I kTypeCement, I kGradeLightConc, D rFactorScale) { return 0; }
double Go_rStrainShrinkageConcreteJTGD6204(D rAgeCurr, D rAgeStart, D rStrengthMean28, D rStrengthCharComp,
  D rNotionalSize, D rRelHumidity, D rFactorScale) { return 0; }
double Go_rStrainShrinkageConcreteEuro204(D rAgeCurr, D rAgeStart, D rStrengthCharConc, D rNotionalSize,
  D rRelHumidity, I kTypeCement, I kTypeConcrete, D rFactorScale) { return 0; }
double Go_rStrainShrinkageConcreteAS36009(D rAgeCurr, D rStrengthMean28, D rNotionalSize, I kTypeEnv,
  D rBasicDyringShrinkageStrain, D rFactorScale) { return 0; }
double Go_rStrainShrinkageConcreteAS360018(D rAgeCurr, D rStrengthMean28, D rNotionalSize, I kTypeEnv,
  D rBasicDyringShrinkageStrain, D rFactorScale) { return 0; }
double Go_rStrainShrinkageConcreteNZS31016(D rAgeCurr, D rStrengthCharConc, D rNotionalSize, D rRelHumidity,
  D rBasicDyringShrinkageStrain, D rFactorScale) { return 0; }
double Go_rStrainShrinkageConcreteGL2000(D rAgeCurr, D rAgeStart, D rStrengthMean28, D rNotionalSize,
  D rRelHumidity, D rCementCoeffK, D rFactorScale) { return 0; }
double Go_rStrainShrinkageConcreteUser(D rAgeCurr, I nPoint, D rAgeRA1, D rValRA1, D rNotionalSize,
  D rCoeffAShrinkConc, D rCoeffBShrinkConc, D rNotionalSizeShrinkConc, D rScaleFactor) { return 0; }
double Go_rCoeffCreepConcreteCebFip(D rAgeCurr, D rAgeLoad, D rStrengthMean28, D rNotionalSize,
  D rRelHumidity, I nTerms) { return 0; }
double Go_rCoeffCreepConcreteCebFip_1(D rAgeCurr, D rAgeLoad, D rStrengthMean28, D rNotionalSize,
  D rRelHumidity, I nTerms, D rFactorScale) { return 0; }
double Go_rCoeffCreepConcreteAci209r92(D rAgeCurr, D rAgeLoad, D rNotionalSize, D rRelHumidity,
  D rSlumpNormConc, D rFinesConc, D rAirContentConc, I kTypeCuringConc, I nTerms, D rFactorScale)
{ return 0; }
double Go_rCoeffCreepConcreteCebFip10(D rAgeCurr, D rAgeLoad, D rStrengthMean28, D rNotionalSize,
  D rRelHumidity, D rDensityOvendryNormConc, I kTypeCement, I kGradeLightConc, I nTerms, D rFactorScale)
{ return 0; }
double Go_rCoeffCreepConcreteJTGD6204(D rAgeCurr, D rAgeLoad, D rStrengthMean28, D rStrengthCharComp,
  D rNotionalSize, D rRelHumidity, I nTerms, D rFactorScale) { return 0; }
double Go_rCoeffCreepConcreteEuro204(D rAgeCurr, D rAgeLoad, D rStrengthCharConc, D rNotionalSize,
  D rRelHumidity, I kTypeCement, I kTypeConcrete, D rOvenDryDensityNorm, I nTerms, D rFactorScale)
{ return 0; }
double Go_rCoeffCreepConcreteAS36009(D rAgeCurr, D rAgeLoad, D rStrengthMean28, D rNotionalSize, I kTypeEnv,
  D rBasicCreepCoeff, I nTerms, D rFactorScale) { return 0; }
double Go_rCoeffCreepConcreteAS360018(D rAgeCurr, D rAgeLoad, D rStrengthMean28, D rNotionalSize, I kTypeEnv,
  D rBasicCreepCoeff, I nTerms, D rFactorScale) { return 0; }
double Go_rCoeffCreepConcreteNZS31016(D rAgeCurr, D rAgeLoad, D rStrengthCharConc, D rNotionalSize,
  D rRelHumidity, D rBasicCreepCoeff, D rAggrFact, I nTerms, D rFactorScale) { return 0; }
double Go_rCoeffCreepConcreteGL2000(D rAgeCurr, D rAgeLoad, D rAgeStartShrink, D rNotionalSize,
  D rRelHumidity, I nTerms, D rFactorScale) { return 0; }
double Go_rCoeffCreepConcreteUser(D rAgeCurr, D rAgeLoad, D rNotionalSize, I n0Point, I n1Point, D r0AgeRA1,
  D r1AgeRA1, D r0ValRA1, D r1ValRA1, D r1Fact, D rCoeffACreepConc, D rCoeffBCreepConc,
  D rNotionalSizeCreepConc, I nTermDirichlet, D rFactorScale) { return 0; }
double Go_rCoeffRelaxSteelPrestressCebFip(D rAgeCurr, D rAgeLoad, I kClass, D rStrengthCharact, D rStress,
  I nTerms) { return 0; }
double Go_rCoeffRelaxSteelPrestressCebFip_1(D rAgeCurr, D rAgeLoad, I kClass, D rStrengthCharact, D rStress,
  I nTerms, D rFactorScale) { return 0; }
void Go_CheckFacetPmmSurf(I nInteract, I nPointSurf, I nCurveSurf, I kTypeFacets, D rSurfRA3, I kError,
  D rError) { *kError = 0; *rError = 0; }
void Go_JobCaseInit(I iModel, I kFatal) { *kFatal = 0; }
void Go_JobCaseLoadSet(I iModel, I nLoad, I kFatal) { *kFatal = 0; }
void Go_JobCaseSerialRunGet(I iModel, I jSerialRun, I kFatal) { *jSerialRun = 0; *kFatal = 0; }
void Go_JobCaseStaticLin(I iModel, S acase, S aCaseStiff, I nLoadDim, I jcase, I kError, I kFatal,
  L aCaseLen, L aCaseStiffLen)
{
  def(iModel, kTypeCaseStaticLin, acase, aCaseLen, aCaseStiff, aCaseStiffLen, 0, 0, 0, 0, jcase, kError, kFatal);
}
void Go_JobCaseStaticHyper(I iModel, S acase, S aCasePrev, I jcase, I kError, I kFatal, L aCaseLen,
  L aCasePrevLen)
{
  def(iModel, kTypeCaseStaticLin, acase, aCaseLen, 0, 0, aCasePrev, aCasePrevLen, 0, 0, jcase, kError, kFatal);
}
void Go_JobCaseCenterOfRigidity(I iModel, S acase, S aCaseStiff, I nJoint, I jcase, I kError, I kFatal,
  L aCaseLen, L aCaseStiffLen)
{
  def(iModel, kTypeCaseCenterOfRigidity, acase, aCaseLen, aCaseStiff, aCaseStiffLen, 0, 0, 0, 0, jcase, kError, kFatal);
}
void Go_JobCaseCenterOfRigidityTagJoint(I iModel, I jcase, I nJointDim, I iTagJointRA1, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseStaticLinMulti(I iModel, S acase, S aCaseStiff, I nLoadDim, I nStepOut, I jcase, I kError,
  I kFatal, L aCaseLen, L aCaseStiffLen)
{
  def(iModel, kTypeCaseStaticLinMulti, acase, aCaseLen, aCaseStiff, aCaseStiffLen, 0, 0, 0, 0, jcase, kError, kFatal);
}
void Go_JobCaseStaticNonlin02(I iModel, S acase, S aCasePrev, S aCaseMode, I jJointRA1, I jDofRA1,
  D rDispRA1, I nLoadDim, I nDispDim, I kLoadControl, I kUnloadControl, I kNonlinGeom, B bSaveInitial,
  B bSaveInitialPerStage, B bSaveFirstEvent, B bSaveEveryEvent, B bSaveMaxMin, B bSaveSlopeChange,
  B bSavePositiveOnly, I nSaveMin, I nSaveMinDays, I nSaveMax, I nStepTotalMax, I nStepNullMax,
  I nIterationMax, I nstage, D rDispTarget, D rTolRelConvergeForce, D rTolRelConvergeDefor,
  D rTolRelEventForce, D rTolRelEventDefor, I jcase, I kError, I kFatal, L aCaseLen, L aCasePrevLen,
  L aCaseModeLen)
{
  def(iModel, kTypeCaseStaticNonlin, acase, aCaseLen, 0, 0, aCasePrev, aCasePrevLen, aCaseMode, aCaseModeLen, jcase, kError, kFatal);
}
void Go_JobCaseStaticNonlin01(I iModel, S acase, S aCasePrev, S aCaseMode, I jJointRA1, I jDofRA1,
  D rDispRA1, I nLoadDim, I nDispDim, I kLoadControl, I kUnloadControl, I kNonlinGeom, B bNonlinFramePlimit,
  B bNonlinFrameHinge, B bNonlinPipePlimit, B bNonlinPipeHinge, B bNonlinCablePlimit, B bNonlinNllinkElastic,
  B bNonlinNllinkOther, B bSaveInitial, B bSaveInitialPerStage, B bSaveFirstEvent, B bSaveEveryEvent,
  B bSaveMaxMin, B bSaveSlopeChange, B bSavePositiveOnly, I nSaveMin, I nSaveMinDays, I nSaveMax,
  I nStepTotalMax, I nStepNullMax, I nIterationMax, I nstage, D rDispTarget, D rTolRelConvergeForce,
  D rTolRelConvergeDefor, D rTolRelEventForce, D rTolRelEventDefor, I jcase, I kError, I kFatal, L aCaseLen,
  L aCasePrevLen, L aCaseModeLen)
{
  def(iModel, kTypeCaseStaticNonlin, acase, aCaseLen, 0, 0, aCasePrev, aCasePrevLen, aCaseMode, aCaseModeLen, jcase, kError, kFatal);
}
void Go_JobCaseIterationMaxConstantStiffSet(I iModel, I jcase, I nIterationMax, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseIterationMaxNewtonRaphsonSet(I iModel, I jcase, I nIterationMax, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseDispControlMultiSet(I iModel, I jcase, I nGenDisp, I nDispDim, I nDispTermRA1, I jJointRA1,
  I jDofRA1, D rDispRA1, I kError, I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseApplyLoadAndChangeMatTempSet(I iModel, I jcase, B bApplyLoadAndChangeMatTemp, I kError,
  I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseStepMaxLineSearchSet(I iModel, I jcase, I nStepMax, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseTolRelLineSearchSet(I iModel, I jcase, D rTolRel, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseFactorStepLineSearchSet(I iModel, I jcase, D rFactorStep, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseLoadApplicationControlSet(I iModel, I jcase, I kLoadControl, I nDispDim, D rDispTarget,
  I jJointRA1, I jDofRA1, D rDispRA1, I kError, I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseIterationMaxTargetForceSet(I iModel, I jcase, I nIterationMaxTargetForce, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseContinueIfNoConvergeTargetForceSet(I iModel, I jcase, B bContinueIfNoConvergeTargetForce,
  I kError, I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseTolRelConvergeForceTargetForceSet(I iModel, I jcase, D rTolRelConvergeForceTargetForce,
  I kError, I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseFactorAccelTargetForceSet(I iModel, I jcase, D rFactorAccelTargetForce, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseEventOnlyMaxEvStopSet(I iModel, I jcase, B bEventOnlyMaxEvStop, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseEventOnlyCorrStepSet(I iModel, I jcase, I kEventOnlyCorrStep, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseEventOnlyStepMinParamSet(I iModel, I jcase, I nEventZeroMax, D rEventOnlyStepMin, I kError,
  I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseCrackSecSet04(I iModel, I jcase, I kCode, I kTypeConv, B bContinueIfNoConverge,
  B bTimeDepOverwrite, B bQuickTensSlab, I nCrackIterMax, D rDispTol, D rDecelFact, D rAgeStart, D rAgeEnd,
  D rCreepCoeff, D rShrinkCoeff, D rMinReinfRatioTens, D rMinReinfRatioComp, D rAgingCoeff, I kError,
  I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseCrackSecSet03(I iModel, I jcase, I kCode, B bContinueIfNoConverge, B bTimeDepOverwrite,
  B bQuickTensSlab, I nCrackIterMax, D rDispTol, D rDecelFact, D rAgeStart, D rAgeEnd, D rCreepCoeff,
  D rShrinkCoeff, D rMinReinfRatioTens, D rMinReinfRatioComp, D rAgingCoeff, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseCrackSecSet02(I iModel, I jcase, I kCode, B bContinueIfNoConverge, B bTimeDepOverwrite,
  B bQuickTensSlab, I nCrackIterMax, D rDispTol, D rDecelFact, D rAge, D rCreepCoeff, D rShrinkCoeff,
  D rMinReinfRatioTens, D rMinReinfRatioComp, D rAgingCoeff, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseCrackSecSet01(I iModel, I jcase, I kCode, B bContinueIfNoConverge, B bTimeDepOverwrite,
  B bQuickTensSlab, I nCrackIterMax, D rDispTol, D rDecelFact, D rAge, D rCreepCoeff, D rShrinkCoeff,
  D rMinReinfRatioTens, D rMinReinfRatioComp, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseCrackSecSet(I iModel, I jcase, I kCode, B bContinueIfNoConverge, B bTimeDepOverwrite,
  I nCrackIterMax, D rDispTol, D rAge, D rCreepCoeff, D rShrinkCoeff, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseStagesAreIndependentSet(I iModel, I jcase, B bStagesAreIndependent, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseModal(I iModel, S acase, S aCaseStiff, I nLoadDim, I kTypeMode, I nModeMax, I nModeMin,
  B bResidualMass, D rFreqCycShift, D rFreqCycCutoff, D rTolRelEigen, I jcase, I kError, I kFatal,
  L aCaseLen, L aCaseStiffLen)
{
  def(iModel, kTypeCaseModal, acase, aCaseLen, aCaseStiff, aCaseStiffLen, 0, 0, 0, 0, jcase, kError, kFatal);
}
void Go_JobCaseModalAutoShiftSet(I iModel, I jcase, I kAutoShift, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseModalExternNumLoadAppSet(I iModel, I jcase, I nLoadApp, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseModalExternDampSet(I iModel, I jcase, I iMode, D rDampingElem, D rDampingCompModal, I kError,
  I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseModalExternRespSet(I iModel, I jcase, I iMode, I iMissMass, D rStiff, D rMass, I kError,
  I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseModalExternLoadAppSet(I iModel, I jcase, I iLoadApp, I kLoad, I iLoad, D rMasslessLoad,
  D rPeriodEff, I kError, I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseModalExternLoadAppParticSet(I iModel, I jcase, I iLoadApp, I iMode, D rParticFactor,
  D rDirectFactor, D rDynamicRatio, D rStaticRatio, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseSpectrum(I iModel, S acase, S aCaseStatic, S aCaseMode, I nLoadDim, I kCombMode, I kCombDir,
  D rCombDir, D rFreqCyc1, D rFreqCyc2, D rDuration, I jcase, I kError, I kFatal, L aCaseLen,
  L aCaseStaticLen, L aCaseModeLen)
{
  def(iModel, kTypeCaseSpectrum, acase, aCaseLen, aCaseStatic, aCaseStaticLen, 0, 0, aCaseMode, aCaseModeLen, jcase, kError, kFatal);
}
void Go_JobCaseSpectrumPeriodicRigidCombSet(I iModel, I jcase, I kCombMode, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseHistModalLin(I iModel, S acase, S aCaseMode, I nLoadDim, I kType, I nStepOut, D rStepOut,
  I jcase, I kError, I kFatal, L aCaseLen, L aCaseModeLen)
{
  def(iModel, kTypeCaseHistoryLin, acase, aCaseLen, 0, 0, 0, 0, aCaseMode, aCaseModeLen, jcase, kError, kFatal);
}
void Go_JobCaseHistModalNonlin(I iModel, S acase, S aCasePrev, S aCaseMode, I nLoadDim, I kType, I nStepOut,
  I nIterationMaxUpper, I nIterationMaxLower, D rStepOut, D rPeriodStatic, D rSubstepMax, D rSubstepMin,
  D rTolRelConvergeForce, D rTolRelConvergeEnergy, D rFactorConverge, I jcase, I kError, I kFatal,
  L aCaseLen, L aCasePrevLen, L aCaseModeLen)
{
  def(iModel, kTypeCaseHistoryNonlin, acase, aCaseLen, 0, 0, aCasePrev, aCasePrevLen, aCaseMode, aCaseModeLen, jcase, kError, kFatal);
}
void Go_JobCaseHistModalDoTransposeSet(I iModel, I jcase, B bDoTranspose, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseHistDirectLin(I iModel, S acase, S aCaseStiff, S aCaseMode, I nLoadDim, I kTypeIntegrate,
  I nStepOut, D rStepOut, D rTheta1, D rTheta2, D rTheta3, D rGamma0, D rGamma1, D rGamma2, D rBeta0,
  D rBeta1, D rBeta2, I jcase, I kError, I kFatal, L aCaseLen, L aCaseStiffLen, L aCaseModeLen)
{
  def(iModel, kTypeCaseDynamicLin, acase, aCaseLen, aCaseStiff, aCaseStiffLen, 0, 0, aCaseMode, aCaseModeLen, jcase, kError, kFatal);
}
void Go_JobCaseHistDirectLinFreq(I iModel, S acase, S aCaseStiff, S aCaseMode, I nLoadDim, I kType,
  I nStepOut, D rStepOut, I nSubstep, I kPaddingTransient, D rPaddingTransient, I jcase, I kError, I kFatal,
  L aCaseLen, L aCaseStiffLen, L aCaseModeLen)
{
  def(iModel, kTypeCaseDynamicLin, acase, aCaseLen, aCaseStiff, aCaseStiffLen, 0, 0, aCaseMode, aCaseModeLen, jcase, kError, kFatal);
}
void Go_JobCaseHistDirectLinFreqSSI(I iModel, S acase, S aCaseStiff, S aCaseMode, I nLoadDim, I kType,
  I nStepOut, D rStepOut, I nSubstep, I kPaddingTransient, D rPaddingTransient, I iTagSoilProfile,
  I iControlPointLayer, I nLayerHalfspace, D rSoilElevation, D rControlPointX, D rControlPointY, D rRadius,
  I kTypeWave, B bWaveR, B bWaveSV, B bWaveP, B bWaveSH, B bWaveL, D rAngleSV, D rAngleP, D rAngleSH,
  D rAngleWithX, I nRatioTerms, D rWaveCompRatioRA2, B bUseFreqInterp, I nFreqIncr, D rFreqMin, D rFreqMax,
  I nFreqExtra, I nFreqFract, D rFreqMaxConsidered, I jcase, I kError, I kFatal, L aCaseLen, L aCaseStiffLen,
  L aCaseModeLen)
{
  def(iModel, kTypeCaseDynamicLin, acase, aCaseLen, aCaseStiff, aCaseStiffLen, 0, 0, aCaseMode, aCaseModeLen, jcase, kError, kFatal);
}
void Go_JobCaseHistDirectNonlin01(I iModel, S acase, S aCasePrev, S aCaseMode, I nLoadDim, I kTypeIntegrate,
  I nStepOut, I kNonlinGeom, I nIterationMax, D rStepOut, D rTheta1, D rTheta2, D rTheta3, D rGamma0,
  D rGamma1, D rGamma2, D rBeta0, D rBeta1, D rBeta2, D rSubstepMax, D rSubstepMin, D rTolRelConvergeForce,
  D rTolRelConvergeDefor, D rTolRelEventForce, D rTolRelEventDefor, I jcase, I kError, I kFatal, L aCaseLen,
  L aCasePrevLen, L aCaseModeLen)
{
  def(iModel, kTypeCaseDynamicNonlin, acase, aCaseLen, 0, 0, aCasePrev, aCasePrevLen, aCaseMode, aCaseModeLen, jcase, kError, kFatal);
}
void Go_JobCaseHistDirectNonlin02(I iModel, S acase, S aCasePrev, S aCaseMode, I nLoadDim, I kTypeIntegrate,
  I nStepOut, I kNonlinGeom, B bDynMovingMass, I nDynStat, I nIterationMax, D rStepOut, D rTheta1, D rTheta2,
  D rTheta3, D rGamma0, D rGamma1, D rGamma2, D rBeta0, D rBeta1, D rBeta2, D rSubstepMax, D rSubstepMin,
  D rTolRelConvergeForce, D rTolRelConvergeDefor, D rTolRelEventForce, D rTolRelEventDefor, I jcase,
  I kError, I kFatal, L aCaseLen, L aCasePrevLen, L aCaseModeLen)
{
  def(iModel, kTypeCaseDynamicNonlin, acase, aCaseLen, 0, 0, aCasePrev, aCasePrevLen, aCaseMode, aCaseModeLen, jcase, kError, kFatal);
}
void Go_JobCaseHistDirectNonlin(I iModel, S acase, S aCasePrev, S aCaseMode, I nLoadDim, I kTypeIntegrate,
  I nStepOut, I kNonlinGeom, B bNonlinFramePlimit, B bNonlinFrameHinge, B bNonlinPipePlimit,
  B bNonlinPipeHinge, B bNonlinCablePlimit, B bNonlinNllinkElastic, B bNonlinNllinkOther, I nIterationMax,
  D rStepOut, D rTheta1, D rTheta2, D rTheta3, D rGamma0, D rGamma1, D rGamma2, D rBeta0, D rBeta1, D rBeta2,
  D rSubstepMax, D rSubstepMin, D rTolRelConvergeForce, D rTolRelConvergeDefor, D rTolRelEventForce,
  D rTolRelEventDefor, I jcase, I kError, I kFatal, L aCaseLen, L aCasePrevLen, L aCaseModeLen)
{
  def(iModel, kTypeCaseDynamicNonlin, acase, aCaseLen, 0, 0, aCasePrev, aCasePrevLen, aCaseMode, aCaseModeLen, jcase, kError, kFatal);
}
void Go_JobCaseBuckling(I iModel, S acase, S aCaseStiff, I nLoadDim, I nMode, D rTolRelEigen, I jcase,
  I kError, I kFatal, L aCaseLen, L aCaseStiffLen)
{
  def(iModel, kTypeCaseBuckling, acase, aCaseLen, aCaseStiff, aCaseStiffLen, 0, 0, 0, 0, jcase, kError, kFatal);
}
void Go_JobCaseUDSS(I iModel, S acase, S aCaseStiff, I nLoadDim, D rFreqCyc, I jcase, I kError, I kFatal,
  L aCaseLen, L aCaseStiffLen)
{
  def(iModel, kTypeCaseCyclicDirect, acase, aCaseLen, aCaseStiff, aCaseStiffLen, 0, 0, 0, 0, jcase, kError, kFatal);
}
void Go_JobCaseCyclicDirect(I iModel, S acase, S aCaseStiff, S aCaseMode, I nLoadDim, I nFreqIncr,
  I nFreqExtra, I nFreqFract, D rFreqMin, D rFreqMax, I jcase, I kError, I kFatal, L aCaseLen,
  L aCaseStiffLen, L aCaseModeLen)
{
  def(iModel, kTypeCaseCyclicDirect, acase, aCaseLen, aCaseStiff, aCaseStiffLen, 0, 0, aCaseMode, aCaseModeLen, jcase, kError, kFatal);
}
void Go_JobCasePsdDirect(I iModel, S acase, S aCaseStiff, S aCaseMode, I nLoadDim, I nFreqIncr, I nFreqExtra,
  I nFreqFract, D rFreqMin, D rFreqMax, I jcase, I kError, I kFatal, L aCaseLen, L aCaseStiffLen,
  L aCaseModeLen)
{
  def(iModel, kTypeCasePsdDirect, acase, aCaseLen, aCaseStiff, aCaseStiffLen, 0, 0, aCaseMode, aCaseModeLen, jcase, kError, kFatal);
}
void Go_JobCaseFreqExtra(I iModel, I jcase, I nFreqDim, D rFreqRA1, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseFreqFract(I iModel, I jcase, I nFreqDim, D rFreqRA1, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseFreqSSIDomainSet(I iModel, I jcase, I kDomain, I kelem, I jElemRA1, I nElem, I kError,
  I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobFreqSSIInterface(I iModel, B bInDomain, I jcase, I kelem, I jElem, I kFatal) { *kFatal = 0; }
void Go_JobFreqSSIStructure(I iModel, B bInDomain, I jcase, I kelem, I jElem, I kFatal) { *kFatal = 0; }
void Go_JobFreqSSIExcavated(I iModel, B bInDomain, I jcase, I kelem, I jElem, I kFatal) { *kFatal = 0; }
void Go_JobCaseBridgeInfline(I iModel, S acase, S aCaseStiff, I jcase, I kError, I kFatal, L aCaseLen,
  L aCaseStiffLen)
{
  def(iModel, kTypeCaseBridgeInfline, acase, aCaseLen, aCaseStiff, aCaseStiffLen, 0, 0, 0, 0, jcase, kError, kFatal);
}
void Go_JobCaseMovingLoad(I iModel, S acase, S aCaseStiff, I nlane, I nAssign, I jcase, I kError, I kFatal,
  L aCaseLen, L aCaseStiffLen)
{
  def(iModel, kTypeCaseMovingLoad, acase, aCaseLen, aCaseStiff, aCaseStiffLen, 0, 0, 0, 0, jcase, kError, kFatal);
}
void Go_JobCaseMovingLoadFactor(I iModel, I jcase, I nLaneDim, D rFactorRA1, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseMovingLoadAssign(I iModel, I jcase, I iAssign, I nLaneDim, D rScale, I iClass,
  I nLaneLoadedMin, I nLaneLoadedMax, I iLaneRA1, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseMovingLoadDirections(I iModel, I jcase, D rFactorVertical, D rFactorBraking,
  D rFactorCentrifugal, I kError, I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseExternalResults(I iModel, S acase, I jcase, I kError, I kFatal, L aCaseLen)
{ def(iModel, kTypeCaseExternal, acase, aCaseLen, 0, 0, 0, 0, 0, 0, jcase, kError, kFatal); }
void Go_JobCasePutStatusExternalResults(I iModel, I jcase, I kStatus, I j1Step, I j2Step, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseExternalResultsStepsSet(I iModel, I jcase, I j1Step, I j2Step, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseLoadAss01(I iModel, I jcase, I iLoadAss, I kLoad, I iLoad, I iCsys, I iFunc, I jstep,
  I nCycRitz, B bLoadAddedElemOnly, D rScaleLoad, D rAngleAccel, D rScaleTime, D rArrivalTime, D rPhaseAngle,
  D rPercentPartic, I kError, I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseLoadAssDampingFuncSet(I iModel, I jcase, I iLoadAss, D rDampingFunc, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseLoadAssGroup(I iModel, I jcase, I iLoadAss, I kAction, I kelem, B bElemAll, I jElemRA1,
  I nElem, I kError, I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseDampingConstant(I iModel, I jcase, D rDampConst, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseDampingProport(I iModel, I jcase, D rDampMass, D rDampStiff, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseDampingProportRatioPeriod(I iModel, I jcase, I iDampMode, D rDampRatio1, D rDampRatio2,
  D rDampValue1, D rDampValue2, I kError, I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseDampingProportRatioFreq(I iModel, I jcase, I iDampMode, D rDampRatio1, D rDampRatio2,
  D rDampValue1, D rDampValue2, I kError, I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseDampingByFreqCyc(I iModel, I jcase, I nDampInterp, D rFreqCycRA1, D rDampRA1, I kError,
  I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseDampingByPeriod(I iModel, I jcase, I nDampInterp, D rPeriodRA1, D rDampRA1, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseDampingOverwrite(I iModel, I jcase, I nDampOverwrite, I iModeRA1, D rDampRA1, I kError,
  I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseDampingHysConst(I iModel, I jcase, D rDampHysMass, D rDampHysStiff, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseDampingHysInterp(I iModel, I jcase, I nDampInterp, D rFreqCycRA1, D rDampHysMassRA1,
  D rDampHysStiffRA1, I kError, I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseDampingRayleigh(I iModel, I jcase, D rDampMass, D rDampStiff, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseDampingRayleighRatioPeriod(I iModel, I jcase, I iDampMode, D rDampRatio1, D rDampRatio2,
  D rDampValue1, D rDampValue2, I kError, I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseDampingRayleighRatioFreq(I iModel, I jcase, I iDampMode, D rDampRatio1, D rDampRatio2,
  D rDampValue1, D rDampValue2, I kError, I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseDampingFreqCutoff(I iModel, I jcase, D rDampFreqCutoff, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseStageLabelOutput(I iModel, I jcase, I iStage, S aLabelOutput, I kError, I kFatal,
  L aLabelOutputLen) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseStageProvideOutput(I iModel, I jcase, I iStage, B bProvideOutput, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseStageDuration(I iModel, I jcase, I iStage, D rDuration, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseStageNamedSet(I iModel, I jcase, I iStage, I iTagNamedSet, I kTypeNamedSet, I kelem,
  B bElemAll, I jElemRA1, I nElem, I kError, I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseStageAction01(I iModel, I jcase, I iStage, I kAction, I kelem, B bElemAll, I jElemRA1,
  I nElem, D rAgeAtAdd, I kError, I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseDynStatAction(I iModel, I jcase, I iStage, D rDynStatTime, I kAction, I kelem, B bElemAll,
  I jElemRA1, I nElem, D rTimeRemove, I kError, I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseDelete(I iModel, I jcase, I kError, I kFatal)
{
  *kFatal = 0;
  if (!handle(iModel, jcase, kError)) return;
  Model *m = model(iModel);
  int j = *jcase;
  memmove(&m->c[j - 1], &m->c[j], (m->n - j) * sizeof(Case));
  m->n--;
  for (int i = 0; i < m->n; i++)
    for (int k = 0; k < 3; k++) {
      int *r = &m->c[i].dep[k];
      *r = *r == j ? 0 : *r > j ? *r - 1 : *r;
    }
}
void Go_JobCaseDeleteResults(I iModel, I jcase, I kError, I kFatal)
{ *kFatal = 0; if (handle(iModel, jcase, kError)) get(iModel, jcase)->status = kStatusCaseNotRun; }
void Go_JobCaseDeleteAllResults(I iModel, I kFatal) { setrun(iModel, -1, 1); *kFatal = 0; }
void Go_JobCaseParallelRunInit(I iModel, I kFatal) { *kFatal = 0; }
void Go_JobCaseParallelRunSetup(I iModel, I iTagRun, I kFatal) { *kFatal = 0; }
void Go_JobCaseParallelRunMerge(I iModel, I iTagRun, I sourceTag, I kFatal) { merge(iModel); *kFatal = 0; }
void Go_JobCaseParallelRunFinalize(I iModel, I kFatal) { *kFatal = 0; }
void Go_JobCaseExternalRunMerge(I iModel, I iTagRun, I sourceTag, I kFatal) { merge(iModel); *kFatal = 0; }
void Go_JobCaseIsSetToRun(I iModel, I jcase, B result, I kError, I kFatal)
{ Case *c = get(iModel, jcase); *result = c && c->run; handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseSetToRun(I iModel, I jcase, I kError, I kFatal)
{ *kFatal = 0; if (handle(iModel, jcase, kError)) get(iModel, jcase)->run = 1; }
void Go_JobCaseSetToNotRun(I iModel, I jcase, I kError, I kFatal)
{ *kFatal = 0; if (handle(iModel, jcase, kError)) get(iModel, jcase)->run = 0; }
void Go_JobCaseSetAllToRun(I iModel, I kError, I kFatal)
{ setrun(iModel, 1, 0); *kError = kErrorCaseNone; *kFatal = 0; }
void Go_JobCaseSetAllToNotRun(I iModel, I kError, I kFatal)
{ setrun(iModel, 0, 0); *kError = kErrorCaseNone; *kFatal = 0; }
void Go_JobSetDumpStiffCase(I iModel, I jcase, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseTagMassSourceSet(I iModel, I jcase, I iTagMassSource, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseUseEffStiffNllinkSet(I iModel, I jcase, I kUseEffStiffNllink, I kError, I kFatal)
{ handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseStaticHyperSupportSet(I iModel, I jcase, I kFixRigidBody, D rScaleRel, I iJointRA1, I kError,
  I kFatal) { handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseGetStatus(I iModel, I jcase, I kStatus, I j1Step, I j2Step, I kFatal)
{
  Case *c = get(iModel, jcase);
  *kStatus = c ? c->status : kStatusCaseNotDefined;
  *j1Step = *j2Step = 0;
  *kFatal = 0;
}
void Go_JobCaseGetDepends(I iModel, I jcase, I jcaseStiff, I jcasePrev, I jcaseMode, I kError, I kFatal)
{
  Case *c = get(iModel, jcase);
  *jcaseStiff = c ? c->dep[0] : 0;
  *jcasePrev = c ? c->dep[1] : 0;
  *jcaseMode = c ? c->dep[2] : 0;
  handle(iModel, jcase, kError);
  *kFatal = 0;
}
void Go_JobCaseGetType(I iModel, I jcase, I kTypeCase, I kError, I kFatal)
{ Case *c = get(iModel, jcase); *kTypeCase = c ? c->type : 0; handle(iModel, jcase, kError); *kFatal = 0; }
void Go_JobCaseGetStageSteps(I iModel, I jCase, I iStage, I j1Step, I j2Step, I kFatal)
{ *j1Step = 0; *j2Step = 0; *kFatal = 0; }
void Go_JobCaseGetNumber(I iModel, I nCase, I kFatal) { *nCase = model(iModel)->n; *kFatal = 0; }
void Go_JobCaseGetHandle(I iModel, I icase, I jcase, I kError, I kFatal)
{
  int ok = *icase >= 1 && *icase <= model(iModel)->n;
  *jcase = ok ? *icase : 0;
  *kError = ok ? kErrorCaseNone : kErrorCaseHandle;
  *kFatal = 0;
}
void Go_JobCaseGetName(I iModel, I jcase, H name, I nameLength, I kFatal)
{
  Case *c = get(iModel, jcase);
  const unsigned char *s = (const unsigned char *)(c ? c->name : "");
  for (int i = 0; i < *nameLength; i++) { /* UTF-8 to UTF-16 code units, blank padded */
    unsigned u = ' ';
    if (*s) {
      u = *s++;
      if (u >= 0xE0 && u < 0xF0 && s[0] && s[1]) { u = (u & 15) << 12 | (s[0] & 63) << 6 | (s[1] & 63); s += 2; }
      else if (u >= 0xC0 && s[0]) u = (u & 31) << 6 | (*s++ & 63);
    }
    name[i] = (short)u;
  }
  *kFatal = 0;
}
void Go_JobResponse(I iModel, I iDateTime, I kFatalLastRun, I nWarningLastRun, I kFatal)
{ *iDateTime = 0; *kFatalLastRun = 0; *nWarningLastRun = 0; *kFatal = 0; }
void Go_JobActiveElement(I iModel, B bActive, I jcase, I jstep, I kelem, I jElem, I kFatal) { *kFatal = 0; }
void Go_JobActiveGuideElement(I iModel, B bGuide, I jcase, I jstep, I kelem, I jElem, I kFatal)
{ *kFatal = 0; }
void Go_JobActiveTypeElement(I iModel, I kActiveType, I jcase, I jstep, I kelem, I jElem, I kFatal)
{ *kFatal = 0; }
void Go_JobActiveTypeStructure(I iModel, C jointTypes, C frameTypes, C pipeTypes, C areaTypes, C planeTypes,
  C aSolidTypes, C solidTypes, C nllinkTypes, I nDimJoint, I nDimFrame, I nDimPipe, I nDimArea, I nDimPlane,
  I nDimASolid, I nDimSolid, I nDimNllink, I jCase, I jStep, I kFatal) { *kFatal = 0; }
void Go_JobGetActiveStage(I iModel, I jCaseActive, I iStageActive, I jcase, I jstep, I kFatal)
{ *jCaseActive = 0; *iStageActive = 0; *kFatal = 0; }
void Go_JobJointMass(I iModel, D rJointMass, I nJoint, I kFatal) { *kFatal = 0; }
void Go_JobJointMassCase(I iModel, D rJointMass, I jCase, I nJoint, I kFatal) { *kFatal = 0; }
void Go_JobJointMassSource(I iModel, D rJointMass, I iTagMassSource, I nJoint, I kFatal) { *kFatal = 0; }
void Go_JobModalModes(I iModel, I nModeFound, I jCaseModal, I kFatal) { *nModeFound = 0; *kFatal = 0; }
void Go_JobModalPeriod(I iModel, D rPeriod, I jCaseModal, I iMode, I kFatal) { *rPeriod = 0; *kFatal = 0; }
void Go_JobModalStiffnessMass(I iModel, D rStiffRA1, D rMassRA1, I jCaseModal, I nMode, I kFatal)
{ *kFatal = 0; }
void Go_JobModalNllinkDamping(I iModel, D rDamping, I jCaseModal, I nMode, I kFatal) { *kFatal = 0; }
void Go_JobModalParticipation(I iModel, D rParticFactor, D rDirectFactor, D rDynamicRatio, D rStaticRatio,
  I kLoadRequest, I jLoadRequest, I kErrorRequest, I jCaseModal, I nMode, I nRequest, I kFatal)
{ req(iModel, jCaseModal, 0, kErrorRequest, nRequest); *kFatal = 0; }
void Go_JobSpecDamping(I iModel, D rDampingRA1, I jCaseSpec, I nMode, I kFatal) { *kFatal = 0; }
void Go_JobSpecAcceleration(I iModel, D rAccelRA2, I jCaseSpec, I nMode, I kFatal) { *kFatal = 0; }
void Go_JobSpecAmplitude(I iModel, D rAmplitudeRA2, I jCaseSpec, I nMode, I kFatal) { *kFatal = 0; }
void Go_JobSpecCompute(I iModel, D rResultSpecRA1, D rResultModeRA2, D rResultStatRA1, I nResp, I nModeDim,
  I jCaseSpec, I kFatal) { *kFatal = 0; }
void Go_JobStaticNonlinResponse(I iModel, D rReactRA2, D rLoadFactorRA1, D rDispMonitorRA1, I jStageRA1,
  I jCaseNlsa, I nstep, I kFatal) { *kFatal = 0; }
void Go_JobStaticNonlinResponse01(I iModel, D rReactRA2, D rLoadFactorRA1, D rDispMonitorRA1, I jStageRA1,
  I jDynStatRA1, I jCaseNlsa, I nstep, I kFatal) { *kFatal = 0; }
void Go_JobStaticNonlinResponseTime(I iModel, D rTimeDays, I jCaseNlsa, I jstep, I kFatal)
{ *rTimeDays = 0; *kFatal = 0; }
void Go_JobCenterOfRigidityResponse(I iModel, D rDispRA2, I nJoint, I nLoadPerJoint, I nRespPerLoad, I jcase,
  I kFatal) { *kFatal = 0; }
void Go_JobBucklingFactor(I iModel, D rSafetyFactor, I jCaseBuckling, I iMode, I kFatal)
{ *rSafetyFactor = 0; *kFatal = 0; }
void Go_JobAnalysisFreqCyc(I iModel, D rFreqCyc, I jcase, I jstep, I kFatal) { *rFreqCyc = 0; *kFatal = 0; }
void Go_JobInfluenceCaseForMoving(I iModel, I jCaseMoving, I jCaseInfluence, I kFatal)
{ *jCaseInfluence = 0; *kFatal = 0; }
void Go_JobLoadFunction(I iModel, D rResultLoadRA4, I kRespRA1, I kLoadFunctionRA1, I jLoadFunctionRA1,
  I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1, I j1StepRequestRA1, I j2StepRequestRA1,
  D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1, I i2CombassCombRA1, I kCaseCombassRA1,
  I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1, D rMultCombassRA1, I nResp, I nResult,
  I nLoadFunction, I nRequest, I nComb, I nCombass, I kErrorLoadFunction, I kFatal)
{ req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest); *kErrorLoadFunction = 0; *kFatal = 0; }
void Go_JobEnergyResponse(I iModel, D rResultEnergyRA4, I kRespRA1, I i2ResultRequestRA1, I kTypeRequestRA1,
  I jCaseRequestRA1, I j1StepRequestRA1, I j2StepRequestRA1, D rPhaseRequestRA1, I kErrorRequestRA1,
  I kTypeCombRA1, I i2CombassCombRA1, I kCaseCombassRA1, I jCaseCombassRA1, I j1StepCombassRA1,
  I j2StepCombassRA1, D rMultCombassRA1, I nResp, I nResult, I nRequest, I nComb, I nCombass, I kFatal)
{ req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest); *kFatal = 0; }
void Go_JobBaseResponse(I iModel, D rResultBaseRA4, I kRespRA1, D rOriginRA1, D rCosRA2,
  I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1, I j1StepRequestRA1, I j2StepRequestRA1,
  D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1, I i2CombassCombRA1, I kCaseCombassRA1,
  I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1, D rMultCombassRA1, I nResp, I nResult,
  I nRequest, I nComb, I nCombass, I jMode, I kFatal)
{ req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest); *kFatal = 0; }
void Go_JobRespComponentReset(I iModel, I nResp, I kFatal) { *kFatal = 0; }
void Go_JobRespComponentSingleCompSet(I iModel, I iResp, I kResp, I kFatal) { *kFatal = 0; }
void Go_JobRespComponentMultiTermSet(I iModel, I iResp, I nTerm, I kFatal) { *kFatal = 0; }
void Go_JobRespComponentMultiCompSet(I iModel, I iResp, I iTerm, I kResp, I kFatal) { *kFatal = 0; }
void Go_JobRespComponentMultiScaleSet(I iModel, I iResp, I iTerm, D rScale, I kFatal) { *kFatal = 0; }
void Go_JobRespFactorRelativeSet(I iModel, I iResp, I nTerm, I kResp, B bInvert, I kFatal) { *kFatal = 0; }
void Go_JobRespFactorRelativeTermSet(I iModel, I iResp, I iTerm, D rValueRef, D rScale, I kFatal)
{ *kFatal = 0; }
void Go_JobShellLayerLocation(I iModel, D rLocLayer, I iprop, I iLayer, I iPoint, I kFatal)
{ *rLocLayer = 0; *kFatal = 0; }
void Go_JobShellVolume(I iModel, I iElem, D rVolRA1, I kFatal) { *kFatal = 0; }
void Go_JobPlaneVolume(I iModel, I iElem, D rVolRA1, I kFatal) { *kFatal = 0; }
void Go_JobShellCrackSecSfResponse(I iModel, D rResultJointRA2, I jElemRA1, I jCase, I nElem, I kErrorElem,
  I kError, I kFatal)
{
  dim(kErrorElem, *nElem > 0);
  *kError = done(iModel, jCase) ? kErrorCaseNone : kErrorNoResults;
  *kFatal = 0;
}
void Go_JobJointResponse(I iModel, D rResultJointRA4, I kRespRA1, I jElemRA1, D rAngle3DRA2,
  I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1, I j1StepRequestRA1, I j2StepRequestRA1,
  D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1, I i2CombassCombRA1, I kCaseCombassRA1,
  I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1, D rMultCombassRA1, I nResp, I nResult, I nElem,
  I nRequest, I nComb, I nCombass, I jMode, I kErrorElem, I kFatal)
{
  req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest);
  dim(kErrorElem, *nResult > 0 && *nElem > 0 && *nRequest > 0);
  *kFatal = 0;
}
void Go_JobFrameResponse(I iModel, D rResultFrameRA4, I kRespRA1, I jElemRA1, I i2LocElemRA1, D rLoc1DRA1,
  D rAngle1DRA1, I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1, I j1StepRequestRA1,
  I j2StepRequestRA1, D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1, I i2CombassCombRA1,
  I kCaseCombassRA1, I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1, D rMultCombassRA1, D rLocTol,
  I nResp, I nLoc, I nResult, I nElem, I nRequest, I nComb, I nCombass, I jMode, I kErrorElem, I kFatal)
{
  req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest);
  dim(kErrorElem, *nLoc > 0 && *nResult > 0 && *nElem > 0 && *nRequest > 0);
  *kFatal = 0;
}
void Go_JobPipeResponse(I iModel, D rResultPipeRA4, I kRespRA1, I jElemRA1, I i2LocElemRA1, D rLoc1DRA1,
  D rAngle1DRA1, I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1, I j1StepRequestRA1,
  I j2StepRequestRA1, D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1, I i2CombassCombRA1,
  I kCaseCombassRA1, I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1, D rMultCombassRA1, D rLocTol,
  I nResp, I nLoc, I nResult, I nElem, I nRequest, I nComb, I nCombass, I jMode, I kErrorElem, I kFatal)
{
  req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest);
  dim(kErrorElem, *nLoc > 0 && *nResult > 0 && *nElem > 0 && *nRequest > 0);
  *kFatal = 0;
}
void Go_JobShellResponse(I iModel, D rResultShellRA4, I kRespRA1, I jElemRA1, D rLoc2DRA1, D rAngle1DRA1,
  I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1, I j1StepRequestRA1, I j2StepRequestRA1,
  D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1, I i2CombassCombRA1, I kCaseCombassRA1,
  I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1, D rMultCombassRA1, I nResp, I nLoc, I nResult,
  I nElem, I nRequest, I nComb, I nCombass, I jMode, I kErrorElem, I kFatal)
{
  req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest);
  dim(kErrorElem, *nLoc > 0 && *nResult > 0 && *nElem > 0 && *nRequest > 0);
  *kFatal = 0;
}
void Go_JobShellLayerResponse(I iModel, D rResultShellLayerRA4, I kRespRA1, I jElemRA1, I iLayerRA1,
  D rLocLayerRA1, D rAngleLayerRA1, D rLoc2DRA2, I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1,
  I j1StepRequestRA1, I j2StepRequestRA1, D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1,
  I i2CombassCombRA1, I kCaseCombassRA1, I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1,
  D rMultCombassRA1, I nResp, I nLocLayer, I nLoc, I nResult, I nRequest, I nComb, I nCombass, I jMode,
  I kErrorElem, I kFatal)
{
  req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest);
  dim(kErrorElem, *nLoc > 0 && *nResult > 0 && *nRequest > 0);
  *kFatal = 0;
}
void Go_JobPlaneResponse(I iModel, D rResultPlaneRA4, I kRespRA1, I jElemRA1, D rLoc2DRA2, D rAngle1DRA1,
  I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1, I j1StepRequestRA1, I j2StepRequestRA1,
  D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1, I i2CombassCombRA1, I kCaseCombassRA1,
  I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1, D rMultCombassRA1, I nResp, I nLoc, I nResult,
  I nElem, I nRequest, I nComb, I nCombass, I jMode, I kErrorElem, I kFatal)
{
  req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest);
  dim(kErrorElem, *nLoc > 0 && *nResult > 0 && *nElem > 0 && *nRequest > 0);
  *kFatal = 0;
}
void Go_JobSolidResponse(I iModel, D rResultSolidRA4, I kRespRA1, I jElemRA1, D rLoc3DRA2, D rAngle3DRA2,
  I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1, I j1StepRequestRA1, I j2StepRequestRA1,
  D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1, I i2CombassCombRA1, I kCaseCombassRA1,
  I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1, D rMultCombassRA1, I nResp, I nLoc, I nResult,
  I nElem, I nRequest, I nComb, I nCombass, I jMode, I kErrorElem, I kFatal)
{
  req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest);
  dim(kErrorElem, *nLoc > 0 && *nResult > 0 && *nElem > 0 && *nRequest > 0);
  *kFatal = 0;
}
void Go_JobNllinkResponse(I iModel, D rResultNllinkRA4, I kRespRA1, I jElemRA1, D rAngle1DRA1,
  I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1, I j1StepRequestRA1, I j2StepRequestRA1,
  D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1, I i2CombassCombRA1, I kCaseCombassRA1,
  I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1, D rMultCombassRA1, I nResp, I nResult, I nElem,
  I nRequest, I nComb, I nCombass, I jMode, I kErrorElem, I kFatal)
{
  req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest);
  dim(kErrorElem, *nResult > 0 && *nElem > 0 && *nRequest > 0);
  *kFatal = 0;
}
void Go_JobFrameHingeResponse(I iModel, D rResultFrameHingeRA4, I kRespRA1, I jElemRA1, I jHingeRA1,
  I i2HingeElemRA1, D rAngle1DRA1, I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1,
  I j1StepRequestRA1, I j2StepRequestRA1, D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1,
  I i2CombassCombRA1, I kCaseCombassRA1, I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1,
  D rMultCombassRA1, I nResp, I nhinge, I nResult, I nElem, I nRequest, I nComb, I nCombass, I jMode,
  I kErrorElem, I kFatal)
{
  req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest);
  dim(kErrorElem, *nResult > 0 && *nElem > 0 && *nRequest > 0);
  *kFatal = 0;
}
void Go_JobPipeHingeResponse(I iModel, D rResultPipeHingeRA4, I kRespRA1, I jElemRA1, I jHingeRA1,
  I i2HingeElemRA1, D rAngle1DRA1, I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1,
  I j1StepRequestRA1, I j2StepRequestRA1, D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1,
  I i2CombassCombRA1, I kCaseCombassRA1, I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1,
  D rMultCombassRA1, I nResp, I nhinge, I nResult, I nElem, I nRequest, I nComb, I nCombass, I jMode,
  I kErrorElem, I kFatal)
{
  req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest);
  dim(kErrorElem, *nResult > 0 && *nElem > 0 && *nRequest > 0);
  *kFatal = 0;
}
void Go_JobNllinkHingeResponse(I iModel, D rResultNllinkHingeRA4, I kRespRA1, I jElemRA1, I jHingeRA1,
  I i2HingeElemRA1, D rAngle1DRA1, I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1,
  I j1StepRequestRA1, I j2StepRequestRA1, D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1,
  I i2CombassCombRA1, I kCaseCombassRA1, I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1,
  D rMultCombassRA1, I nResp, I nhinge, I nResult, I nElem, I nRequest, I nComb, I nCombass, I jMode,
  I kErrorElem, I kFatal)
{
  req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest);
  dim(kErrorElem, *nResult > 0 && *nElem > 0 && *nRequest > 0);
  *kFatal = 0;
}
void Go_JobShellHingeResponse(I iModel, D rResultShellHingeRA4, I kRespRA1, I jElemRA1, I jHingeRA1,
  I i2HingeElemRA1, D rAngle1DRA1, I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1,
  I j1StepRequestRA1, I j2StepRequestRA1, D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1,
  I i2CombassCombRA1, I kCaseCombassRA1, I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1,
  D rMultCombassRA1, I nResp, I nhinge, I nResult, I nElem, I nRequest, I nComb, I nCombass, I jMode,
  I kErrorElem, I kFatal)
{
  req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest);
  dim(kErrorElem, *nResult > 0 && *nElem > 0 && *nRequest > 0);
  *kFatal = 0;
}
void Go_JobJointSumResponse(I iModel, D rResultRA4, I jElemRA1, I jdofRA1, D rAngle3DRA2, D rFactorRA1,
  I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1, I j1StepRequestRA1, I j2StepRequestRA1,
  D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1, I i2CombassCombRA1, I kCaseCombassRA1,
  I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1, D rMultCombassRA1, I nResult, I nTerm,
  I nRequest, I nComb, I nCombass, I jMode, I kErrorElem, I kFatal)
{
  req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest);
  dim(kErrorElem, *nResult > 0 && *nRequest > 0);
  *kFatal = 0;
}
void Go_JobJointSumResponse02(I iModel, D rResultRA4, I jElemRA1, I jdofRA1, D rAngle3DRA2, D rFactorRA1,
  I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1, I j1StepRequestRA1, I j2StepRequestRA1,
  D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1, I i2CombassCombRA1, I kCaseCombassRA1,
  I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1, D rMultCombassRA1, I kRespSum, I nResult,
  I nTerm, I nRequest, I nComb, I nCombass, I jMode, I kErrorElem, I kFatal)
{
  req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest);
  dim(kErrorElem, *nResult > 0 && *nRequest > 0);
  *kFatal = 0;
}
void Go_JobFrameCrackSecSfResponse(I iModel, D rResultJointRA1, I jElemRA1, I jCase, I nElem, I kErrorElem,
  I kError, I kFatal)
{
  dim(kErrorElem, *nElem > 0);
  *kError = done(iModel, jCase) ? kErrorCaseNone : kErrorNoResults;
  *kFatal = 0;
}
void Go_JobFrameLength(I iModel, I iElem, D rLength, I kFatal) { *rLength = 0; *kFatal = 0; }
void Go_JobPipeLength(I iModel, I iElem, D rLength, I kFatal) { *rLength = 0; *kFatal = 0; }
void Go_JobElementJointForce(I iModel, D rResultRA4, I kelemRA1, I jElemRA1, I i2JointElemRA1,
  I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1, I j1StepRequestRA1, I j2StepRequestRA1,
  D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1, I i2CombassCombRA1, I kCaseCombassRA1,
  I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1, D rMultCombassRA1, I nResult, I nElem,
  I nJointElem, I nRequest, I nComb, I nCombass, I jMode, I kErrorElem, I kFatal)
{
  req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest);
  dim(kErrorElem, *nResult > 0 && *nElem > 0 && *nRequest > 0);
  *kFatal = 0;
}
void Go_JobElementVirtualForce(I iModel, D rResultRA4, I kelemRA1, I jElemRA1, I jCaseVirtualRA1,
  I jStepVirtualRA1, I kErrorVirtualRA1, I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1,
  I j1StepRequestRA1, I j2StepRequestRA1, D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1,
  I i2CombassCombRA1, I kCaseCombassRA1, I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1,
  D rMultCombassRA1, I nResult, I nElem, I nVirtual, I nRequest, I nComb, I nCombass, I jMode, I kErrorElem,
  I kFatal)
{
  req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest);
  dim(kErrorElem, *nResult > 0 && *nElem > 0 && *nRequest > 0);
  *kFatal = 0;
}
void Go_JobGroupForceSum01(I iModel, D rResultRA4, I kelemRA1, I jElemRA1, I jJointRA1, D rOriginRA1,
  D rCosRA2, I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1, I j1StepRequestRA1,
  I j2StepRequestRA1, D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1, I i2CombassCombRA1,
  I kCaseCombassRA1, I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1, D rMultCombassRA1, I nResp,
  I nResult, I nElem, I nJoint, I nRequest, I nComb, I nCombass, I jMode, I kErrorElem, I kFatal)
{
  req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest);
  dim(kErrorElem, *nResult > 0 && *nElem > 0 && *nRequest > 0);
  *kFatal = 0;
}
void Go_JobGroupForceSumBridge(I iModel, D rResultRA4, I kelemRA1, I jElemRA1, I jJointRA1, I kVRCRA1,
  D rOriginRA1, D rCosRA2, I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1, I j1StepRequestRA1,
  I j2StepRequestRA1, D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1, I i2CombassCombRA1,
  I kCaseCombassRA1, I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1, D rMultCombassRA1, I nResp,
  I nResult, I nElem, I nJoint, I nRequest, I nComb, I nCombass, I jMode, I kErrorElem, I kFatal)
{
  req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest);
  dim(kErrorElem, *nResult > 0 && *nElem > 0 && *nRequest > 0);
  *kFatal = 0;
}
void Go_JobGroupForceSum(I iModel, D rResultRA4, I kelemRA1, I jElemRA1, I jJointRA1, D rOriginRA1,
  D rCosRA2, I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1, I j1StepRequestRA1,
  I j2StepRequestRA1, D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1, I i2CombassCombRA1,
  I kCaseCombassRA1, I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1, D rMultCombassRA1, I nResult,
  I nElem, I nJoint, I nRequest, I nComb, I nCombass, I jMode, I kErrorElem, I kFatal)
{
  req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest);
  dim(kErrorElem, *nResult > 0 && *nElem > 0 && *nRequest > 0);
  *kFatal = 0;
}
void Go_JobGroupForceSumAtJoints(I iModel, D rResultRA4, I kelemRA1, I jElemRA1, I jJointRA1, D rCosRA2,
  I i2ResultRequestRA1, I kTypeRequestRA1, I jCaseRequestRA1, I j1StepRequestRA1, I j2StepRequestRA1,
  D rPhaseRequestRA1, I kErrorRequestRA1, I kTypeCombRA1, I i2CombassCombRA1, I kCaseCombassRA1,
  I jCaseCombassRA1, I j1StepCombassRA1, I j2StepCombassRA1, D rMultCombassRA1, I nResp, I nResult, I nElem,
  I nJoint, I nRequest, I nComb, I nCombass, I jMode, I kErrorElem, I kFatal)
{
  req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest);
  dim(kErrorElem, *nResult > 0 && *nElem > 0 && *nRequest > 0);
  *kFatal = 0;
}
void Go_JobGroupEnergyElem(I iModel, D rResultRA4, I kRespRA1, I kelemRA1, I jElemRA1, I i2ResultRequestRA1,
  I kTypeRequestRA1, I jCaseRequestRA1, I j1StepRequestRA1, I j2StepRequestRA1, D rPhaseRequestRA1,
  I kErrorRequestRA1, I kTypeCombRA1, I i2CombassCombRA1, I kCaseCombassRA1, I jCaseCombassRA1,
  I j1StepCombassRA1, I j2StepCombassRA1, D rMultCombassRA1, I nResp, I nResult, I nElem, I nRequest,
  I nComb, I nCombass, I jMode, I kErrorElem, I kFatal)
{
  req(iModel, jCaseRequestRA1, 1, kErrorRequestRA1, nRequest);
  dim(kErrorElem, *nResult > 0 && *nElem > 0 && *nRequest > 0);
  *kFatal = 0;
}
void Go_TimeDomainMatch(I maxIter, D tol, D gamma, I iModelIn, D a1In, D a2In, D f1In, D f2In, I scaleFlag,
  D scalePeriod, I dtFlag, D evMin, I groupSize, D maxFreqIn, D freqBandMin, D freqBandMax, I nPole1,
  I iModPGA, I iSeed, D ranFactor, D freqMatchMin, D freqMatchMax, I flag2, D scale1, I nFreqIn, D dampIn,
  D freqIn, D minTimeIn, D maxTimeIn, D targetIn, I nPtsIn, I nAdded, D dtIn, D accIn, I nPtsOutDim,
  I nPtsOut, I nb_save, D accOut, S aModelFilename, I kError, L aModelFilenameLen)
{
  int n = *nPtsIn < *nPtsOutDim ? *nPtsIn : *nPtsOutDim;
  if (n > 0) memcpy(accOut, accIn, n * sizeof *accIn);
  *nPtsOut = n;
  *kError = kErrorLocalNone;
}
void Go_HistSpecInitrs(I atype, I AScale, I OType, I OScale) {}
void Go_HistSpecEqual(D PA2, D TH, I NPC, I NPCn, D DT) {}
void Go_HistSpecFrelst(D USFreq, D DSFREQ, D WW, D SFREQ, I NUF, I NDF, I NFQ, I NFREQ, I userfreq,
  I DefaultFreq, I StructFreq) {}
void Go_HistSpecSpecfr(D TH, D SFREQ, D SDamp, D SPEC, I nstep, I MFREQ, I NFREQ, I NDAMP, D DT) {}
void Go_HistSpecPeaks(D SPEC, I LPeak, I NFREQ, I NPEAK, D rWidening) {}
void Go_HistSpecSpack(D SPEC, D SFREQ, D TSPEC, D TSFREQ, I MFREQ, I NFREQ, I NTFREQ, I NDAMP, D ScaleF) {}
void Go_HistSpecSpread(D TSPEC, D TSFREQ, I LPeak, I NFREQ, I NTFREQ, I NDAMP, D rWidening) {}
void Go_HistSpecSpscale(D SFREQ, D TSPEC, I MTFREQ, I NTFREQ, I NDAMP) {}
void Go_HistSpecGetaxs(I NCYCX, I NCYCY, D ACYCX, D ACYCY, D FVX, D FVY, D DVX, D DVY, I IPX, I IPY) {}
void Go_HistSpecCqc(D dd, D d, I IMOD, D DIRF, D sf, D c, I nd, I Md, I NEX) {}
