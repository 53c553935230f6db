using System;
using System.Collections.Generic;
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
    public partial class cSchedulerParallelAuto : cSchedulerParallel
    {
        internal cSchedulerParallelAuto(cSchedulerParallelAuto copier)
        {
            bool initialized = false;
            try
            {
                InitializeFrom(copier);
                initialized = true;
            }
            finally
            {
                if (!initialized)
                {
                    base.Dispose(true);
                }
            }
        }

        internal cSchedulerParallelAuto()
        {
        }

        internal override void InitializeFrom(cScheduler copier)
        {
            base.InitializeFrom(copier);
        }

        private void AddPair(HashSet<int> map1, List<Tuple<int, int>> pair, int iJob1, int iJob2)
        {
            pair.Add(new Tuple<int, int>(iJob2, iJob1));
            map1.Add(iJob1);
            map1.Add(iJob2);
            GC.KeepAlive(this);
        }

        protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
        {
            if (disposing)
            {
                try
                {
                    return;
                }
                finally
                {
                    base.Dispose(true);
                }
            }
            base.Dispose(false);
        }
    }
}
