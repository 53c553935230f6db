using System;
using System.Collections;
using System.Collections.Generic;

internal unsafe partial class PointerDoubleList : IList<double>, IDisposable
{
   private double* m_pData;
   private int m_nUpperBound;

   public PointerDoubleList(double* pData, int nUpperBound)
   {
      m_pData = pData;
      m_nUpperBound = nUpperBound;
   }

   public virtual int Count
   {
      get { return m_nUpperBound + 1; }
   }

   public virtual bool IsReadOnly
   {
      get { return false; }
   }

   IEnumerator<double> IEnumerable<double>.GetEnumerator()
   {
      return this.GetEnumerator();
   }

   IEnumerator IEnumerable.GetEnumerator()
   {
      return this.GetNonGenericEnumerator();
   }

   protected virtual void ReleaseUnmanaged(bool disposing)
   {
      m_pData = null;
   }

   public void Dispose()
   {
      this.ReleaseUnmanaged(true);
      GC.SuppressFinalize(this);
      GC.KeepAlive(this);
   }
}
