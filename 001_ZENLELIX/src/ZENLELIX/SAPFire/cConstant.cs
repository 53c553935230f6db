using System;
using ZENLELIX.SAPFire;

namespace ZENLELIX.SAPFire
{
    /// <summary>
    /// A set of constant values that are common to both internal C# methods and external API calls.
    /// </summary>
    public class cConstant
    {
        //
        // MatYield
        //
        internal const int MatYield0 = 0;
        internal const int MatYield1 = 1;
        internal const int MatYield2 = 2;
        internal const int MatYield3 = 3;
        internal const int MatYield4 = 4;
        internal const int MatYield5 = 5;
        internal const int MatYield6 = 6;
        internal const int MatYield7 = 7;
        internal const int MatYield8 = 8;
        internal const int MatYield9 = 9;
        internal const int MatYield10 = 10;
        internal const int MatYield11 = 11;
        internal const int MatYield12 = 12;
        internal const int MatYield13 = 13;
        internal const int MatYieldOther = 99;
        //
        // LoadingHinge
        //
        internal const int LoadingHingeState0 = 0;
        internal const int LoadingHingeStateNegative = -1;
        internal const int LoadingHingeState1 = 1;
        //
        internal const int LoadingHingeState2 = 2;
        internal const int LoadingHingeState3 = 3;
        internal const int LoadingHingeState4 = 4;
        internal const int LoadingHingeState5 = 5;
        internal const int LoadingHingeState6 = 6;
        internal const int LoadingHingeState7 = 7;
        internal const int LoadingHingeState8 = 8;
        internal const int LoadingHingeState9 = 9;
        internal const int LoadingHingeStateOther = 99;
        /// <summary>
        /// SapObject::uFrameHingeLoading = hinge displacement is negative at end of step and has exceeded the rupture deformation
        /// </summary>
        public const int LoadingHingeRuptured = 101;
        /// <summary>
        /// SapObject::uFrameHingeLoading = hinge displacement is less than the yield deformation and either zero or negative
        /// </summary>
        public const int LoadingHingeUnloaded = 0;
        /// <summary>
        /// SapObject::uFrameHingeLoading = hinge displacement is positive and the previous state was uHingeUnloaded
        /// </summary>
        public const int LoadingHingeYielded1 = 1;
        /// <summary>
        /// SapObject::uFrameHingeLoading = hinge displacement is positive and has exceeded the yield deformation at least once, but not PrevState = 5
        /// </summary>
        public const int LoadingHingeYielded2 = 2;
        /// <summary>
        /// SapObject::uFrameHingeLoading = hinge displacement is more negative at end of step than the maximum displacement for this step and uHingeYielded
        /// </summary>
        public const int LoadingHingeYielded3 = 3;
        /// <summary>
        /// SapObject::uFrameHingeLoading = hinge displacement is positive and the previous state was uHingeRestartYield
        /// </summary>
        public const int LoadingHingeRestartYield = 4;
        /// <summary>
        /// SapObject::uFrameHingeLoading = hinge displacement is positive and the previous state was uHingeRestartRupture
        /// </summary>
        public const int LoadingHingeRestartRupture = 5;
        //
        // Joint
        //
        /// <summary>
        /// SapObject::uLoadFunctionTotal = Total Joint Force, F3
        /// </summary>
        public const int RespLoadFunctionTotal = 2;
        //
        /// <summary>
        /// SapObject::uEnergyInput = total external work
        /// </summary>
		public const int RespEnergyInput = 1;
        /// <summary>
        /// SapObject::uEnergyKinetic = total kinetic energy
        /// </summary>
		public const int RespEnergyKinetic = 2;
        /// <summary>
        /// SapObject::uEnergyPotential = total potential energy
        /// </summary>
		public const int RespEnergyPotential = 3;
        /// <summary>
        /// SapObject::uEnergyDampModal = total modal damping energy
        /// </summary>
		public const int RespEnergyDampModal = 4;
        /// <summary>
        /// SapObject::uEnergyDampNllink = total non-linear link damping energy
        /// </summary>
		public const int RespEnergyDampNllink = 5;
        /// <summary>
        /// SapObject::uEnergyHystNllink = total non-linear link hysteretic energy
        /// </summary>
		public const int RespEnergyHystNllink = 6;
        /// <summary>
        /// SapObject::uEnergyError = integration error energy
        /// </summary>
		public const int RespEnergyError = 7;
        //
        /// <summary>
        /// SapObject::uBaseReactionF1 = Base Reaction F1
        /// </summary>
		public const int RespBaseReactionF1 = 1;
        /// <summary>
        /// SapObject::uBaseReactionF2 = Base Reaction F2
        /// </summary>
		public const int RespBaseReactionF2 = 2;
        /// <summary>
        /// SapObject::uBaseReactionF3 = Base Reaction F3
        /// </summary>
		public const int RespBaseReactionF3 = 3;
        /// <summary>
        /// SapObject::uBaseReactionM1 = Base Reaction M1
        /// </summary>
		public const int RespBaseReactionM1 = 4;
        /// <summary>
        /// SapObject::uBaseReactionM2 = Base Reaction M2
        /// </summary>
		public const int RespBaseReactionM2 = 5;
        /// <summary>
        /// SapObject::uBaseReactionM3 = Base Reaction M3
        /// </summary>
		public const int RespBaseReactionM3 = 6;
        //
        /// <summary>
        /// SapObject::uJointDisRelU1 = Relative Displacements, U1
        /// </summary>
		public const int RespJointDisRelU1 = 11;
        /// <summary>
        /// SapObject::uJointDisRelU2 = Relative Displacements, U2
        /// </summary>
		public const int RespJointDisRelU2 = 12;
        /// <summary>
        /// SapObject::uJointDisRelU3 = Relative Displacements, U3
        /// </summary>
		public const int RespJointDisRelU3 = 13;
        /// <summary>
        /// SapObject::uJointDisRelR1 = Relative Displacements, R1
        /// </summary>
		public const int RespJointDisRelR1 = 14;
        /// <summary>
        /// SapObject::uJointDisRelR2 = Relative Displacements, R2
        /// </summary>
		public const int RespJointDisRelR2 = 15;
        /// <summary>
        /// SapObject::uJointDisRelR3 = Relative Displacements, R3
        /// </summary>
		public const int RespJointDisRelR3 = 16;
        /// <summary>
        /// SapObject::uJointVelRelU1 = Relative Velocities, U1
        /// </summary>
		public const int RespJointVelRelU1 = 21;
        /// <summary>
        /// SapObject::uJointVelRelU2 = Relative Velocities, U2
        /// </summary>
		public const int RespJointVelRelU2 = 22;
        /// <summary>
        /// SapObject::uJointVelRelU3 = Relative Velocities, U3
        /// </summary>
		public const int RespJointVelRelU3 = 23;
        /// <summary>
        /// SapObject::uJointVelRelR1 = Relative Velocities, R1
        /// </summary>
		public const int RespJointVelRelR1 = 24;
        /// <summary>
        /// SapObject::uJointVelRelR2 = Relative Velocities, R2
        /// </summary>
		public const int RespJointVelRelR2 = 25;
        /// <summary>
        /// SapObject::uJointVelRelR3 = Relative Velocities, R3
        /// </summary>
		public const int RespJointVelRelR3 = 26;
        /// <summary>
        /// SapObject::uJointAccRelU1 = Relative Accelerations, U1
        /// </summary>
		public const int RespJointAccRelU1 = 31;
        /// <summary>
        /// SapObject::uJointAccRelU2 = Relative Accelerations, U2
        /// </summary>
		public const int RespJointAccRelU2 = 32;
        /// <summary>
        /// SapObject::uJointAccRelU3 = Relative Accelerations, U3
        /// </summary>
		public const int RespJointAccRelU3 = 33;
        /// <summary>
        /// SapObject::uJointAccRelR1 = Relative Accelerations, R1
        /// </summary>
		public const int RespJointAccRelR1 = 34;
        /// <summary>
        /// SapObject::uJointAccRelR2 = Relative Accelerations, R2
        /// </summary>
		public const int RespJointAccRelR2 = 35;
        /// <summary>
        /// SapObject::uJointAccRelR3 = Relative Accelerations, R3
        /// </summary>
		public const int RespJointAccRelR3 = 36;
        /// <summary>
        /// SapObject::uJointDisAbsU1 = Absolute Displacements, U1
        /// </summary>
		public const int RespJointDisAbsU1 = 41;
        /// <summary>
        /// SapObject::uJointDisAbsU2 = Absolute Displacements, U2
        /// </summary>
		public const int RespJointDisAbsU2 = 42;
        /// <summary>
        /// SapObject::uJointDisAbsU3 = Absolute Displacements, U3
        /// </summary>
		public const int RespJointDisAbsU3 = 43;
        /// <summary>
        /// SapObject::uJointDisAbsR1 = Absolute Displacements, R1
        /// </summary>
		public const int RespJointDisAbsR1 = 44;
        /// <summary>
        /// SapObject::uJointDisAbsR2 = Absolute Displacements, R2
        /// </summary>
		public const int RespJointDisAbsR2 = 45;
        /// <summary>
        /// SapObject::uJointDisAbsR3 = Absolute Displacements, R3
        /// </summary>
		public const int RespJointDisAbsR3 = 46;
        /// <summary>
        /// SapObject::uJointVelAbsU1 = Absolute Velocities, U1
        /// </summary>
		public const int RespJointVelAbsU1 = 51;
        /// <summary>
        /// SapObject::uJointVelAbsU2 = Absolute Velocities, U2
        /// </summary>
		public const int RespJointVelAbsU2 = 52;
        /// <summary>
        /// SapObject::uJointVelAbsU3 = Absolute Velocities, U3
        /// </summary>
		public const int RespJointVelAbsU3 = 53;
        /// <summary>
        /// SapObject::uJointVelAbsR1 = Absolute Velocities, R1
        /// </summary>
		public const int RespJointVelAbsR1 = 54;
        /// <summary>
        /// SapObject::uJointVelAbsR2 = Absolute Velocities, R2
        /// </summary>
		public const int RespJointVelAbsR2 = 55;
        /// <summary>
        /// SapObject::uJointVelAbsR3 = Absolute Velocities, R3
        /// </summary>
		public const int RespJointVelAbsR3 = 56;
        /// <summary>
        /// SapObject::uJointAccAbsU1 = Absolute Accelerations, U1
        /// </summary>
		public const int RespJointAccAbsU1 = 61;
        /// <summary>
        /// SapObject::uJointAccAbsU2 = Absolute Accelerations, U2
        /// </summary>
		public const int RespJointAccAbsU2 = 62;
        /// <summary>
        /// SapObject::uJointAccAbsU3 = Absolute Accelerations, U3
        /// </summary>
		public const int RespJointAccAbsU3 = 63;
        /// <summary>
        /// SapObject::uJointAccAbsR1 = Absolute Accelerations, R1
        /// </summary>
		public const int RespJointAccAbsR1 = 64;
        /// <summary>
        /// SapObject::uJointAccAbsR2 = Absolute Accelerations, R2
        /// </summary>
		public const int RespJointAccAbsR2 = 65;
        /// <summary>
        /// SapObject::uJointAccAbsR3 = Absolute Accelerations, R3
        /// </summary>
		public const int RespJointAccAbsR3 = 66;
        /// <summary>
        /// SapObject::uJointReactF1 = Joint Reactions, F1
        /// </summary>
		public const int RespJointReactF1 = 71;
        /// <summary>
        /// SapObject::uJointReactF2 = Joint Reactions, F2
        /// </summary>
		public const int RespJointReactF2 = 72;
        /// <summary>
        /// SapObject::uJointReactF3 = Joint Reactions, F3
        /// </summary>
		public const int RespJointReactF3 = 73;
        /// <summary>
        /// SapObject::uJointReactM1 = Joint Reactions, M1
        /// </summary>
		public const int RespJointReactM1 = 74;
        /// <summary>
        /// SapObject::uJointReactM2 = Joint Reactions, M2
        /// </summary>
		public const int RespJointReactM2 = 75;
        /// <summary>
        /// SapObject::uJointReactM3 = Joint Reactions, M3
        /// </summary>
		public const int RespJointReactM3 = 76;
        /// <summary>
        /// SapObject::uJointSpringF1 = Spring Forces, F1
        /// </summary>
		public const int RespJointSpringF1 = 81;
        /// <summary>
        /// SapObject::uJointSpringF2 = Spring Forces, F2
        /// </summary>
		public const int RespJointSpringF2 = 82;
        /// <summary>
        /// SapObject::uJointSpringF3 = Spring Forces, F3
        /// </summary>
		public const int RespJointSpringF3 = 83;
        /// <summary>
        /// SapObject::uJointSpringM1 = Spring Forces, M1
        /// </summary>
		public const int RespJointSpringM1 = 84;
        /// <summary>
        /// SapObject::uJointSpringM2 = Spring Forces, M2
        /// </summary>
		public const int RespJointSpringM2 = 85;
        /// <summary>
        /// SapObject::uJointSpringM3 = Spring Forces, M3
        /// </summary>
		public const int RespJointSpringM3 = 86;
        /// <summary>
        /// SapObject::uJointSupportF1 = Support Forces, F1
        /// </summary>
		public const int RespJointSupportF1 = 91;
        /// <summary>
        /// SapObject::uJointSupportF2 = Support Forces, F2
        /// </summary>
		public const int RespJointSupportF2 = 92;
        /// <summary>
        /// SapObject::uJointSupportF3 = Support Forces, F3
        /// </summary>
		public const int RespJointSupportF3 = 93;
        /// <summary>
        /// SapObject::uJointSupportM1 = Support Forces, M1
        /// </summary>
		public const int RespJointSupportM1 = 94;
        /// <summary>
        /// SapObject::uJointSupportM2 = Support Forces, M2
        /// </summary>
		public const int RespJointSupportM2 = 95;
        /// <summary>
        /// SapObject::uJointSupportM3 = Support Forces, M3
        /// </summary>
		public const int RespJointSupportM3 = 96;
        /// <summary>
        /// SapObject::uJointSumDisRel = Plot all 6 relative displacement functions in the same Plot Direction
        /// </summary>
        public const int RespJointSumDisRel = 10;
        /// <summary>
        /// SapObject::uJointSumVelRel = Plot all 6 relative velocity functions in the same Plot Direction
        /// </summary>
        public const int RespJointSumVelRel = 20;
        /// <summary>
        /// SapObject::uJointSumAccRel = Plot all 6 relative acceleration functions in the same Plot Direction
        /// </summary>
        public const int RespJointSumAccRel = 30;
        /// <summary>
        /// SapObject::uJointSumDisAbs = Plot all 6 absolute displacement functions in the same Plot Direction
        /// </summary>
        public const int RespJointSumDisAbs = 40;
        /// <summary>
        /// SapObject::uJointSumVelAbs = Plot all 6 absolute velocity functions in the same Plot Direction
        /// </summary>
        public const int RespJointSumVelAbs = 50;
        /// <summary>
        /// SapObject::uJointSumAccAbs = Plot all 6 absolute acceleration functions in the same Plot Direction
        /// </summary>
        public const int RespJointSumAccAbs = 60;
        
