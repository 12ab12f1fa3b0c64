/*
 * Handler signature taking two page, year and month triples as shorts, COM-invisible.
 */
using System.Runtime.InteropServices;

namespace TaskCalCC
{
    [ComVisible(false)]
    public delegate void __TaskCal_AfterCalMoveEventHandler([In] short BfPage, [In] short BfYear, [In] short BfMonth, [In] short AfPage, [In] short AfYear, [In] short AfMonth);
}
