/*
 * Holds one run-log entry as plain managed properties, without wrapping a native object.
 */
namespace ZENLELIX.SAPFire
{
 /// <summary>
 /// An item of the analysis model's run log.
 /// </summary>
 public class cLogItem : cObject
 {
  /// <summary>
  /// Passes null to the base, so no native object is wrapped.
  /// </summary>
  internal unsafe cLogItem() : base(null) { }

  public eType Type { get; set; }
  public string LoadCase { get; set; }
  public string Message { get; set; }
  public string Operation { get; set; }
  public int TagDateTime { get; set; }
  public int SerialRun { get; set; }
  public int TagRun { get; set; }

  /// <summary>
  /// Copies all seven properties; the strings are shared, not cloned.
  /// </summary>
  internal void CopyFrom( cLogItem pItem)
  {
   Type = pItem.Type;
   LoadCase = pItem.LoadCase;
   Message = pItem.Message;
   Operation = pItem.Operation;
   TagDateTime = pItem.TagDateTime;
   SerialRun = pItem.SerialRun;
   TagRun = pItem.TagRun;
  }

  /// <summary>
  /// WriteSelf stores these as their integer values.
  /// </summary>
  public enum eType
  {
   Info = 0,
   Warning = 1,
   Error = 2,
  }
 }
}
