using System;

namespace ZENLELIX.SAPFire
{
  public class cSchedulerSerial : cScheduler
  {
     private bool m_bRunParallel;

     // ***********************************************************************
     // * PROTECTED
     // ***********************************************************************

     protected override string Type
     {
        get { return "SERIES"; }
     }

     // *********************************************************************************************************
     // * PUBLIC
     // *********************************************************************************************************

     internal cSchedulerSerial(cSchedulerSerial copier) : base()
     {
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

     internal cSchedulerSerial() : base()
     {
        var preSuccess = false;
        try
        {
           {
               m_bRunParallel = false;
           }
           preSuccess = true;
        }
        finally
        {
           if (!preSuccess) base.Dispose(true);
        }
     }

     internal override void InitializeFrom(cScheduler copier)
     {
        base.InitializeFrom(copier);

        cSchedulerSerial source = copier as cSchedulerSerial;
        if (source != null)
        {
           this.m_bRunParallel = source.m_bRunParallel;
           return;
        }

        return;
     }

     // ***********************************************************************
     // * PRIVATE
     // ***********************************************************************

     private void m_pRunSeries(object p)
     {
        cAnalysisModel pAnalysisModel = (cAnalysisModel)p;
        this.Run(pAnalysisModel);
     }

     // ***************************************************************************
     // * DISPOSAL
     // ***************************************************************************

     protected override void Dispose(bool disposing)
     {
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
