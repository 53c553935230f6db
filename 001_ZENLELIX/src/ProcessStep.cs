/// <summary>
/// Plain holder pairing a numeric Id with a text Label.
/// </summary>
internal class ProcessStep
{
    internal int Id;
    internal string Label;

    public ProcessStep()
    {
    }
}
