namespace TaskCalCC
{
    /// <summary>
    /// Coclass interface of the object the control returns for _TypeDisableDateList.
    /// </summary>
    public interface TypeDisableDateList : _TypeDisableDateList
    {
    }
}
