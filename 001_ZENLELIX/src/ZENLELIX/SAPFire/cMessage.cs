/*
 * Queued progress entry carrying text, progress value, message kind and cancel level.
 */
namespace ZENLELIX.SAPFire
{
    public class cMessage
    {
        public string sMsg;

        public int iProgressCurrent;

        public int kMsg;

        public int kCancel;

        public cMessage()
        {
        }
    }
}
