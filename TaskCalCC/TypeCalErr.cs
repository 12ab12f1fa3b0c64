/*
 * Holds a short error number and a BSTR description, laid out sequentially with 4-byte packing for
 * COM.
 */
using System.Runtime.InteropServices;

namespace TaskCalCC
{
    [StructLayout(LayoutKind.Sequential, Pack = 4)]
    [Guid("25ABA0AA-2AE2-4E98-A156-8470065D3A5D")]
    public struct TypeCalErr
    {
        public short Num;
        [MarshalAs(UnmanagedType.BStr)]
        public string Description;
    }
}
