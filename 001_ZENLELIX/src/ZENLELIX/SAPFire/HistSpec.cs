using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
    /// <summary>
    /// SPECTRUM High Level API Methods
    /// </summary>
    public class HistSpec
    {
        #region Native Methods
        [DllImport("ZenlelixGo2.dll")]
        internal static extern void Go_HistSpecInitrs(ref int arg0, ref int arg1, ref int arg2, ref int arg3);
        [DllImport("ZenlelixGo2.dll")]
        internal static extern void Go_HistSpecEqual(ref double arg0, ref double arg1, ref int arg2, ref int arg3, ref double arg4);
        [DllImport("ZenlelixGo2.dll")]
        internal static extern void Go_HistSpecFrelst(ref double arg0, ref double arg1, ref double arg2, ref double arg3, ref int arg4, ref int arg5, ref int arg6, ref int arg7, ref int arg8, ref int arg9, ref int arg10);
        [DllImport("ZenlelixGo2.dll")]
        internal static extern void Go_HistSpecSpecfr(ref double arg0, ref double arg1, ref double arg2, ref double arg3, ref int arg4, ref int arg5, ref int arg6, ref int arg7, ref double arg8);
        [DllImport("ZenlelixGo2.dll")]
        internal static extern void Go_HistSpecPeaks(ref double arg0, ref int arg1, ref int arg2, ref int arg3, ref double arg4);
        [DllImport("ZenlelixGo2.dll")]
        internal static extern void Go_HistSpecSpack(ref double arg0, ref double arg1, ref double arg2, ref double arg3, ref int arg4, ref int arg5, ref int arg6, ref int arg7, ref double arg8);
        [DllImport("ZenlelixGo2.dll")]
        internal static extern void Go_HistSpecSpread(ref double arg0, ref double arg1, ref int arg2, ref int arg3, ref int arg4, ref int arg5, ref double arg6);
        [DllImport("ZenlelixGo2.dll")]
        internal static extern void Go_HistSpecSpscale(ref double arg0, ref double arg1, ref int arg2, ref int arg3, ref int arg4);
        [DllImport("ZenlelixGo2.dll")]
        internal static extern void Go_HistSpecGetaxs(ref int arg0, ref int arg1, ref double arg2, ref double arg3, ref double arg4, ref double arg5, ref double arg6, ref double arg7, ref int arg8, ref int arg9);
        [DllImport("ZenlelixGo2.dll")]
        internal static extern void Go_HistSpecCqc(ref double arg0, ref double arg1, ref int arg2, ref double arg3, ref double arg4, ref double arg5, ref int arg6, ref int arg7, ref int arg8);
        #endregion
    }
}
