/*
 * Declares a set of fixed-size value types, each marked with NativeCppClass as an unmanaged C++
 * class type and holding its contents as an opaque block of memory. Every struct follows one
 * pattern: sequential layout with an explicit Size sets how many bytes an instance occupies, and
 * one private long named data fills only the first 8 of them. No member reads or writes those
 * bytes, so the structs have no managed behaviour of their own. What matters is their size, which
 * sets how much memory a local, array slot or pointer step takes and how much an assignment
 * copies. BufferFileIn, BufferFileOut and GoLibException are internal to the assembly; the rest
 * are public.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace CaltaZa {
  /// <summary>
  /// Size 8 equals the size of the one long field, so Buffer has no bytes beyond data. Inside
  /// namespace CaltaZa an unqualified Buffer names this struct rather than System.Buffer, so code
  /// here that wants the framework class must qualify it.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 8)]
  public struct Buffer {
    /// <summary>
    /// The only named field sits at offset 0. For every type whose Size is above 8, the remaining
    /// bytes exist only through the layout Size; they have no name and can be reached only through
    /// a pointer or a whole-value copy.
    /// </summary>
    private long data;
  }

  /// <summary>
  /// Internal, so only code in this assembly can name it. It is 320 bytes, with 312 past data;
  /// sizeof in unsafe code and Marshal.SizeOf both report the Size value rather than the 8 bytes of
  /// the declared field.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 320)]
  internal struct BufferFileIn {
    private long data;
  }

  /// <summary>
  /// Same 320-byte size as BufferFileIn, yet the two are distinct types, so a value of one cannot
  /// be assigned to a variable of the other without a cast through pointers.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 320)]
  internal struct BufferFileOut {
    private long data;
  }

  /// <summary>
  /// A struct, not a class deriving from System.Exception, so a throw statement or catch clause
  /// cannot use it directly. Its 32 bytes leave 24 past data.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 32)]
  internal struct GoLibException {
    private long data;
  }

  /// <summary>
  /// 48 bytes per instance; changing the Size changes how many bytes every copy, array element and
  /// pointer step of this type covers.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 48)]
  public struct AgeCreep {
    private long data;
  }

  /// <summary>
  /// 136 bytes, the same size as LinBuckling, LinCyclic, LinDynamic, NonlinDynamic and several
  /// other types below. Equal size does not make them interchangeable, because each is its own
  /// type.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 136)]
  public struct AnalysisCase {
    private long data;
  }

  /// <summary>
  /// At 1176 bytes this is the largest type in the file. Each assignment copies all 1176 bytes, and
  /// an array of 10 takes 11,760 contiguous bytes of element storage.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 1176)]
  public struct AnalysisModel {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 272)]
  public struct Asolid {
    private long data;
  }

  /// <summary>
  /// 384 bytes, of which 376 follow data.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 384)]
  public struct BridgeResponse {
    private long data;
  }

  /// <summary>
  /// 176 bytes, matching Group, PropMaterial and LinResponseSpectrum in size only.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 176)]
  public struct Cable {
    private long data;
  }

  /// <summary>
  /// The CapacityDeform types differ in size: 40 here, 104 and 168 for the two dependent forms, and
  /// 64 for the independent form, so a value of one can never be copied into a slot sized for
  /// another.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 40)]
  public struct CapacityDeform {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 104)]
  public struct CapacityDeformDependentP {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 168)]
  public struct CapacityDeformDependentPV {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 64)]
  public struct CapacityDeformIndependent {
    private long data;
  }

  /// <summary>
  /// Combo and Constraint below are both 88 bytes, a size that also recurs across the LoadPattern
  /// and Prop types.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 88)]
  public struct Combo {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 88)]
  public struct Constraint {
    private long data;
  }

  /// <summary>
  /// The Constraint variants span 120 to 184 bytes. ConstraintRigid and ConstraintWeld share 168,
  /// while ConstraintLine, at 184, is the largest of the group.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 160)]
  public struct ConstraintEqual {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 120)]
  public struct ConstraintGeneral {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 184)]
  public struct ConstraintLine {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 152)]
  public struct ConstraintLocal {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 168)]
  public struct ConstraintRigid {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 168)]
  public struct ConstraintWeld {
    private long data;
  }

  /// <summary>
  /// The three coordinate-system types grow from 112 to 136 to 152 bytes. In unsafe code,
  /// incrementing a CoordSysCos* moves the address by 152 bytes.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct CoordSys {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 136)]
  public struct CoordSysAngle {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 152)]
  public struct CoordSysCos {
    private long data;
  }

  /// <summary>
  /// The base CurveMaterial is 32 bytes, and the variants below range from 40 for the elastic,
  /// kinematic and Takeda forms up to 160 for the degrading form.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 32)]
  public struct CurveMaterial {
    private long data;
  }

  /// <summary>
  /// At 144 bytes this is the largest curve-material type after CurveMaterialDegrading's 160.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 144)]
  public struct CurveMaterialBRBHardening {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 56)]
  public struct CurveMaterialConcrete {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 160)]
  public struct CurveMaterialDegrading {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 40)]
  public struct CurveMaterialElastic {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 40)]
  public struct CurveMaterialKinematic {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 80)]
  public struct CurveMaterialPivot {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 40)]
  public struct CurveMaterialTakeda {
    private long data;
  }

  /// <summary>
  /// CyclicDegradation and CyclicDegradationDefault are both 56 bytes, while CyclicDegradationUser,
  /// at 104, nearly doubles that.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 56)]
  public struct CyclicDegradation {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 56)]
  public struct CyclicDegradationDefault {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 104)]
  public struct CyclicDegradationUser {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 64)]
  public struct DependParamHardening {
    private long data;
  }

  /// <summary>
  /// 64 bytes, the same as DependParamHardening above it.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 64)]
  public struct ElemMass {
    private long data;
  }

  /// <summary>
  /// 128 bytes per element, the same as LayerShell and its two variants.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 128)]
  public struct Element {
    private long data;
  }

  /// <summary>
  /// Elemload itself is 32 bytes, while its variants run from 48 to 96. The 56-byte forms are the
  /// most common among them, covering force, gravity, pressure, strain, temperature and others.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 32)]
  public struct Elemload {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 48)]
  public struct ElemloadDeform {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 64)]
  public struct ElemloadDisp {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 64)]
  public struct ElemloadDispGenDisp {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 56)]
  public struct ElemloadForce {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 56)]
  public struct ElemloadGravity {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 56)]
  public struct ElemloadPorePress {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 56)]
  public struct ElemloadPressure {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 56)]
  public struct ElemloadPressureExt {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 48)]
  public struct ElemloadRotate {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 64)]
  public struct ElemloadSpanConc {
    private long data;
  }

  /// <summary>
  /// At 96 bytes this is the largest of the Elemload types, 40 more than the 56-byte forms around
  /// it.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 96)]
  public struct ElemloadSpanDist {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 56)]
  public struct ElemloadStrain {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 56)]
  public struct ElemloadSurfacePress {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 56)]
  public struct ElemloadTargetForce {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 56)]
  public struct ElemloadTemp {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 56)]
  public struct ElemloadUniform {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 64)]
  public struct ElemloadVelo {
    private long data;
  }

  /// <summary>
  /// 72 bytes, the same as HingePf3DPMM and several of the nonlinear material records.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 72)]
  public struct EmbeddedBeam {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 48)]
  public struct FactorForce {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 48)]
  public struct FactorLoadHorizontal {
    private long data;
  }

  /// <summary>
  /// Fiber and FiberStress are both 64 bytes.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 64)]
  public struct Fiber {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 64)]
  public struct FiberStress {
    private long data;
  }

  /// <summary>
  /// 592 bytes, 584 of them past data. Both default(Frame) and new Frame() yield all 592 bytes
  /// zeroed, because the struct declares no constructor that sets anything else.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 592)]
  public struct Frame {
    private long data;
  }

  /// <summary>
  /// 112 bytes, the same size as Node and CoordSys.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct GenDisp {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 176)]
  public struct Group {
    private long data;
  }

  /// <summary>
  /// The Hinge base is 32 bytes. HingeFacet and HingeFiber are each 56, HingePf3DPMM is 72, and
  /// HingeComponent, at 88, is the largest.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 32)]
  public struct Hinge {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 88)]
  public struct HingeComponent {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 56)]
  public struct HingeFacet {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 56)]
  public struct HingeFiber {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 72)]
  public struct HingePf3DPMM {
    private long data;
  }

  /// <summary>
  /// IntegPoint is 32 bytes and IntegPoint1D is 48, so their element strides differ when stored in
  /// arrays.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 32)]
  public struct IntegPoint {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 48)]
  public struct IntegPoint1D {
    private long data;
  }

  /// <summary>
  /// Like Buffer and ObjectFactory, Size 8 leaves nothing beyond the long field.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 8)]
  public struct IterMovable {
    private long data;
  }

  /// <summary>
  /// 360 bytes. A stackalloc of four Joint values reserves 1440 bytes on the stack.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 360)]
  public struct Joint {
    private long data;
  }

  /// <summary>
  /// The Lane family spans 48 bytes for LaneLoad to 136 for Lane itself, with the floating, station
  /// and width forms in between.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 136)]
  public struct Lane {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 80)]
  public struct LaneFloating {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 48)]
  public struct LaneLoad {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 120)]
  public struct LaneStation {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 88)]
  public struct LaneWidth {
    private long data;
  }

  /// <summary>
  /// Layer is 32 bytes, and the three LayerShell forms below are 128 each.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 32)]
  public struct Layer {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 128)]
  public struct LayerShell {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 128)]
  public struct LayerShellCoupled {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 128)]
  public struct LayerShellDirectional {
    private long data;
  }

  /// <summary>
  /// Most Lin types are 136 bytes. LinStatic is 144, LinResponseSpectrum is 176 and LinModal is
  /// 184, so size alone does not identify which analysis type a block holds.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 136)]
  public struct LinBuckling {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 136)]
  public struct LinCyclic {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 136)]
  public struct LinCyclicFreq {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 136)]
  public struct LinCyclicModal {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 136)]
  public struct LinDynamic {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 136)]
  public struct LinHistory {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 184)]
  public struct LinModal {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 136)]
  public struct LinMovingLoad {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 136)]
  public struct LinMultiStatic {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 136)]
  public struct LinPsd {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 136)]
  public struct LinPsdFreq {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 136)]
  public struct LinPsdModal {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 176)]
  public struct LinResponseSpectrum {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 144)]
  public struct LinStatic {
    private long data;
  }

  /// <summary>
  /// 296 bytes, of which 288 follow data.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 296)]
  public struct Link {
    private long data;
  }

  /// <summary>
  /// Inside namespace CaltaZa, a bare List names this non-generic struct. A reference written as
  /// List&lt;T&gt; still looks for a generic type, because C# name lookup matches the number of
  /// type parameters.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 32)]
  public struct List {
    private long data;
  }

  /// <summary>
  /// LoadApplication is 104 bytes. Its acceleration form is 128, and the heat, influence, link,
  /// modal and struct forms are each 112.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 104)]
  public struct LoadApplication {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 128)]
  public struct LoadApplicationAccel {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct LoadApplicationHeat {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct LoadApplicationInfluence {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct LoadApplicationLink {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct LoadApplicationModal {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct LoadApplicationStruct {
    private long data;
  }

  /// <summary>
  /// 96 bytes, the same as LocalAxes3D and ElemloadSpanDist.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 96)]
  public struct LoadFunction {
    private long data;
  }

  /// <summary>
  /// LoadPattern, LoadPatternHeat and LoadPatternInfluence are 88 bytes each, while
  /// LoadPatternStruct is 112.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 88)]
  public struct LoadPattern {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 88)]
  public struct LoadPatternHeat {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 88)]
  public struct LoadPatternInfluence {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct LoadPatternStruct {
    private long data;
  }

  /// <summary>
  /// LocalAxes is 32 bytes. LocalAxes2D is 120, which is larger than LocalAxes3D at 96, so sizes
  /// here do not follow the names.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 32)]
  public struct LocalAxes {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 120)]
  public struct LocalAxes2D {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 96)]
  public struct LocalAxes3D {
    private long data;
  }

  /// <summary>
  /// 168 bytes per log entry; a list of 100 entries stored by value would take 16,800 bytes.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 168)]
  public struct LogItem {
    private long data;
  }

  /// <summary>
  /// MassFlow and MassFlowJoint are both 48 bytes, while MassSource is 112.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 48)]
  public struct MassFlow {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 48)]
  public struct MassFlowJoint {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct MassSource {
    private long data;
  }

  /// <summary>
  /// 16 bytes, the only type here that extends exactly 8 bytes beyond data.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 16)]
  public struct MovableObject {
    private long data;
  }

  /// <summary>
  /// Each modifier type in the NS group is 112 bytes and each release-stiffness type is 152.
  /// NSJointRestraint, at 120, matches neither.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct NSFrameModifier {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 152)]
  public struct NSFrameReleaseStiff {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 120)]
  public struct NSJointRestraint {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct NSJointSpring {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct NSPipeModifier {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 152)]
  public struct NSPipeReleaseStiff {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct NSShellModifier {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 152)]
  public struct NSShellReleaseEdgeStiff {
    private long data;
  }

  /// <summary>
  /// 88 bytes, the same as Combo, Constraint and LoadPattern.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 88)]
  public struct NamedSet {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct Node {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 104)]
  public struct NodePattern {
    private long data;
  }

  /// <summary>
  /// The three nonlinear analysis types are 136, 152 and 200 bytes. NonlinStatic is the largest and
  /// the only one above LinModal's 184.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 136)]
  public struct NonlinDynamic {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 152)]
  public struct NonlinHistory {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 200)]
  public struct NonlinStatic {
    private long data;
  }

  /// <summary>
  /// NotionalSize is 32 bytes. The auto and material forms are 40, the user form is 48, and the
  /// variation base and its equation form are 32 and 56.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 32)]
  public struct NotionalSize {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 40)]
  public struct NotionalSizeAuto {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 40)]
  public struct NotionalSizeMaterial {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 48)]
  public struct NotionalSizeUser {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 32)]
  public struct NotionalSizeVariation {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 56)]
  public struct NotionalSizeVariationEquation1 {
    private long data;
  }

  /// <summary>
  /// Inside namespace CaltaZa, the unqualified name Object refers to this 32-byte struct, while the
  /// keyword object still means System.Object.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 32)]
  public struct Object {
    private long data;
  }

  /// <summary>
  /// 8 bytes, exactly the long field and nothing more.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 8)]
  public struct ObjectFactory {
    private long data;
  }

  /// <summary>
  /// 48 bytes, matching FactorForce and FactorLoadHorizontal.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 48)]
  public struct PDeltaForce {
    private long data;
  }

  /// <summary>
  /// 320 bytes, the same size as the two internal file-buffer types, though Pipe is public.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 320)]
  public struct Pipe {
    private long data;
  }

  /// <summary>
  /// PropFrame, PropHinge, PropLink and PropPipe are each 88 bytes. The specialised property types
  /// that follow are larger.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 88)]
  public struct PropFrame {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 88)]
  public struct PropHinge {
    private long data;
  }

  /// <summary>
  /// PropHingePf3DPMM is 120 bytes, and its concrete and steel forms below are 136 each.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 120)]
  public struct PropHingePf3DPMM {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 136)]
  public struct PropHingePf3DPMMConcrete {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 136)]
  public struct PropHingePf3DPMMSteel {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 88)]
  public struct PropLink {
    private long data;
  }

  /// <summary>
  /// The four damper link properties all share 136 bytes.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 136)]
  public struct PropLinkDamperBilinear {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 136)]
  public struct PropLinkDamperLinearExp {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 136)]
  public struct PropLinkDamperRingSpring {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 136)]
  public struct PropLinkDamperSumitomo {
    private long data;
  }

  /// <summary>
  /// At 168 bytes this is the largest link property, 16 more than the rubber isolator type after
  /// it.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 168)]
  public struct PropLinkIsolatorFrictPend3 {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 152)]
  public struct PropLinkIsolatorRubberHiDamp {
    private long data;
  }

  /// <summary>
  /// 176 bytes, twice the 88-byte size of the other base property types.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 176)]
  public struct PropMaterial {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 88)]
  public struct PropPipe {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 128)]
  public struct PropShell {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 88)]
  public struct Property {
    private long data;
  }

  /// <summary>
  /// The Rec types range from 48 bytes for RecHardening to 144 for the first age record.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 56)]
  public struct RecConstraintGeneral {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 48)]
  public struct RecHardening {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 64)]
  public struct RecPropFrameVar {
    private long data;
  }

  /// <summary>
  /// 144 bytes, larger than the 112-byte age records that follow; RecPropMatAgeUser is smaller
  /// still at 96.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 144)]
  public struct RecPropMatAgeAS36009 {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct RecPropMatAgeAci209r92 {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct RecPropMatAgeCebFip {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct RecPropMatAgeCebFip10 {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct RecPropMatAgeEuro204 {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct RecPropMatAgeGL2000 {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct RecPropMatAgeJTGD6204 {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct RecPropMatAgeNZS31016 {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 96)]
  public struct RecPropMatAgeUser {
    private long data;
  }

  /// <summary>
  /// 64 bytes. The frequency and heat records after it are 56 each.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 64)]
  public struct RecPropMatElastic {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 56)]
  public struct RecPropMatFreqSSI {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 56)]
  public struct RecPropMatHeat {
    private long data;
  }

  /// <summary>
  /// 104 bytes, the largest nonlinear material record. The two 72-byte records and the 56-byte
  /// fibre-friction record follow it.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 104)]
  public struct RecPropMatNonlinCDP {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 72)]
  public struct RecPropMatNonlinDarPeck {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 72)]
  public struct RecPropMatNonlinDruckPrag {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 56)]
  public struct RecPropMatNonlinFiberFrict {
    private long data;
  }

  /// <summary>
  /// 72 bytes; RecPropPipeVar and RecPropFrameVar are both 64.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 72)]
  public struct RecPropMatStressStrain {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 64)]
  public struct RecPropPipeVar {
    private long data;
  }

  /// <summary>
  /// 400 bytes, the third largest here after AnalysisModel and Frame.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 400)]
  public struct Shell {
    private long data;
  }

  /// <summary>
  /// 112 bytes, the same as Node and GenDisp.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 112)]
  public struct SoilProfile {
    private long data;
  }

  /// <summary>
  /// StrengthLoss is 40 bytes, StrengthLossDependentP is 104 and StrengthLossIndependent is 64, the
  /// same sizes as the matching CapacityDeform types.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 40)]
  public struct StrengthLoss {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 104)]
  public struct StrengthLossDependentP {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 64)]
  public struct StrengthLossIndependent {
    private long data;
  }

  /// <summary>
  /// SurfaceInteraction is 64 bytes and TemperatureMaterial is 48.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 64)]
  public struct SurfaceInteraction {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 48)]
  public struct TemperatureMaterial {
    private long data;
  }

  /// <summary>
  /// The vehicle types run from 48 bytes for VehicleLoadUnit to 80 for VehicleLoadConcFloating.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 64)]
  public struct VehicleLoadAxle {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 80)]
  public struct VehicleLoadConcFloating {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 48)]
  public struct VehicleLoadUnit {
    private long data;
  }

  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 56)]
  public struct VehicleRespComp {
    private long data;
  }

  /// <summary>
  /// 64 bytes, the same as VehicleLoadAxle; these types still cannot be substituted for one another
  /// by value.
  /// </summary>
  [NativeCppClass, StructLayout(LayoutKind.Sequential, Size = 64)]
  public struct VehicleWidthProfile {
    private long data;
  }
}
