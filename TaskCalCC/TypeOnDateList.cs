namespace TaskCalCC
{
    /// <summary>
    /// Coclass interface of the object the control returns for _TypeOnDateList.
    /// </summary>
    public interface TypeOnDateList : _TypeOnDateList
    {
    }
}
