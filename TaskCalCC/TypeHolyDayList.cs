namespace TaskCalCC
{
    /// <summary>
    /// Coclass interface of the object the control returns for _TypeHolyDayList.
    /// </summary>
    public interface TypeHolyDayList : _TypeHolyDayList
    {
    }
}
