/*
 * Wraps five ZenlelixGo geometry routines: Point, Line, Area and Solid, which report through an
 * integer kError, and PrincipalAxesOfPoints, which takes a point set. Arrays are passed by
 * reference to element 1, so the native side never sees element 0. Scalars go by address, so
 * values the routine writes come back in the caller's variables. Any exception, including one
 * caused by a null or too-short array, is rethrown as cException.
 */
using System;

namespace ZENLELIX.SAPFire.Utility
{
    /// <summary>
    /// Local Coordinates API External Functions
    /// </summary>
    public class cLocalCoord
    {
        #region Public Methods
        public static void Point(double[] rCosRA2, ref int kLocal, double[] rVectAxisRA1, double[] rVectPlaneRA1, double[] rAngleRA1, ref double rTolAbsLength, ref int kError)
        {
            // kError is overwritten with cConstant.ErrorLocalNone before the call, so whatever the
            // caller passed in is discarded. If an exception is thrown before the native routine
            // writes kError, the caller's variable is left holding that value.
            kError = cConstant.ErrorLocalNone;
            try
            {
                ZenlelixGo.Go_LocalCoordPoint(ref rCosRA2[1], ref kLocal, ref rVectAxisRA1[1], ref rVectPlaneRA1[1], ref rAngleRA1[1], ref rTolAbsLength, ref kError);
            }
             catch (Exception ex)
            {
                throw new cException(ex);
            }
        }
        /// <summary>
        /// Line takes its angle as a single rAngle scalar, whereas Point and Solid pass an
        /// rAngleRA1 array.
        /// </summary>
        public static void Line(double[] rCosRA2, ref double rLength, ref int kLocal, double[] rCoordRA2, double[] rVectPlaneRA1, ref double rAngle, ref double rTolAbsLength, ref int kError)
        {
            kError = cConstant.ErrorLocalNone;
            try
            {
                ZenlelixGo.Go_LocalCoordLine(ref rCosRA2[1], ref rLength, ref kLocal, ref rCoordRA2[1], ref rVectPlaneRA1[1], ref rAngle, ref rTolAbsLength, ref kError);
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
        }
        /// <summary>
        /// Area and Solid also take npoint and an rCoordRA2 array, and pass rAspectRatio and
        /// rDistortAngle by reference. Only Area has rDistortWarping.
        /// </summary>
        public static void Area(double[] rCosRA2, double[] rAreaRA1, ref double rAspectRatio, ref double rDistortAngle, ref double rDistortWarping, ref int kLocal, ref int npoint, double[] rCoordRA2, double[] rVectPlaneRA1, ref double rAngle, ref double rTolAbsLength, ref int kError)
        {
            kError = cConstant.ErrorLocalNone;
            try
            {
                ZenlelixGo.Go_LocalCoordArea(ref rCosRA2[1], ref rAreaRA1[1], ref rAspectRatio, ref rDistortAngle, ref rDistortWarping, ref kLocal, ref npoint, ref rCoordRA2[1], ref rVectPlaneRA1[1], ref rAngle, ref rTolAbsLength, ref kError);
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
        }
        public static void Solid(double[] rCosRA2, double[] rVolumeRA1, ref double rAspectRatio, ref double rDistortAngle, ref int kLocal, ref int npoint, double[] rCoordRA2, double[] rVectAxisRA1, double[] rVectPlaneRA1, double[] rAngleRA1, ref double rTolAbsLength, ref int kError)
        {
            kError = cConstant.ErrorLocalNone;
            try
            {
                ZenlelixGo.Go_LocalCoordSolid(ref rCosRA2[1], ref rVolumeRA1[1], ref rAspectRatio, ref rDistortAngle, ref kLocal, ref npoint, ref rCoordRA2[1], ref rVectAxisRA1[1], ref rVectPlaneRA1[1], ref rAngleRA1[1], ref rTolAbsLength, ref kError);
            }
             catch (Exception ex)
            {
                throw new cException(ex);
            }
        }
        /// <summary>
        /// Unlike the four methods above, this one has no kError argument and resets no value
        /// before the call.
        /// </summary>
        public static void PrincipalAxesOfPoints(ref int npoint, double[] xPointRA1, double[] yPointRA1, double[] zPointRA1, ref double xCent, ref double yCent, ref double zCent,
                                                ref double rLength1, ref double rLength2, ref double rLength3,
                                                double[] rDir1RA1, double[] rDir2RA1, double[] rDir3RA1)

        {
            try
            {
                ZenlelixGo.Go_PrincipalAxesOfPoints(ref npoint, ref xPointRA1[1], ref yPointRA1[1], ref zPointRA1[1],
                                                ref xCent, ref yCent, ref zCent, ref rLength1, ref rLength2, ref rLength3,
                                                ref rDir1RA1[1], ref rDir2RA1[1], ref rDir3RA1[1]);
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
        }
            #endregion
        #region Private methods

        //These methods must be disabled in .Net
        private cLocalCoord() { }
        #endregion
    }

}
