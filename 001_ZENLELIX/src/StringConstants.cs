/// <summary>
/// Shared text values: EmptyText takes Blank.Value and NullText is null.
/// </summary>
internal struct StringConstants
{
    public struct Blank
    {
        public static readonly string Value = "";
    }

    public static string EmptyText = StringConstants.Blank.Value;
    public static string NullText = null;
}
