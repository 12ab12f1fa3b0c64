using System.Runtime.InteropServices;

namespace TaskCalCC
{
    /// <summary>
    /// Coclass interface of the control: its default interface and its events.
    /// </summary>
    [CoClass(typeof(TaskCalClass))]
    [Guid("35221D81-098E-44FB-89B0-F103B16C360C")]
    [ComImport]
    public interface TaskCal : _TaskCal, __TaskCal_Event
    {
    }
}
