/*
 * Presents a caller-owned unmanaged block of doubles as a fixed-size IList<double>. Every read and
 * write goes straight to that memory. Count comes from the stored upper bound, the indexer checks
 * bounds before dereferencing, and enumeration goes through the indexer. Element values can change
 * but the length cannot, because every member that would change the size throws
 * NotSupportedException. The memory must stay valid while the list is in use, and Dispose only
 * drops the pointer.
 */
using System;
using System.Collections;
using System.Collections.Generic;

internal unsafe partial class PointerDoubleList : IList<double>, IDisposable
{
   private double* m_pData;
   /// <summary>
   /// Highest valid index, not a length: 4 gives Count 5 and indices 0 to 4, and -1 gives an empty
   /// list.
   /// </summary>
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

   public virtual double this[int index]
   {
      get { checkIndex(index); return m_pData[index]; }
      set { checkIndex(index); m_pData[index] = value; }
   }

   public IEnumerator<double> GetEnumerator()
   {
      for (int i = 0; i < Count; i++)
         yield return this[i];
   }

   private IEnumerator GetNonGenericEnumerator()
   {
      return this.GetEnumerator();
   }

   /// <summary>
   /// Scans for an exact == match and returns the first hit, so a NaN item is never found.
   /// </summary>
   public int IndexOf(double item)
   {
      for (int i = 0; i < Count; i++)
         if (m_pData[i] == item) return i;
      return -1;
   }

   public bool Contains(double item)
   {
      return IndexOf(item) >= 0;
   }

   public void CopyTo(double[] array, int arrayIndex)
   {
      for (int i = 0; i < Count; i++)
         array[arrayIndex + i] = m_pData[i];
   }

   public void Add(double item) { throw new NotSupportedException(); }
   public void Clear() { throw new NotSupportedException(); }
   public void Insert(int index, double item) { throw new NotSupportedException(); }
   public bool Remove(double item) { throw new NotSupportedException(); }
   public void RemoveAt(int index) { throw new NotSupportedException(); }

   private void checkIndex(int index)
   {
      if (index < 0 || index > m_nUpperBound)
         throw new ArgumentOutOfRangeException("index");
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