        //
        // Frame
        //
        /// <summary>
        /// SapObject::uFrameP = ﬂAxial force, P
        /// </summary>
        public const int RespFrameP = 1;
        /// <summary>
        /// SapObject::uFrameV2 = ﬂShear force local-2, V2
        /// </summary>
        public const int RespFrameV2 = 2;
        /// <summary>
        /// SapObject::uFrameV3 = ﬂShear force local-3, V3
        /// </summary>
        public const int RespFrameV3 = 3;
        /// <summary>
        /// SapObject::uFrameT = ﬂTorsional moment, T
        /// </summary>
        public const int RespFrameT = 4;
        /// <summary>
        /// SapObject::uFrameM2 = ﬂBending moment about local-2 axis, M2
        /// </summary>
        public const int RespFrameM2 = 5;
        /// <summary>
        /// SapObject::uFrameM3 = ﬂBending moment about local-3 axis, M3
        /// </summary>
        public const int RespFrameM3 = 6;
        /// <summary>
        /// SapObject::uFrameU1 = ﬂsectional relative displacement in local-1 axis
        /// </summary>
        public const int RespFrameU1 = 7;
        /// <summary>
        /// SapObject::uFrameU2 = ﬂsectional relative displacement in local-2 axis
        /// </summary>
        public const int RespFrameU2 = 8;
        /// <summary>
        /// SapObject::uFrameU3 = ﬂsectional relative displacement in local-3 axis
        /// </summary>
        public const int RespFrameU3 = 9;
        /// <summary>
        /// SapObject::uFrameUX = ﬂtotal sectional displacement in global-X axis
        /// </summary>
        public const int RespFrameUX = 10;
        /// <summary>
        /// SapObject::uFrameUY = ﬂtotal sectional displacement in global-Y axis
        /// </summary>
        public const int RespFrameUY = 11;
        /// <summary>
        /// SapObject::uFrameUZ = ﬂtotal sectional displacement in global-Z axis
        /// </summary>
        public const int RespFrameUZ = 12;
        /// <summary>
        /// SapObject::uFrameLoadTemp = ﬂtemperature difference from stress-free large-truss tube temperature, TL – T0
        /// </summary>
        public const int RespFrameLoadTemp = 13;
        /// <summary>
        /// SapObject::uFrameMaterialTemp = ﬂtemperature difference from stress-free nominal temperature, TM – T0
        /// </summary>
        public const int RespFrameMaterialTemp = 14;
        //
        /// <summary>
        /// SapObject::uPipeP = ﬂAxial force, P
        /// </summary>
        public const int RespPipeP = 1;
        /// <summary>
        /// SapObject::uPipeV2 = ﬂShear force local-2, V2
        /// </summary>
        public const int RespPipeV2 = 2;
        /// <summary>
        /// SapObject::uPipeV3 = ﬂShear force local-3, V3
        /// </summary>
        public const int RespPipeV3 = 3;
        /// <summary>
        /// SapObject::uPipeT = ﬂTorsional moment, T
        /// </summary>
        public const int RespPipeT = 4;
        /// <summary>
        /// SapObject::uPipeM2 = ﬂBending moment about local-2 axis, M2
        /// </summary>
        public const int RespPipeM2 = 5;
        /// <summary>
        /// SapObject::uPipeM3 = ﬂBending moment about local-3 axis, M3
        /// </summary>
        public const int RespPipeM3 = 6;
        /// <summary>
        /// SapObject::uPipeU1 = ﬂsectional relative displacement in local-1 axis
        /// </summary>
        public const int RespPipeU1 = 7;
        /// <summary>
        /// SapObject::uPipeU2 = ﬂsectional relative displacement in local-2 axis
        /// </summary>
        public const int RespPipeU2 = 8;
        /// <summary>
        /// SapObject::uPipeU3 = ﬂsectional relative displacement in local-3 axis
        /// </summary>
        public const int RespPipeU3 = 9;
        /// <summary>
        /// SapObject::uPipeUX = ﬂtotal sectional displacement in global-X axis
        /// </summary>
        public const int RespPipeUX = 10;
        /// <summary>
        /// SapObject::uPipeUY = ﬂtotal sectional displacement in global-Y axis
        /// </summary>
        public const int RespPipeUY = 11;
        /// <summary>
        /// SapObject::uPipeUZ = ﬂtotal sectional displacement in global-Z axis
        /// </summary>
        public const int RespPipeUZ = 12;
        /// <summary>
        /// SapObject::uPipeLoadTemp = ﬂtemperature difference from stress-free large-truss tube temperature, TL – T0
        /// </summary>
        public const int RespPipeLoadTemp = 13;
        /// <summary>
        /// SapObject::uPipeMaterialTemp = ﬂtemperature difference from stress-free nominal temperature, TM – T0
        /// </summary>
        public const int RespPipeMaterialTemp = 14;
        /// <summary>
        /// SapObject::uPipeDesignTemp = ﬂdesign temperature difference, Tu – T0
        /// </summary>
        public const int RespPipeDesignTemp = 15;
        /// <summary>
        /// SapObject::uPipeLoadPressure = ﬂhydraulic load pressure, PH
        /// </summary>
        public const int RespPipeLoadPressure = 16;
        /// <summary>
        /// SapObject::uPipeDesignPressure = ﬂdesign pressure, PD
        /// </summary>
        public const int RespPipeDesignPressure = 17;
        /// <summary>
        /// SapObject::uPipeLoadPressureExt = ﬂexternal load pressure, PHO
        /// </summary>
        public const int RespPipeLoadPressureExt = 18;
        /// <summary>
        /// SapObject::uPipeDesignPressureExt = ﬂexternal design pressure, PDO
        /// </summary>
        public const int RespPipeDesignPressureExt = 19;
        //
        // Area
        //
        /// <summary>
        /// SapObject::uShellF11 = Shell membrane force on local-1 face
        /// </summary>
        public const int RespShellF11 = 1;
        /// <summary>
        /// SapObject::uShellF22 = Shell membrane force on local-2 face
        /// </summary>
        public const int RespShellF22 = 2;
        /// <summary>
        /// SapObject::uShellF12 = Shell membrane force on local-12 face
        /// </summary>
        public const int RespShellF12 = 3;
        /// <summary>
        /// SapObject::uShellM11 = Shell bending moment on local-1 face
        /// </summary>
        public const int RespShellM11 = 4;
        /// <summary>
        /// SapObject::uShellM22 = Shell bending moment on local-2 face
        /// </summary>
        public const int RespShellM22 = 5;
        /// <summary>
        /// SapObject::uShellM12 = Shell bending moment on local-12 face
        /// </summary>
        public const int RespShellM12 = 6;
        /// <summary>
        /// SapObject::uShellV13 = Shell transverse shear force on local-13 face
        /// </summary>
        public const int RespShellV13 = 7;
        /// <summary>
        /// SapObject::uShellV23 = Shell transverse shear force on local-23 face
        /// </summary>
        public const int RespShellV23 = 8;
        /// <summary>
        /// SapObject::uShellS11Top = Shell stress acting on local-1 face, at local-3 topside location
        /// </summary>
        public const int RespShellS11Top = 9;
        /// <summary>
        /// SapObject::uShellS22Top = Shell stress acting on local-2 face, at local-3 topside location
        /// </summary>
        public const int RespShellS22Top = 10;
        /// <summary>
        /// SapObject::uShellS12Top = Shell stress acting on local-12 face, at local-3 topside location
        /// </summary>
        public const int RespShellS12Top = 11;
        /// <summary>
        /// SapObject::uShellS11Bot = Shell stress acting on local-1 face, at local-3 bottomside location
        /// </summary>
        public const int RespShellS11Bot = 12;
        /// <summary>
        /// SapObject::uShellS22Bot = Shell stress acting on local-2 face, at local-3 bottomside location
        /// </summary>
        public const int RespShellS22Bot = 13;
        /// <summary>
        /// SapObject::uShellS12Bot = Shell stress acting on local-12 face, at local-3 bottomside location
        /// </summary>
        public const int RespShellS12Bot = 14;
        /// <summary>
        /// SapObject::uShellS13Avg = Shell average transverse shear stress acting on local-13 face
        /// </summary>
        public const int RespShellS13Avg = 15;
        /// <summary>
        /// SapObject::uShellS23Avg = Shell average transverse shear force acting on local-23 face
        /// </summary>
        public const int RespShellS23Avg = 16;
        /// <summary>
        /// SapObject::uShellE11Top = Shell strain on local-2 face, at local-3 topside location
        /// </summary>
        public const int RespShellE11Top = 17;
        /// <summary>
        /// SapObject::uShellE22Top = Shell strain acting on local-2 face, at local-3 topside location
        /// </summary>
        public const int RespShellE22Top = 18;
        /// <summary>
        /// SapObject::uShellE12Top = Shell strain acting on local-12 face, at local-3 topside location
        /// </summary>
        public const int RespShellE12Top = 19;
        /// <summary>
        /// SapObject::uShellE11Bot = Shell strain acting on local-1 face, at local-3 bottomside location
        /// </summary>
        public const int RespShellE11Bot = 20;
        /// <summary>
        /// SapObject::uShellE22Bot = Shell strain acting on local-2 face, at local-3 bottomside location
        /// </summary>
        public const int RespShellE22Bot = 21;
        /// <summary>
        /// SapObject::uShellE12Bot = Shell strain acting on local-12 face, at local-3 bottomside location
        /// </summary>
        public const int RespShellE12Bot = 22;
        /// <summary>
        /// SapObject::uShellE13Avg = Shell average strain acting on local-13 face
        /// </summary>
        public const int RespShellE13Avg = 23;
        /// <summary>
        /// SapObject::uShellE23Avg = Shell average strain acting on local-23 face
        /// </summary>
        public const int RespShellE23Avg = 24;

