using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
  /// <summary>
  /// Load patter definition
  /// </summary>
  public abstract class cLoadPattern : cTaggedObject
  {
    internal unsafe cLoadPattern(CaltaZa.LoadPattern* p) : base((ValueRecord88*)p) { }

    #region Finalization

    private void Clean() { }

    /// <summary>
    /// Overriden to perform cleanup
    /// </summary>
    /// <param name="disposing">true=Dispose() was called explicitly;false=Garbage Collection called Dispose()</param>
    protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
    {
      if (disposing)
      {
        try
        {
          Clean();
        }
        finally
        {
          base.Dispose(true);
        }
      }
      else
        base.Dispose(false);
    }

    #endregion
    #region overriden abstract methods

    protected unsafe CaltaZa.LoadPattern* getCastObject()
    {
      return (CaltaZa.LoadPattern*)getWrappedObject();
    }

    #endregion
  }
}
