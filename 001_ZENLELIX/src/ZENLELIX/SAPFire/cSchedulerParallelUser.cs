/*
 * Parallel scheduler variant that supplies no execution order of its own and adds no state to
 * cSchedulerParallel.
 */
using System.Collections.Generic;

namespace ZENLELIX.SAPFire
{
  public class cSchedulerParallelUser : cSchedulerParallel
  {
     internal cSchedulerParallelUser(cSchedulerParallelUser copier) : base()
     {
        // If copying from copier throws, the finally block disposes the base before the exception
        // leaves the constructor.
        var preSuccess = false;
        try
        {
           InitializeFrom(copier);
           preSuccess = true;
        }
        finally
        {
           if (!preSuccess) base.Dispose(true);
        }
     }

     internal cSchedulerParallelUser() : base()
     {

     }

     /// <summary>
     /// Only base state is copied, since this class declares no fields.
     /// </summary>
     internal override void InitializeFrom(cScheduler copier)
     {
        base.InitializeFrom(copier);
     }

     // ***************************************************************************
     // * PROTECTED
     // ***************************************************************************

     protected override bool GetOrder(cAnalysisModel pAnalysisModel, ref List<int> orderSequential, ref List<List<int>> orderParallel)
     {
        // Returns false without touching orderSequential or orderParallel.
        return false;
     }

     // ***************************************************************************
     // * DISPOSAL
     // ***************************************************************************

     protected override void Dispose(bool disposing)
     {
        // Disposes the base from finally on the managed path, or directly with false when called
        // from a finalizer.
        if (disposing)
        {
           try
           {
           }
           finally
           {
              base.Dispose(true);
           }
        }
        else
        {
           base.Dispose(false);
        }
     }
  }
}