        /// <summary>
        /// SapObject::uShellFmax = Shell maximum group and time variable membrane force
        /// </summary>
        public const int RespShellFmax = 25;
        /// <summary>
        /// SapObject::uShellFmin = Shell minimum group and time variable membrane force
        /// </summary>
        public const int RespShellFmin = 26;
        /// <summary>
        /// SapObject::uShellFang = Shell maximum group and time variable membrane force angle
        /// </summary>
        public const int RespShellFang = 27;
        /// <summary>
        /// SapObject::uShellMmax = Shell maximum group and time variable bending moment
        /// </summary>
        public const int RespShellMmax = 28;
        /// <summary>
        /// SapObject::uShellMmin = Shell minimum group and time variable bending moment
        /// </summary>
        public const int RespShellMmin = 29;
        /// <summary>
        /// SapObject::uShellMang = Shell maximum group and time variable bending moment angle
        /// </summary>
        public const int RespShellMang = 30;
        /// <summary>
        /// SapObject::uShellVmax = Shell maximum group and time variable transverse shear force
        /// </summary>
        public const int RespShellVmax = 31;
        /// <summary>
        /// SapObject::uShellVang = Shell maximum group and time variable transverse shear force angle
        /// </summary>
        public const int RespShellVang = 32;
        /// <summary>
        /// SapObject::uShellSmaxTop = Shell maximum group and time variable principal stress. Shell top
        /// </summary>
        public const int RespShellSmaxTop = 33;
        /// <summary>
        /// SapObject::uShellSminTop = Shell minimum group and time variable principal stress. Shell top
        /// </summary>
        public const int RespShellSminTop = 34;
        /// <summary>
        /// SapObject::uShellSangTop = Shell maximum group and time variable principal stress angle. Shell top
        /// </summary>
        public const int RespShellSangTop = 35;
        /// <summary>
        /// SapObject::uShellSmaxBot = Shell maximum group and time variable principal stress. Shell bottom
        /// </summary>
        public const int RespShellSmaxBot = 36;
        /// <summary>
        /// SapObject::uShellSminBot = Shell minimum group and time variable principal stress. Shell bottom
        /// </summary>
        public const int RespShellSminBot = 37;
        /// <summary>
        /// SapObject::uShellSangBot = Shell maximum group and time variable principal stress angle. Shell bottom
        /// </summary>
        public const int RespShellSangBot = 38;
        /// <summary>
        /// SapObject::uShellSmaxAvg = Shell maximum average principal stress
        /// </summary>
        public const int RespShellSmaxAvg = 39;
        /// <summary>
        /// SapObject::uShellSangAvg = Shell maximum average principal stress angle
        /// </summary>
        public const int RespShellSangAvg = 40;
        /// <summary>
        /// SapObject::uShellFvon = Shell von Mises membrane force
        /// </summary>
        public const int RespShellFvon = 41;
        /// <summary>
        /// SapObject::uShellSvmTop = Shell von Mises stress. Shell top
        /// </summary>
        public const int RespShellSvmTop = 42;
        /// <summary>
        /// SapObject::uShellSvmBot = Shell von Mises stress. Shell bottom
        /// </summary>
        public const int RespShellSvmBot = 43;
        /// <summary>
        /// SapObject::uShellEmaxTop = Shell maximum group and time variable principal strain. Shell top
        /// </summary>
        public const int RespShellEmaxTop = 44;
        /// <summary>
        /// SapObject::uShellEminTop = Shell minimum group and time variable principal strain. Shell top
        /// </summary>
        public const int RespShellEminTop = 45;
        /// <summary>
        /// SapObject::uShellEangTop = Shell maximum group and time variable principal strain angle. Shell top
        /// </summary>
        public const int RespShellEangTop = 46;
        /// <summary>
        /// SapObject::uShellEmaxBot = Shell maximum group and time variable principal strain. Shell bottom
        /// </summary>
        public const int RespShellEmaxBot = 47;
        /// <summary>
        /// SapObject::uShellEminBot = Shell minimum group and time variable principal strain. Shell bottom
        /// </summary>
        public const int RespShellEminBot = 48;
        /// <summary>
        /// SapObject::uShellEangBot = Shell maximum group and time variable principal strain angle. Shell bottom
        /// </summary>
        public const int RespShellEangBot = 49;
        /// <summary>
        /// SapObject::uShellEmaxAvg = Shell maximum average principal strain
        /// </summary>
        public const int RespShellEmaxAvg = 50;
        /// <summary>
        /// SapObject::uShellEangAvg = Shell maximum average principal strain angle
        /// </summary>
        public const int RespShellEangAvg = 51;
        /// <summary>
        /// SapObject::uShellEvmTop = Shell von Mises strain. Shell top
        /// </summary>
        public const int RespShellEvmTop = 52;
        /// <summary>
        /// SapObject::uShellEvmBot = Shell von Mises strain. Shell bottom
        /// </summary>
        public const int RespShellEvmBot = 53;

        /// <summary>
        /// SapObject::uShellS11 = Shell stress acting on local-1 face of element
        /// </summary>
        public const int RespShellS11 = 101;
        /// <summary>
        /// SapObject::uShellS22 = Shell stress acting on local-2 face of element
        /// </summary>
        public const int RespShellS22 = 102;
        /// <summary>
        /// SapObject::uShellS33 = Shell stress acting on local-3 face of element
        /// </summary>
        public const int RespShellS33 = 103;
        /// <summary>
        /// SapObject::uShellS12 = Shell stress acting on local-12 face of element
        /// </summary>
        public const int RespShellS12 = 104;
        /// <summary>
        /// SapObject::uShellS13 = Shell stress acting on local-13 face of element
        /// </summary>
        public const int RespShellS13 = 105;
        /// <summary>
        /// SapObject::uShellS23 = Shell stress acting on local-23 face of element
        /// </summary>
        public const int RespShellS23 = 106;

        /// <summary>
        /// SapObject::uShellSMax2d = Shell maximum principal stress at integration point
        /// </summary>
        public const int RespShellSMax2d = 111;
        /// <summary>
        /// SapObject::uShellSMin2d = Shell minimum principal stress at integration point
        /// </summary>
        public const int RespShellSMin2d = 112;
        /// <summary>
        /// SapObject::uShellSAng2d = Angle of maximum principal stress from local-1 axis (-pi&lt;=SAng&lt;=pi)
        /// </summary>
        public const int RespShellSAng2d = 113;
        /// <summary>
        /// SapObject::uShellSVon2d = Shell von Mises membrane force at integration point
        /// </summary>
        public const int RespShellSVon2d = 114;
        /// <summary>
        /// SapObject::uShellSVmax2d = Shell maximum principal shear stress at integration point
        /// </summary>
        public const int RespShellSVmax2d = 115;
        /// <summary>
        /// SapObject::uShellSVAng2d = Angle of maximum principal shear stress from local-1 axis (-pi&lt;=SVAng&lt;=pi)
        /// </summary>
        public const int RespShellSVAng2d = 116;

        /// <summary>
        /// SapObject::uShellE11 = Shell strain acting on local-1 face of element
        /// </summary>
        public const int RespShellE11 = 201;
        /// <summary>
        /// SapObject::uShellE22 = Shell strain acting on local-2 face of element
        /// </summary>
        public const int RespShellE22 = 202;
        /// <summary>
        /// SapObject::uShellE33 = Shell strain acting on local-3 face of element
        /// </summary>
        public const int RespShellE33 = 203;
        /// <summary>
        /// SapObject::uShellE12 = Shell strain acting on local-12 face of element
        /// </summary>
        public const int RespShellE12 = 204;
        /// <summary>
        /// SapObject::uShellE13 = Shell strain acting on local-13 face of element
        /// </summary>
        public const int RespShellE13 = 205;
        /// <summary>
        /// SapObject::uShellE23 = Shell strain acting on local-23 face of element
        /// </summary>
        public const int RespShellE23 = 206;

        /// <summary>
        /// SapObject::uShellEMax2d = Shell maximum principal strain at integration point
        /// </summary>
        public const int RespShellEMax2d = 211;
        /// <summary>
        /// SapObject::uShellEMin2d = Shell minimum principal strain at integration point
        /// </summary>
        public const int RespShellEMin2d = 212;
        /// <summary>
        /// SapObject::uShellEAng2d = Angle of maximum principal strain from local-1 axis (-pi&lt;=EAng&lt;=pi)
        /// </summary>
        public const int RespShellEAng2d = 213;
        /// <summary>
        /// SapObject::uShellEVon2d = Shell von Mises membrane force at integration point
        /// </summary>
        public const int RespShellEVon2d = 214;
        /// <summary>
        /// SapObject::uShellEVmax2d = Shell maximum principal shear strain at integration point
        /// </summary>
        public const int RespShellEVmax2d = 215;
        /// <summary>
        /// SapObject::uShellEVAng2d = Angle of maximum principal shear strain from local-1 axis (-pi&lt;=EVAng&lt;=pi)
        /// </summary>
        public const int RespShellEVAng2d = 216;

        //
        // Plane
        //
        /// <summary>
        /// SapObject::uPlaneS11 = Plane stress on local-1 face
        /// </summary>
        public const int RespPlaneS11 = 1;
        /// <summary>
        /// SapObject::uPlaneS22 = Plane stress on local-2 face
        /// </summary>
        public const int RespPlaneS22 = 2;
        /// <summary>
        /// SapObject::uPlaneS33 = Plane stress on local-3 face
        /// </summary>
        public const int RespPlaneS33 = 3;
        /// <summary>
        /// SapObject::uPlaneS12 = Plane stress on local-12 face
        /// </summary>
        public const int RespPlaneS12 = 4;
        /// <summary>
        /// SapObject::uPlaneS13 = Plane stress on local-13 face
        /// </summary>
        public const int RespPlaneS13 = 5;
        /// <summary>
        /// SapObject::uPlaneS23 = Plane stress on local-23 face
        /// </summary>
        public const int RespPlaneS23 = 6;
        /// <summary>
        /// SapObject::uPlaneSMax = Plane major principal stress
        /// </summary>
        public const int RespPlaneSMax = 7;
        /// <summary>
        /// SapObject::uPlaneSMid = Plane middle principal stress
        /// </summary>
        public const int RespPlaneSMid = 8;
        /// <summary>
        /// SapObject::uPlaneSMin = Plane minor principal stress
        /// </summary>
        public const int RespPlaneSMin = 9;
        /// <summary>
        /// SapObject::uPlaneSvm = Plane von Mises stress
        /// </summary>
        public const int RespPlaneSvm = 10;
        /// <summary>
        /// SapObject::uPlaneAngleA = Angle A subtended by projection of principal plane in 1-2 (-pi&lt;=A&lt;=pi)
        /// </summary>
        public const int RespPlaneAngleA = 20;
        /// <summary>
        /// SapObject::uPlaneAngleB = Angle B subtended by projection of principal plane in 2-3 (-pi/2&lt;=B&lt;=pi/2)
        /// </summary>
        public const int RespPlaneAngleB = 21;
        /// <summary>
        /// SapObject::uPlaneAngleC = Angle C subtended by projection of principal plane in 3-1 (-pi/2&lt;=C&lt;=pi/2)
        /// </summary>
        public const int RespPlaneAngleC = 22;

