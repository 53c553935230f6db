/*
 * Creates analysis models, each over a zero-filled native block and with a tag unique in the
 * process; deleting a model disposes it.
 */
using System.Runtime.InteropServices;
using System.Threading;

namespace ZENLELIX.SAPFire
{
    /// <summary>
    /// Creates and deletes analysis models.
    /// </summary>
    public class cServer
    {
        private static int iTagLast;

        public static unsafe cAnalysisModel CreateAnalysisModel()
        {
            LargeBlock1176* pNative = (LargeBlock1176*) NativeMemory.AllocZeroed((nuint) sizeof(LargeBlock1176));
            // Interlocked.Increment gives the first model tag 1 and keeps tags distinct when
            // threads create models at the same time.
            return new cAnalysisModel(pNative, Interlocked.Increment(ref iTagLast));
        }

        public static void DeleteAnalysisModel(cAnalysisModel pAnalysisModel)
        {
            pAnalysisModel.Dispose();
        }

        private cServer() { }
    }
}
