/*
 * Same six shorts as the after-move handler, plus a by-reference Cancel flag returned to the
 * raiser.
 */
using System.Runtime.InteropServices;

namespace TaskCalCC
{
    [ComVisible(false)]
    public delegate void __TaskCal_BeforeCalMoveEventHandler([In] short BfPage, [In] short BfYear, [In] short BfMonth, [In] short AfPage, [In] short AfYear, [In] short AfMonth, [In][Out] ref bool Cancel);
}