        //
        // Solid
        //
        /// <summary>
        /// SapObject::uSolidS11 = Solid stress acting on local-1 direction
        /// </summary>
        public const int RespSolidS11 = 1;
        /// <summary>
        /// SapObject::uSolidS22 = Solid stress acting on local-2 direction
        /// </summary>
        public const int RespSolidS22 = 2;
        /// <summary>
        /// SapObject::uSolidS33 = Solid stress acting on local-3 direction
        /// </summary>
        public const int RespSolidS33 = 3;
        /// <summary>
        /// SapObject::uSolidS12 = Solid stress acting on local-12 direction
        /// </summary>
        public const int RespSolidS12 = 4;
        /// <summary>
        /// SapObject::uSolidS13 = Solid stress acting on local-13 direction
        /// </summary>
        public const int RespSolidS13 = 5;
        /// <summary>
        /// SapObject::uSolidS23 = Solid stress acting on local-23 direction
        /// </summary>
        public const int RespSolidS23 = 6;
        /// <summary>
        /// SapObject::uSolidE11 = Solid strain acting on local-1 direction
        /// </summary>
        public const int RespSolidE11 = 7;
        /// <summary>
        /// SapObject::uSolidE22 = Solid strain acting on local-2 direction
        /// </summary>
        public const int RespSolidE22 = 8;
        /// <summary>
        /// SapObject::uSolidE33 = Solid strain acting on local-3 direction
        /// </summary>
        public const int RespSolidE33 = 9;
        /// <summary>
        /// SapObject::uSolidE12 = Solid strain acting on local-12 direction
        /// </summary>
        public const int RespSolidE12 = 10;
        /// <summary>
        /// SapObject::uSolidE13 = Solid strain acting on local-13 direction
        /// </summary>
        public const int RespSolidE13 = 11;
        /// <summary>
        /// SapObject::uSolidE23 = Solid strain acting on local-23 direction
        /// </summary>
        public const int RespSolidE23 = 12;
        /// <summary>
        /// SapObject::uSolidSMax = Solid major principal stress
        /// </summary>
        public const int RespSolidSMax = 13;
        /// <summary>
        /// SapObject::uSolidSMid = Solid middle principal stress
        /// </summary>
        public const int RespSolidSMid = 14;
        /// <summary>
        /// SapObject::uSolidSMin = Solid minor principal stress
        /// </summary>
        public const int RespSolidSMin = 15;
        /// <summary>
        /// SapObject::uSolidSvm = Solid von Mises stress
        /// </summary>
        public const int RespSolidSvm = 16;
        /// <summary>
        /// SapObject::uSolidDirCosMax1 = Solid major principal stress 1-direction direction cosine
        /// </summary>
        public const int RespSolidDirCosMax1 = 17;
        /// <summary>
        /// SapObject::uSolidDirCosMax2 = Solid major principal stress 2-direction direction cosine
        /// </summary>
        public const int RespSolidDirCosMax2 = 18;
        /// <summary>
        /// SapObject::uSolidDirCosMax3 = Solid major principal stress 3-direction direction cosine
        /// </summary>
        public const int RespSolidDirCosMax3 = 19;
        /// <summary>
        /// SapObject::uSolidDirCosMid1 = Solid middle principal stress 1-direction direction cosine
        /// </summary>
        public const int RespSolidDirCosMid1 = 20;
        /// <summary>
        /// SapObject::uSolidDirCosMid2 = Solid middle principal stress 2-direction direction cosine
        /// </summary>
        public const int RespSolidDirCosMid2 = 21;
        /// <summary>
        /// SapObject::uSolidDirCosMid3 = Solid middle principal stress 3-direction direction cosine
        /// </summary>
        public const int RespSolidDirCosMid3 = 22;
        /// <summary>
        /// SapObject::uSolidDirCosMin1 = Solid minor principal stress 1-direction direction cosine
        /// </summary>
        public const int RespSolidDirCosMin1 = 23;
        /// <summary>
        /// SapObject::uSolidDirCosMin2 = Solid minor principal stress 2-direction direction cosine
        /// </summary>
        public const int RespSolidDirCosMin2 = 24;
        /// <summary>
        /// SapObject::uSolidDirCosMin3 = Solid minor principal stress 3-direction direction cosine
        /// </summary>
        public const int RespSolidDirCosMin3 = 25;
        /// <summary>
        /// SapObject::uSolidAngleA = Angle A subtended by projection of principal plane in 1-2 (-pi&lt;=A&lt;=pi)
        /// </summary>
        public const int RespSolidAngleA = 26;
        /// <summary>
        /// SapObject::uSolidAngleB = Solid angle B subtended by projection of principal plane in 2-3 (-pi/2&lt;=B&lt;=pi/2)
        /// </summary>
        public const int RespSolidAngleB = 27;
        /// <summary>
        /// SapObject::uSolidAngleC = Solid angle C subtended by projection of principal plane in 3-1 (-pi/2&lt;=C&lt;=pi/2)
        /// </summary>
        public const int RespSolidAngleC = 28;
       /// <summary>
        /// SapObject::uSolidEMax = Solid major principal strain
        /// </summary>
        public const int RespSolidEMax = 29;
        /// <summary>
        /// SapObject::uSolidEMid = Solid middle principal strain
        /// </summary>
        public const int RespSolidEMid = 30;
        /// <summary>
        /// SapObject::uSolidEMin = Solid minor principal strain
        /// </summary>
        public const int RespSolidEMin = 31;
        /// <summary>
        /// SapObject::uSolidEvm = Solid von Mises strain
        /// </summary>
        public const int RespSolidEvm = 32;
        /// <summary>
        /// SapObject::uSolidEDirCosMax1 = Solid major principal strain 1-direction direction cosine
        /// </summary>
        public const int RespSolidEDirCosMax1 = 33;
        /// <summary>
        /// SapObject::uSolidEDirCosMax2 = Solid major principal strain 2-direction direction cosine
        /// </summary>
        public const int RespSolidEDirCosMax2 = 34;
        /// <summary>
        /// SapObject::uSolidEDirCosMax3 = Solid major principal strain 3-direction direction cosine
        /// </summary>
        public const int RespSolidEDirCosMax3 = 35;
        /// <summary>
        /// SapObject::uSolidEDirCosMid1 = Solid middle principal strain 1-direction direction cosine
        /// </summary>
        public const int RespSolidEDirCosMid1 = 36;
        /// <summary>
        /// SapObject::uSolidEDirCosMid2 = Solid middle principal strain 2-direction direction cosine
        /// </summary>
        public const int RespSolidEDirCosMid2 = 37;
        /// <summary>
        /// SapObject::uSolidEDirCosMid3 = Solid middle principal strain 3-direction direction cosine
        /// </summary>
        public const int RespSolidEDirCosMid3 = 38;
        /// <summary>
        /// SapObject::uSolidEDirCosMin1 = Solid minor principal strain 1-direction direction cosine
        /// </summary>
        public const int RespSolidEDirCosMin1 = 39;
        /// <summary>
        /// SapObject::uSolidEDirCosMin2 = Solid minor principal strain 2-direction direction cosine
        /// </summary>
        public const int RespSolidEDirCosMin2 = 40;
        /// <summary>
        /// SapObject::uSolidEDirCosMin3 = Solid minor principal strain 3-direction direction cosine
        /// </summary>
        public const int RespSolidEDirCosMin3 = 41;
        /// <summary>
        /// SapObject::uSolidEAngleA = Angle A subtended by projection of principal plane in 1-2 (-pi&lt;=A&lt;=pi)
        /// </summary>
        public const int RespSolidEAngleA = 42;
        /// <summary>
        /// SapObject::uSolidEAngleB = Solid angle B subtended by projection of principal plane in 2-3 (-pi/2&lt;=B&lt;=pi/2)
        /// </summary>
        public const int RespSolidEAngleB = 43;
        /// <summary>
        /// SapObject::uSolidEAngleC = Solid angle C subtended by projection of principal plane in 3-1 (-pi/2&lt;=C&lt;=pi/2)
        /// </summary>
        public const int RespSolidEAngleC = 44;

        //
        // Nllink
        //
        /// <summary>
        /// SapObject::uNllinkPdef = Nllink total axial deformation
        /// </summary>
        public const int RespNllinkPdef = 1;
        /// <summary>
        /// SapObject::uNllinkV2def = Nllink local-2 direction shear deformation
        /// </summary>
        public const int RespNllinkV2def = 2;
        /// <summary>
        /// SapObject::uNllinkV3def = Nllink local-3 direction shear deformation
        /// </summary>
        public const int RespNllinkV3def = 3;
        /// <summary>
        /// SapObject::uNllinkTdef = Nllink twist deformation
        /// </summary>
        public const int RespNllinkTdef = 4;
        /// <summary>
        /// SapObject::uNllinkM2def = Nllink local-2 axis rotational deformation
        /// </summary>
        public const int RespNllinkM2def = 5;
        /// <summary>
        /// SapObject::uNllinkM3def = Nllink local-3 axis rotational deformation
        /// </summary>
        public const int RespNllinkM3def = 6;

        //
        // Frame Hinges
        //
        /// <summary>
        /// SapObject::uFrameHingeP = Hinge axial force
        /// </summary>
        public const int RespFrameHingeP = 1;
        // DOF 1 (P deformation)
        /// <summary>
        /// SapObject::uFrameHingeU1P = hinge axial deformation
        /// </summary>
        public const int RespFrameHingeU1P = 7;
        /// <summary>
        /// SapObject::uFrameHingeU1Pmax = hinge effective maximum axial deformation
        /// </summary>
        public const int RespFrameHingeU1Pmax = 41;
        /// <summary>
        /// SapObject::uFrameHingeU1Pmin = hinge effective minimum axial deformation
        /// </summary>
        public const int RespFrameHingeU1Pmin = 51;
        /// <summary>
        /// SapObject::uFrameHingeU1kLoading = hinge axial loading state
        /// </summary>
        public const int RespFrameHingeU1kLoading = 19;
        /// <summary>
        /// SapObject::uFrameHingeU1jSegment = hinge axial segment
        /// </summary>
        public const int RespFrameHingeU1jSegment = 25;
        /// <summary>
        /// SapObject::uFrameHingeRatioOfForceToPointBForce = force at rigid PointI / force at PointB not including PDelta
        /// </summary>
        public const int RespFrameHingeRatioOfForceToPointBForce = 61;
        /// <summary>
        /// SapObject::uFrameHingeRatioOfForceToPointBForceMax = maximum force on the results step at rigid PointI / force at PointB
        /// </summary>
        public const int RespFrameHingeRatioOfForceToPointBForceMax = 62;
        /// <summary>
        /// SapObject::uFrameHingeRatioOfForceToPointBForceMin = minimum force on the results step at rigid PointI / force at PointB
        /// </summary>
        public const int RespFrameHingeRatioOfForceToPointBForceMin = 63;
        /// <summary>
        /// SapObject::uFrameHingeStateMax = maximum hinge state
        /// </summary>
        public const int RespFrameHingeStateMax = 64;
        /// <summary>
        /// SapObject::uFrameHingeDCRatioIO = hinge demand capacity ratio at the IO performance level
        /// </summary>
        public const int RespFrameHingeDCRatioIO = 65;
        /// <summary>
        /// SapObject::uFrameHingeDCRatioLS = hinge demand capacity ratio at the LS performance level
        /// </summary>
        public const int RespFrameHingeDCRatioLS = 66;
        /// <summary>
        /// SapObject::uFrameHingeDCRatioCP = hinge demand capacity ratio at the CP performance level
        /// </summary>
        public const int RespFrameHingeDCRatioCP = 67;
        // Fiber I and Fiber J
        /// <summary>
        /// SapObject::uFrameHingeFiberMult = DOF (freedom) multiplier
        /// </summary>
        public const int RespFrameHingeFiberMult = 1000000;
        /// <summary>
        /// SapObject::uFrameHingeFiberStress = hinge axial stress
        /// </summary>
        public const int RespFrameHingeFiberStress = 10;
        /// <summary>
        /// SapObject::uFrameHingeFiberStrain = hinge axial strain
        /// </summary>
        public const int RespFrameHingeFiberStrain = 20;
        /// <summary>
        /// SapObject::uFrameHingeFiberStrainMax = hinge axial strain maximum
        /// </summary>
        public const int RespFrameHingeFiberStrainMax = 30;
        /// <summary>
        /// SapObject::uFrameHingeFiberStrainMin = hinge axial strain minimum
        /// </summary>
        public const int RespFrameHingeFiberStrainMin = 40;
        /// <summary>
        /// SapObject::uFrameHingeFiberkLoading = hinge axial loading state
        /// </summary>
        public const int RespFrameHingeFiberkLoading = 50;
        /// <summary>
        /// SapObject::uFrameHingeFiberjSegment = hinge axial response segment
        /// </summary>
        public const int RespFrameHingeFiberjSegment = 60;
        /// <summary>
        /// SapObject::Frame Hinge Fiber component number
        /// </summary>
        public const int RespFrameHingeFiberComp11 = 1; // fiber component
        //
        // Fiber State, DCR
        /// <summary>
        /// SapObject::uFrameHingeFiberStateMax = maximum fiber state
        /// </summary>
        public const int RespFrameHingeFiberStateMax = 71;
        /// <summary>
        /// SapObject::uFrameHingeFiberDCRatioIO = fiber demand capacity ratio at the IO performance level
        /// </summary>
        public const int RespFrameHingeFiberDCRatioIO = 72;
        /// <summary>
        /// SapObject::uFrameHingeFiberDCRatioLS = fiber demand capacity ratio at the LS performance level
        /// </summary>
        public const int RespFrameHingeFiberDCRatioLS = 73;
        /// <summary>
        /// SapObject::uFrameHingeFiberDCRatioCP = fiber demand capacity ratio at the CP performance level
        /// </summary>
        public const int RespFrameHingeFiberDCRatioCP = 74;

