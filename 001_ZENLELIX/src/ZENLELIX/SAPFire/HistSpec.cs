/*
 * Declares the native entry points in ZenlelixGo2.dll for time-history spectrum work, which
 * cHistSpec in Utility calls, each inside a try/catch that rethrows failures as cException. Every
 * parameter is passed by reference, so the native side receives addresses. A native write to a
 * scalar lands in the caller's variable. A ref double or ref int bound to an array element gives
 * the native routine the address from which it reads or writes the elements that follow.
 */
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
    /// <summary>
    /// SPECTRUM High Level API Methods
    /// </summary>
    public class HistSpec
    {
        #region Native Methods
        /// <summary>
        /// None of these declarations sets an EntryPoint, so each export is looked up by its C#
        /// method name. Renaming a method here makes the lookup fail the first time that method is
        /// called.
        /// </summary>
        [DllImport("ZenlelixGo2.dll")]
        internal static extern void Go_HistSpecInitrs(ref int atype, ref int AScale, ref int OType, ref int OScale);
        [DllImport("ZenlelixGo2.dll")]
        internal static extern void Go_HistSpecEqual(ref double PA2, ref double TH, ref int NPC, ref int NPCn, ref double DT);
        [DllImport("ZenlelixGo2.dll")]
        internal static extern void Go_HistSpecFrelst(ref double USFreq, ref double DSFREQ, ref double WW, ref double SFREQ, ref int NUF, ref int NDF, ref int NFQ, ref int NFREQ, ref int userfreq, ref int DefaultFreq, ref int StructFreq);
        [DllImport("ZenlelixGo2.dll")]
        internal static extern void Go_HistSpecSpecfr(ref double TH, ref double SFREQ, ref double SDamp, ref double SPEC, ref int nstep, ref int MFREQ, ref int NFREQ, ref int NDAMP, ref double DT);
        [DllImport("ZenlelixGo2.dll")]
        internal static extern void Go_HistSpecPeaks(ref double SPEC, ref int LPeak, ref int NFREQ, ref int NPEAK, ref double rWidening);
        [DllImport("ZenlelixGo2.dll")]
        internal static extern void Go_HistSpecSpack(ref double SPEC, ref double SFREQ, ref double TSPEC, ref double TSFREQ, ref int MFREQ, ref int NFREQ, ref int NTFREQ, ref int NDAMP, ref double ScaleF);
        [DllImport("ZenlelixGo2.dll")]
        internal static extern void Go_HistSpecSpread(ref double TSPEC, ref double TSFREQ, ref int LPeak, ref int NFREQ, ref int NTFREQ, ref int NDAMP, ref double rWidening);
        [DllImport("ZenlelixGo2.dll")]
        internal static extern void Go_HistSpecSpscale(ref double SFREQ, ref double TSPEC, ref int MTFREQ, ref int NTFREQ, ref int NDAMP);
        [DllImport("ZenlelixGo2.dll")]
        internal static extern void Go_HistSpecGetaxs(ref int NCYCX, ref int NCYCY, ref double ACYCX, ref double ACYCY, ref double FVX, ref double FVY, ref double DVX, ref double DVY, ref int IPX, ref int IPY);
        [DllImport("ZenlelixGo2.dll")]
        internal static extern void Go_HistSpecCqc(ref double dd, ref double d, ref int IMOD, ref double DIRF, ref double sf, ref double c, ref int nd, ref int Md, ref int NEX);
        #endregion
    }
}
