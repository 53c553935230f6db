using ZENLELIX;
using ZENLELIX.SAPFire;

namespace ZENLELIX.SAPFire
{
    /// <summary>
    /// Static object factory
    /// </summary>
    internal class cObjectFactory
    {
        protected cObjectFactory()
        { }
    }
}
