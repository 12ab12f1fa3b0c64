namespace TaskCalCC
{
    /// <summary>
    /// Coclass interface of the object the control returns for _TypePage.
    /// </summary>
    public interface TypePage : _TypePage
    {
    }
}
