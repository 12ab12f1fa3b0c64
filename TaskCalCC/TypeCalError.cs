namespace TaskCalCC
{
    /// <summary>
    /// Coclass interface of the object the control returns for _TypeCalError.
    /// </summary>
    public interface TypeCalError : _TypeCalError
    {
    }
}
