using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
  /// <summary>
  /// Frame property abstract class
  /// </summary>
  public abstract class cPropFrame : cProperty
  {
    internal unsafe cPropFrame(CaltaZa.PropFrame* p) : base((CaltaZa.Property*)p) { }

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

    protected unsafe CaltaZa.PropFrame* getCastObject()
    {
      return (CaltaZa.PropFrame*)getWrappedObject();
    }

    #endregion

  }
}
