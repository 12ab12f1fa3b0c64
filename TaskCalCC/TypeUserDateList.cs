namespace TaskCalCC
{
    /// <summary>
    /// Coclass interface of the object the control returns for _TypeUserDateList.
    /// </summary>
    public interface TypeUserDateList : _TypeUserDateList
    {
    }
}
