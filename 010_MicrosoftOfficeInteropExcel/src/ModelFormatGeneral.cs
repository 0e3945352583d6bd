/*
 * Declares a dispatch-only COM interface with no settings of its own, only the read-only
 * Application, Creator and Parent back-links reached through IDispatch by DispId.
 */
namespace Microsoft.Office.Interop.Excel
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport]
    [Guid("000244EF-0000-0000-C000-000000000046"), InterfaceType(2), TypeLibType(4096)]
    public interface ModelFormatGeneral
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

        /// <summary>
        /// Parent comes back as an IDispatch wrapped in object, under DispId 150, which is 0x96.
        /// </summary>
        [DispId(150)]
        object Parent
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(150)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
    }
}