        //
        // Pipe Hinges
        //
        /// <summary>
        /// SapObject::uPipeHingeP = Hinge axial force
        /// </summary>
        public const int RespPipeHingeP = 1;
        // DOF 1 (P deformation)
        /// <summary>
        /// SapObject::uPipeHingeU1P = hinge axial deformation
        /// </summary>
        public const int RespPipeHingeU1P = 7;
        /// <summary>
        /// SapObject::uPipeHingeU1Pmax = hinge effective maximum axial deformation
        /// </summary>
        public const int RespPipeHingeU1Pmax = 41;
        /// <summary>
        /// SapObject::uPipeHingeU1Pmin = hinge effective minimum axial deformation
        /// </summary>
        public const int RespPipeHingeU1Pmin = 51;
        /// <summary>
        /// SapObject::uPipeHingeU1kLoading = hinge axial loading state
        /// </summary>
        public const int RespPipeHingeU1kLoading = 19;
        /// <summary>
        /// SapObject::uPipeHingeU1jSegment = hinge axial segment
        /// </summary>
        public const int RespPipeHingeU1jSegment = 25;
        /// <summary>
        /// SapObject::uPipeHingeRatioOfForceToPointBForce = force at rigid PointI / force at PointB not including PDelta
        /// </summary>
        public const int RespPipeHingeRatioOfForceToPointBForce = 61;
        /// <summary>
        /// SapObject::uPipeHingeRatioOfForceToPointBForceMax = maximum force on the results step at rigid PointI / force at PointB
        /// </summary>
        public const int RespPipeHingeRatioOfForceToPointBForceMax = 62;
        /// <summary>
        /// SapObject::uPipeHingeRatioOfForceToPointBForceMin = minimum force on the results step at rigid PointI / force at PointB
        /// </summary>
        public const int RespPipeHingeRatioOfForceToPointBForceMin = 63;
        /// <summary>
        /// SapObject::uPipeHingeStateMax = maximum hinge state
        /// </summary>
        public const int RespPipeHingeStateMax = 64;
        /// <summary>
        /// SapObject::uPipeHingeDCRatioIO = hinge demand capacity ratio at the IO performance level
        /// </summary>
        public const int RespPipeHingeDCRatioIO = 65;
        /// <summary>
        /// SapObject::uPipeHingeDCRatioLS = hinge demand capacity ratio at the LS performance level
        /// </summary>
        public const int RespPipeHingeDCRatioLS = 66;
        /// <summary>
        /// SapObject::uPipeHingeDCRatioCP = hinge demand capacity ratio at the CP performance level
        /// </summary>
        public const int RespPipeHingeDCRatioCP = 67;
        // Fiber I and Fiber J
        /// <summary>
        /// SapObject::uPipeHingeFiberMult = DOF (freedom) multiplier
        /// </summary>
        public const int RespPipeHingeFiberMult = 1000000;
        /// <summary>
        /// SapObject::uPipeHingeFiberStress = hinge axial stress
        /// </summary>
        public const int RespPipeHingeFiberStress = 10;
        /// <summary>
        /// SapObject::uPipeHingeFiberStrain = hinge axial strain
        /// </summary>
        public const int RespPipeHingeFiberStrain = 20;
        /// <summary>
        /// SapObject::uPipeHingeFiberStrainMax = hinge axial strain maximum
        /// </summary>
        public const int RespPipeHingeFiberStrainMax = 30;
        /// <summary>
        /// SapObject::uPipeHingeFiberStrainMin = hinge axial strain minimum
        /// </summary>
        public const int RespPipeHingeFiberStrainMin = 40;
        /// <summary>
        /// SapObject::uPipeHingeFiberkLoading = hinge axial loading state
        /// </summary>
        public const int RespPipeHingeFiberkLoading = 50;
        /// <summary>
        /// SapObject::uPipeHingeFiberjSegment = hinge axial response segment
        /// </summary>
        public const int RespPipeHingeFiberjSegment = 60;
        /// <summary>
        /// SapObject::Pipe Hinge Fiber component number
        /// </summary>
        public const int RespPipeHingeFiberComp11 = 1; // fiber component
        //
        // Fiber State, DCR
        /// <summary>
        /// SapObject::uPipeHingeFiberStateMax = maximum fiber state
        /// </summary>
        public const int RespPipeHingeFiberStateMax = 71;
        /// <summary>
        /// SapObject::uPipeHingeFiberDCRatioIO = fiber demand capacity ratio at the IO performance level
        /// </summary>
        public const int RespPipeHingeFiberDCRatioIO = 72;
        /// <summary>
        /// SapObject::uPipeHingeFiberDCRatioLS = fiber demand capacity ratio at the LS performance level
        /// </summary>
        public const int RespPipeHingeFiberDCRatioLS = 73;
        /// <summary>
        /// SapObject::uPipeHingeFiberDCRatioCP = fiber demand capacity ratio at the CP performance level
        /// </summary>
        public const int RespPipeHingeFiberDCRatioCP = 74;

        public static readonly int ElemJoint;
        public static readonly int ElemReact;
        public static readonly int ElemSpring;
        public static readonly int ElemFrame;      
        public static readonly int ElemPipe;
        public static readonly int ElemArea;
        public static readonly int ElemShell;
        public static readonly int ElemPlane;
        public static readonly int ElemAsolid;
        public static readonly int ElemSolid;
        public static readonly int ElemNllink;
        public static readonly int TypeMatDirSymUniaxial;
        public static readonly int TypeMatYieldNone;
        public static readonly int TypeMatYieldFiberFriction;
        public static readonly int TypeMatYieldDarwinPecknold;
        public static readonly int TypeMatYieldJ2Plasticity;
        public static readonly int TypeMatYieldConcDmgPlasticity;
        public static readonly int ErrorLocalNone;
        public static readonly int ErrorLocalParam;
        public static readonly int ErrorLocalAxisVect;
        public static readonly int ErrorLocalPlaneVect;
        public static readonly int ErrorLocalCoordZero;
        public static readonly int ErrorLocalCoordNeg;
        public static readonly int TypeFacetsAtPointsAndLines;
        public static readonly int TypeFacetForceControlNone;
        public static readonly int TypeFacetForceControlElastic;
        public static readonly int TypeFacetForceControlBrittle;
        public static readonly int ErrorFacetPmmSurfNone;
        public static readonly int ErrorFacetPmmSurfConcave;
        public static readonly int ErrorFacetPmmSurfInvert;
        public static readonly int ErrorFacetPmmSurfOther;
        public static readonly int TypeLoadApplyNone;
        public static readonly int TypeLoadApplyLoad;
        public static readonly int TypeLoadApplyAccel;
        public static readonly int TypeLoadApplyMode;
        public static readonly int TypeLoadApplyNllink;
        public static readonly int TypeLoadApplyNllinkU1;
        public static readonly int TypeLoadApplyNllinkU2;
        public static readonly int TypeLoadApplyNllinkU3;
        public static readonly int TypeLoadApplyNllinkR1;
        public static readonly int TypeLoadApplyNllinkR2;
        public static readonly int TypeLoadApplyNllinkR3;
        public static readonly int TypeLoadApplyInertial;
        public static readonly int TypeLoadApplyMatTemp;
        public static readonly int TypeLoadApplyDesign;
        public static readonly int LoadControlCaseForce;
        public static readonly int LoadControlCaseMonitor;
        public static readonly int LoadControlCaseConjug;
        public static readonly int UnloadCaseStructure;
        public static readonly int UnloadCaseLocal;
        public static readonly int UnloadCaseSecantAll;
        public static readonly int UnloadCaseSecantSome;
        public static readonly int ActionStageKeep;
        public static readonly int ActionStageAdd;
        public static readonly int ActionStageRem;
        public static readonly int ActionStageRemAdd;
        public static readonly int ActionStageAddGuide;
        public static readonly int ActionDynStatStop;
        public static readonly int ActionDynStatGo;
        public static readonly int ActionDynStatRem;
        public static readonly int TypeModeCaseEigen;
        public static readonly int TypeModeCaseRitz;
        public static readonly int TypeModeCaseExtern;
        public static readonly int TypeCrackSecNone;
        public static readonly int TypeCrackSecGFE;
        public static readonly int TypeCrackSecBS;
        public static readonly int TypeCrackSecConvMaxAbs;
        public static readonly int TypeCrackSecConvSRSS;
        public static readonly int CombModeSpectrumCqc;
        public static readonly int CombModeSpectrumSrss;
        public static readonly int CombModeSpectrumAbs;
        public static readonly int CombModeSpectrumGmc;
        public static readonly int CombModeSpectrumNrc10;
        public static readonly int CombModeSpectrumNrcDS;
        public static readonly int CombDirSpectrumSrss;
        public static readonly int CombDirSpectrumAbs;
        public static readonly int CombDirSpectrumSrssFact;
        public static readonly int CombDirSpectrumCqc3;
        public static readonly int HistoryLinTransient;
        public static readonly int HistoryLinPeriodic;
        public static readonly int HistoryLinStatic;
        public static readonly int HistoryNonlinTransient;
        public static readonly int HistoryNonlinStatic;
        public static readonly int DynamicLinFreqTransient;
        public static readonly int DynamicLinFreqPeriodic;
        public static readonly int PaddingTransientAdjustNone;
        public static readonly int PaddingTransientAdjustIncr;
        public static readonly int PaddingTransientAdjustDecr;
        public static readonly int FreqSSIWaveRSVP;
        public static readonly int FreqSSIWaveSHL;
        public static readonly int UseEffStiffNllinkCaseDisabled;
        public static readonly int UseEffStiffNllinkCaseEnabled;
        public static readonly int TypeFixRigidBodyNone;
        public static readonly int TypeFixRigidBodyRestraints;
        public static readonly int TypeFixRigidBodySprings;
        public static readonly int NLGeomCaseNone;
        public static readonly int NLGeomCasePdelta;
        public static readonly int NLGeomCaseLargeDisp;
        public static readonly int TypeIntegrateModak;
        public static readonly int TypeIntegrateNewmark;
        public static readonly int TypeIntegrateWilson;
        public static readonly int TypeIntegrateColloc;
        public static readonly int TypeIntegrateHHTAlpha;
        public static readonly int TypeIntegrateChungHul;
        public static readonly int EventOnlyCorrStepNone;
        public static readonly int EventOnlyCorrStepAll;
        public static readonly int EventOnlyCorrStepEndOnly;
        public static readonly int TypeVehRespCompSupMomNeg;
        public static readonly int TypeVehRespCompIntSupp;
        public static readonly int TypeVehRespCompSupMom;
        public static readonly int TypeCaseStaticLin;
        public static readonly int TypeCaseStaticLinMulti;
        public static readonly int TypeCaseStaticNonlin;
        public static readonly int TypeCaseModal;
        public static readonly int TypeCaseSpectrum;
        public static readonly int TypeCaseHistoryLin;
        public static readonly int TypeCaseHistoryNonlin;
        public static readonly int TypeCaseHistoryLoad;
        public static readonly int TypeCaseDynamicLin;
        public static readonly int TypeCaseDynamicNonlin;
        public static readonly int TypeCaseBridgeInfline;
        public static readonly int TypeCaseBridgeVehicle;
        public static readonly int TypeCaseMovingLoad;
        public static readonly int TypeCaseBuckling;
        public static readonly int TypeCaseCenterOfRigidity;
        public static readonly int TypeCaseCyclicModal;
        public static readonly int TypeCaseCyclicDirect;
        public static readonly int TypeCasePsdModal;
        public static readonly int TypeCasePsdDirect;
        public static readonly int TypeCaseExternal;
        public static readonly int StatusCaseNotDefined;
        public static readonly int StatusCaseNotRun;
        public static readonly int StatusCaseCouldNotStart;
        public static readonly int StatusCaseNotComplete;
        public static readonly int StatusCaseComplete;
        internal static readonly int ErrorCaseNone;
        internal static readonly int ErrorCaseAlreadyDefined;
        internal static readonly int ErrorCaseExistCase;
        internal static readonly int ErrorCasePrereqCase;
        internal static readonly int ErrorCaseLoadAssNumber;
        internal static readonly int ErrorCaseLoadAssType;
        internal static readonly int ErrorCaseLoadAssOther;
        internal static readonly int ErrorCaseDamping;
        internal static readonly int ErrorCaseDisplacement;
        internal static readonly int ErrorCaseParameter;
        internal static readonly int ErrorCaseStageNumber;
        internal static readonly int ErrorCaseElemType;
        internal static readonly int ErrorCaseElemNumber;
        internal static readonly int ErrorCaseHandle;
        internal static readonly int ErrorNoResults;
        internal static readonly int ErrorFirstStep;
        internal static readonly int ErrorSecondStep;
        internal static readonly int ErrorVirtual;
        internal static readonly int ErrorTypeRequest;
        internal static readonly int ErrorCaseOther;
        /// <summary>
        /// results-saved value for uCase is Step
        /// </summary>
        /// <remarks> SapObject::SapObject::uCase used to extract results for either a single step or a base case (no steps) </remarks>
        public static readonly int TypeRequestStep;
        /// <summary>
        /// results-saved value for uCase is Max
        /// </summary>
        /// <remarks>
        /// SapObject::uCase used to extract the first time variable, used for conjugate cases
        /// SapObject::uCase used to extract the Maximum or fastest step for results on a history
        /// </remarks>
        public static readonly int TypeRequestMax;
        /// <summary>
        /// results-saved value for uCase is Min        
        /// </summary>
        /// <remarks>
        /// SapObject::uCase used to extract results for the second of two conjugate cases
        /// SapObject::uCase used to extract the Minimum or slowest step for results on a history
        /// </remarks>
        public static readonly int TypeRequestMin;
        /// <summary>
        /// results-saved value for uCase is MaxMin
        /// </summary>
        /// <remarks> SapObject::uCase used to extract the Maximum and then the Minimum for results on a history </remarks>
        public static readonly int TypeRequestMaxMin;
        /// <summary>
        /// results-saved value for uCase is MaxRange        
        /// </summary>
        /// <remarks> SapObject::uCase used to extract the Maximum step value from a step range for results on a history </remarks>
        public static readonly int TypeRequestMaxRange;
        /// <summary>
        /// results-saved value for uCase is MinRange        
        /// </summary>
        /// <remarks> SapObject::uCase used to extract the Minimum step value from a step range for results on a history </remarks>
        public static readonly int TypeRequestMinRange;
        /// <summary>
        /// results-saved value for uCase is MaxMinRange        
        /// </summary>
        /// <remarks> SapObject::uCase used to extract the Maximum and then the Minimum for results on a history, restricted to a step range </remarks>
        public static readonly int TypeRequestMaxMinRange;
        /// <summary>
        /// results-saved value for uCase is StepPhase        
        /// </summary>
        /// <remarks> SapObject::uCase used to extract results for a single step that has phase angles </remarks>
        public static readonly int TypeRequestStepPhase;
        /// <summary>
        /// results-saved value for uCase is MaxPhase        
        /// </summary>
        /// <remarks> SapObject::uCase used to extract results for the Max step but with phase angles </remarks>
        public static readonly int TypeRequestMaxPhase;
        /// <summary>
        /// results-saved value for uCase is MinPhase        
        /// </summary>
        /// <remarks> SapObject::uCase used to extract results for the Min step but with phase angles </remarks>
        public static readonly int TypeRequestMinPhase;
        /// <summary>
        /// results-saved value for uCase is MaxMinPhase        
        /// </summary>
        /// <remarks> SapObject::uCase used to extract results for the Max and Min case but with phase angles </remarks>
        public static readonly int TypeRequestMaxMinPhase;
        /// <summary>
        /// results-saved value for uCase is MaxCorresp        
        /// </summary>
        /// <remarks> SapObject::uCase used to extract results from the Max case corresponding to a different quantity </remarks>
        public static readonly int TypeRequestMaxCorresp;
        /// <summary>
        /// results-saved value for uCase is MinCorresp        
        /// </summary>
        /// <remarks> SapObject::uCase used to extract results from the Min case corresponding to a different quantity </remarks>
        public static readonly int TypeRequestMinCorresp;
        /// <summary>
        /// results-saved value for uCase is MaxMinCorresp        
        /// </summary>
        /// <remarks> SapObject::uCase used to extract results from the Max and Min case corresponding to a different quantity </remarks>
        public static readonly int TypeRequestMaxMinCorresp;
        /// <summary>
        /// results-saved value for uCase is MaxRangeCorresp        
        /// </summary>
        /// <remarks> SapObject::uCase used to extract results from the Max case, restricted to a range, corresponding to a different quantity </remarks>
        public static readonly int TypeRequestMaxRangeCorresp;
        /// <summary>
        /// results-saved value for uCase is MinRangeCorresp        
        /// </summary>
        /// <remarks> SapObject::uCase used to extract results from the Min case, restricted to a range, corresponding to a different quantity </remarks>
        public static readonly int TypeRequestMinRangeCorresp;
        /// <summary>
        /// results-saved value for uCase is MaxMinRangeCorresp        
        /// </summary>
        /// <remarks> SapObject::uCase used to extract results from the Max and Min case, restricted to a range, corresponding to a different quantity </remarks>
        public static readonly int TypeRequestMaxMinRangeCorresp;
        /// <summary>
        /// results-saved value for uCase is MaxPhaseCorresp        
        /// </summary>
        /// <remarks> SapObject::uCase used to extract results from the Max case but with phase angles corresponding to a different quantity </remarks>
        public static readonly int TypeRequestMaxPhaseCorresp;
        /// <summary>
        /// results-saved value for uCase is MinPhaseCorresp        
        /// </summary>
        /// <remarks> SapObject::uCase used to extract results from the Min case but with phase angles corresponding to a different quantity </remarks>
        public static readonly int TypeRequestMinPhaseCorresp;
        /// <summary>
        /// results-saved value for uCase is MaxMinPhaseCorresp        
        /// </summary>
        /// <remarks> SapObject::uCase used to extract results from the Max and Min case but with phase angles corresponding to a different quantity </remarks>
        public static readonly int TypeRequestMaxMinPhaseCorresp;
        /// <summary>
        /// results-saved value for uCase is SRSS        
        /// </summary>
        /// <remarks> SapObject::uCase used to extract results from the SRSS (square root of the sum of the squares) of the steps </remarks>
        public static readonly int TypeRequestSRSS;
        /// <summary>
        /// results-saved value for uCase is StepCumul        
        /// </summary>
        /// <remarks> SapObject::uCase used to extract results from the Cumulative sum of results up to a step on a history </remarks>
        public static readonly int TypeRequestStepCumul;
        
