/*
 * Wraps a native pipe element by raw pointer. The constructor passes the pointer to the element
 * base as an Element pointer, and the wrapped-object overrides keep it in its Pipe type. Enums
 * give fixed integer codes for end releases and response components. Five read-only properties
 * return stored local axes, including a separate set for curvature, and temperature or pressure
 * objects.
 */
using System.Runtime.InteropServices;

namespace ZENLELIX.SAPFire
{
  /// <summary>
  /// Pipe element object
  /// </summary>
  public class cPipe : cElement
  {

    #region Public Enumerations

    /// <summary>
    /// Both is EndI | EndJ (1 | 2 = 3), which matches the frame release codes value for value.
    /// </summary>
    public enum eTypeRelease
    {
      None = 0,
      EndI = 1,
      EndJ = 2,
      Both = 3
    }

    public enum eTypeResponse
    {
      Axial = 0,
      ShearY = 1,
      ShearZ = 2,
      Torsion = 3,
      BendingY = 4,
      BendingZ = 5
    }

    #endregion

    private cTemperatureMaterial m_oTemperatureMaterial;
    private cTemperatureMaterial m_oTemperatureAmbient;
    /// <summary>
    /// Pressure is held in the same temperature material type as the two temperature fields above.
    /// </summary>
    private cTemperatureMaterial m_oPressureAmbient;

    private cLocalAxes2D m_LocalAxes2D;
    /// <summary>
    /// This axes object is separate from m_LocalAxes2D and is returned only by
    /// LocalAxes2DForCurvature.
    /// </summary>
    private cLocalAxes2D m_LocalAxes2DForCurvature;


    private unsafe CaltaZa.Pipe* m_pObject;

    /// <summary>
    /// Constructor.
    /// </summary>
    /// <param name="pWrappedObject">Pointer to wrapped object.</param>
    internal unsafe cPipe(CaltaZa.Pipe* pWrappedObject)
      : base((CaltaZa.Element*)pWrappedObject)
    {}
    
    #region Finalization
    private void Clean()
    {}

    /// <summary>
    /// Overriden to perform cleanup
    /// </summary>
    /// <param name="disposing">true=Dispose() was called explicitedly;false=Garbage Collection called Dispose()</param>
    protected override void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing)
    {
      // With disposing false only the base runs; the finally still runs base cleanup if Clean
      // throws.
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

    #region Public Properties
    public cLocalAxes2D LocalAxes2D
    {
      get
      {
        return m_LocalAxes2D;
      }
    }

    public cLocalAxes2D LocalAxes2DForCurvature
    {
      get
      {
        return m_LocalAxes2DForCurvature;
      }
    }

    public cTemperatureMaterial TemperatureMaterial
    {
      get
      {
        return m_oTemperatureMaterial;
      }
    }

    public cTemperatureMaterial TemperatureAmbient
    {
      get
      {
        return m_oTemperatureAmbient;
      }
    }

    public cTemperatureMaterial PressureAmbient
    {
      get
      {
        return m_oPressureAmbient;
      }
    }
    #endregion


    #region overriden abstract methods

    protected unsafe CaltaZa.Pipe* getCastObject()
    {
      return m_pObject;
    }

    protected override unsafe void* getWrappedObject()
    {
      return m_pObject;
    }

    /// <summary>
    /// This is the only place in the class that assigns m_pObject, and both getters read it back.
    /// </summary>
    protected override unsafe void setWrappedObject(void* pWrappedObject)
    {
      m_pObject = (CaltaZa.Pipe*)pWrappedObject;
    }
    #endregion
  }
}
