namespace TaskCalCC
{
    /// <summary>
    /// The control's last error: its number (0 when the last call succeeded) and description.
    /// </summary>
    public interface _TypeCalError
    {
        short Num { get; }

        string Description { get; }
    }
}
