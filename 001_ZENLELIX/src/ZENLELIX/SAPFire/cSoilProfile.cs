/*
 * Wraps a CaltaZa.SoilProfile pointer as a cTaggedObject. The base class receives the same address
 * cast to ValueRecord88*, and m_SP_ keeps a typed copy that getCastObject returns. The pointer is
 * read through getWrappedObject and written through setWrappedObject. Disposal is passed to the
 * base class with the caller's flag.
 */
using ZENLELIX.SAPFire;
using ServiceWire;
using Microsoft.VisualBasic;

namespace ZENLELIX.SAPFire
{
  public class cSoilProfile : cTaggedObject
  {
    public enum eTypeProfile
    {
      None = 0,
      Halfspace = 1,
      RigidBase = 2
    }

    private unsafe global::CaltaZa.SoilProfile* m_SP_;

    #region Protected Methods

    protected override void Dispose([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.U1)] bool disposing)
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

    #endregion

    #region Internal Constructors

#nullable disable

    /// <summary>
    /// Does not assign m_SP_ itself; in this class that field is written only by setWrappedObject.
    /// </summary>
    internal unsafe cSoilProfile(global::CaltaZa.SoilProfile* pNative)
    : base((global::ValueRecord88*) pNative)
    {
    }

#nullable restore

    #endregion

    private void InitializeComponent()
    {

    }

    #region Protected Properties
    protected unsafe global::CaltaZa.SoilProfile* getCastObject()
    {
      unsafe
      {
        return  (this.m_SP_);
      }
    }        
    
    protected override unsafe void* getWrappedObject()
    {
      return m_SP_;
    }

        protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_SP_ = (global::CaltaZa.SoilProfile*)pWrappedObject;
    }

    #endregion
  }
}