        //
        // Frame Hinges
        //
        /// <summary>
        /// SapObject::uFrameHingenInterp = Interpolation Number of Deformation Nodes
        /// </summary>
        public static readonly int RespFrameHingenInterp;
        //
        /// <summary>
        /// SapObject::uFrameHingerForceFactorInterp = ratio of factored bending and torsional moment to factored axial load
        /// </summary>
        public static readonly int RespFrameHingerForceFactorInterp;
        /// <summary>
        /// SapObject::uPipeHingenInterp = Interpolation Number of Deformation Nodes
        /// </summary>
        public static readonly int RespPipeHingenInterp;
        /// <summary>
        /// SapObject::uPipeHingerForceFactorInterp = ratio of factored bending and torsional moment to factored axial load
        /// </summary>
        public static readonly int RespPipeHingerForceFactorInterp;
        /// <summary>
        /// SapObject::uFrameHingerDeformFactorInterp = Interpolation deformation factor
        /// </summary>
        public static int get_RespFrameHingerDeformFactorInterp(int iDof)
        {
            return ZenlelixGo.Go_kRespFrameHingerDeformFactorInterpFCN(ref iDof);
        }
        //
        /// <summary>
        /// SapObject::uFrameHingeiCurveInterp = index to interpolation curve
        /// </summary>
        public static int get_RespFrameHingeiCurveInterp(int iInterp)
        {
            return ZenlelixGo.Go_kRespFrameHingeiCurveInterpFCN(ref iInterp);
        }
        /// <summary>
        /// SapObject::uFrameHingerFactorInterp = Interpolation factor
        /// </summary>
        public static int get_RespFrameHingerFactorInterp(int iInterp)
        {
            return ZenlelixGo.Go_kRespFrameHingerFactorInterpFCN(ref iInterp);
        }

        /// <summary>
        /// SapObject::uFrameStress = Frame Object Stress resp1
        /// </summary>
        public static int get_RespFrameStress(int iGenResp)
        {
            return ZenlelixGo.Go_kRespFrameStressFCN(ref iGenResp);
        }
        /// <summary>
        /// SapObject::uFrameStressS11 = Frame stress acting on local-1 face of element for iPoint, iGenResp
        /// </summary>
        public static int get_RespFrameStressS11(int iPoint, int iGenResp)
        {
            return ZenlelixGo.Go_kRespFrameStressS11FCN(ref iPoint, ref iGenResp);
        }
        /// <summary>
        /// SapObject::uFrameStressS12 = Frame stress acting on local-12 face of element for iPoint, iGenResp
        /// </summary>
        public static int get_RespFrameStressS12(int iPoint, int iGenResp)
        {
            return ZenlelixGo.Go_kRespFrameStressS12FCN(ref iPoint, ref iGenResp);
        }
        /// <summary>
        /// SapObject::uFrameStressS13 = Frame stress acting on local-13 face of element for iPoint, iGenResp
        /// </summary>
        public static int get_RespFrameStressS13(int iPoint, int iGenResp)
        {
            return ZenlelixGo.Go_kRespFrameStressS13FCN(ref iPoint, ref iGenResp);
        }
        /// <summary>
        /// SapObject::uFrameStressSVmax = Angle of maximum von Mises stress from local-1 axis at iPoint
        /// </summary>
        public static int get_RespFrameStressSVmax(int iPoint)
        {
            return ZenlelixGo.Go_kRespFrameStressSVmaxFCN(ref iPoint);
        }
        /// <summary>
        /// SapObject::uFrameStressSVang
        /// </summary>
        public static int get_RespFrameStressSVang(int iPoint)
        {
            return ZenlelixGo.Go_kRespFrameStressSVangFCN(ref iPoint);
        }
        /// <summary>
        /// SapObject::uFrameStressSPmax
        /// </summary>
        public static int get_RespFrameStressSPmax(int iPoint)
        {
            return ZenlelixGo.Go_kRespFrameStressSPmaxFCN(ref iPoint);
        }
        /// <summary>
        /// SapObject::uFrameStressSPmin
        /// </summary>
        public static int get_RespFrameStressSPmin(int iPoint)
        {
            return ZenlelixGo.Go_kRespFrameStressSPminFCN(ref iPoint);
        }
        /// <summary>
        /// SapObject::uFrameStressSPang
        /// </summary>
        public static int get_RespFrameStressSPang(int iPoint)
        {
            return ZenlelixGo.Go_kRespFrameStressSPangFCN(ref iPoint);
        }
        /// <summary>
        /// SapObject::uFrameStressSPvon
        /// </summary>
        public static int get_RespFrameStressSPvon(int iPoint)
        {
            return ZenlelixGo.Go_kRespFrameStressSPvonFCN(ref iPoint);
        }
        /// <summary>
        /// SapObject::uPipeStress = Pipe Object Stress resp1
        /// </summary>
        public static int get_RespPipeStress(int iGenResp)
        {
            return ZenlelixGo.Go_kRespPipeStressFCN(ref iGenResp);
        }
        //
        /// <summary>
        /// SapObject::uPipeHingeDeformFactorInterp = Interpolation deformation factor
        /// </summary>
        public static int get_RespPipeHingerDeformFactorInterp(int iDof)
        {
            return ZenlelixGo.Go_kRespPipeHingerDeformFactorInterpFCN(ref iDof);
        }
        //
        /// <summary>
        /// SapObject::uPipeHingeiCurveInterp = index to interpolation curve
        /// </summary>
        public static int get_RespPipeHingeiCurveInterp(int iInterp)
        {
            return ZenlelixGo.Go_kRespPipeHingeiCurveInterpFCN(ref iInterp);
        }
        /// <summary>
        /// SapObject::uPipeHingerFactorInterp = Interpolation factor
        /// </summary>
        public static int get_RespPipeHingerFactorInterp(int iInterp)
        {
            return ZenlelixGo.Go_kRespPipeHingerFactorInterpFCN(ref iInterp);
        }
        //
        // CombSum
        //
        /// <summary>
        /// SapObject::TypeCombSumAlgebraic = Sum of load cases with factor
        /// </summary>
        public static readonly int TypeCombSumAlgebraic;
        /// <summary>
        /// SapObject::TypeCombSumEnvelope = Envelope of min and max
        /// </summary>
        public static readonly int TypeCombEnvelope;
        /// <summary>
        /// SapObject::TypeCombSumAbsolute = Sum if Absolute value
        /// </summary>
        public static readonly int TypeCombSumAbsolute;
        /// <summary>
        /// SapObject::TypeCombSumSrss = Square root of sum of squares
        /// </summary>
        public static readonly int TypeCombSumSrss;
        /// <summary>
        /// SapObject::TypeCombSumRange = Range of Maximum - Minimum
        /// </summary>
        public static readonly int TypeCombSumRange;

