/*
 * Declares a dispatch-only COM interface holding two read-write settings, DecimalPlaces and
 * Symbol, plus the Application, Creator and Parent back-links. Every access is an IDispatch call
 * by DispId, so each getter and setter must carry the same DispId as its property. Otherwise reads
 * and writes would reach different members.
 */
namespace Microsoft.Office.Interop.Excel
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport]
    [Guid("000244F5-0000-0000-C000-000000000046"), InterfaceType(2), TypeLibType(4096)]
    public interface ModelFormatCurrency
    {
        [DispId(0x94)]
        Microsoft.Office.Interop.Excel.Application Application
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0x94)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(0x95)]
        Microsoft.Office.Interop.Excel.XlCreator Creator
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0x95)]
            get;
        }

        [DispId(150)]
        object Parent
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(150)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        /// <summary>
        /// DispId 0x92d is shared with DecimalPlaces in the decimal, percentage and scientific
        /// interfaces. The int passes straight through, with no range check on this side.
        /// </summary>
        [DispId(0x92d)]
        int DecimalPlaces
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0x92d)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0x92d)]
            [param: In]
            set;
        }

        /// <summary>
        /// Symbol is marshaled as a BSTR in both directions, under DispId 0xc80 for both get and
        /// set.
        /// </summary>
        [DispId(0xc80)]
        string Symbol
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0xc80)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0xc80)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
    }
}
