/*
 * Orders cases by their prerequisites and groups cases joined by any prerequisite link into one
 * job. GetOrder reads each case's stiffness, previous and mode cases from CaseGetDepends and keeps
 * only links where both cases are set to run. It sorts the cases so prerequisites come first, and
 * on a cycle it returns false so the base falls back to one job per case. Linked cases are then
 * merged with a small union-find, and each job lists its cases in sorted order.
 */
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

        private void AddPair(HashSet<int> setLinked, List<Tuple<int, int>> listPair, int iCase, int iCasePrereq)
        {
            // Item1 is the prerequisite and Item2 the case that needs it.
            listPair.Add(new Tuple<int, int>(iCasePrereq, iCase));
            setLinked.Add(iCase);
            setLinked.Add(iCasePrereq);
            GC.KeepAlive(this);
        }

        protected override bool GetOrder(cAnalysisModel pAnalysisModel, ref List<int> orderSequential, ref List<List<int>> orderParallel)
        {
            // Link each case set to run to its prerequisites that are set to run.
            List<int> listCase = caseListToRun(pAnalysisModel);
            HashSet<int> setLinked = new HashSet<int>();
            List<Tuple<int, int>> listPair = new List<Tuple<int, int>>();
            foreach (int iCase in listCase)
            {
                int jcase = iCase, jcaseStiff = 0, jcasePrev = 0, jcaseMode = 0;
                pAnalysisModel.Job.CaseGetDepends(ref jcase, ref jcaseStiff, ref jcasePrev, ref jcaseMode);
                foreach (int jDepend in new int[] { jcaseStiff, jcasePrev, jcaseMode })
                {
                    if (listCase.Contains(jDepend))
                        AddPair(setLinked, listPair, iCase, jDepend);
                }
            }

            // Order the cases, prerequisites first; a cycle cannot be ordered.
            orderSequential = new List<int>();
            List<int> listLeft = new List<int>(listCase);
            while (listLeft.Count > 0)
            {
                // A case is ready when no link names it as dependent while that link's
                // prerequisite is still left. Taking the first ready case keeps listCase order
                // among free cases. Example: cases [1, 2, 3] where 1 needs 3 sort to [2, 3, 1].
                int iReady = listLeft.FindIndex(c => !listPair.Exists(p => p.Item2 == c && listLeft.Contains(p.Item1)));
                // No ready case means the remaining ones form a cycle, such as 1 needing 2 and 2
                // needing 1.
                if (iReady < 0)
                    return false;
                orderSequential.Add(listLeft[iReady]);
                listLeft.RemoveAt(iReady);
            }

            // Linked cases make one job, in that order.
            Dictionary<int, int> root = new Dictionary<int, int>();
            foreach (int iCase in listCase)
                root[iCase] = iCase;
            Func<int, int> find = null;
            // Follows root links to the representative of a case's group, without shortening the
            // path.
            find = c => root[c] == c ? c : find(root[c]);
            foreach (Tuple<int, int> p in listPair)
                root[find(p.Item1)] = find(p.Item2);
            Dictionary<int, List<int>> jobOfRoot = new Dictionary<int, List<int>>();
            orderParallel = new List<List<int>>();
            foreach (int iCase in orderSequential)
            {
                List<int> job;
                // Jobs appear in the order of their first sorted case; the example above gives
                // [[2], [3, 1]].
                if (!jobOfRoot.TryGetValue(find(iCase), out job))
                {
                    job = new List<int>();
                    jobOfRoot[find(iCase)] = job;
                    orderParallel.Add(job);
                }
                job.Add(iCase);
            }
            GC.KeepAlive(this);
            return true;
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