        //
        // NamedSet
        //
        /// <summary>
        /// SapObject::TypeNSNotDefined = this define is common to several NSD enumerations
        /// </summary>
        public static readonly int TypeNSNotDefined;
        /// <summary>
        /// SapObject::TypeNSFrameProperty = Frame Property Guidance
        /// </summary>
        public static readonly int TypeNSFrameProperty;
        /// <summary>
        /// SapObject::TypeNSFrameModifier = Frame Modifier Guidance
        /// </summary>
        public static readonly int TypeNSFrameModifier;
        /// <summary>
        /// SapObject::TypeNSFramePropertyGuide = Frame Property Guidance
        /// </summary>
        public static readonly int TypeNSFramePropertyGuide;
        /// <summary>
        /// SapObject::TypeNSFrameModifierGuide = Frame Modifier Guidance
        /// </summary>
        public static readonly int TypeNSFrameModifierGuide;
        /// <summary>
        /// SapObject::TypeNSFrameReleaseStiff = Frame Release Stiffness Guidance
        /// </summary>
        public static readonly int TypeNSFrameReleaseStiff;
        /// <summary>
        /// SapObject::TypeNSShellEdgeRelease = Shell Edge Release Stiffness Guidance
        /// </summary>
        public static readonly int TypeNSShellReleaseEdgeStiff;
        /// <summary>
        /// SapObject::TypeNSPipeProperty = Pipe Property Guidance
        /// </summary>
        public static readonly int TypeNSPipeProperty;
        /// <summary>
        /// SapObject::TypeNSPipeModifier = Pipe Modifier Guidance
        /// </summary>
        public static readonly int TypeNSPipeModifier;
        /// <summary>
        /// SapObject::TypeNSPipePropertyGuide = Pipe Property Guidance
        /// </summary>
        public static readonly int TypeNSPipePropertyGuide;
        /// <summary>
        /// SapObject::TypeNSPipeModifierGuide = Pipe Modifier Guidance
        /// </summary>
        public static readonly int TypeNSPipeModifierGuide;
        /// <summary>
        /// SapObject::TypeNSPipeReleaseStiff = Pipe Release Stiffness Guidance
        /// </summary>
        public static readonly int TypeNSPipeReleaseStiff;
        /// <summary>
        /// SapObject::TypeNSShellProperty = Shell Property Guidance
        /// </summary>
        public static readonly int TypeNSShellProperty;
        /// <summary>
        /// SapObject::TypeNSShellModifier = Shell Modifier Guidance
        /// </summary>
        public static readonly int TypeNSShellModifier;
        /// <summary>
        /// SapObject::TypeNSShellPropertyGuide = Shell Property Guidance
        /// </summary>
        public static readonly int TypeNSShellPropertyGuide;
        /// <summary>
        /// SapObject::TypeNSShellModifierGuide = Shell Modifier Guidance
        /// </summary>
        public static readonly int TypeNSShellModifierGuide;
        /// <summary>
        /// SapObject::TypeNSNllinkProperty = Nllink Property Guidance
        /// </summary>
        public static readonly int TypeNSNllinkProperty;
        /// <summary>
        /// SapObject::TypeNSNllinkPropertyGuide = Nllink Property Guidance
        /// </summary>
        public static readonly int TypeNSNllinkPropertyGuide;

        /// <summary>
        /// SapObject::TagNSDefault = Default (from defaulted file directory)
        /// </summary>
        public static readonly int TagNSDefault;
        /// <summary>
        /// SapObject::TagNSNoChange = No change
        /// </summary>
        public static readonly int TagNSNoChange;

