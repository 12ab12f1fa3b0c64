namespace TaskCalCC
{
    /// <summary>
    /// Coclass interface of the object the control returns for _TypeDateInfo.
    /// </summary>
    public interface TypeDateInfo : _TypeDateInfo
    {
    }
}
