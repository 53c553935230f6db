/*
 * Presents a caller-owned unmanaged block of ints as a fixed-size IList<int>, reading and writing
 * that memory in place. The indexer validates against the stored upper bound before dereferencing,
 * and the enumerator yields through it. IndexOf, Contains and CopyTo scan the pointer directly
 * over Count elements. Members that would change the length throw NotSupportedException, and
 * disposal frees nothing: it only clears the pointer.
 */
using System;
using System.Collections;
using System.Collections.Generic;

internal unsafe partial class PointerIntList : IList<int>, IDisposable
{
   private int* m_pData;
   /// <summary>
   /// Inclusive last index; Count is this value plus one.
   /// </summary>
   private int m_nUpperBound;

   public PointerIntList(int* pData, int nUpperBound)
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

   IEnumerator<int> IEnumerable<int>.GetEnumerator()
   {
      return this.GetEnumerator();
   }

   IEnumerator IEnumerable.GetEnumerator()
   {
      return this.GetNonGenericEnumerator();
   }

   public virtual int this[int index]
   {
      get { checkIndex(index); return m_pData[index]; }
      set { checkIndex(index); m_pData[index] = value; }
   }

   public IEnumerator<int> GetEnumerator()
   {
      for (int i = 0; i < Count; i++)
         yield return this[i];
   }

   private IEnumerator GetNonGenericEnumerator()
   {
      return this.GetEnumerator();
   }

   public int IndexOf(int item)
   {
      for (int i = 0; i < Count; i++)
         if (m_pData[i] == item) return i;
      return -1;
   }

   public bool Contains(int item)
   {
      return IndexOf(item) >= 0;
   }

   /// <summary>
   /// If the destination is shorter than arrayIndex + Count, the array write throws after the
   /// earlier elements have already been copied.
   /// </summary>
   public void CopyTo(int[] array, int arrayIndex)
   {
      for (int i = 0; i < Count; i++)
         array[arrayIndex + i] = m_pData[i];
   }

   public void Add(int item) { throw new NotSupportedException(); }
   public void Clear() { throw new NotSupportedException(); }
   public void Insert(int index, int item) { throw new NotSupportedException(); }
   public bool Remove(int item) { throw new NotSupportedException(); }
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

   /// <summary>
   /// SuppressFinalize skips finalization of this instance, and KeepAlive holds it reachable until
   /// the pointer has been cleared.
   /// </summary>
   public void Dispose()
   {
      this.ReleaseUnmanaged(true);
      GC.SuppressFinalize(this);
      GC.KeepAlive(this);
   }
}