        static cConstant()
        {
            try
            {
                ElemJoint = ZenlelixGo.Go_kElemJointFCN();
                ElemReact = ZenlelixGo.Go_kElemReactFCN();
                ElemSpring = ZenlelixGo.Go_kElemSpringFCN();
                ElemFrame = ZenlelixGo.Go_kElemFrameFCN();
                ElemPipe = ZenlelixGo.Go_kElemPipeFCN();
                ElemArea = ZenlelixGo.Go_kElemAreaFCN();
                ElemShell = ZenlelixGo.Go_kElemShellFCN();
                ElemPlane = ZenlelixGo.Go_kElemPlaneFCN();
                ElemAsolid = ZenlelixGo.Go_kElemAsolidFCN();
                ElemSolid = ZenlelixGo.Go_kElemSolidFCN();
                ElemNllink = ZenlelixGo.Go_kElemNllinkFCN();
                TypeMatDirSymUniaxial = ZenlelixGo.Go_kTypeMatDirSymUniaxialFCN();
                TypeMatYieldNone = ZenlelixGo.Go_kTypeMatYieldNoneFCN();
                TypeMatYieldFiberFriction = ZenlelixGo.Go_kTypeMatYieldFiberFrictionFCN();
                TypeMatYieldDarwinPecknold = ZenlelixGo.Go_kTypeMatYieldDarwinPecknoldFCN();
                TypeMatYieldJ2Plasticity = ZenlelixGo.Go_kTypeMatYieldJ2PlasticityFCN();
                TypeMatYieldConcDmgPlasticity = ZenlelixGo.Go_kTypeMatYieldConcDmgPlasticityFCN();
                ErrorLocalNone = ZenlelixGo.Go_kErrorLocalNoneFCN();
                ErrorLocalParam = ZenlelixGo.Go_kErrorLocalParamFCN();
                ErrorLocalAxisVect = ZenlelixGo.Go_kErrorLocalAxisVectFCN();
                ErrorLocalPlaneVect = ZenlelixGo.Go_kErrorLocalPlaneVectFCN();
                ErrorLocalCoordZero = ZenlelixGo.Go_kErrorLocalCoordZeroFCN();
                ErrorLocalCoordNeg = ZenlelixGo.Go_kErrorLocalCoordNegFCN();
                TypeFacetsAtPointsAndLines = ZenlelixGo.Go_kTypeFacetsAtPointsAndLinesFCN();
                TypeFacetForceControlNone = ZenlelixGo.Go_kTypeFacetForceControlNoneFCN();
                TypeFacetForceControlElastic = ZenlelixGo.Go_kTypeFacetForceControlElasticFCN();
                TypeFacetForceControlBrittle = ZenlelixGo.Go_kTypeFacetForceControlBrittleFCN();
                ErrorFacetPmmSurfNone = 0;
                ErrorFacetPmmSurfConcave = ZenlelixGo.Go_kErrorFacetPmmSurfConcaveFCN();
                ErrorFacetPmmSurfInvert = ZenlelixGo.Go_kErrorFacetPmmSurfInvertFCN();
                ErrorFacetPmmSurfOther = ZenlelixGo.Go_kErrorFacetPmmSurfOtherFCN();
                TypeLoadApplyNone = ZenlelixGo.Go_kTypeLoadApplyNoneFCN();
                TypeLoadApplyLoad = ZenlelixGo.Go_kTypeLoadApplyLoadFCN();
                TypeLoadApplyAccel = ZenlelixGo.Go_kTypeLoadApplyAccelFCN();
                TypeLoadApplyMode = ZenlelixGo.Go_kTypeLoadApplyModeFCN();
                TypeLoadApplyNllink = ZenlelixGo.Go_kTypeLoadApplyNllinkFCN();
                TypeLoadApplyNllinkU1 = ZenlelixGo.Go_kTypeLoadApplyNllinkU1FCN();
                TypeLoadApplyNllinkU2 = ZenlelixGo.Go_kTypeLoadApplyNllinkU2FCN();
                TypeLoadApplyNllinkU3 = ZenlelixGo.Go_kTypeLoadApplyNllinkU3FCN();
                TypeLoadApplyNllinkR1 = ZenlelixGo.Go_kTypeLoadApplyNllinkR1FCN();
                TypeLoadApplyNllinkR2 = ZenlelixGo.Go_kTypeLoadApplyNllinkR2FCN();
                TypeLoadApplyNllinkR3 = ZenlelixGo.Go_kTypeLoadApplyNllinkR3FCN();
                TypeLoadApplyInertial = ZenlelixGo.Go_kTypeLoadApplyInertialFCN();
                TypeLoadApplyMatTemp = ZenlelixGo.Go_kTypeLoadApplyMatTempFCN();
                TypeLoadApplyDesign = ZenlelixGo.Go_kTypeLoadApplyDesignFCN();
                LoadControlCaseForce = ZenlelixGo.Go_kLoadControlCaseForceFCN();
                LoadControlCaseMonitor = ZenlelixGo.Go_kLoadControlCaseMonitorFCN();
                LoadControlCaseConjug = ZenlelixGo.Go_kLoadControlCaseConjugFCN();
                UnloadCaseStructure = ZenlelixGo.Go_kUnloadCaseStructureFCN();
                UnloadCaseLocal = ZenlelixGo.Go_kUnloadCaseLocalFCN();
                UnloadCaseSecantAll = ZenlelixGo.Go_kUnloadCaseSecantAllFCN();
                UnloadCaseSecantSome = ZenlelixGo.Go_kUnloadCaseSecantSomeFCN();
                ActionStageKeep = ZenlelixGo.Go_kActionStageKeepFCN();
                ActionStageAdd = ZenlelixGo.Go_kActionStageAddFCN();
                ActionStageRem = ZenlelixGo.Go_kActionStageRemFCN();
                ActionStageRemAdd = ZenlelixGo.Go_kActionStageRemAddFCN();
                ActionStageAddGuide = ZenlelixGo.Go_kActionStageAddGuideFCN();
                ActionDynStatStop = ZenlelixGo.Go_kActionDynStatStopFCN();
                ActionDynStatGo = ZenlelixGo.Go_kActionDynStatGoFCN();
                ActionDynStatRem = ZenlelixGo.Go_kActionDynStatRemFCN();
                TypeModeCaseEigen = ZenlelixGo.Go_kTypeModeCaseEigenFCN();
                TypeModeCaseRitz = ZenlelixGo.Go_kTypeModeCaseRitzFCN();
                TypeModeCaseExtern = ZenlelixGo.Go_kTypeModeCaseExternFCN();
                TypeCrackSecNone = ZenlelixGo.Go_kCodeCrackSecCaseNoneFCN();
                TypeCrackSecGFE = ZenlelixGo.Go_kCodeCrackSecCaseGFEFCN();
                TypeCrackSecBS = ZenlelixGo.Go_kCodeCrackSecCaseBSFCN();
                TypeCrackSecConvMaxAbs = ZenlelixGo.Go_kConvCrackSecMaxAbsFCN();
                TypeCrackSecConvSRSS = ZenlelixGo.Go_kConvCrackSecSRSSFCN();
                CombModeSpectrumCqc = ZenlelixGo.Go_kCombModeSpectrumCqcFCN();
                CombModeSpectrumSrss = ZenlelixGo.Go_kCombModeSpectrumSrssFCN();
                CombModeSpectrumAbs = ZenlelixGo.Go_kCombModeSpectrumAbsFCN();
                CombModeSpectrumGmc = ZenlelixGo.Go_kCombModeSpectrumGmcFCN();
                CombModeSpectrumNrc10 = ZenlelixGo.Go_kCombModeSpectrumNrc10FCN();
                CombModeSpectrumNrcDS = ZenlelixGo.Go_kCombModeSpectrumNrcDSFCN();
                CombDirSpectrumSrss = ZenlelixGo.Go_kCombDirSpectrumSrssFCN();
                CombDirSpectrumAbs = ZenlelixGo.Go_kCombDirSpectrumAbsFCN();
                CombDirSpectrumSrssFact = ZenlelixGo.Go_kCombDirSpectrumSrssFactFCN();
                CombDirSpectrumCqc3 = ZenlelixGo.Go_kCombDirSpectrumCqc3FCN();
                HistoryLinTransient = ZenlelixGo.Go_kHistoryLinTransientFCN();
                HistoryLinPeriodic = ZenlelixGo.Go_kHistoryLinPeriodicFCN();
                HistoryLinStatic = ZenlelixGo.Go_kHistoryLinStaticFCN();
                HistoryNonlinTransient = ZenlelixGo.Go_kHistoryNonlinTransientFCN();
                HistoryNonlinStatic = ZenlelixGo.Go_kHistoryNonlinStaticFCN();
                DynamicLinFreqTransient = ZenlelixGo.Go_kDynamicLinFreqTransientFCN();
                DynamicLinFreqPeriodic = ZenlelixGo.Go_kDynamicLinFreqPeriodicFCN();
                PaddingTransientAdjustNone = ZenlelixGo.Go_kPaddingTransientAdjustNoneFCN();
                PaddingTransientAdjustIncr = ZenlelixGo.Go_kPaddingTransientAdjustIncrFCN();
                PaddingTransientAdjustDecr = ZenlelixGo.Go_kPaddingTransientAdjustDecrFCN();
                FreqSSIWaveRSVP = ZenlelixGo.Go_kDynamicLinFreqSSIWaveRSVPFCN();
                FreqSSIWaveSHL = ZenlelixGo.Go_kDynamicLinFreqSSIWaveSHLFCN();
                UseEffStiffNllinkCaseDisabled = ZenlelixGo.Go_kUseEffStiffNllinkCaseDisabledFCN();
                UseEffStiffNllinkCaseEnabled = ZenlelixGo.Go_kUseEffStiffNllinkCaseEnabledFCN();
                TypeFixRigidBodyNone = ZenlelixGo.Go_kTypeFixRigidBodyNoneFCN();
                TypeFixRigidBodyRestraints = ZenlelixGo.Go_kTypeFixRigidBodyRestraintsFCN();
                TypeFixRigidBodySprings = ZenlelixGo.Go_kTypeFixRigidBodySpringsFCN();
                NLGeomCaseNone = ZenlelixGo.Go_kNLGeomCaseNoneFCN();
                NLGeomCasePdelta = ZenlelixGo.Go_kNLGeomCasePdeltaFCN();
                NLGeomCaseLargeDisp = ZenlelixGo.Go_kNLGeomCaseLargeDispFCN();
                TypeIntegrateModak = ZenlelixGo.Go_kTypeIntegrateModakFCN();
                TypeIntegrateNewmark = ZenlelixGo.Go_kTypeIntegrateNewmarkFCN();
                TypeIntegrateWilson = ZenlelixGo.Go_kTypeIntegrateWilsonFCN();
                TypeIntegrateColloc = ZenlelixGo.Go_kTypeIntegrateCollocFCN();
                TypeIntegrateHHTAlpha = ZenlelixGo.Go_kTypeIntegrateHHTAlphaFCN();
                TypeIntegrateChungHul = ZenlelixGo.Go_kTypeIntegrateChungHulFCN();
				EventOnlyCorrStepNone = ZenlelixGo.Go_kEventOnlyCorrStepNoneFCN();
                EventOnlyCorrStepAll = ZenlelixGo.Go_kEventOnlyCorrStepAllFCN();
                EventOnlyCorrStepEndOnly = ZenlelixGo.Go_kEventOnlyCorrStepEndOnlyFCN();
                TypeVehRespCompSupMomNeg = ZenlelixGo.Go_kTypeVehRespCompSupMomNegFCN();
                TypeVehRespCompIntSupp = ZenlelixGo.Go_kTypeVehRespCompIntSuppFCN();
                TypeVehRespCompSupMom = ZenlelixGo.Go_kTypeVehRespCompSupMomFCN();
                
                    TypeCaseStaticLin = ZenlelixGo.Go_kTypeCaseStaticLinFCN();
                    TypeCaseStaticLinMulti = ZenlelixGo.Go_kTypeCaseStaticLinMultiFCN();
                    TypeCaseStaticNonlin = ZenlelixGo.Go_kTypeCaseStaticNonlinFCN();
                    TypeCaseModal = ZenlelixGo.Go_kTypeCaseModalFCN();
                    TypeCaseSpectrum = ZenlelixGo.Go_kTypeCaseSpectrumFCN();
                    TypeCaseHistoryLin = ZenlelixGo.Go_kTypeCaseHistoryLinFCN();
                    TypeCaseHistoryNonlin = ZenlelixGo.Go_kTypeCaseHistoryNonlinFCN();
                    TypeCaseHistoryLoad = ZenlelixGo.Go_kTypeCaseHistoryLoadFCN();
                    TypeCaseDynamicLin = ZenlelixGo.Go_kTypeCaseDynamicLinFCN();
                    TypeCaseDynamicNonlin = ZenlelixGo.Go_kTypeCaseDynamicNonlinFCN();
                    TypeCaseBridgeInfline = ZenlelixGo.Go_kTypeCaseBridgeInflineFCN();
                    TypeCaseBridgeVehicle = ZenlelixGo.Go_kTypeCaseBridgeVehicleFCN();
                    TypeCaseMovingLoad = ZenlelixGo.Go_kTypeCaseMovingLoadFCN();
                    TypeCaseBuckling = ZenlelixGo.Go_kTypeCaseBucklingFCN();
                    TypeCaseCenterOfRigidity = ZenlelixGo.Go_kTypeCaseCenterOfRigidityFCN();
                    TypeCaseCyclicModal = ZenlelixGo.Go_kTypeCaseCyclicModalFCN();
                    TypeCaseCyclicDirect = ZenlelixGo.Go_kTypeCaseCyclicDirectFCN();
                    TypeCasePsdModal = ZenlelixGo.Go_kTypeCasePsdModalFCN();
                    TypeCasePsdDirect = ZenlelixGo.Go_kTypeCasePsdDirectFCN();
                    TypeCaseExternal = ZenlelixGo.Go_kTypeCaseExternalFCN();
                    StatusCaseNotDefined = ZenlelixGo.Go_kStatusCaseNotDefinedFCN();
                    StatusCaseNotRun = ZenlelixGo.Go_kStatusCaseNotRunFCN();
                    StatusCaseCouldNotStart = ZenlelixGo.Go_kStatusCaseCouldNotStartFCN();
                    StatusCaseNotComplete = ZenlelixGo.Go_kStatusCaseNotCompleteFCN();
                    StatusCaseComplete = ZenlelixGo.Go_kStatusCaseCompleteFCN();
                    ErrorCaseNone = ZenlelixGo.Go_kErrorCaseNoneFCN();
                    ErrorCaseAlreadyDefined = ZenlelixGo.Go_kErrorCaseAlreadyDefinedFCN();
                    ErrorCaseExistCase = ZenlelixGo.Go_kErrorCaseExistCaseFCN();
                    ErrorCasePrereqCase = ZenlelixGo.Go_kErrorCasePrereqCaseFCN();
                    ErrorCaseLoadAssNumber = ZenlelixGo.Go_kErrorCaseLoadAssNumberFCN();
                    ErrorCaseLoadAssType = ZenlelixGo.Go_kErrorCaseLoadAssTypeFCN();
                    ErrorCaseLoadAssOther = ZenlelixGo.Go_kErrorCaseLoadAssOtherFCN();
                    ErrorCaseDamping = ZenlelixGo.Go_kErrorCaseDampingFCN();
                    ErrorCaseDisplacement = ZenlelixGo.Go_kErrorCaseDisplacementFCN();
                    ErrorCaseParameter = ZenlelixGo.Go_kErrorCaseParameterFCN();
                    ErrorCaseStageNumber = ZenlelixGo.Go_kErrorCaseStageNumberFCN();
                    ErrorCaseElemType = ZenlelixGo.Go_kErrorCaseElemTypeFCN();
                    ErrorCaseElemNumber = ZenlelixGo.Go_kErrorCaseElemNumberFCN();
                    ErrorCaseHandle = ZenlelixGo.Go_kErrorCaseHandleFCN();
                    ErrorNoResults = ZenlelixGo.Go_kErrorNoResultsFCN();
                    ErrorFirstStep = ZenlelixGo.Go_kErrorFirstStepFCN();
                    ErrorSecondStep = ZenlelixGo.Go_kErrorSecondStepFCN();
                    ErrorVirtual = ZenlelixGo.Go_kErrorVirtualFCN();
                    ErrorTypeRequest = ZenlelixGo.Go_kErrorTypeRequestFCN();
                    ErrorCaseOther = ZenlelixGo.Go_kErrorCaseOtherFCN();
                    TypeRequestStep = ZenlelixGo.Go_kTypeRequestStepFCN();
                    TypeRequestMax = ZenlelixGo.Go_kTypeRequestMaxFCN();
                    TypeRequestMin = ZenlelixGo.Go_kTypeRequestMinFCN();
                    TypeRequestMaxMin = ZenlelixGo.Go_kTypeRequestMaxMinFCN();
                    TypeRequestMaxRange = ZenlelixGo.Go_kTypeRequestMaxRangeFCN();
                    TypeRequestMinRange = ZenlelixGo.Go_kTypeRequestMinRangeFCN();
                    TypeRequestMaxMinRange = ZenlelixGo.Go_kTypeRequestMaxMinRangeFCN();
                    TypeRequestStepPhase = ZenlelixGo.Go_kTypeRequestStepPhaseFCN();
                    TypeRequestMaxPhase = ZenlelixGo.Go_kTypeRequestMaxPhaseFCN();
                    TypeRequestMinPhase = ZenlelixGo.Go_kTypeRequestMinPhaseFCN();
                    TypeRequestMaxMinPhase = ZenlelixGo.Go_kTypeRequestMaxMinPhaseFCN();
                    TypeRequestMaxCorresp = ZenlelixGo.Go_kTypeRequestMaxCorrespFCN();
                    TypeRequestMinCorresp = ZenlelixGo.Go_kTypeRequestMinCorrespFCN();
                    TypeRequestMaxMinCorresp = ZenlelixGo.Go_kTypeRequestMaxMinCorrespFCN();
                    TypeRequestMaxRangeCorresp = ZenlelixGo.Go_kTypeRequestMaxRangeCorrespFCN();
                    TypeRequestMinRangeCorresp = ZenlelixGo.Go_kTypeRequestMinRangeCorrespFCN();
                    TypeRequestMaxMinRangeCorresp = ZenlelixGo.Go_kTypeRequestMaxMinRangeCorrespFCN();
                    TypeRequestMaxPhaseCorresp = ZenlelixGo.Go_kTypeRequestMaxPhaseCorrespFCN();
                    TypeRequestMinPhaseCorresp = ZenlelixGo.Go_kTypeRequestMinPhaseCorrespFCN();
                    TypeRequestMaxMinPhaseCorresp = ZenlelixGo.Go_kTypeRequestMaxMinPhaseCorrespFCN();
                    TypeRequestSRSS = ZenlelixGo.Go_kTypeRequestSRSSFCN();
                    TypeRequestStepCumul = ZenlelixGo.Go_kTypeRequestStepCumulFCN();
                    RespFrameHingenInterp = ZenlelixGo.Go_kRespFrameHingenInterpFCN();
                    RespFrameHingerForceFactorInterp = ZenlelixGo.Go_kRespFrameHingerForceFactorInterpFCN();
                    RespPipeHingenInterp = ZenlelixGo.Go_kRespPipeHingenInterpFCN();
                    RespPipeHingerForceFactorInterp = ZenlelixGo.Go_kRespPipeHingerForceFactorInterpFCN();
                    TypeCombSumAlgebraic = ZenlelixGo.Go_kTypeCombSumAlgebraicFCN();
                    TypeCombEnvelope = ZenlelixGo.Go_kTypeCombEnvelopeFCN();
                    TypeCombSumAbsolute = ZenlelixGo.Go_kTypeCombSumAbsoluteFCN();
                    TypeCombSumSrss = ZenlelixGo.Go_kTypeCombSumSrssFCN();
                    TypeCombSumRange = ZenlelixGo.Go_kTypeCombSumRangeFCN();
                    TypeNSNotDefined = ZenlelixGo.Go_kTypeNSNotDefinedFCN();
                    TypeNSFrameProperty = ZenlelixGo.Go_kTypeNSFramePropertyFCN();
                    TypeNSFrameModifier = ZenlelixGo.Go_kTypeNSFrameModifierFCN();
                    TypeNSFramePropertyGuide = ZenlelixGo.Go_kTypeNSFramePropertyGuideFCN();
                    TypeNSFrameModifierGuide = ZenlelixGo.Go_kTypeNSFrameModifierGuideFCN();
                    TypeNSFrameReleaseStiff = ZenlelixGo.Go_kTypeNSFrameReleaseStiffFCN();
                    TypeNSShellReleaseEdgeStiff = ZenlelixGo.Go_kTypeNSShellReleaseEdgeStiffFCN();
                    TypeNSPipeProperty = ZenlelixGo.Go_kTypeNSPipePropertyFCN();
                    TypeNSPipeModifier = ZenlelixGo.Go_kTypeNSPipeModifierFCN();
                    TypeNSPipePropertyGuide = ZenlelixGo.Go_kTypeNSPipePropertyGuideFCN();
                    TypeNSPipeModifierGuide = ZenlelixGo.Go_kTypeNSPipeModifierGuideFCN();
                    TypeNSPipeReleaseStiff = ZenlelixGo.Go_kTypeNSPipeReleaseStiffFCN();
                    TypeNSShellProperty = ZenlelixGo.Go_kTypeNSShellPropertyFCN();
                    TypeNSShellModifier = ZenlelixGo.Go_kTypeNSShellModifierFCN();
                    TypeNSShellPropertyGuide = ZenlelixGo.Go_kTypeNSShellPropertyGuideFCN();
                    TypeNSShellModifierGuide = ZenlelixGo.Go_kTypeNSShellModifierGuideFCN();
                    TypeNSNllinkProperty = ZenlelixGo.Go_kTypeNSNllinkPropertyFCN();
                    TypeNSNllinkPropertyGuide = ZenlelixGo.Go_kTypeNSNllinkPropertyGuideFCN();
                    TagNSDefault = ZenlelixGo.Go_kTagNSDefaultFCN();
                    TagNSNoChange = ZenlelixGo.Go_kTagNSNoChangeFCN();
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
        }

        protected cConstant() { }

    }
}
