/*
 * Gives managed callers access to the HistSpec native routines, one static method per entry point,
 * with the arguments in the same order. Array arguments are passed as a reference to element 1, so
 * the native routine sees each array starting there and element 0 is never part of the data; an
 * array meant to hold 100 values therefore needs length 101. Scalars go by reference, so anything
 * the routine writes comes back in the caller's variables. Every call is wrapped so that any
 * exception surfaces as cException.
 */
using System;

namespace ZENLELIX.SAPFire.Utility
{
    /// <summary>
    /// Time History Spectrum API External Functions
    /// </summary>
    public class cHistSpec
    {
        #region Public Methods

        /// <summary>
        /// Initrs and Getaxs take only scalars, so they are the only wrappers in this class that
        /// index no array.
        /// </summary>
        public static void Initrs(ref int atype, ref int AScale, ref int OType, ref int OScale)
        {
            try
            {
                HistSpec.Go_HistSpecInitrs(ref atype, ref AScale, ref OType, ref OScale);
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
        }
        public static void Equal(double[] PA2, double[] TH, ref int NPC, ref int NPCn, ref double DT)
        {
            try
            {
                // PA2[1] and TH[1] are taken inside the try, so a null array, or one with fewer
                // than two elements, raises an exception that is rethrown as cException before the
                // native routine runs.
                HistSpec.Go_HistSpecEqual(ref PA2[1], ref TH[1], ref NPC, ref NPCn, ref DT);
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
        }
        public static void Frelst(double[] USFreq, double[] DSFREQ, double[] WW, double[] SFREQ, ref int NUF, ref int NDF, ref int NFQ, ref int NFREQ, ref int userfreq, ref int DefaultFreq, ref int StructFreq)
        {
            try
            {
                HistSpec.Go_HistSpecFrelst(ref USFreq[1], ref DSFREQ[1], ref WW[1], ref SFREQ[1], ref NUF, ref NDF, ref NFQ, ref NFREQ, ref userfreq, ref DefaultFreq, ref StructFreq);
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
        }
        /// <summary>
        /// Specfr, Spack and Spscale all take an SFREQ array, and Spack, Spread and Spscale all
        /// take a TSPEC array. The wrappers keep no state, so any data carried between these calls
        /// lives in the arrays the caller passes to each one.
        /// </summary>
        public static void Specfr(double[] TH, double[] SFREQ, double[] SDamp, double[] SPEC, ref int nstep, ref int MFREQ, ref int NFREQ, ref int NDAMP, ref double DT)
        {
            try
            {
                HistSpec.Go_HistSpecSpecfr(ref TH[1], ref SFREQ[1], ref SDamp[1], ref SPEC[1], ref nstep, ref MFREQ, ref NFREQ, ref NDAMP, ref DT);
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
        }
        public static void Peaks(double[] SPEC, int[] LPeak, ref int NFREQ, ref int NPEAK, ref double rWidening)
        {
            try
            {
                // LPeak is an int array, and its ref int binds to element 1 in the same way the
                // double arrays do.
                HistSpec.Go_HistSpecPeaks(ref SPEC[1], ref LPeak[1], ref NFREQ, ref NPEAK, ref rWidening);
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
        }
        public static void Spack(double[] SPEC, double[] SFREQ, double[] TSPEC, double[] TSFREQ, ref int MFREQ, ref int NFREQ, ref int NTFREQ, ref int NDAMP, ref double ScaleF)
        {
            try
            {
                HistSpec.Go_HistSpecSpack(ref SPEC[1], ref SFREQ[1], ref TSPEC[1], ref TSFREQ[1], ref MFREQ, ref NFREQ, ref NTFREQ, ref NDAMP, ref ScaleF);
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
        }
        public static void Spread(double[] TSPEC, double[] TSFREQ, int[] LPeak, ref int NFREQ, ref int NTFREQ, ref int NDAMP, ref double rWidening)
        {
            try
            {
                HistSpec.Go_HistSpecSpread(ref TSPEC[1], ref TSFREQ[1], ref LPeak[1], ref NFREQ, ref NTFREQ, ref NDAMP, ref rWidening);
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
        }
        public static void Spscale(double[] SFREQ, double[] TSPEC, ref int MTFREQ, ref int NTFREQ, ref int NDAMP)
        {
            try
            {
                HistSpec.Go_HistSpecSpscale(ref SFREQ[1], ref TSPEC[1], ref MTFREQ, ref NTFREQ, ref NDAMP);
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
        }
        public static void Getaxs(ref int NCYCX, ref int NCYCY, ref double ACYCX, ref double ACYCY, ref double FVX, ref double FVY, ref double DVX, ref double DVY, ref int IPX, ref int IPY)
        {
            try
            {
                HistSpec.Go_HistSpecGetaxs(ref NCYCX, ref NCYCY, ref ACYCX, ref ACYCY, ref FVX, ref FVY, ref DVX, ref DVY, ref IPX, ref IPY);
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
        }
        public static void Cqc(double[] dd, double[] d, ref int IMOD, ref double DIRF, double[] sf, double[] c, ref int nd, ref int Md, ref int NEX)
        {
            try
            {
                // Cqc mixes four arrays, each passed from element 1, with the scalars IMOD, DIRF,
                // nd, Md and NEX, which the routine receives by address.
                HistSpec.Go_HistSpecCqc(ref dd[1], ref d[1], ref IMOD, ref DIRF, ref sf[1], ref c[1], ref nd, ref Md, ref NEX);
            }
            catch (Exception ex)
            {
                throw new cException(ex);
            }
        }
        #endregion
        #region Private methods

        //These methods must be disabled in .Net
        private cHistSpec() { }
        #endregion
    }
}
